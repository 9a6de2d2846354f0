Imports System.IO
Imports Configuratore_VELVATEC

Public Class LinguaTest
    Implements IDisposable

    ''' <summary>
    ''' Dispose runs after each test: Chiudi closes every window and disposes any unit, and the
    ''' saved language goes back to Italian, so later tests read Italian texts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Chiudi()
        Scrivi_INI(Percorso_INI(), "LINGUA", "Linguaggio", "Italian")
    End Sub

    Private Sub Scegli(f As Frm_Menu, lingua As String)
        ' The handler is registered before the menu click because it must run while the language
        ' window is open; QuandoAperta polls from a timer, so it also runs inside a modal dialog's
        ' loop.
        QuandoAperta(Of Frm_Lingua)(
            Sub(l)
                l.CMB_Lingua.Text = lingua
                l.BT_Applica.PerformClick()
                l.BT_Esci.PerformClick()
            End Sub)
        f.Menu_Config_Lingua.PerformClick()
    End Sub

    <Fact>
    Sub Inglese_scelto_vale_dal_nuovo_avvio_e_Italiano_lo_riporta()
        Scegli(Avvia(), "English")
        Assert.Contains("Linguaggio=English", File.ReadAllText(Percorso_INI()))
        Dim f = Avvia()
        Assert.Equal({"Information", "Connect", "COM Port Closed", "No device detected", "Settings"},
                     {f.Tab_Info.Text, f.BT_ApriCOM.Text, f.StatusBar_COM.Text, f.StatusBar_Connessione.Text, f.Tool_Configura.Text})
        ' After the restart, the shared Lingua_Sistema texts are in English as well, not only the
        ' control captions.
        Assert.Equal("Do you really want to close the program?", Lingua_Sistema.MSG064)

        Scegli(f, "Italian")
        f = Avvia()
        Assert.Equal({"Informazioni", "Connetti"}, {f.Tab_Info.Text, f.BT_ApriCOM.Text})

        ' A language without its file falls back to Italian.
        Scrivi_INI(Percorso_INI(), "LINGUA", "Linguaggio", "Deutsch")
        f = Avvia()
        Assert.Equal("Informazioni", f.Tab_Info.Text)
        ' Lingua itself falls back too, not only the shown texts.
        Assert.Equal("Italian", Lingua_Sistema.Lingua)
    End Sub

End Class
