Imports Programma_My = Configuratore_VELVATEC.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window as My.Application does and pumps its messages.
''' </summary>
Module Programma

    Public ReadOnly Cartella As String = Application.StartupPath

    ''' <summary>Technician functions off again, in memory and in Impostazioni.ini.</summary>
    Public Sub Togli_Funzioni_Tecnico()
        MENU_TECNICO = False
        Scrivi_INI(Percorso_INI(), "MENU", "Tecnico", "False")
    End Sub

    ''' <summary>Closes the running window without its exit question, and starts it again.</summary>
    Public Function Avvia() As Frm_Menu
        Chiudi()
        If guardiano Is Nothing Then
            ' A message box that no test answers is closed after a while, so that a run cannot hang.
            guardiano = New Timer With {.Interval = 1000}
            AddHandler guardiano.Tick, Sub() Sorveglia()
            guardiano.Start()
        End If
        Dim f As Frm_Menu = Programma_My.Forms.Frm_Menu
        f.Show()
        Attendi(Function() f.Visible)
        Return f
    End Function

    ''' <summary>The unit stand-in of the running test, if any.</summary>
    Public Unita As UnitaDiProva

    ''' <summary>Starts the program beside a unit of that model, opens COM1 and waits until the unit is identified.</summary>
    Public Function Connetti(modello As String, Optional firmware As String = "5.0") As Frm_Menu
        Dim f = Avvia()
        Unita = New UnitaDiProva(modello, firmware)
        f.BT_Refresh.PerformClick()
        f.CMB_COM.Text = "COM1"
        f.BT_ApriCOM.PerformClick()
        Attendi(Function() f.TXT_Modello.Text = modello AndAlso f.ProgressBar.Value = 0, 20)
        Return f
    End Function

    ''' <summary>Presses the button and waits until the unit's reply ends the busy state.</summary>
    Public Sub Premi(pulsante As Button)
        ' The page that holds it is chosen first, as a user would: a hidden button does not click.
        Dim c As Control = pulsante
        Do Until c Is Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        pulsante.PerformClick()
        Dim f = Programma_My.Forms.Frm_Menu
        Attendi(Function() Not f.Timer_Invio.Enabled AndAlso f.ProgressBar.Value = 0)
        ' The program sends a command again while it waits, and the unit answers each time: the
        ' answers still on their way are let in before the next command, as at a user's pace.
        Dim lunghezza = -1, quieto = Now
        Attendi(Function()
                    If f.TXT_LOG.TextLength <> lunghezza Then lunghezza = f.TXT_LOG.TextLength : quieto = Now
                    Return Now - quieto > TimeSpan.FromSeconds(0.8)
                End Function)
    End Sub

    Public Sub Chiudi()
        For Each f In Application.OpenForms.OfType(Of Frm_Menu).ToList()
            ' Lines already read reach the window through Invoke: they are handled before it goes.
            f.SerialPort1.Close()
            Aspetta(0.3)
        Next
        If Unita IsNot Nothing Then Unita.Dispose()
        Unita = Nothing
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Programma_My.Forms.Frm_Menu = Nothing
        Application.DoEvents()
        ' What a new start of the program finds.
        MONITOR_SERIALE = False : MONITOR_STATO = False : Disp_Rilevato = False : richiesto_nome = False
        MEX_PC = 0 : id_comando = 0 : TIMEOUT = 40 : T_Richiesta = False : memorizza_master_chiamata = False
    End Sub

    ''' <summary>Pumps messages until the condition holds; fails after the timeout.</summary>
    Public Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 10)
        Dim fine As DateTime = Now.AddSeconds(secondi)
        Do Until condizione()
            If Now > fine Then Throw New TimeoutException("Condizione non raggiunta: " & Programma_My.Forms.Frm_Menu.TXT_LOG_PassoPasso.Text & " | " & Programma_My.Forms.Frm_Menu.TXT_LOG.Text)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Pumps messages for that many seconds.</summary>
    Public Sub Aspetta(secondi As Double)
        Dim fine As DateTime = Now.AddSeconds(secondi)
        Attendi(Function() Now >= fine, CInt(secondi) + 2)
    End Sub

    ''' <summary>
    ''' Runs the action on the first shown form of type T, from a WinForms Timer, so that it also runs
    ''' inside the loop of a modal dialog.
    ''' </summary>
    Public Sub QuandoAperta(Of T As Form)(azione As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim f As T = Application.OpenForms.OfType(Of T).LastOrDefault(Function(x) x.Visible)
                If f Is Nothing Then Return
                timer.Dispose()
                Try
                    azione(f)
                Catch ex As Exception
                    ' The dialog is closed, so that the test goes on to fail on what it did not get.
                    Console.WriteLine(ex)
                    f.Close()
                End Try
            End Sub
        timer.Start()
    End Sub

    Private ReadOnly risposti As New HashSet(Of Form)
    Private guardiano As Timer
    Private ReadOnly visti As New Dictionary(Of Form, DateTime)

    Private Sub Sorveglia()
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible).ToList()
            If Not visti.ContainsKey(f) Then visti(f) = Now
            If Now - visti(f) > TimeSpan.FromSeconds(15) Then
                Console.WriteLine("Messaggio senza risposta: " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Answers the next message box that has a button with that caption ("Yes", "No", "OK");
    ''' the text of the message is added to the list.
    ''' </summary>
    Public Sub Rispondi(pulsante As String, Optional testi As List(Of String) = Nothing)
        Dim attesa As New Timer With {.Interval = 50}
        AddHandler attesa.Tick, Sub() If Risposta(pulsante, testi) Then attesa.Dispose()
        attesa.Start()
    End Sub

    Private Function Risposta(pulsante As String, testi As List(Of String)) As Boolean
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso x.Visible AndAlso Not risposti.Contains(x)).ToList()
            Dim b = f.Controls.OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = pulsante)
            If b Is Nothing Then Continue For
            risposti.Add(f)
            If testi IsNot Nothing Then testi.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
            b.PerformClick()
            Return True
        Next
        Return False
    End Function

    ''' <summary>Raises a protected On... event method of a control, as the user's action does.</summary>
    Public Sub Solleva(controllo As Object, metodo As String, e As EventArgs)
        controllo.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controllo, {e})
    End Sub

    ''' <summary>
    ''' Starts a process through the runtime's own Process class, late bound: the program's stand-in
    ''' (stubs/Process.vb), which tests see, takes the name System.Diagnostics.Process.
    ''' </summary>
    Public Function Lancia(avvio As ProcessStartInfo) As Object
        Return GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {avvio})
    End Function

End Module
