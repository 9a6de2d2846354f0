Imports Configuratore_VELVATEC
Imports Programma_My = Configuratore_VELVATEC.My.MyProject

''' <summary>The phone book in Utenti.mdb and the Database window.</summary>
Public Class RubricaTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Chiudi closes every window and disposes any unit after each test.
        Chiudi()
    End Sub

    ''' <summary>Runs a statement on the phone book as the program does; True means it failed.</summary>
    Public Shared Function Esegui(sql As String) As Boolean
        ' A fresh connection to Path_Database is set up in the shared Database.CONN before each
        ' statement, and any statement goes through RS_Inserisci. The missing-table test asserts
        ' that failure gives True.
        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        Return Database.RS_Inserisci(Database.RS, Database.CONN, sql)
    End Function

    Public Shared Function Righe(lista As ListView) As String()
        ' Each row becomes all its subitem texts joined by |, so a Database window row reads
        ' ID|name|number.
        Return lista.Items.Cast(Of ListViewItem).Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))).ToArray()
    End Function

    Private Function Avvia_Con(ParamArray righe As String()) As Frm_Menu
        ' Starts the program, empties Utente, drops a Rifiuta trigger left by an earlier run, and
        ' inserts each "name|number" pair. The values are put between quotes as given, so a pair
        ' must hold no apostrophe.
        Dim f = Avvia()
        Esegui("DELETE * FROM Utente")
        Esegui("DROP TRIGGER IF EXISTS Rifiuta")
        For Each r In righe
            Esegui("INSERT INTO Utente (Nominativo, Numero) values ('" & r.Split("|"c)(0) & "','" & r.Split("|"c)(1) & "')")
        Next
        Return f
    End Function

    ''' <summary>The second column of the last row that the query finds, read as the program reads it.</summary>
    Public Shared Function Leggi(sql As String) As String
        ' RS_Cerca leaves testo unchanged when no row matches, so no match reads as an empty
        ' string.
        Dim testo As String = ""
        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        Database.RS_Cerca(Database.RS, Database.CONN, sql, testo)
        Return testo
    End Function

    Private Function Id(numero As String) As String
        ' The number comes first and the ID, cast to text, second, so Leggi returns the ID of the
        ' last row with that number.
        Return Leggi("SELECT Numero, CAST(ID AS TEXT) FROM Utente WHERE Numero='" & numero & "'")
    End Function

    <Fact>
    Sub Il_menu_Database_elenca_ogni_riga()
        Dim f = Avvia_Con("Mario Rossi|+393331111111", "Anna Bianchi|+393332222222")
        Dim viste As String() = Nothing, colonna_nomi = ""
        ' The handler is registered before the menu click, which does not return until BT_Esci
        ' closes the list window.
        QuandoAperta(Of Frm_Lista)(
            Sub(l)
                viste = Righe(l.List_Numeri)
                colonna_nomi = l.List_Numeri.Columns(1).Text
                l.BT_Esci.PerformClick()
            End Sub)
        f.Database.PerformClick()
        Assert.Equal({Id("+393331111111") & "|Mario Rossi|+393331111111", Id("+393332222222") & "|Anna Bianchi|+393332222222"}, viste)
        Assert.Equal("Nominativo", colonna_nomi)
    End Sub

    <Fact>
    Sub Inserisci_Modifica_Elimina_salvano_e_ricaricano_la_lista()
        Dim f = Avvia_Con("Mario Rossi|+393331111111")
        Dim testi As New List(Of String)
        Dim passi As New List(Of String())
        Dim luca As String = ""
        QuandoAperta(Of Frm_Lista)(
            Sub(l)
                ' A second row with an existing number is accepted, and the list is reloaded after
                ' each save.
                l.Tool_Inserisci.PerformClick()
                l.TXT_Nome.Text = "Luca D'Amico"
                l.TXT_Numero.Text = "+393331111111"
                Rispondi("OK", testi)
                l.BT_Salva.PerformClick()
                passi.Add(Righe(l.List_Numeri))

                ' The edited row keeps its ID while both fields change, as the later assertions
                ' with the final ID show.
                l.List_Numeri.Items(0).Selected = True
                l.Tool_Modifica.PerformClick()
                l.TXT_Nome.Text = "Mario Verdi"
                l.TXT_Numero.Text = "+393335555555"
                Rispondi("OK", testi)
                l.BT_Salva.PerformClick()
                passi.Add(Righe(l.List_Numeri))
                ' Luca's ID is read while its row still exists, before the delete below.
                luca = Id("+393331111111")

                ' The delete asks Yes first, with MSG176 followed by the number, and then confirms
                ' with an OK.
                l.List_Numeri.Items(1).Selected = True
                Rispondi("Yes", testi)
                Rispondi("OK", testi)
                l.Tool_Elimina.PerformClick()
                passi.Add(Righe(l.List_Numeri))

                ' This SQLite trigger makes the database refuse this one insert, so the save shows
                ' MSG175 instead of MSG174.
                Esegui("CREATE TRIGGER Rifiuta BEFORE INSERT ON Utente WHEN NEW.Numero = 'rifiutato' BEGIN SELECT RAISE(ABORT, 'rifiutato'); END")
                l.Tool_Inserisci.PerformClick()
                l.TXT_Numero.Text = "rifiutato"
                Rispondi("OK", testi)
                l.BT_Salva.PerformClick()

                ' Pulisci empties only the view; Aggiorna reloads the rows, which must equal the
                ' snapshot taken after the delete.
                l.BT_Pulisci.PerformClick()
                passi.Add(Righe(l.List_Numeri))
                l.BT_Aggiorna.PerformClick()
                passi.Add(Righe(l.List_Numeri))
                l.BT_Esci.PerformClick()
            End Sub)
        f.Database.PerformClick()
        Dim mario = Id("+393335555555")
        Assert.Equal({mario & "|Mario Rossi|+393331111111", luca & "|Luca D'Amico|+393331111111"}, passi(0))
        Assert.Equal({mario & "|Mario Verdi|+393335555555", luca & "|Luca D'Amico|+393331111111"}, passi(1))
        Assert.Equal({mario & "|Mario Verdi|+393335555555"}, passi(2))
        Assert.Empty(passi(3))
        Assert.Equal(passi(2), passi(4))
        Assert.Equal(Lingua_Sistema.MSG174, testi(0))
        Assert.Equal(Lingua_Sistema.MSG174, testi(1))
        Assert.StartsWith(Lingua_Sistema.MSG176 & " '+393331111111'", testi(2))
        Assert.Equal({Lingua_Sistema.MSG174, Lingua_Sistema.MSG175}, testi.Skip(3))

        ' A new start of the program finds the rows again.
        Programma_My.Forms.Frm_Lista = Nothing
        Dim dopo As String() = Nothing
        QuandoAperta(Of Frm_Lista)(
            Sub(l)
                dopo = Righe(l.List_Numeri)
                l.BT_Esci.PerformClick()
            End Sub)
        ' With Frm_Lista set to Nothing, the default-instance property builds a new list window
        ' that loads its rows from the database.
        Avvia().Database.PerformClick()
        Assert.Equal(passi(2), dopo)
    End Sub

    <Fact>
    Sub Le_ricerche_della_rubrica_seguono_i_loro_commenti()
        Avvia_Con("Primo|+390001", "Secondo|+390001")
        Dim nome = "nessuno"
        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        ' Both rows match. RS_Cerca returns the count and writes the name of the last match into
        ' its argument; with no match it returns 0 and leaves the argument as it was.
        Assert.Equal(2, Database.RS_Cerca(Database.RS, Database.CONN, "SELECT * FROM Utente WHERE Numero='+390001'", nome))
        Assert.Equal("Secondo", nome)
        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        Assert.Equal(0, Database.RS_Cerca(Database.RS, Database.CONN, "SELECT * FROM Utente WHERE Numero='+399999'", nome))
        Assert.Equal("Secondo", nome)

        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        ' Like Esegui, RS_Aggiorna and RS_Cancella return False on success and True on failure.
        Assert.False(Database.RS_Aggiorna(Database.RS, Database.CONN, "UPDATE Utente SET Nominativo='Terzo' WHERE Numero='+390001'"))
        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        Assert.False(Database.RS_Cancella(Database.RS, Database.CONN, "DELETE * FROM Utente WHERE Numero='+390001'"))
        Assert.True(Esegui("INSERT INTO Nessuna (Numero) values ('+390002')"))
        Database.Conn_Crea(Database.CONN)
        ' The path ERRORE gives a connection that fails, so the update reports True.
        Database.Conn_Percorso(Database.CONN, "ERRORE")
        Assert.True(Database.RS_Aggiorna(Database.RS, Database.CONN, "UPDATE Utente SET Nominativo='x'"))
        Database.Conn_Crea(Database.CONN)
        Database.Conn_Percorso(Database.CONN, Path_Database)
        ' The delete removed both rows, so the search over the whole table counts 0.
        Assert.Equal(0, Database.RS_Cerca(Database.RS, Database.CONN, "SELECT * FROM Utente", nome))
    End Sub

End Class
