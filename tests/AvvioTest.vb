Imports System.IO

Public Class AvvioTest

    <Fact>
    Sub Il_primo_avvio_scrive_le_impostazioni_e_prende_i_testi_dal_file_di_lingua()
        ' Closes any form left by an earlier test and deletes the settings file, so the start
        ' below takes the first-start path that writes the default settings.
        Programma.Chiudi()
        File.Delete(Percorso_INI())
        ' The language file holds a single text, which Tab_Info must show; MSG001 is absent, and
        ' the check on the file further down expects the start to add it with its Italian text.
        File.WriteAllText(Percorso_Software() & "Italian.ini", "[TAB]" & vbCrLf & "Informazioni=Scheda di prova" & vbCrLf)
        Try
            Dim f = Avvia()
            Dim ini = File.ReadAllText(Percorso_INI())
            Assert.Contains("[COM]" & vbCrLf & "Porta=COM1" & vbCrLf & "Baud=9600", ini)
            Assert.Contains("[MENU]" & vbCrLf & "Tecnico=False", ini)
            Assert.Contains("[LINGUA]" & vbCrLf & "Linguaggio=Italian" & vbCrLf & "Linguaggi=Italian,English", ini)
            Assert.Equal("Scheda di prova", f.Tab_Info.Text)
            Assert.Equal("Porta COM Chiusa", f.StatusBar_COM.Text)
            Assert.Equal("Nessun dispositivo rilevato", f.StatusBar_Connessione.Text)
            Assert.Contains("MSG001=Porta COM Chiusa", File.ReadAllText(Percorso_Software() & "Italian.ini"))
            Assert.Equal(7, f.CMB_Baud.Items.Count)
            Assert.Equal("9600", f.CMB_Baud.Text)
            ' Only one tab page is expected before any unit is found.
            Assert.Equal(1, f.TabControl1.TabPages.Count)

            ' Changing the saved baud rate and starting again checks that a later start reads the
            ' file rather than rewriting the defaults.
            File.WriteAllText(Percorso_INI(), ini.Replace("Baud=9600", "Baud=19200"))
            Assert.Equal("19200", Avvia().CMB_Baud.Text)
        Finally
            ' Runs even when an assertion fails, so later tests do not find this form open or this
            ' language file in place.
            Programma.Chiudi()
            File.Delete(Percorso_Software() & "Italian.ini")
        End Try
    End Sub

End Class
