-- The phone book (Utenti.mdb): the readers take ID, Nominativo and Numero by position.
CREATE TABLE Utente (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Nominativo TEXT,
    Numero TEXT
);
