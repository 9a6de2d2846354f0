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

End Module
