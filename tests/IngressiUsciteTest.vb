Imports Configuratore_VELVATEC

''' <summary>Unit commands: inputs, outputs, in/out and mains failure.</summary>
Public Class IngressiUsciteTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes of it afterwards, so Chiudi runs
    ''' after every test here, failed ones included.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi()
    End Sub

    ''' <summary>Presses a button whose answer the program shows in a message box, and returns its text.</summary>
    Public Shared Function Messaggio(pulsante As Button) As String
        ' The reply is set up before the press, because the message box opens during Premi;
        ' Attendi then holds until exactly one text has been collected, and that text is returned.
        Dim testi As New List(Of String)
        Rispondi("OK", testi)
        Premi(pulsante)
        Attendi(Function() testi.Count = 1)
        Return testi(0)
    End Function

    <Fact>
    Sub Logica_di_allarme_impostata_e_richiesta_sui_due_formati()
        Dim f = Connetti("VELVATEC133")
        f.CMB_Ingressi_AllarmeIngresso.Text = "2"
        f.RD_Ingressi_AllarmeBasso.Checked = True
        Premi(f.BT_Ingressi_AllarmeEsegui)
        ' With the request box checked, the same button asks the unit instead of setting it, and
        ' the answer comes back in a message box.
        f.CHK_Ingressi_LogicaRichiedi.Checked = True
        Dim testo = Messaggio(f.BT_Ingressi_AllarmeEsegui)
        Assert.Contains(Lingua_Sistema.MSG033 & " 2:" & vbCr & Lingua_Sistema.MSG026 & " Allarme: Basso;", testo)
        Assert.Contains(Lingua_Sistema.MSG033 & " 1:" & vbCr & Lingua_Sistema.MSG026 & " Allarme: Alto;", testo)

        ' VELVATEC145 answers in one line that gives each level as its position in "BAV" (V gives
        ' 2), so the program must turn that number back into MSG022.
        f = Connetti("VELVATEC145")
        f.CMB_Ingressi_AllarmeIngresso.Text = "3"
        f.RD_Ingressi_AllarmeVariazione.Checked = True
        Premi(f.BT_Ingressi_AllarmeEsegui)
        f.CHK_Ingressi_LogicaRichiedi.Checked = True
        testo = Messaggio(f.BT_Ingressi_AllarmeEsegui)
        Assert.Contains(Lingua_Sistema.MSG025 & " 3:" & vbCr & Lingua_Sistema.MSG026 & " " & Lingua_Sistema.MSG022 & ";", testo)
    End Sub

    <Fact>
    Sub Tempi_ripristino_e_testo_SMS_degli_ingressi()
        Dim f = Connetti("VELVATEC145")
        f.CMB_Ingressi_TempoIngresso.Text = "1"
        f.RD_Ingressi_TempoInibizione.Checked = True
        f.CMB_Ingressi_TempoTempo.Text = "07"
        Premi(f.BT_Ingressi_TempoEsegui)
        ' The inhibition and observation times are sent one after the other through the same
        ' button, with only the radio button and the value changed.
        f.RD_Ingressi_TempoOsservazione.Checked = True
        f.CMB_Ingressi_TempoTempo.Text = "12"
        Premi(f.BT_Ingressi_TempoEsegui)
        f.CMB_Ingressi_RipristinoInibizione.Text = "1"
        f.RD_Ingressi_RipristinoAttiva.Checked = True
        Premi(f.BT_Ingressi_RipristinoInibizione)
        f.CHK_Ingressi_TempoRichiedi.Checked = True
        ' On VELVATEC145 one answer line packs level, inhibition time, restore flag and
        ' observation time for each input, and the program must split them into these three texts
        ' for input 1.
        Dim testo = Messaggio(f.BT_Ingressi_TempoEsegui)
        Assert.Contains(Lingua_Sistema.MSG027 & " 07 " & Lingua_Sistema.MSG028 & vbCr & Lingua_Sistema.MSG029 & " 12 " & Lingua_Sistema.MSG030 &
                        vbCr & Lingua_Sistema.MSG031 & " " & Lingua_Sistema.MSG024, testo)

        f.CMB_Ingressi_SMSIngresso.Text = "2"
        ' Index 1 of the level list must be sent as level B, as the unit's echo in the log shows.
        f.CMB_Ingressi_SMSLivello.SelectedIndex = 1
        f.TXT_Ingressi_SMSTesto.Text = "Porta aperta"
        Premi(f.BT_Ingressi_SMSEsegui)
        Assert.Contains("(Testo SMS ingresso 2 livello B: Porta aperta", f.TXT_LOG.Text)
        ' An empty SMS text must be refused with MSG148, and Timer_Invio must not be left running.
        f.TXT_Ingressi_SMSTesto.Text = ""
        Assert.Equal(Lingua_Sistema.MSG148, Messaggio(f.BT_Ingressi_SMSEsegui))
        Assert.False(f.Timer_Invio.Enabled)
    End Sub

    <Fact>
    Sub Uscite_manuali_apricancello_e_ripristino()
        Dim f = Connetti("VELVATEC133")
        f.CMB_Uscite_ManualeRele.Text = "2"
        f.RD_Uscite_ManualeBistabileON.Checked = True
        Premi(f.BT_Uscite_ManualeEsegui)
        f.RD_Uscite_ManualeMonostabile.Checked = True
        f.CMB_Uscite_ManualeTempo.Text = "05"
        Premi(f.BT_Uscite_ManualeEsegui)
        ' Bistabile as the gate-opener time is expected to go out as 00 seconds, as the check on
        ' the log below shows.
        f.CMB_Uscite_ApricancelloTempo.Text = "Bistabile"
        Premi(f.BT_Uscite_ApricancelloEsegui)
        f.CHK_Uscite_RipristinoAttiva.Checked = True
        Premi(f.BT_Uscite_RipristinoEsegui)
        Assert.Contains("(Commutazione uscita 2: ON)", f.TXT_LOG.Text)
        Assert.Contains("(Commutazione uscita 2: 05)", f.TXT_LOG.Text)
        Assert.Contains("(Tempo di attivazione impostato: 00 sec", f.TXT_LOG.Text)
        Assert.Contains("Ripristino rele: ON", f.TXT_LOG.Text)

        ' On VELVATEC134 the expected echo has an empty output number, so no relay number may be
        ' sent for this model.
        f = Connetti("VELVATEC134")
        f.RD_Uscite_ManualeBistabileOFF.Checked = True
        Premi(f.BT_Uscite_ManualeEsegui)
        Assert.Contains("(Commutazione uscita : OFF)", f.TXT_LOG.Text)
    End Sub

    <Fact>
    Sub Ingresso_abbinato_a_un_uscita_o_a_nessuna()
        Dim f = Connetti("VELVATEC145")
        ' Unchecked, the button sets a link; checked, it asks for all links and shows them in a
        ' message box.
        f.CHK_InOut_Ingresso.Checked = False
        f.CMB_InOut_Ingresso.Text = "2"
        f.CMB_InOut_Uscita.Text = "3"
        Premi(f.BT_InOut_Esegui)
        f.CMB_InOut_Ingresso.Text = "4"
        ' Index 0 of the output list must mean no output, shown as MSG047 in the answer.
        f.CMB_InOut_Uscita.SelectedIndex = 0
        Premi(f.BT_InOut_Esegui)
        f.CHK_InOut_Ingresso.Checked = True
        Dim testo = Messaggio(f.BT_InOut_Esegui)
        Assert.Contains(Lingua_Sistema.MSG049 & " 2: " & Lingua_Sistema.MSG046 & "3" & vbCr, testo)
        Assert.Contains(Lingua_Sistema.MSG049 & " 4: " & Lingua_Sistema.MSG047 & vbCr, testo)
    End Sub

    <Fact>
    Sub Avviso_mancanza_rete_attivato_disattivato_e_richiesto()
        ' With firmware 5.1 the mains-failure tab must be among the pages.
        Dim f = Connetti("VELVATEC133", "5.1")
        Assert.Contains(f.Tab_PWR, f.TabControl1.TabPages.Cast(Of TabPage))
        f.RD_MancanzaAlim_ReteAttiva.Checked = True
        Assert.StartsWith(Lingua_Sistema.MSG042, Messaggio(f.BT_MancanzaAlim_ReteOnOff_Esegui))
        f.CHK_MancanzaAlim_ReteStato.Checked = True
        ' After activation the request must also start with MSG042, so it reports the state last
        ' set.
        Assert.StartsWith(Lingua_Sistema.MSG042, Messaggio(f.BT_MancanzaAlim_ReteRichiedi_Esegui))
        f.RD_MancanzaAlim_ReteDisattiva.Checked = True
        Assert.StartsWith(Lingua_Sistema.MSG041, Messaggio(f.BT_MancanzaAlim_ReteOnOff_Esegui))
    End Sub

End Class
