Imports Configuratore_VELVATEC

''' <summary>Unit commands: thermostat, status monitor, SMS alarm texts, DTMF and master/slave.</summary>
Public Class TermostatoTest
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test and disposes it afterwards, so Chiudi runs once
    ''' at the end of every test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi()
    End Sub

    ''' <summary>
    ''' Delegates to the helper in IngressiUsciteTest, so both test classes read the text a button
    ''' produces in the same way.
    ''' </summary>
    Private Function Messaggio(pulsante As Button) As String
        Return IngressiUsciteTest.Messaggio(pulsante)
    End Function

    ''' <summary>Sets the mode, the alarm thresholds and the temperature to keep, as job 1 does.</summary>
    Private Sub Imposta(f As Frm_Menu)
        ' Checking the Imposta radio before pressing Esegui makes the button write the chosen
        ' mode; the Richiedi radio instead reads it back.
        f.RD_Funzionamento_Modalita_Imposta.Checked = True
        f.CMB_Funzionamento_Modalita_Modo.SelectedIndex = 2
        Premi(f.BT_Funzionamento_Modalita_Esegui)
        ' Threshold values are typed in the same signed, padded form the lists show, such as "-03
        ' °C".
        f.CMB_Allarmi_TemperaturaMIN.Text = "-03 °C"
        Premi(f.BT_Allarmi_TemperaturaMIN_Esegui)
        f.CMB_Allarmi_TemperaturaMAX.Text = "+20 °C"
        Premi(f.BT_Allarmi_TemperaturaMAX_Esegui)
        f.CMB_Funzionamento_Temperature_Mantenere.Text = "25"
        Premi(f.BT_Funzionamento_Temperature_Mantenere_Esegui)
    End Sub

    <Fact>
    Sub Funzionamento_modo_tempi_temperature_e_soglie()
        Dim f = Connetti("VELVATEC139")
        Assert.Equal("Funzionamento", f.Tab_Funz.Text)
        ' Right after connecting, the lists already hold values, here +08 °C and 21, before any
        ' command is sent.
        Assert.Equal("+08 °C", f.CMB_Allarmi_TemperaturaMIN.Text)
        Assert.Equal("21", f.CMB_Funzionamento_Temperature_Mantenere.Text)
        Assert.DoesNotContain("Minima", f.CMB_Allarmi_TemperaturaMIN.Items.Cast(Of String).Concat(f.CMB_Funzionamento_Temperature_Mantenere.Items.Cast(Of String)))
        Imposta(f)
        ' Index 0 is selected and then only a read is requested, so the combo returning to 2 shows
        ' the value comes back from the unit and not from the form.
        f.CMB_Funzionamento_Modalita_Modo.SelectedIndex = 0
        f.RD_Funzionamento_Modalita_Richiedi.Checked = True
        Premi(f.BT_Funzionamento_Modalita_Esegui)
        Assert.Equal(2, f.CMB_Funzionamento_Modalita_Modo.SelectedIndex)
        f.CMB_Funzionamento_Inibizione_Temp.Text = "10"
        Premi(f.BT_Funzionamento_Inibizione_Temp_Esegui)
        f.CMB_Funzionamento_Inibizione_Caldaia.Text = "15"
        Premi(f.BT_Funzionamento_Inibizione_Caldaia_Esegui)
        Premi(f.BT_Funzionamento_Temperature_Azzera_Esegui)
        ' The button's text is MSG034 followed by the reported reading, 21.5 °C.
        Assert.Equal(Lingua_Sistema.MSG034 & " 21.5 °C", Messaggio(f.BT_Funzionamento_Temperature_TempRilevata_Esegui))
        ' Some fragments stop before their closing parenthesis, so the match does not depend on
        ' what follows the value.
        For Each risposta In {"(ALLMIN: -03", "(ALLMAX: +20", "(Temperatura impostata: 25)", "(Tempo inibizione temperatura: 10 min)",
                              "(Tempo inibizione caldaia: 15 min)", "(Temperature memorizzate cancellate)"}
            Assert.Contains(risposta, f.TXT_LOG.Text)
        Next
    End Sub

    <Fact>
    Sub Il_monitor_di_stato_mostra_lo_stato_dell_unita()
        Dim f = Connetti("VELVATEC139")
        Imposta(f)
        Premi(f.BT_AttivaMonitor)
        Assert.True(MONITOR_STATO)
        ' The fields are filled after the monitor starts, so the test waits for both before
        ' asserting.
        Attendi(Function() f.TXT_Attuale.Text <> "" AndAlso f.TXT_Allarme.Text <> "")
        Assert.Equal("21.5 °C", f.TXT_Attuale.Text)
        ' StartsWith is used because these fields carry more text after the number.
        Assert.StartsWith("18.0", f.TXT_Minima.Text)
        Assert.StartsWith("24.5", f.TXT_Massima.Text)
        ' The threshold shows the 25 that Imposta sent.
        Assert.StartsWith("+25", f.TXT_SogliaTemp.Text)
        Assert.Equal(Lingua_Sistema.MSG016, f.TXT_Modalita.Text)
        Assert.StartsWith("-03", f.TXT_AllarmeMIN.Text)
        Assert.StartsWith("+20", f.TXT_AllarmeMAX.Text)
        Assert.Equal(Lingua_Sistema.MSG011, f.TXT_Allarme.Text)
    End Sub

    <Fact>
    Sub Testo_SMS_di_allarme_secondo_il_modello_e_la_scelta()
        Dim f = Connetti("VELVATEC139")
        f.VELVATEC139.SelectedIndex = 2
        f.TXT_SMSAllarmi_Testo.Text = "Caldaia in blocco"
        Premi(f.BT_SMSAllarmi_Esegui)
        Assert.Contains("(Messaggio memorizzato: Caldaia in blocco)", f.TXT_LOG.Text)
        ' An empty text is answered with MSG166, and Timer_Invio stays disabled, so nothing is
        ' left waiting to be sent.
        f.TXT_SMSAllarmi_Testo.Text = ""
        Assert.Equal(Lingua_Sistema.MSG166, Messaggio(f.BT_SMSAllarmi_Esegui))
        Assert.False(f.Timer_Invio.Enabled)
    End Sub

    <Fact>
    Sub DTMF_password_filtro_e_tempi_dei_rele()
        Dim f = Connetti("VELVATEC140")
        f.CHK_DTMF_Password_ON.Checked = True
        Premi(f.BT_DTMF_Password_Esegui)
        f.CHK_DTMF_Filtro_ON.Checked = True
        Premi(f.BT_DTMF_Filtro_Esegui)
        ' With Imposta checked, each Esegui writes one relay time; switching to Richiedi lets one
        ' request read both back as 07 and 09.
        f.RD_DTMF_Attivazione_Imposta.Checked = True
        f.CMB_DTMF_Attivazione_Tempo1.Text = "07"
        Premi(f.BT_DTMF_Attivazione_Esegui1)
        f.CMB_DTMF_Attivazione_Tempo2.Text = "09"
        Premi(f.BT_DTMF_Attivazione_Esegui2)
        f.RD_DTMF_Attivazione_Richiedi.Checked = True
        Dim testo = Messaggio(f.BT_DTMF_Attivazione_Richiesta)
        Assert.Contains(Lingua_Sistema.MSG037 & " 1: 07 " & Lingua_Sistema.MSG030, testo)
        Assert.Contains(Lingua_Sistema.MSG037 & " 2: 09 " & Lingua_Sistema.MSG030, testo)
        ' Turning the password and the filter on shows up in the log as SIC1 and FIL1 set to 1.
        Assert.Contains("(SIC1: 1", f.TXT_LOG.Text)
        Assert.Contains("(FIL1: 1", f.TXT_LOG.Text)
    End Sub

    <Fact>
    Sub Master_Slave_tipo_attesa_e_tempo_uscita()
        Dim f = Connetti("VELVATEC138")
        ' Connecting again fills the lists again, in place of what they held.
        f.BT_ApriCOM.PerformClick()
        ' Waits, with a limit of 20, until more than one tab is present and the progress bar is
        ' back at 0.
        f.BT_ApriCOM.PerformClick()
        Attendi(Function() f.TabControl1.TabPages.Count > 1 AndAlso f.ProgressBar.Value = 0, 20)
        ' Exactly 99 entries; a second fill appended to the first would give 198 and fail here.
        Assert.Equal(99, f.CMB_MasterSlave_TempoUscita.Items.Count)
        f.CMB_MasterSlave_Tipo.SelectedIndex = 1
        Premi(f.BT_MasterSlave_Tipo_Esegui)
        ' Index 0 is selected before a read, so the reply naming Slave and the index returning to
        ' 1 prove the value came from the unit.
        f.CMB_MasterSlave_Tipo.SelectedIndex = 0
        f.CHK_MasterSlave_Richiesta.Checked = True
        Assert.Equal(Lingua_Sistema.MSG038 & " Slave", Messaggio(f.BT_MasterSlave_Tipo_Esegui))
        Assert.Equal(1, f.CMB_MasterSlave_Tipo.SelectedIndex)

        f.CMB_MasterSlave_Tempo.Text = "30"
        Premi(f.BT_MasterSlave_Tempo_Esegui)
        ' Same pattern: 50 is typed but not sent, and the read restores 30.
        f.CMB_MasterSlave_Tempo.Text = "50"
        f.CHK_MasterSlave_Tempo_Richiesta.Checked = True
        Assert.Equal(Lingua_Sistema.MSG039 & " 30 " & Lingua_Sistema.MSG040, Messaggio(f.BT_MasterSlave_Tempo_Esegui))
        Assert.Equal("30", f.CMB_MasterSlave_Tempo.Text)

        f.CMB_MasterSlave_TempoUscita.Text = "05"
        Premi(f.BT_MasterSlave_TempoUscita_Esegui)
        Assert.Contains("(Tempo di attivazione impostato: 05 sec", f.TXT_LOG.Text)
    End Sub

End Class
