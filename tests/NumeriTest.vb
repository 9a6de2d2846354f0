Imports Configuratore_VELVATEC

''' <summary>Unit commands: phone numbers and alerts.</summary>
Public Class NumeriTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Chiudi also disposes the unit that Connetti created, so each test starts with a new one.
        Chiudi()
    End Sub

    Private Function Colonna(lista As ListView, indice As Integer) As String()
        ' Takes one subitem of every row, trimmed. As the asserts read them, List_Master has the
        ' position at 0, the number at 1 and the name at 2.
        Return lista.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(indice).Text.Trim()).ToArray()
    End Function

    Private Function Connetti_Con_Rubrica_Vuota(modello As String) As Frm_Menu
        ' The phone book is emptied after connecting, so any name found later comes only from what
        ' the test stores.
        Dim f = Connetti(modello)
        RubricaTest.Esegui("DELETE * FROM Utente")
        Return f
    End Function

    Private Function Nome(numero As String) As String
        ' With SELECT * the row reads ID, name, number, and Leggi returns the second column of the
        ' last match, so this gives the stored name of that number.
        Return RubricaTest.Leggi("SELECT * FROM Utente WHERE Numero='" & numero & "'")
    End Function

    <Fact>
    Sub Numeri_Master_memorizza_cancella_richiedi_e_rifiuta_un_numero_errato()
        Dim f = Connetti_Con_Rubrica_Vuota("VELVATEC133")
        Dim testi As New List(Of String)
        f.RD_NumeriTelefono_MasterMem.Checked = True
        f.CMB_NumeriTelefono_MasterPos.Text = "1"
        f.TXT_NumeriTelefono_MasterNumero.Text = "+393331234567"
        f.TXT_NumeriTelefono_MasterNome.Text = "Mario"
        ' The Yes answer is queued before the click, and Premi then waits for the unit's reply and
        ' a quiet log before the list is read.
        Rispondi("Yes", testi)
        Premi(f.BT_NumeriTelefono_MasterEsegui)
        Assert.Equal("+393331234567", Colonna(f.List_Master, 1)(0))
        Assert.Equal("Mario", Colonna(f.List_Master, 2)(0))

        ' A number already in the phone book asks before its name is replaced.
        f.CMB_NumeriTelefono_MasterPos.Text = "2"
        f.TXT_NumeriTelefono_MasterNome.Text = "Mario Rossi"
        ' Two Yes answers are queued because this store asks twice; testi(2) is the second text,
        ' so the phone-book question comes after the send confirmation.
        Rispondi("Yes", testi)
        Rispondi("Yes", testi)
        Premi(f.BT_NumeriTelefono_MasterEsegui)
        Assert.StartsWith(Lingua_Sistema.MSG162, testi(2))
        ' Both positions show the new name of the shared number, and the other six of the eight
        ' rows stay empty.
        Assert.Equal({"Mario Rossi", "Mario Rossi", "", "", "", "", "", ""}, Colonna(f.List_Master, 2))

        f.RD_NumeriTelefono_MasterCanc.Checked = True
        f.CMB_NumeriTelefono_MasterPos.Text = "1"
        ' Answering No must stop before anything is sent: the send timer stays off and the
        ' progress bar at 0. PerformClick alone is enough, since no reply follows.
        Rispondi("No")
        f.BT_NumeriTelefono_MasterEsegui.PerformClick()
        Assert.False(f.Timer_Invio.Enabled)
        Assert.Equal(0, f.ProgressBar.Value)
        Rispondi("Yes", testi)
        Premi(f.BT_NumeriTelefono_MasterEsegui)
        ' Deleting position 1 empties only that number, and position 2 keeps it.
        Assert.Equal({"", "+393331234567", "", "", "", "", "", ""}, Colonna(f.List_Master, 1))

        ' The list is cleared first, so the request refills it from the unit's reply alone: eight
        ' rows, positions 1 to 8.
        Premi(f.BT_PulisciMaster)
        f.RD_NumeriTelefono_MasterRichiedi.Checked = True
        Premi(f.BT_NumeriTelefono_MasterEsegui)
        Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8"}, Colonna(f.List_Master, 0))
        Assert.Equal("Mario Rossi", Colonna(f.List_Master, 2)(1))

        f.RD_NumeriTelefono_MasterMem.Checked = True
        ' This number lacks the +39 prefix and is refused: one OK box joins MSG155 and MSG156 with
        ' a carriage return. Skip(4) passes the four texts recorded earlier (one store, two for
        ' the second store, one delete).
        f.TXT_NumeriTelefono_MasterNumero.Text = "3331234567"
        Rispondi("OK", testi)
        Premi(f.BT_NumeriTelefono_MasterEsegui)
        Assert.Equal({Lingua_Sistema.MSG155 & vbCr & Lingua_Sistema.MSG156}, testi.Skip(4))
        Assert.False(f.Timer_Invio.Enabled)
    End Sub

    <Fact>
    Sub Associa_da_un_nome_a_un_numero_Master_della_lista()
        Dim f = Connetti_Con_Rubrica_Vuota("VELVATEC138")
        f.RD_NumeriTelefono_MasterMem.Checked = True
        f.TXT_NumeriTelefono_MasterNumero.Text = "+393337654321"
        Rispondi("Yes")
        Premi(f.BT_NumeriTelefono_MasterEsegui)

        ' Tool_Associa acts on the selected row; Annulla ends the edit without saving and leaves
        ' Salva disabled.
        f.List_Master.Items(0).Selected = True
        f.Tool_Associa.PerformClick()
        Premi(f.BT_Annulla)
        Assert.False(f.BT_Salva.Enabled)

        f.List_Master.Items(0).Selected = True
        f.Tool_Associa.PerformClick()
        f.TXT_Nome.Text = "Anna"
        Dim testi As New List(Of String)
        Rispondi("OK", testi)
        Premi(f.BT_Salva)
        ' MSG174 is the only box, and the name reaches both the phone book (read back through
        ' Nome) and the list's name column.
        Assert.Equal({Lingua_Sistema.MSG174}, testi)
        Assert.Equal("Anna", Nome("+393337654321"))
        Assert.Equal("Anna", Colonna(f.List_Master, 2)(0))
        ' BT_PulisciMaster removes the rows, not just their texts.
        Premi(f.BT_PulisciMaster)
        Assert.Empty(f.List_Master.Items)
    End Sub

    <Fact>
    Sub Numeri_Apricancello_memorizza_richiedi_associa_e_cancella()
        Dim f = Connetti_Con_Rubrica_Vuota("VELVATEC134")
        f.RD_NumeriTelefono_ApricancelloMem.Checked = True
        f.TXT_NumeriTelefono_ApricancelloNumero.Text = "+393339999999"
        f.TXT_NumeriTelefono_ApricancelloNome.Text = "Cancello"
        ' Storing a gate number with a name also writes that name into the phone book.
        Rispondi("Yes")
        Premi(f.BT_NumeriTelefono_ApricancelloEsegui)
        Assert.Equal("Cancello", Nome("+393339999999"))

        f.RD_NumeriTelefono_ApricancelloRichiedi.Checked = True
        Premi(f.BT_NumeriTelefono_ApricancelloEsegui)
        ' The gate list has no position column: column 0 is the number and column 1 the name.
        Assert.Equal({"+393339999999"}, Colonna(f.List_Apricancello, 0))
        Assert.Equal({"Cancello"}, Colonna(f.List_Apricancello, 1))

        f.List_Apricancello.Items(0).Selected = True
        f.Tool_AssociaApricancello.PerformClick()
        f.TXT_NomeApricancello.Text = "Cancello grande"
        Rispondi("OK")
        Premi(f.BT_SalvaApricancello)
        Assert.Equal({"+393339999999"}, Colonna(f.List_Apricancello, 0))
        Assert.Equal({"Cancello grande"}, Colonna(f.List_Apricancello, 1))

        f.RD_NumeriTelefono_ApricancelloCanc.Checked = True
        ' No must send nothing, as for the Master delete.
        Rispondi("No")
        f.BT_NumeriTelefono_ApricancelloEsegui.PerformClick()
        Assert.False(f.Timer_Invio.Enabled)
        Assert.Equal(0, f.ProgressBar.Value)
        Rispondi("Yes")
        Premi(f.BT_NumeriTelefono_ApricancelloEsegui)
        f.RD_NumeriTelefono_ApricancelloRichiedi.Checked = True
        Premi(f.BT_NumeriTelefono_ApricancelloEsegui)
        ' After a confirmed delete, a new request brings back no numbers, so the list stays empty.
        Assert.Empty(f.List_Apricancello.Items)
        Premi(f.BT_PulisciApricancello)
    End Sub

    <Fact>
    Sub Avvisi_SMS_chiamate_rete_echo_e_avvio_restano_nell_unita()
        Dim f = Connetti("VELVATEC145")
        ' SMS alerts are stored for inputs 1 and 3, and calls for 2 and 3, each with its own
        ' command. The boxes are cleared between steps so that only the unit's answers can set
        ' them again.
        Dim sms = {f.CHK_Avvisi_SMS1, f.CHK_Avvisi_SMS2, f.CHK_Avvisi_SMS3}
        Dim chiamate = {f.CHK_Avvisi_Chiamata1, f.CHK_Avvisi_Chiamata2, f.CHK_Avvisi_Chiamata3}
        f.CHK_Avvisi_SMS1.Checked = True
        f.CHK_Avvisi_SMS3.Checked = True
        f.RD_Avvisi_SMSAttiva.Checked = True
        Premi(f.BT_Avvisi_SMSEsegui)
        For Each c In sms.Concat(chiamate)
            c.Checked = False
        Next
        f.CHK_Avvisi_Chiamata2.Checked = True
        f.CHK_Avvisi_Chiamata3.Checked = True
        f.RD_Avvisi_ChiamataAttiva.Checked = True
        Premi(f.BT_Avvisi_ChiamataEsegui)
        Assert.Equal({False, True, True}, chiamate.Select(Function(c) c.Checked))
        For Each c In sms.Concat(chiamate)
            c.Checked = False
        Next
        ' The read-all command must set all six boxes back from the unit: SMS 1 and 3, calls 2 and
        ' 3.
        Premi(f.BT_Avvisi_Esegui)
        Assert.Equal({True, False, True, False, True, True}, sms.Concat(chiamate).Select(Function(c) c.Checked))

        ' With the request box off the network alert is only stored. With it on, the unit's answer
        ' arrives in an OK box, which Attendi waits for because it can come after Premi returns;
        ' "07" comes back as 7.
        f.CHK_Avvisi_ReteRichiesta.Checked = False
        f.RD_Avvisi_ReteAttiva.Checked = True
        f.CMB_Avvisi_ReteAttiva.Text = "07"
        Premi(f.BT_Avvisi_ReteEsegui)
        f.CHK_Avvisi_ReteRichiesta.Checked = True
        Dim testi As New List(Of String)
        Rispondi("OK", testi)
        Premi(f.BT_Avvisi_ReteEsegui)
        Attendi(Function() testi.Count = 1)
        Assert.Contains(Lingua_Sistema.MSG043 & " 7 " & Lingua_Sistema.MSG044, testi(0))

        f.RD_Avvisi_Echo_Attiva.Checked = True
        f.CMB_Avvisi_Echo_Numero.Text = "3"
        Premi(f.BT_Avvisi_Echo_Esegui)
        f.RD_Avvisi_Echo_Disattiva.Checked = True
        Premi(f.BT_Avvisi_Echo_Esegui)
        f.RD_Avvisi_StartupAttiva.Checked = True
        Premi(f.BT_Avvisi_StartupON_Esegui)
        f.TXT_Avvisi_StartupTesto.Text = "Centrale accesa"
        Premi(f.BT_Avvisi_StartupTesto_Esegui)
        ' Echo on, echo off, the startup flag and the startup text each leave a line in TXT_LOG,
        ' and echo off is logged as 0.
        Assert.Contains("(ECHO: 3", f.TXT_LOG.Text)
        Assert.Contains("(ECHO: 0", f.TXT_LOG.Text)
        Assert.Contains("(Invio messaggio all'accensione: ON)", f.TXT_LOG.Text)
        Assert.Contains("(TSU: Centrale accesa", f.TXT_LOG.Text)

        ' An empty startup text is refused with MSG148, and nothing is sent.
        f.TXT_Avvisi_StartupTesto.Text = ""
        Rispondi("OK", testi)
        Premi(f.BT_Avvisi_StartupTesto_Esegui)
        Assert.Equal(Lingua_Sistema.MSG148, testi(1))
        Assert.False(f.Timer_Invio.Enabled)
    End Sub

    <Fact>
    Sub Limite_avvisi_chiamate_e_SMS_per_ingresso()
        Dim f = Connetti("VELVATEC145")
        f.CHK_Avvisi_LimiteChimate.Checked = False
        f.CMB_Avvisi_LimiteChimate.Text = "5"
        Premi(f.BT_Avvisi_LimiteChiamateEsegui)
        f.CHK_Avvisi_LimiteChimate.Checked = True
        Dim testi As New List(Of String)
        Rispondi("OK", testi)
        Premi(f.BT_Avvisi_LimiteChiamateEsegui)
        Attendi(Function() testi.Count = 1)
        ' The answer box holds MSG045 followed by the stored limit, 5.
        Assert.Equal(Lingua_Sistema.MSG045 & " 5", testi(0))

        ' Connetti restarts the program through Avvia and Chiudi, so this step talks to a new
        ' VELVATEC133 unit.
        f = Connetti("VELVATEC133")
        f.CMB_Avvisi_LimiteSMSIN.Text = "IN2"
        f.CMB_Avvisi_LimiteSMS.Text = "04"
        Premi(f.BT_Avvisi_LimiteSMSEsegui)
        ' The log shows the command with the chosen input and the limit as the two-digit text
        ' chosen.
        Assert.Contains("(ALN2: 04", f.TXT_LOG.Text)
    End Sub

End Class
