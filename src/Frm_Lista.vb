''' <summary>
''' Shows the rows of the Utente table in List_Numeri and lets the user add, change or delete one
''' row at a time. The toolbar handlers record the pending operation in Funzione and copy the
''' selected row's ID, name and number into the Fun_ fields. BT_Salva_Click then builds the matching
''' SQL, runs it through the Database helpers, resets the editing controls and reloads the list.
''' Delete asks for confirmation and calls BT_Salva_Click itself, while insert and modify wait for
''' the user to press Salva. Any change of selection in the list cancels an edit in progress.
''' </summary>
Public Class Frm_Lista

    ''' <summary>
    ''' Pending operation: "MODIFICA", "INSERISCI", "ELIMINA" or empty. Only these three values make
    ''' BT_Salva_Click run a query.
    ''' </summary>
    Dim Funzione As String = ""
    Dim Fun_Nome As String = ""
    Dim Fun_Numero As String = ""
    ''' <summary>
    ''' ID of the chosen row, taken as text from the first list column and turned into a number with
    ''' Val in the WHERE clauses.
    ''' </summary>
    Dim Fun_Posizione As String = ""

    Private Sub Frm_Lista_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Frm_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Aggiorna_Lingua()
        Aggiorna_Lista()
    End Sub


    ''' <summary>
    ''' Clears the list first so rows are not shown twice, then prepares CONN with Path_Database and
    ''' reads every row of Utente.
    ''' </summary>
    Private Sub Aggiorna_Lista()
        List_Numeri.Items.Clear()
        Database.Conn_Crea(CONN)
        Database.Conn_Percorso(CONN, Path_Database)
        RS_Visualizza(RS, CONN, "SELECT * FROM Utente")
    End Sub
    ''' <summary>
    ''' Adds one ListView item per row, reading column 0 as an integer ID and columns 1 and 2 as
    ''' strings, so the table's column order decides what each list column shows. Opens and closes
    ''' Connessione itself and returns the number of rows added, for example 3 for a three-row
    ''' table.
    ''' </summary>
    Public Function RS_Visualizza(ByVal Recordset As OleDb.OleDbCommand, ByVal Connessione As OleDb.OleDbConnection, ByVal STSQL As String) As Integer
        Dim Comando As OleDb.OleDbCommand
        Dim ListV_Item As ListViewItem
        Dim Riga As Integer = 0
        Comando = New Data.OleDb.OleDbCommand(STSQL, Connessione)
        Connessione.Open()
        Dim DR As OleDb.OleDbDataReader = Comando.ExecuteReader()
        Do While DR.Read()
            ListV_Item = List_Numeri.Items.Add(DR.GetInt32(0).ToString())
            ListV_Item.SubItems.Add(DR.GetString(1))
            ListV_Item.SubItems.Add(DR.GetString(2))
            Riga = Riga + 1
        Loop
        DR.Close()
        Connessione.Close()
        Return Riga
    End Function
    Private Sub BT_Aggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Aggiorna.Click
        Aggiorna_Lista()
    End Sub
    Private Sub BT_Pulisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Pulisci.Click
        List_Numeri.Items.Clear()
    End Sub
    Private Sub BT_Esci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Esci.Click
        Me.Close()
    End Sub

    Private Sub Tool_Modifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Modifica.Click
        Funzione = "MODIFICA"
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = True
        TXT_Numero.Enabled = True
        BT_Annulla.Enabled = True
        BT_Salva.Enabled = True
        ' SelectedItems(0) needs a selected row. Tool_Modifica is enabled only while one is
        ' selected, as set in List_Numeri_ItemSelectionChanged.
        Fun_Posizione = List_Numeri.SelectedItems(0).SubItems(0).Text
        Fun_Nome = List_Numeri.SelectedItems(0).SubItems(1).Text
        Fun_Numero = List_Numeri.SelectedItems(0).SubItems(2).Text
        TXT_Nome.Text = Fun_Nome
        TXT_Numero.Text = Fun_Numero
    End Sub
    Private Sub Tool_Elimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Elimina.Click
        Funzione = "ELIMINA"
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False
        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False
        Fun_Posizione = List_Numeri.SelectedItems(0).SubItems(0).Text
        Fun_Numero = List_Numeri.SelectedItems(0).SubItems(2).Text
        ' Builds the prompt from MSG176, the quoted number, MSG177, a carriage return and MSG178.
        ' On Yes, Funzione is already "ELIMINA", so BT_Salva_Click deletes at once. On No, the
        ' fields stay disabled and nothing changes.
        If MsgBox(Lingua_Sistema.MSG176 & " '" & Fun_Numero & "' " & Lingua_Sistema.MSG177 & Chr(13) & Lingua_Sistema.MSG178, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Lingua_Sistema.MSG179) = MsgBoxResult.Yes Then ' User chose Yes.
            BT_Salva_Click(sender, e)
        End If
    End Sub
    Private Sub Tool_Inserisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Inserisci.Click
        Funzione = "INSERISCI"
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = True
        TXT_Numero.Enabled = True
        BT_Annulla.Enabled = True
        BT_Salva.Enabled = True
    End Sub
    ''' <summary>
    ''' Fires on every selection change, so picking another row drops any edit in progress: the text
    ''' boxes are emptied and disabled whatever the new selection. Delete and Modify need a selected
    ''' row, while Insert stays available.
    ''' </summary>
    Private Sub List_Numeri_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles List_Numeri.ItemSelectionChanged
        If List_Numeri.SelectedItems.Count = 0 Then
            Tool_Elimina.Enabled = False
            Tool_Modifica.Enabled = False
            Tool_Inserisci.Enabled = True
            TXT_Nome.Text = ""
            TXT_Numero.Text = ""
        Else
            Tool_Elimina.Enabled = True
            Tool_Modifica.Enabled = True
            Tool_Inserisci.Enabled = True
        End If
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False
        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False
    End Sub
    Private Sub BT_Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Annulla.Click
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False
        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False
        Funzione = ""
        Fun_Nome = ""
        Fun_Numero = ""
    End Sub
    ''' <summary>
    ''' Carries out the operation recorded in Funzione, then resets the edit controls, reports the
    ''' result and reloads the list, whichever branch ran.
    ''' </summary>
    Private Sub BT_Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Salva.Click
        Dim Condizione1 As Boolean = True
        Dim Nuovo_Nome As String = ""
        Dim Nuovo_Numero As String = ""
        Dim Risultato As Boolean = False
        Select Case Funzione
            Case "MODIFICA"
                Nuovo_Nome = TXT_Nome.Text
                Nuovo_Numero = TXT_Numero.Text
                Database.Conn_Crea(CONN)
                Database.Conn_Percorso(CONN, Path_Database)
                ' The row is found by its ID in the Pos. column, as for ELIMINA, so another row
                ' with the same number keeps its values. Doubled quotes keep apostrophes in names
                ' inside the SQL literal.
                Risultato = Database.RS_Aggiorna(RS, CONN, "UPDATE Utente SET Nominativo='" & Replace(Nuovo_Nome, "'", "''") & "', Numero='" & Replace(Nuovo_Numero, "'", "''") & "' WHERE ID=" & Val(Fun_Posizione))
            Case "INSERISCI"
                Nuovo_Nome = TXT_Nome.Text
                Nuovo_Numero = TXT_Numero.Text
                Database.Conn_Crea(CONN)
                Database.Conn_Percorso(CONN, Path_Database)
                ' Only the name and number are given. The ID column is left to the database, and
                ' the new row appears after Aggiorna_Lista at the end.
                Risultato = Database.RS_Inserisci(RS, CONN, "INSERT INTO Utente (Nominativo, Numero) values ('" & Replace(Nuovo_Nome, "'", "''") & "','" & Replace(Nuovo_Numero, "'", "''") & "')")
            Case "ELIMINA"
                Database.Conn_Crea(CONN)
                Database.Conn_Percorso(CONN, Path_Database)
                ' Val turns the stored ID text into a number: "12" gives 12, and text with no
                ' leading digits gives 0.
                Risultato = Database.RS_Cancella(RS, CONN, "DELETE * FROM Utente WHERE ID=" & Val(Fun_Posizione))
        End Select
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False
        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False
        Funzione = ""
        Fun_Nome = ""
        Fun_Numero = ""
        ' Condizione1 is always True, so the second case matches a successful result. When
        ' Funzione was empty, no branch above ran, Risultato stays False and MSG174 is shown.
        Select Case Risultato
            Case False
                MsgBox(Lingua_Sistema.MSG174, MsgBoxStyle.Information, "...")
            Case Condizione1
                MsgBox(Lingua_Sistema.MSG175, MsgBoxStyle.Information, "...")
        End Select
        Aggiorna_Lista()
    End Sub

    Private Sub List_Numeri_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List_Numeri.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Sets the form title, button captions, labels and list column headers from Lingua_Sistema. It
    ''' is called on Load, before the list is filled.
    ''' </summary>
    Private Sub Aggiorna_Lingua()
        Me.Text = Lingua_Sistema.FORM_LISTA
        BT_Annulla.Text = Lingua_Sistema.BT_SCHEDA_ANNULLA
        BT_Salva.Text = Lingua_Sistema.BT_SCHEDA_SALVA
        BT_Esci.Text = Lingua_Sistema.BT_SCHEDA_ESCI
        BT_Aggiorna.Text = Lingua_Sistema.BT_LISTA_AGGIORNA
        BT_Pulisci.Text = Lingua_Sistema.BT_LISTA_PULISCI
        Label24.Text = Lingua_Sistema.LBL24
        Label29.Text = Lingua_Sistema.LBL29
        List_MasterPos.Text = Lingua_Sistema.LISTA_POSIZIONE
        List_MasterNome.Text = Lingua_Sistema.LISTA_NOME
        List_MasterNumero.Text = Lingua_Sistema.LISTA_NUMERO
    End Sub

End Class
