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
    ' The Master numbers by position 1-8 with their SMS and call alert flags, and the gate openers.
    Private ReadOnly master() As String = Enumerable.Repeat("", 9).ToArray()
    Private ReadOnly sms(8), voc(8) As Boolean
    Private ReadOnly apricancello As New List(Of String)
    ' Every other setting as last set, by command name and input or output number.
    Private ReadOnly impostazioni As New Dictionary(Of String, String) From {
        {"OSSP", "00"}, {"CHI", "3"}, {"PWR", "0"}, {"FUN", "A"}, {"NOR", "21"}, {"ALLMIN", "-05"}, {"ALLMAX", "+30"},
        {"TIM1", "05"}, {"TIM2", "05"}, {"DEV", "0"}, {"ATT", "50"}}
    ' The thermostat: temperature read now and the lowest and highest since the last reset.
    Private ReadOnly temperatura As Double = 21.5
    Private minima As Double = 18, massima As Double = 24.5
    ' True once the status monitor is on: the unit then sends its status every three seconds.
    Private monitor As Boolean
    Private client As TcpClient
    Private ReadOnly blocco As New Object

    Sub Main(ByVal args As String())
        Dim porta = CInt(args(0))
        If args.Length > 1 Then modello = args(1)
        If args.Length > 2 Then firmware = args(2)
        For i = 1 To 5
            impostazioni("LIV" & i) = "A" : impostazioni("INI" & i) = "05" : impostazioni("OSS" & i) = "10"
            impostazioni("TIZ" & i) = "0" : impostazioni("ABB" & i) = "0"
        Next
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

    ''' <summary>Every second: the call for a PC while there is none; every three: signal, battery and the monitor's status.</summary>
    Private Sub Segnali()
        Dim secondi As Integer
        Do
            Thread.Sleep(1000)
            secondi += 1
            If Not pc Then Invia("*/PC")
            If secondi Mod 3 = 0 Then
                Invia("SIGQUAL  " & segnale & "%", "PWR " & tensione)
                If monitor Then Invia(Stato())
            End If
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

    ''' <summary>Carries out a command and answers from the state; a frame with another password gets no answer.</summary>
    Private Sub Esegui(ByVal frame As String)
        Dim trattino = frame.IndexOf("-"c)
        If trattino < 0 OrElse frame.Substring(0, trattino) <> password Then Return
        pc = True
        Dim comando = frame.Substring(trattino + 1)
        ' Name, then an input, output or position number, a flag or "?", then the value after ":".
        Dim parti = Text.RegularExpressions.Regex.Match(comando, "^([A-Za-z]+)(\d*|\?)(.*)$")
        Dim nome = parti.Groups(1).Value, numero = parti.Groups(2).Value, valore = parti.Groups(3).Value.TrimStart(":"c)
        Dim richiesta = numero = "?" OrElse valore = "?"
        Select Case nome
            Case "VER"
                Invia("(" & modello & " GSM " & firmware & " IMEI:" & imei & ")")
                Return
            Case "PWD"
                password = numero
                Invia("CAMBIO PASSWORD ESEGUITO: " & password)
                Return
            Case "RES"
                Invia("(RESET DEL DISPOSITIVO IN CORSO)")
                Return
            Case "EXIT"
                pc = False
                Invia("(MESSAGGIO: EXIT/)")
                Return
            Case "NUM"
                If Not richiesta Then
                    master(CInt(numero)) = valore
                    If valore = "" Then sms(CInt(numero)) = False : voc(CInt(numero)) = False
                End If
                Invia(Numeri())
            Case "SMS", "VOC"
                For Each posizione In numero
                    If nome = "SMS" Then sms(CInt(CStr(posizione))) = valore = "ON" Else voc(CInt(CStr(posizione))) = valore = "ON"
                Next
                Invia(Numeri())
            Case "MAC"
                If apricancello.Contains(valore) Then
                    Invia("GIA' PRESENTE: " & valore)
                Else
                    apricancello.Add(valore)
                    Invia("AGGIUNTA ESEGUITA: " & valore)
                End If
            Case "DAC"
                Invia(If(apricancello.Remove(valore), "CANCELLAZIONE SINGOLA ESEGUITA: ", "NON TROVATO: ") & valore)
            Case "AM"
                Invia("(DOWNLOAD INIZIATO")
                Invia(apricancello.Select(Function(n) n.TrimStart("+"c) & ";").ToArray())
                Invia("DOWNLOAD FINITO")
            Case "LIV", "INI", "OSS", "TIZ"
                If nome = "TIZ" Then
                    impostazioni("TIZ" & numero(0)) = numero.Substring(1)
                ElseIf Not richiesta Then
                    impostazioni(nome & numero) = valore
                End If
                Invia(Ingressi())
            Case "TIN"
                If numero = "" Then
                    Invia("(Messaggio memorizzato: " & valore & ")")
                Else
                    impostazioni("TIN" & numero & valore(0)) = valore.Substring(2)
                    Invia("(Testo SMS ingresso " & numero & " livello " & valore(0) & ": " & valore.Substring(2))
                End If
            Case "TAL", "THI", "TLO", "TIP"
                impostazioni(nome) = valore
                Invia("(Messaggio memorizzato: " & valore & ")")
            Case "CHI"
                If richiesta Then
                    Invia("(CHI" & impostazioni("CHI") & ")")
                Else
                    impostazioni("CHI") = valore
                    Invia("(Tentativi di chiamata: " & valore)
                End If
            Case "ABB"
                If richiesta Then
                    Invia("(" & String.Join(" ", Enumerable.Range(1, 5).Select(Function(i) "I" & i & "-" & impostazioni("ABB" & i))) & ")")
                Else
                    impostazioni("ABB" & numero) = valore.TrimStart("-"c)
                    Invia("(Ingresso " & numero & " abbinato a uscita " & impostazioni("ABB" & numero))
                End If
            Case "OUT"
                impostazioni("OUT" & numero) = valore
                Invia("(Commutazione uscita " & numero & ": " & valore & ")")
            Case "TAC"
                impostazioni("TAC") = valore
                Invia("(Tempo di attivazione impostato: " & valore & " sec")
            Case "RIP"
                impostazioni("RIP") = numero
                Invia("Ripristino rele: " & If(numero = "1", "ON", "OFF"))
            Case "PWR"
                If Not richiesta Then impostazioni("PWR") = numero
                Invia("(Pwr" & impostazioni("PWR") & ")")
            Case "AVV"
                impostazioni("AVV") = numero
                Invia("(Invio messaggio all'accensione: " & If(numero = "1", "ON", "OFF") & ")")
            Case "FUN"
                If richiesta Then
                    Invia("(Funzionamento " & impostazioni("FUN") & ")")
                Else
                    impostazioni("FUN") = valore
                    Invia("(Modo impostato: " & valore)
                End If
            Case "INT", "INC"
                impostazioni(nome) = valore
                Invia("(Tempo inibizione " & If(nome = "INT", "temperatura", "caldaia") & ": " & valore & " min)")
            Case "TRES"
                minima = temperatura : massima = temperatura
                Invia("(Temperature memorizzate cancellate)")
            Case "NOR"
                impostazioni("NOR") = valore
                Invia("(Temperatura impostata: " & valore & ")")
            Case "TEMP"
                Invia("(TEMPERATURA DEC " & Gradi(temperatura) & " GRD)")
            Case "Ex"
                monitor = True
                Invia("(MESSAGGIO: Ex/)")
            Case "TIM"
                If richiesta Then
                    Invia("Tempo rele 1: " & impostazioni("TIM1") & " sec", "Tempo rele 2: " & impostazioni("TIM2") & " sec")
                Else
                    impostazioni("TIM" & numero) = valore
                    Invia("(Tempo rele " & numero & ": " & valore & " sec")
                End If
            Case "DEV", "ATT"
                If richiesta AndAlso nome = "DEV" Then
                    Invia("(Il dispositivo e' configurato come " & If(impostazioni("DEV") = "0", "Master", "Slave") & ")")
                ElseIf richiesta Then
                    Invia("(Tempo di attesa " & impostazioni("ATT") & " minuti)")
                Else
                    impostazioni(nome) = valore
                    Invia("(" & nome & " impostato: " & valore)
                End If
            Case Else
                ' SIC, FIL (a flag), TSU, ECHO, OSSP, ALN, ALLMIN, ALLMAX (a value): kept as they come.
                impostazioni(nome & If(valore = "", "", numero)) = If(valore = "", numero, valore)
                Invia("(" & nome & numero & ": " & If(valore = "", numero, valore))
        End Select
        Invia(") OK")
    End Sub

    ''' <summary>The Master positions with their alert flags, one "Pos" line each.</summary>
    Private Function Numeri() As String()
        Return Enumerable.Range(1, 8).Select(Function(i) "Pos" & i & ": " & If(sms(i), "S", "-") & " " & If(voc(i), "V", "-") & " " & master(i)).ToArray()
    End Function

    ''' <summary>
    ''' Level, inhibition and observation times and restore flag of each input: one line on
    ''' VELVATEC145 (with the mains alert time), a few lines for each input on the other models.
    ''' </summary>
    Private Function Ingressi() As String()
        Dim livelli As New Dictionary(Of String, String) From {{"A", "Alto"}, {"B", "Basso"}, {"V", "Variazione"}}
        If modello = "VELVATEC145" Then
            Return {"(" & String.Join(" ", Enumerable.Range(1, 5).Select(
                Function(i) "IN" & i & ":" & "BAV".IndexOf(impostazioni("LIV" & i)) & "," & impostazioni("INI" & i) & "," &
                            impostazioni("TIZ" & i) & "," & impostazioni("OSS" & i))) & " P" & impostazioni("OSSP") & ")"}
        End If
        Return Enumerable.Range(1, 2).SelectMany(
            Function(i) {If(i = 1, "(IN 1:", "IN 2:"), "T ini:" & impostazioni("INI" & i) & " min",
                         "T oss:" & impostazioni("OSS" & i) & " sec", "Allarme: " & livelli(impostazioni("LIV" & i))}).ToArray()
    End Function

    ''' <summary>The status lines of the monitor, with an alarm while the temperature is past a threshold.</summary>
    Private Function Stato() As String()
        Dim righe As New List(Of String) From {
            "TEMPERATURA DEC " & Gradi(temperatura) & " GRADI", "TEMPERATURA MIN " & Gradi(minima),
            "TEMPERATURA MAX " & Gradi(massima), "TEMP DA RAGGIUNG.: " & impostazioni("NOR"), "MOD " & impostazioni("FUN"),
            "TEMP ALL MIN " & impostazioni("ALLMIN"), "TEMP ALL MAX " & impostazioni("ALLMAX")}
        If temperatura < CInt(impostazioni("ALLMIN")) OrElse temperatura > CInt(impostazioni("ALLMAX")) Then righe.Add("TIMEINIBIZIONE1")
        Return righe.ToArray()
    End Function

    Private Function Gradi(ByVal valore As Double) As String
        Return valore.ToString("0.0", Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
