' Stand-in for the VELVATEC GSM telecontrol unit (a device), to try and test the program without
' one. A console program: mono Unita.exe <TCP port> [model] [firmware]. It listens on 127.0.0.1
' at that port, where the serial stand-in (stubs/SerialPort.vb) connects, keeps its own state and
' answers the program's frames from it. A phone number typed on its standard input stands for a
' call to the unit (EasySetup).
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Unita

    Private modello As String = "VELVATEC133"
    Private firmware As String = "5.0"
    Private ReadOnly imei As String = "356938035643809"
    Private password As String = "12345"
    ' Signal quality in percent and the raw battery reading (500 is about 11.5 V).
    Private ReadOnly segnale As Integer = 75
    Private ReadOnly tensione As Integer = 500
    ' True once a frame with the right password has come: until then the unit calls for a PC.
    Private pc As Boolean
    Private client As TcpClient
    Private ReadOnly blocco As New Object

    Sub Main(ByVal args As String())
        Dim porta = CInt(args(0))
        If args.Length > 1 Then modello = args(1)
        If args.Length > 2 Then firmware = args(2)
        Dim ascolto As New TcpListener(IPAddress.Loopback, porta)
        ascolto.Start()
        Console.WriteLine(modello & " " & firmware & " in ascolto su 127.0.0.1:" & porta)
        Avvia(AddressOf Segnali)
        Avvia(AddressOf Chiamate)
        Do
            Dim nuovo = ascolto.AcceptTcpClient()
            SyncLock blocco
                client = nuovo
                pc = False
            End SyncLock
            Avvia(Sub() Ricevi(nuovo))
        Loop
    End Sub

    Private Sub Avvia(ByVal lavoro As ThreadStart)
        Dim t As New Thread(lavoro) With {.IsBackground = True}
        t.Start()
    End Sub

    ''' <summary>Sends lines to the program, each ended by CR LF.</summary>
    Private Sub Invia(ByVal ParamArray righe As String())
        SyncLock blocco
            If client Is Nothing Then Return
            Try
                Dim dati = Encoding.ASCII.GetBytes(String.Concat(righe.Select(Function(r) r & vbCrLf)))
                client.GetStream().Write(dati, 0, dati.Length)
            Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is ObjectDisposedException
                client = Nothing
            End Try
        End SyncLock
    End Sub

    ''' <summary>Every second: the call for a PC while there is none; every three: signal and battery.</summary>
    Private Sub Segnali()
        Dim secondi As Integer
        Do
            Thread.Sleep(1000)
            secondi += 1
            If Not pc Then Invia("*/PC")
            If secondi Mod 3 = 0 Then Invia("SIGQUAL  " & segnale & "%", "PWR " & tensione)
        Loop
    End Sub

    ''' <summary>A number typed on standard input is a call: the unit searches it (EasySetup).</summary>
    Private Sub Chiamate()
        Do
            Dim numero = Console.ReadLine()
            If numero Is Nothing Then Return
            If numero.Trim() <> "" Then Invia("FARE SQ", "CERCA -> " & numero.Trim())
        Loop
    End Sub

    ''' <summary>Splits what arrives into the frames "*/A" and "*/password-COMMAND/*".</summary>
    Private Sub Ricevi(ByVal connessione As TcpClient)
        Dim buffer(1023) As Byte
        Dim ricevuti As String = ""
        Try
            Do
                Dim letti = connessione.GetStream().Read(buffer, 0, buffer.Length)
                If letti = 0 Then Exit Do
                ricevuti &= Encoding.ASCII.GetString(buffer, 0, letti)
                Do
                    Dim inizio = ricevuti.IndexOf("*/")
                    If inizio < 0 Then Exit Do
                    ricevuti = ricevuti.Substring(inizio)
                    If ricevuti.StartsWith("*/A") Then
                        ricevuti = ricevuti.Substring(3)
                        Invia("*/OK")
                        Continue Do
                    End If
                    Dim fine = ricevuti.IndexOf("/*", 2)
                    If fine < 0 Then Exit Do
                    Esegui(ricevuti.Substring(2, fine - 2))
                    ricevuti = ricevuti.Substring(fine + 2)
                Loop
            Loop
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is ObjectDisposedException
        End Try
        SyncLock blocco
            If client Is connessione Then client = Nothing
        End SyncLock
    End Sub

    ''' <summary>Carries out a command; a frame with another password gets no answer.</summary>
    Private Sub Esegui(ByVal frame As String)
        Dim trattino = frame.IndexOf("-"c)
        If trattino < 0 OrElse frame.Substring(0, trattino) <> password Then Return
        pc = True
        Dim comando = frame.Substring(trattino + 1)
        Select Case True
            Case comando = "VER"
                Invia("(" & modello & " GSM " & firmware & " IMEI:" & imei & ")")
            Case comando.StartsWith("PWD")
                password = comando.Substring(3)
                Invia("CAMBIO PASSWORD ESEGUITO: " & password)
            Case comando = "RES"
                Invia("(RESET DEL DISPOSITIVO IN CORSO)")
            Case comando = "EXIT"
                pc = False
                Invia("(MESSAGGIO: EXIT/)")
        End Select
    End Sub

End Module
