Imports System.IO
Imports Programma_My = Configuratore_VELVATEC.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window as My.Application does and pumps its messages.
''' </summary>
Module Programma

    Public ReadOnly Cartella As String = Application.StartupPath

    Public Function Percorso(nome As String) As String
        Return Path.Combine(Cartella, nome)
    End Function

    ''' <summary>Closes the running window without its exit question, and starts it again.</summary>
    Public Function Avvia() As Frm_Menu
        Chiudi()
        Dim f As Frm_Menu = Programma_My.Forms.Frm_Menu
        f.Show()
        Attendi(Function() f.Visible)
        Return f
    End Function

    Public Sub Chiudi()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot Programma_My.Forms.Frm_Menu Then f.Dispose()
        Next
        Programma_My.Forms.Frm_Menu = Nothing
        Application.DoEvents()
    End Sub

    ''' <summary>Pumps messages until the condition holds; fails after the timeout.</summary>
    Public Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 10)
        Dim fine As DateTime = Now.AddSeconds(secondi)
        Do Until condizione()
            If Now > fine Then Throw New TimeoutException("Condizione non raggiunta")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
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
                azione(f)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the next message box by pressing the button with that caption ("Yes", "No", "OK");
    ''' the text of the message is added to the list.
    ''' </summary>
    Public Sub Rispondi(pulsante As String, Optional testi As List(Of String) = Nothing)
        QuandoAperta(Of Form)(
            Sub(f)
                If f.GetType().Name <> "MessageBoxForm" Then
                    Rispondi(pulsante, testi)
                    Return
                End If
                If testi IsNot Nothing Then testi.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = pulsante).PerformClick()
            End Sub)
    End Sub

    ''' <summary>Raises a protected On... event method of a control, as the user's action does.</summary>
    Public Sub Solleva(controllo As Object, metodo As String, e As EventArgs)
        controllo.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controllo, {e})
    End Sub

End Module
