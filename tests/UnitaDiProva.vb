Imports System.Net
Imports System.Net.Sockets

''' <summary>The unit stand-in (stubs/Unita) on a free loopback port, which COM1 names.</summary>
Public Class UnitaDiProva
    Implements IDisposable

    Public ReadOnly Porta As Integer
    Private ReadOnly processo As Object

    Public Sub New(modello As String, firmware As String)
        ' Port 0 lets the system pick a free loopback port; the listener is stopped at once so
        ' Unita.exe can bind that port.
        Dim libera As New TcpListener(IPAddress.Loopback, 0)
        libera.Start()
        Porta = CType(libera.LocalEndpoint, IPEndPoint).Port
        libera.Stop()
        processo = Lancia(New ProcessStartInfo("mono", "Unita.exe " & Porta & " " & modello & " " & firmware) With {
            .WorkingDirectory = Cartella, .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Blocks until Unita.exe writes its first line, so COM1 is set only once the process has
        ' started.
        processo.StandardOutput.ReadLine()
        Environment.SetEnvironmentVariable("COM1", CStr(Porta))
    End Sub

    ''' <summary>A call from that number to the unit.</summary>
    Public Sub Chiama(numero As String)
        ' Each number goes as one line on standard input and is flushed at once.
        processo.StandardInput.WriteLine(numero)
        processo.StandardInput.Flush()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill runs only while the process is still running.
        If Not processo.HasExited Then processo.Kill()
        processo.Dispose()
        Environment.SetEnvironmentVariable("COM1", Nothing)
    End Sub

End Class
