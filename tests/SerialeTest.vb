Imports System.IO
Imports Configuratore_VELVATEC

''' <summary>The serial line and the unit stand-in: connect, identify, passwords, reset, signal, monitor.</summary>
Public Class SerialeTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Chiudi disposes the unit and the windows after each test.
        Chiudi()
    End Sub

    <Fact>
    Sub Aggiorna_elenca_le_porte_impostate_e_Connetti_apre_e_chiude()
        Dim f = Avvia()
        Unita = New UnitaDiProva("VELVATEC133", "5.0")
        ' With a COM7 variable set to the unit's Porta, BT_Refresh lists COM7 after COM1, and
        ' opening COM7 reaches that unit.
        Environment.SetEnvironmentVariable("COM7", CStr(Unita.Porta))
        Try
            f.BT_Refresh.PerformClick()
            Assert.Equal({"COM1", "COM7"}, f.CMB_COM.Items.Cast(Of Object).Select(Function(x) CStr(x)))
            f.CMB_COM.Text = "COM7"
            f.CMB_Baud.Text = "19200"
            f.BT_ApriCOM.PerformClick()
            ' The status shows the port and its 19200/8/N/1 settings, and the port choice is saved
            ' in the settings file.
            Assert.Equal(Lingua_Sistema.MSG066 & " COM7 " & Lingua_Sistema.MSG068 & " (19200/8/N/1)", f.StatusBar_COM.Text)
            Assert.Contains("COM Aperta", f.TXT_LOG.Text)
            Assert.Contains("Porta=COM7", File.ReadAllText(Percorso_INI()))
            ' A second click closes the port: the button returns to its connect text and only the
            ' first tab is left.
            f.BT_ApriCOM.PerformClick()
            Assert.Equal(Lingua_Sistema.MSG069, f.StatusBar_COM.Text)
            Assert.Equal(Lingua_Sistema.BT_COM_CONNETTI_INI, f.BT_ApriCOM.Text)
            Assert.Equal(1, f.TabControl1.TabPages.Count)
        Finally
            ' Finally restores the variable, the baud and the saved port for later tests, even
            ' after a failure.
            Environment.SetEnvironmentVariable("COM7", Nothing)
            f.CMB_Baud.Text = "9600"
            Scrivi_INI(Percorso_INI(), "COM", "Porta", "COM1")
        End Try
    End Sub

    <Fact>
    Sub Il_PC_riconosce_l_unita_e_mostra_le_schede_del_modello()
        Dim f = Connetti("VELVATEC145")
        Assert.Equal("5.0", f.TXT_Firmware.Text)
        Assert.Equal("356938035643809", f.TXT_IMEI.Text)
        ' A VELVATEC145 unit must get the InOut and LimiteAvvisi tabs but not PWR, and its
        ' firmware and IMEI come from the unit's replies.
        Assert.Contains(f.Tab_InOut, f.TabControl1.TabPages.Cast(Of TabPage))
        Assert.Contains(f.Tab_LimiteAvvisi, f.TabControl1.TabPages.Cast(Of TabPage))
        Assert.DoesNotContain(f.Tab_PWR, f.TabControl1.TabPages.Cast(Of TabPage))
        Assert.Contains(Lingua_Sistema.MSG008, f.StatusBar_Connessione.Text)
    End Sub

    <Fact>
    Sub Segnale_e_tensione_arrivano_dall_unita()
        Dim f = Connetti("VELVATEC138")
        ' Both labels change on replies that follow the connection, so the test polls for them;
        ' CStr builds the expected voltage with the current culture's decimal separator.
        Attendi(Function() f.LBL_Info_reteGSM.Text = Lingua_Sistema.MSG010 & " 75%")
        Attendi(Function() f.LBL_Info_Tensione.Text = CStr(11.54) & "V")
    End Sub

    <Fact>
    Sub La_nuova_password_dell_unita_vale_da_subito_e_una_sbagliata_non_parte()
        Dim f = Connetti("VELVATEC133")
        Dim testi As New List(Of String)
        ' A password with a letter is refused before sending: one MSG143 box and no send timer.
        f.TXT_PasswordNEW.Text = "12a45"
        Rispondi("OK", testi)
        f.BT_PasswordEsegui.PerformClick()
        Assert.StartsWith(Lingua_Sistema.MSG143, testi.Single())
        Assert.False(f.Timer_Invio.Enabled)

        ' A valid password is sent. The confirmation box holds it between MSG017 and MSG018, and
        ' the program's password variable takes it at once, so the reset that follows uses it.
        f.TXT_PasswordNEW.Text = "54321"
        Rispondi("OK", testi)
        f.BT_PasswordEsegui.PerformClick()
        Attendi(Function() testi.Count = 2)
        Assert.Equal(Lingua_Sistema.MSG017 & "54321" & Lingua_Sistema.MSG018, testi(1))
        Assert.Equal("54321", password)
        Assert.Equal(0, f.ProgressBar.Value)
        Rispondi("Yes")
        f.BT_Info_Reset.PerformClick()
        Attendi(Function() f.TXT_LOG.Text.Contains("RESET") AndAlso f.ProgressBar.Value = 0)
    End Sub

    <Fact>
    Sub La_password_di_configurazione_cambia_solo_con_Si()
        ' The configuration password changes only in the program: No leaves the 12345 of the
        ' connection, and Yes takes the new value with no reply awaited.
        Dim f = Connetti("VELVATEC135")
        f.TXT_PasswordConfig.Text = "11111"
        Rispondi("No")
        f.BT_PasswordConfig_Conferma.PerformClick()
        Assert.Equal("12345", password)
        Rispondi("Yes")
        f.BT_PasswordConfig_Conferma.PerformClick()
        Assert.Equal("11111", password)
    End Sub

    <Fact>
    Sub Un_unita_che_tace_porta_al_login_e_la_password_giusta_la_riconosce()
        Dim f = Avvia()
        Unita = New UnitaDiProva("VELVATEC134", "5.0")
        ' TIMEOUT is lowered so the silent wait ends quickly and leads to the login; Chiudi sets
        ' it back to 40.
        TIMEOUT = 1
        ' The program starts with a password the unit does not accept, and the login message must
        ' show it in quotes.
        password = "11111"
        Dim messaggio As String = Nothing
        Dim errori As New List(Of String)
        Dim rimasta As Boolean
        QuandoAperta(Of LoginForm)(
            Sub(l)
                messaggio = l.LBL_Messaggio.Text
                ' A two-character password is refused with one OK box and the login stays open;
                ' then 12345 is accepted and becomes the program's password.
                l.PasswordTextBox.Text = "12"
                Rispondi("OK", errori)
                l.OK.PerformClick()
                rimasta = l.Visible
                l.PasswordTextBox.Text = "12345"
                l.OK.PerformClick()
            End Sub)
        f.BT_Refresh.PerformClick()
        f.CMB_COM.Text = "COM1"
        f.BT_ApriCOM.PerformClick()
        Attendi(Function() f.TXT_Modello.Text = "VELVATEC134", 30)
        Assert.Contains("'11111'", messaggio)
        Assert.Single(errori)
        Assert.True(rimasta)
        Assert.Equal("12345", password)
    End Sub

    <Fact>
    Sub Reset_chiede_conferma_e_con_Si_l_unita_risponde()
        Dim f = Connetti("VELVATEC139")
        Dim testi As New List(Of String)
        Rispondi("No", testi)
        f.BT_Info_Reset.PerformClick()
        ' No must send nothing; the question joins MSG140 and MSG141 with two carriage returns.
        Assert.Equal(Lingua_Sistema.MSG140 & vbCr & vbCr & Lingua_Sistema.MSG141, testi.Single())
        Assert.False(f.Timer_Invio.Enabled)
        Rispondi("Yes")
        f.BT_Info_Reset.PerformClick()
        Attendi(Function() f.TXT_LOG.Text.Contains("RESET") AndAlso f.ProgressBar.Value = 0)
    End Sub

    <Fact>
    Sub Il_monitor_seriale_non_si_connette_finche_Forza_PC_e_Forza_PC_exit_lo_stacca()
        Dim f = Avvia()
        Try
            Unita = New UnitaDiProva("VELVATEC140", "5.0")
            ' Technician functions are turned on first, which shows the monitor box.
            f.Menu_Config_Tecnico.PerformClick()
            f.CHK_Info_MonitorSeriale.Checked = True
            f.BT_Refresh.PerformClick()
            f.CMB_COM.Text = "COM1"
            f.BT_ApriCOM.PerformClick()
            Assert.True(f.BT_Info_ForzaPC.Visible AndAlso f.BT_Info_ForzaPCExit.Visible)
            Aspetta(4)
            Assert.Contains("*/PC", f.TXT_LOG.Text)
            Assert.Equal("", f.TXT_Modello.Text)
            f.BT_Info_ForzaPC.PerformClick()
            Attendi(Function() f.TXT_Modello.Text = "VELVATEC140" AndAlso f.ProgressBar.Value = 0, 20)
            ' Forza PC exit drops the model and leaves only the first tab, while the monitor flag
            ' stays on.
            f.BT_Info_ForzaPCExit.PerformClick()
            Attendi(Function() f.TXT_Modello.Text = "" AndAlso f.ProgressBar.Value = 0)
            Assert.Equal(1, f.TabControl1.TabPages.Count)
            Assert.True(MONITOR_SERIALE)
        Finally
            Togli_Funzioni_Tecnico()
        End Try
    End Sub

    <Fact>
    Sub EasySetup_scrive_nel_log_il_numero_che_chiama()
        Dim f = Connetti("VELVATEC133")
        ' Chiama makes the unit report an incoming call, and the step-by-step log must show the
        ' number and MSG091.
        Unita.Chiama("+393331234567")
        Attendi(Function() f.TXT_LOG_PassoPasso.Text.Contains("(+393331234567"))
        Assert.Contains(Lingua_Sistema.MSG091, f.TXT_LOG_PassoPasso.Text)
    End Sub

End Class
