' Stand-in for System.IO.Ports.SerialPort, compiled into the program only off Windows: Mono's
' SerialPort never raises DataReceived and cannot open a pseudo-terminal. A port is a TCP
' connection to the unit stand-in (stubs/Unita) on 127.0.0.1, at the TCP port named by the
' environment variable with the port's own name (e.g. COM1=5005). Only the members the program
' calls are here.
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Class SerialPort
        Inherits Component

        ''' <summary>
        ''' Unlike the real event, which passes SerialDataReceivedEventArgs and fires when bytes
        ''' arrive with no regard to line ends, this one passes EventArgs.Empty and fires once for
        ''' each line feed received.
        ''' </summary>
        Public Event DataReceived(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>
        ''' These settings are only stored: the TCP link never uses them, whereas the real class
        ''' applies them to the port when it opens.
        ''' </summary>
        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property DataBits As Integer = 8
        Public Property StopBits As StopBits = StopBits.One
        Public Property Handshake As Handshake = Handshake.None
        Public Property Parity As Parity = Parity.None

        Private client As TcpClient
        Private ReadOnly ricevuti As New StringBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return client IsNot Nothing
            End Get
        End Property

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            Dim porta As Integer
            If Not Integer.TryParse(Environment.GetEnvironmentVariable(PortName), porta) Then
                Throw New IOException("The port '" & PortName & "' does not exist.")
            End If
            Dim nuovo As New TcpClient
            Try
                nuovo.Connect(Net.IPAddress.Loopback, porta)
            Catch ex As SocketException
                nuovo.Close()
                Throw New IOException("The port '" & PortName & "' cannot be opened.", ex)
            End Try
            SyncLock ricevuti
                ricevuti.Clear()
            End SyncLock
            client = nuovo
            Dim flusso = nuovo.GetStream()
            Dim lettore As New Thread(Sub() Leggi(nuovo, flusso)) With {.IsBackground = True}
            lettore.Start()
        End Sub

        Public Sub Close()
            If client Is Nothing Then Return
            client.Close()
            client = Nothing
            SyncLock ricevuti
                Monitor.PulseAll(ricevuti)
            End SyncLock
        End Sub

        Public Sub Write(ByVal text As String)
            If client Is Nothing Then Throw New InvalidOperationException("The port is closed.")
            Dim dati = Encoding.ASCII.GetBytes(text)
            client.GetStream().Write(dati, 0, dati.Length)
        End Sub

        ''' <summary>Waits for a "\n" and returns the text before it.</summary>
        Public Function ReadLine() As String
            SyncLock ricevuti
                Do
                    Dim testo = ricevuti.ToString()
                    Dim fine = testo.IndexOf(ControlChars.Lf)
                    If fine >= 0 Then
                        ricevuti.Remove(0, fine + 1)
                        Return testo.Substring(0, fine)
                    End If
                    If client Is Nothing Then Throw New InvalidOperationException("The port is closed.")
                    Monitor.Wait(ricevuti)
                Loop
            End SyncLock
        End Function

        ''' <summary>Raises DataReceived once for each line that arrives, as a slow line does.</summary>
        Private Sub Leggi(ByVal connessione As TcpClient, ByVal flusso As NetworkStream)
            Dim buffer(1023) As Byte
            Try
                Do
                    Dim letti = flusso.Read(buffer, 0, buffer.Length)
                    If letti = 0 Then Exit Do
                    Dim testo = Encoding.ASCII.GetString(buffer, 0, letti)
                    SyncLock ricevuti
                        ricevuti.Append(testo)
                        Monitor.PulseAll(ricevuti)
                    End SyncLock
                    For Each c In testo
                        If c = ControlChars.Lf AndAlso client Is connessione Then RaiseEvent DataReceived(Me, EventArgs.Empty)
                    Next
                Loop
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is ObjectDisposedException
            End Try
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
