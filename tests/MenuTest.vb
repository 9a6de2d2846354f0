Imports System.IO
Imports Configuratore_VELVATEC

''' <summary>The jobs of the main window that need no unit.</summary>
Public Class MenuTest

    <Fact>
    Sub Esci_chiede_conferma_e_No_tiene_aperta_la_finestra()
        Dim f = Avvia()
        Dim testi As New List(Of String)
        ' Each Rispondi starts its own polling timer, and the risposti set keeps two timers from
        ' answering the same box. The second No therefore waits for the question that Close raises
        ' after the one from Tool_Esci.
        Rispondi("No", testi)
        f.Tool_Esci.PerformClick()
        Rispondi("No", testi)
        f.Close()
        Assert.Equal({Lingua_Sistema.MSG064, Lingua_Sistema.MSG064}, testi)
        Assert.True(f.Visible)
        ' Chiudi disposes the forms instead of closing them, so no third exit question appears.
        Chiudi()
    End Sub

    <Fact>
    Sub Esci_con_Si_termina_il_programma()
        Chiudi()
        ' The program runs as its own mono process from Cartella, so its exit can be awaited with
        ' WaitForExit; the in-process window was closed just before.
        Dim p = Lancia(New ProcessStartInfo("mono", "ConfiguratoreVELVATEC.exe") With {.WorkingDirectory = Cartella, .UseShellExecute = False})
        Try
            ' With --sync the search waits until a visible window named exactly MenuStrip1 exists,
            ' and only the first id of the newline-separated list is used. The click at offset
            ' 30,10 must reach the exit command, because the next search waits for the exit
            ' question.
            Dim menu = Xdotool("search --sync --onlyvisible --name ""^MenuStrip1$""").Split(CChar(vbLf))(0)
            Xdotool("mousemove --window " & menu & " 30 10 click 1")
            Dim messaggio = Xdotool("search --sync --onlyvisible --name ""^Chiudi...$""").Split(CChar(vbLf))(0)
            ' Return presses the question's default button, and the program must end within 15
            ' seconds.
            Xdotool("mousemove --window " & messaggio & " 10 10 key Return")
            Assert.True(p.WaitForExit(15000))
        Finally
            ' Kill runs only if the program is still running, so a failed assertion leaves no
            ' process behind.
            If Not p.HasExited Then p.Kill()
            p.Dispose()
        End Try
    End Sub

    Private Function Xdotool(argomenti As String) As String
        ' Every call is wrapped in timeout 20, so a --sync search that never finds its window ends
        ' instead of hanging. Any non-zero exit code, timeout's included, fails the test. p is
        ' late bound because Lancia returns Object, and the trimmed output is the list of window
        ' ids.
        Dim p = Lancia(New ProcessStartInfo("timeout", "20 xdotool " & argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim uscita As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        p.Dispose()
        Return uscita.Trim()
    End Function

    <Fact>
    Sub Funzioni_Tecnico_si_salva_e_mostra_il_monitor_seriale()
        Dim f = Avvia()
        Try
            ' Turning technician functions on must show the serial monitor box at once, save
            ' Tecnico=True, and be read back by a fresh start. Finally turns them off in memory
            ' and in the file for later tests.
            f.Menu_Config_Tecnico.PerformClick()
            Assert.True(f.CHK_Info_MonitorSeriale.Visible)
            Assert.Contains("Tecnico=True", File.ReadAllText(Percorso_INI()))
            Assert.True(Avvia().Menu_Config_Tecnico.Checked)
        Finally
            Togli_Funzioni_Tecnico()
        End Try
    End Sub

    <Fact>
    Sub La_scelta_del_baud_si_salva()
        Dim f = Avvia()
        ' Index 4 of the baud list is expected to be 38400, and the choice is saved with no other
        ' action; the text is then put back to 9600 for later tests.
        f.CMB_Baud.SelectedIndex = 4
        Assert.Contains("Baud=38400", File.ReadAllText(Percorso_INI()))
        f.CMB_Baud.Text = "9600"
    End Sub

    <Fact>
    Sub Info_mostra_il_prodotto_il_sito_e_la_storia_delle_versioni()
        Dim f = Avvia()
        Dim storia As String = Nothing
        ' The system's opener, here one that writes down the address it is given.
        Dim apri = Path.Combine(Path.GetTempPath(), "apri")
        Directory.CreateDirectory(apri)
        ' A file left by an earlier run is deleted so that the wait below sees only this run's
        ' write.
        File.Delete(Path.Combine(apri, "aperto"))
        File.WriteAllText(Path.Combine(apri, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > " & apri & "/aperto" & vbLf)
        Lancia(New ProcessStartInfo("chmod", "+x " & apri & "/xdg-open") With {.UseShellExecute = False}).WaitForExit()
        Dim percorso = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first in PATH so this script handles the link instead of the system
        ' opener; the old PATH is restored once the About dialog has returned.
        Environment.SetEnvironmentVariable("PATH", apri & ":" & percorso)
        QuandoAperta(Of Frm_About)(
            Sub(about)
                ' My.Application.Info describes the entry assembly: here the test runner.
                Dim info = FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetEntryAssembly().Location)
                Assert.Equal(info.ProductName, about.LabelProductName.Text)
                Assert.Equal(info.CompanyName, about.LabelCompanyName.Text)
                Assert.Contains("telecontrollo GSM", about.TextBoxDescription.Text)
                ' This handler is registered before the clicks below, which run inside About's
                ' modal loop. Its OK closes the history window so that the About handler can go
                ' on.
                QuandoAperta(Of Frm_Aggiornamenti)(
                    Sub(agg)
                        storia = agg.TXT_Info.Text
                        agg.BT_Ok.PerformClick()
                    End Sub)
                ' Solleva calls the protected OnLinkClicked and OnClick by reflection, because
                ' LinkLabel and PictureBox have no PerformClick.
                Solleva(about.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(about.LinkLabel1.Links(0)))
                Solleva(about.LogoPictureBox, "OnClick", EventArgs.Empty)
                about.OKButton.PerformClick()
            End Sub)
        f.Tool_Info.PerformClick()
        Environment.SetEnvironmentVariable("PATH", percorso)
        ' The script runs in a separate process, so the test polls for its file instead of reading
        ' it at once.
        Attendi(Function() File.Exists(Path.Combine(apri, "aperto")))
        Assert.Equal("https://produttore.example", File.ReadAllText(Path.Combine(apri, "aperto")).Trim())
        ' These values come from the program's own assembly, unlike the About labels, which are
        ' checked against the entry assembly.
        Dim programma = FileVersionInfo.GetVersionInfo(GetType(Frm_Menu).Assembly.Location)
        Assert.Equal({"Configuratore VELVATEC", "4.0.0.0", "Produttore Esempio", "Copyright © Produttore Esempio"},
                     {programma.ProductName, programma.FileVersion, programma.CompanyName, programma.LegalCopyright})
        Assert.Equal("4.0.0.0", GetType(Frm_Menu).Assembly.GetName().Version.ToString())
        Assert.StartsWith("Versione 4.0.0.0", storia)
    End Sub

    <Fact>
    Sub LOG_esteso_si_apre_una_volta_e_Pulisci_svuota_i_log()
        Dim f = Avvia()
        f.BT_LOG_esteso.PerformClick()
        ' The button stays disabled while the log window is open, so a second window cannot be
        ' opened; Single fails if more than one Frm_LOG exists.
        Assert.False(f.BT_LOG_esteso.Enabled)
        Dim log = Application.OpenForms.OfType(Of Frm_LOG).Single()
        log.TXT_LOG.Text = "riga"
        log.BT_PulisciMaster.PerformClick()
        Assert.Equal("", log.TXT_LOG.Text)
        log.CHK_PrimoPiano.Checked = True
        ' CHK_PrimoPiano drives the log window's TopMost, and closing the window with Esci enables
        ' the main button again.
        Assert.True(log.TopMost)
        log.BT_Esci.PerformClick()
        Assert.True(f.BT_LOG_esteso.Enabled)

        f.TXT_LOG_PassoPasso.Text = "passo"
        ' The step-by-step log on the main window has its own clear button.
        f.BT_Pulisci.PerformClick()
        Assert.Equal("", f.TXT_LOG_PassoPasso.Text)
    End Sub

    <Fact>
    Sub Lingua_elenca_le_lingue_del_file_di_impostazioni()
        Dim f = Avvia()
        Dim lingue As String() = Nothing
        QuandoAperta(Of Frm_Lingua)(
            Sub(l)
                lingue = l.CMB_Lingua.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray()
                l.BT_Esci.PerformClick()
            End Sub)
        f.Menu_Config_Lingua.PerformClick()
        ' The items are sorted before the comparison, so the order in the settings file does not
        ' matter.
        Assert.Equal({"English", "Italian"}, lingue.OrderBy(Function(x) x))
    End Sub

End Class
