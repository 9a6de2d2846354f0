Imports System.Timers

Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form


    '######################################################################
    '  CONTROLLO DATI PERVENUTI SULLA PORTA SERIALE
    '######################################################################
    Private Sub Controlla_Dato_Seriale(ByVal dato As String)
        ' Any statement that raises an error is skipped and the method carries on. This covers Mid
        ' with a negative length on short lines, Split fields that are not there, images that fail
        ' to load, and a checkbox reference left Nothing. A malformed line can therefore update
        ' some controls and leave others unchanged.
        On Error Resume Next
        ' Holds the four-character prefix that the presence check switches on.
        Dim valuta As String
        ' Scratch holder for the number or value taken from the line. It is reset here so that a
        ' branch that finds nothing leaves it empty.
        Dim MEX_String_Num As String
        Dim dato_temp As String
        ' Builds the text of the summary message boxes across several concatenations.
        Dim appoggio As String = ""
        Dim conta As Integer
        ' Numeric value of the supply voltage after scaling.
        Dim DATO_SISTEMA As Double
        ' Set to the SMS and call checkboxes of the slot named by a "Pos" line, so one loop can
        ' tick whichever pair the line refers to. Being locals, both start as Nothing on every
        ' call.
        Dim ptr_IN1, ptr_IN2 As System.Windows.Forms.CheckBox

        MEX_String_Num = ""

        'AGGIUNGO AL LOG VISTA TECNICO
        rx_seriale = dato

        'AGGIUNGO AL LOG VISTA DEL PRODUTTORE
        TXT_LOG.AppendText(dato & vbLf & vbCr)
        ' The extended log window receives the line only while LOG_Esteso is set. Its line break
        ' is written in the opposite order from the main log.
        If LOG_Esteso Then Frm_LOG.TXT_LOG.AppendText(dato & vbCr & vbLf)

        '################################################################
        '   ASCOLTO COMANDI A PRESCINDERE (DISPOSITIVO COMUNQUE ACCESO)
        '################################################################

        'SE SOGGETTO NON CONNESSO CERCA DI ACCENDERLO
        If rx_seriale.Length >= 4 Then

            valuta = Mid(rx_seriale, 1, 4)
            Select Case valuta

                Case "*/PC" 'ASCOLTO IL SEGNALE DI SOGGETTO CONNESSO
                    ' Presence messages are counted only while MONITOR_SERIALE is False. While it
                    ' is True the counter is held at zero, so nothing builds up during monitoring.
                    If MONITOR_SERIALE = False Then
                        MEX_PC += 1
                        If Disp_Rilevato = False Then
                            Aggiorna_LOG(60, CStr((MEX_PC_NUM - MEX_PC) * 2 + 2))
                            Disp_Rilevato = True
                        End If
                    Else
                        MEX_PC = 0
                    End If

                    If MEX_PC >= MEX_PC_NUM Then
                        MEX_PC = 0
                        If MONITOR_SERIALE = False Then
                            If richiesto_nome = False Then
                                SerialPort1.Write("*/A")
                                Aggiorna_LOG(0, "")
                                Operazione_In_Corso(True)
                            End If
                        End If
                    End If

            End Select
        End If

        ' A "FARE SQ" line arms memorizza_master_chiamata so that the following search line is
        ' captured as a number.
        If Mid(rx_seriale, 1, 7) = "FARE SQ" Then
            Aggiorna_LOG(21, "")
            memorizza_master_chiamata = True
        End If

        If memorizza_master_chiamata = True Then
            ' StrConv to upper case makes both prefixes match regardless of case. The 9-character
            ' and 10-character forms are both accepted.
            If StrConv(Mid(rx_seriale, 1, 9), vbUpperCase) = "CERCA -> " Or StrConv(Mid(rx_seriale, 1, 10), vbUpperCase) = "CERCA NUM " Then
                ' The value is read from the tenth character to the end, whatever the prefix. For
                ' "CERCA -> " that is just past the prefix. For "CERCA NUM " it begins at the
                ' prefix's own final space.
                MEX_String_Num = Mid(rx_seriale, 10)
                Aggiorna_LOG(22, MEX_String_Num)
                ' Disarming after one capture means that only the first search line after each
                ' "FARE SQ" is logged.
                memorizza_master_chiamata = False
            End If
        End If


        ' After the acknowledge, the status bar shows MSG008 and credentials are requested if they
        ' have not been already. If a command is pending (id_comando non-zero), the stored comando
        ' is sent again through Invio_Comando_Seriale.
        If Mid(rx_seriale, 1, 4) = "*/OK" Then
            StatusBar_Connessione.Text = MSG008
            If richiesto_nome = False Then Richiedi_Credenziali()
            If id_comando <> 0 Then
                Invio_Comando_Seriale(comando)
            End If
        End If

        '################################################################
        '   SEGNALI QUALITA' RETE GSM
        '################################################################
        If Mid(rx_seriale, 1, 9) = "SIGQUAL  " Then

            '    Referring to AT command specifications, follow below equations for:
            '    RSSI in db = (2 * <rssi> - 113)
            '    value of 0 corresponds to -113 dBm or less
            '    value of 1 corresponds to -111 dBm
            '    value of 30 corresponds to -53 dBm or greater
            '    BER in percent
            '    value of -- corresponds to unknown or undetectable BER
            '    value of 0 corresponds to less than 0.01% BER
            '    value of 1 corresponds to 0.01% - 0.1% BER
            '    value of 2 corresponds to 0.1% - 0.5% BER
            '    value of 3 corresponds to 0.5% - 1.0% BER
            '    value of 4 corresponds to 1.0% - 2.0% BER
            '    value of 5 corresponds to 2.0% - 4.0% BER
            '    value of 6 corresponds to 4.0% - 8.0% BER
            '    value of 7 corresponds to greater than 8.0% BER

            MEX_String_Num = Mid(rx_seriale, 10, rx_seriale.Length - 11)
            ' The value starts at character 10, after the nine-character prefix, and Length - 11
            ' drops the last two characters. A 13-character line gives Mid(10, 2). Val turns
            ' non-numeric text into 0, which selects the zero case. Negative values fall into "Is
            ' <= 25". Values above 100 match no case and leave the picture and label unchanged.
            Select Case Val(MEX_String_Num)

                Case 0
                    ' The bitmap is loaded from disk on every reading, from the "Immagini" folder
                    ' under Percorso_Software(). If loading fails, the error is skipped and the
                    ' label below is still set.
                    PictureBox_GSM.Image = Image.FromFile(Percorso_Software() & "Immagini" & IO.Path.DirectorySeparatorChar & "Signal_00.bmp")
                    LBL_Info_reteGSM.Text = MSG009
                ' Cases are tested in order, so each band takes the values above the previous
                ' limit. For example, 40 skips 0 and "<= 25" and lands in "<= 50", showing
                ' Signal_02 and "40%".
                Case Is <= 25
                    PictureBox_GSM.Image = Image.FromFile(Percorso_Software() & "Immagini" & IO.Path.DirectorySeparatorChar & "Signal_01.bmp")
                    LBL_Info_reteGSM.Text = MSG010 & " " & MEX_String_Num & "%"
                Case Is <= 50
                    PictureBox_GSM.Image = Image.FromFile(Percorso_Software() & "Immagini" & IO.Path.DirectorySeparatorChar & "Signal_02.bmp")
                    LBL_Info_reteGSM.Text = MSG010 & " " & MEX_String_Num & "%"
                Case Is <= 75
                    PictureBox_GSM.Image = Image.FromFile(Percorso_Software() & "Immagini" & IO.Path.DirectorySeparatorChar & "Signal_03.bmp")
                    LBL_Info_reteGSM.Text = MSG010 & " " & MEX_String_Num & "%"
                Case Is <= 100
                    PictureBox_GSM.Image = Image.FromFile(Percorso_Software() & "Immagini" & IO.Path.DirectorySeparatorChar & "Signal_04.bmp")
                    LBL_Info_reteGSM.Text = MSG010 & " " & MEX_String_Num & "%"
            End Select

        End If

        '################################################################
        '   SEGNALI TENSIONE BATTERIA
        '################################################################
        If Mid(rx_seriale, 1, 4) = "PWR " Then
            ' The raw reading is divided by this constant to give volts. A reading of 520 gives
            ' 520 / 43.333... = 12.00, which is shown as "12V".
            Dim divisore As Decimal = 43.3333333333333D
            ' Val reads digits from character 5 and stops at the first character that is not
            ' numeric, so trailing text after the number is ignored.
            DATO_SISTEMA = Val(Mid(rx_seriale, 5))
            DATO_SISTEMA = DATO_SISTEMA / divisore
            ' Rounding to two decimals limits the label to hundredths. CStr then formats the
            ' number with the current culture's decimal separator.
            DATO_SISTEMA = Math.Round(DATO_SISTEMA, 2)
            LBL_Info_Tensione.Text = CStr(DATO_SISTEMA) & "V"
        End If


        '################################################################
        '   ASCOLTO STATO DISPOSITIVO
        '################################################################

        If Monitor_Stato = True Then
            ' The first fifteen characters select which status field the line fills. Lines
            ' matching none of these still reach the counter and the prefix checks below.
            Select Case Mid(rx_seriale, 1, 15)

                'ASCOLTO TEMPERATURA---------------------------------------
                Case "TEMPERATURA DEC"
                    ' The reading starts at character 17, after the prefix and one separator. A
                    ' length of Length - 23 ends seven characters before the end of the line. A
                    ' 30-character line yields Mid(17, 7).
                    TXT_Attuale.Text = Mid(rx_seriale, 17, rx_seriale.Length - 23) & " °C"
                Case "TEMPERATURA MIN"
                    TXT_Minima.Text = Mid(rx_seriale, 17) & " °C"
                Case "TEMPERATURA MAX"
                    TXT_Massima.Text = Mid(rx_seriale, 17) & " °C"
                Case "TEMP DA RAGGIUN"
                    ' The target temperature starts at character 20 and is shown with a leading
                    ' "+".
                    TXT_SogliaTemp.Text = "+" & Mid(rx_seriale, 20) & " °C"

                    'ASCOLTO TEMPERATURA ATTUALE PER SOGLIA -------------------
                Case "TIMEINIBIZIONE1"
                    ' Receiving either inhibition line restarts num_inib, so the MSG013 fallback
                    ' below is delayed.
                    num_inib = 0
                    TXT_Allarme.Text = MSG011
                Case "TIMEINIBIZIONE2"
                    num_inib = 0
                    TXT_Allarme.Text = MSG012
            End Select
            ' num_inib grows by one on every line processed while Monitor_Stato is set. It becomes
            ' 1 on the line that reset it, so the fiftieth line after the last TIMEINIBIZIONE line
            ' pushes it past 50. That line replaces the alarm text with MSG013 and restarts the
            ' count.
            num_inib = num_inib + 1
            If num_inib > 50 Then
                TXT_Allarme.Text = MSG013
                num_inib = 0
            End If

            'ASCOLTO MODALITA OPERATIVA--------------------------------
            If Mid(rx_seriale, 1, 4) = "MOD " Then
                ' The single character after "MOD " picks the mode text. Any other character
                ' leaves TXT_Modalita as it was.
                Select Case Mid(rx_seriale, 5, 1)
                    Case "A" : TXT_Modalita.Text = MSG014
                    Case "M" : TXT_Modalita.Text = MSG015
                    Case "T" : TXT_Modalita.Text = MSG016
                End Select
            End If

            'ASCOLTO SOGLIE DI ALLARME---------------------------------
            If Mid(rx_seriale, 1, 13) = "TEMP ALL MIN " Then
                ' Both alarm thresholds take everything after the 13-character prefix and append
                ' the unit.
                TXT_AllarmeMIN.Text = Mid(rx_seriale, 14) & " °C"
            End If

            If Mid(rx_seriale, 1, 13) = "TEMP ALL MAX " Then
                TXT_AllarmeMAX.Text = Mid(rx_seriale, 14) & " °C"
            End If

        End If

        '################################################################
        '   ASCOLTO SEGNALI SERIALI DA OGNI COMANDO INVIATO
        '################################################################

        Select Case id_comando

            ' Branches from here run for every line, monitored or not. They are chosen by
            ' id_comando, which this method reads but never changes. The reply to a command is
            ' recognised only while id_comando still holds that command's number.
            Case 3   ' STATO USCITE-----------------------------------
                If rx_seriale.Length >= 12 Then
                    ' Comparing from character 2 skips the first character of the line. Either the
                    ' outputs-status text or the switching text ends the operation.
                    If Mid(rx_seriale, 2, 12) = "Stato uscite" Then
                        Operazione_In_Corso(False)
                    End If
                    If Mid(rx_seriale, 2, 12) = "Commutazione" Then
                        Operazione_In_Corso(False)
                    End If
                End If

                If rx_seriale.Length >= 18 Then
                    ' The length gate is 18, although only 15 characters are compared.
                    If Mid(rx_seriale, 1, 15) = "(MESSAGGIO: OUT" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 4 'CONFIGURA TEMPO RELE' DI SELEZIONE---------------
                If rx_seriale.Length >= 30 Then
                    ' Thirty characters are compared from position 2, so the line must be at least
                    ' 31 characters long to match.
                    If Mid(rx_seriale, 2, 30) = "Tempo di attivazione impostato" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 5 'RIPRISTINO RELE----------------------------------
                If rx_seriale.Length >= 15 Then
                    ' The comparison is upper-case on both sides, so the device may send this text
                    ' in any case.
                    If StrConv(Mid(rx_seriale, 1, 15), vbUpperCase) = "RIPRISTINO RELE" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 6 'RESET----------------------------------
                If rx_seriale.Length >= 5 Then
                    ' "RESET" is accepted at the start of the line or one character in. The second
                    ' form also requires at least 15 characters.
                    If StrConv(Mid(rx_seriale, 1, 5), vbUpperCase) = "RESET" Then
                        Operazione_In_Corso(False)
                    End If
                End If

                If rx_seriale.Length >= 15 Then
                    If StrConv(Mid(rx_seriale, 2, 5), vbUpperCase) = "RESET" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 7 'CONFERMO LA PASSWORD---------------------------
                If rx_seriale.Length >= 6 Then
                    ' The new password is committed only when the device confirms it. PWD_TEMP is
                    ' copied into password and into the text box and then emptied, so a later
                    ' confirmation cannot apply it twice.
                    If Mid(rx_seriale, 1, 6) = "CAMBIO" Then
                        password = PWD_TEMP
                        TXT_PasswordConfig.Text = PWD_TEMP
                        PWD_TEMP = ""

                        ' The busy state ends before the modal box opens. The box reads the text
                        ' box, which already holds the new password.
                        Operazione_In_Corso(False)
                        MsgBox(MSG017 & _
                               TXT_PasswordConfig.Text & _
                               MSG018 _
                               , Microsoft.VisualBasic.MsgBoxStyle.Exclamation, MSG019)
                    End If
                End If
                '----------------------------------------------------------

            Case 8 'LISTA TEMPERATURE------------------------------
                If rx_seriale.Length >= 4 Then
                    ' For this command, a line of at least four characters starting with ")" is
                    ' taken as the end of the reply. Many of the cases below use the same test.
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 9 'SCARICO TEMPRATURE-----------------------------
                If rx_seriale.Length >= 5 Then
                    ' Model VELVATEC145 returns all five inputs on one line. Other models send
                    ' several lines that are assembled through T_IN.
                    Select Case VELVATEC
                        Case "VELVATEC145"

                            If Mid(rx_seriale, 1, 4) = "(IN1" Then
                                ' Space-separated fields 0 to 4 describe inputs 1 to 5. Each field
                                ' has a level digit, two characters, a one-character flag and two
                                ' more characters, at fixed offsets. If the line has fewer fields,
                                ' the missing assignments fail and are skipped, and those T_
                                ' values keep their old contents.
                                Dim separate() As String = Split(rx_seriale, " ")
                                ' Offsets in field 0 are one greater than in fields 1 to 4 (6, 8,
                                ' 11, 13 against 5, 7, 10, 12) because field 0 begins with the "("
                                ' that opens the line.
                                T_Liv1 = Mid(separate(0), 6, 1)
                                T_In1 = Mid(separate(0), 8, 2)
                                T_Rip1 = Mid(separate(0), 11, 1)
                                T_Os1 = Mid(separate(0), 13, 2)

                                T_Liv2 = Mid(separate(1), 5, 1)
                                T_In2 = Mid(separate(1), 7, 2)
                                T_Rip2 = Mid(separate(1), 10, 1)
                                T_Os2 = Mid(separate(1), 12, 2)

                                T_Liv3 = Mid(separate(2), 5, 1)
                                T_In3 = Mid(separate(2), 7, 2)
                                T_Rip3 = Mid(separate(2), 10, 1)
                                T_Os3 = Mid(separate(2), 12, 2)

                                T_Liv4 = Mid(separate(3), 5, 1)
                                T_In4 = Mid(separate(3), 7, 2)
                                T_Rip4 = Mid(separate(3), 10, 1)
                                T_Os4 = Mid(separate(3), 12, 2)

                                T_Liv5 = Mid(separate(4), 5, 1)
                                T_In5 = Mid(separate(4), 7, 2)
                                T_Rip5 = Mid(separate(4), 10, 1)
                                T_Os5 = Mid(separate(4), 12, 2)

                                ' The level digit is replaced by its text: 0, 1 and 2 become
                                ' MSG020, MSG021 and MSG022. Any other digit stays in T_Liv1 as
                                ' received.
                                Select Case Val(T_Liv1)
                                    Case 0 : T_Liv1 = MSG020
                                    Case 1 : T_Liv1 = MSG021
                                    Case 2 : T_Liv1 = MSG022
                                End Select

                                ' Flag 0 becomes MSG023 and flag 1 becomes MSG024. Other values
                                ' are kept raw. The same mapping is repeated for each input below.
                                Select Case Val(T_Rip1)
                                    Case 0 : T_Rip1 = MSG023
                                    Case 1 : T_Rip1 = MSG024
                                End Select

                                Select Case Val(T_Liv2)
                                    Case 0 : T_Liv2 = MSG020
                                    Case 1 : T_Liv2 = MSG021
                                    Case 2 : T_Liv2 = MSG022
                                End Select

                                Select Case Val(T_Rip2)
                                    Case 0 : T_Rip2 = MSG023
                                    Case 1 : T_Rip2 = MSG024
                                End Select

                                Select Case Val(T_Liv3)
                                    Case 0 : T_Liv3 = MSG020
                                    Case 1 : T_Liv3 = MSG021
                                    Case 2 : T_Liv3 = MSG022
                                End Select

                                Select Case Val(T_Rip3)
                                    Case 0 : T_Rip3 = MSG023
                                    Case 1 : T_Rip3 = MSG024
                                End Select

                                Select Case Val(T_Liv4)
                                    Case 0 : T_Liv4 = MSG020
                                    Case 1 : T_Liv4 = MSG021
                                    Case 2 : T_Liv4 = MSG022
                                End Select

                                Select Case Val(T_Rip4)
                                    Case 0 : T_Rip4 = MSG023
                                    Case 1 : T_Rip4 = MSG024
                                End Select

                                Select Case Val(T_Liv5)
                                    Case 0 : T_Liv5 = MSG020
                                    Case 1 : T_Liv5 = MSG021
                                    Case 2 : T_Liv5 = MSG022
                                End Select

                                Select Case Val(T_Rip5)
                                    Case 0 : T_Rip5 = MSG023
                                    Case 1 : T_Rip5 = MSG024
                                End Select

                                ' The one-line reply is complete once parsed, so the busy state
                                ' ends here whether or not a summary was requested.
                                Operazione_In_Corso(False)

                                ' T_Richiesta is cleared before the box is built, so the summary
                                ' appears once per request.
                                If T_Richiesta = True Then
                                    T_Richiesta = False
                                    appoggio = ""

                                    ' Each input block puts its lines on separate rows with
                                    ' Chr(13) and ends with an empty row. The five blocks are
                                    ' stacked in input order.
                                    appoggio = appoggio & _
                                                    MSG025 & " 1:" & _
                                                    Chr(13) & MSG026 & " " & T_Liv1 & ";" & _
                                                    Chr(13) & MSG027 & " " & T_In1 & " " & MSG028 & _
                                                    Chr(13) & MSG029 & " " & T_Os1 & " " & MSG030 & _
                                                    Chr(13) & MSG031 & " " & T_Rip1 & _
                                                    vbCr & vbCr

                                    appoggio = appoggio & _
                                                    MSG025 & " 2:" & _
                                                    Chr(13) & MSG026 & " " & T_Liv2 & ";" & _
                                                    Chr(13) & MSG027 & " " & T_In2 & " " & MSG028 & _
                                                    Chr(13) & MSG029 & " " & T_Os2 & " " & MSG030 & _
                                                    Chr(13) & MSG031 & " " & T_Rip2 & _
                                                    vbCr & vbCr

                                    appoggio = appoggio & _
                                                    MSG025 & " 3:" & _
                                                    Chr(13) & MSG026 & " " & T_Liv3 & ";" & _
                                                    Chr(13) & MSG027 & " " & T_In3 & " " & MSG028 & _
                                                    Chr(13) & MSG029 & " " & T_Os3 & " " & MSG030 & _
                                                    Chr(13) & MSG031 & " " & T_Rip3 & _
                                                    vbCr & vbCr

                                    appoggio = appoggio & _
                                                    MSG025 & " 4:" & _
                                                    Chr(13) & MSG026 & " " & T_Liv4 & ";" & _
                                                    Chr(13) & MSG027 & " " & T_In4 & " " & MSG028 & _
                                                    Chr(13) & MSG029 & " " & T_Os4 & " " & MSG030 & _
                                                    Chr(13) & MSG031 & " " & T_Rip4 & _
                                                    vbCr & vbCr

                                    appoggio = appoggio & _
                                                    MSG025 & " 5:" & _
                                                    Chr(13) & MSG026 & " " & T_Liv5 & ";" & _
                                                    Chr(13) & MSG027 & " " & T_In5 & " " & MSG028 & _
                                                    Chr(13) & MSG029 & " " & T_Os5 & " " & MSG030 & _
                                                    Chr(13) & MSG031 & " " & T_Rip5 & _
                                                    vbCr & vbCr

                                    MsgBox(appoggio, _
                                           vbInformation, _
                                           MSG032)
                                End If
                            End If

                        Case Else
                            ' Lines of this format are told apart by their first five characters.
                            ' T_IN records which input the following value lines belong to: "(IN
                            ' 1" sets 1 and "IN 2:" sets 2.
                            Select Case Mid(rx_seriale, 1, 5)
                                Case "(IN 1"
                                    T_IN = 1
                                Case "IN 2:"
                                    T_IN = 2
                                Case "T ini"
                                    Select Case T_IN
                                        Case 1
                                            ' Values start at character 7, and Length - 11 ends
                                            ' five characters before the end of the line. A
                                            ' 20-character line yields Mid(7, 9), which is
                                            ' characters 7 to 15. While T_IN is 0, these lines are
                                            ' ignored.
                                            T_In1 = Mid(rx_seriale, 7, rx_seriale.Length - 11)
                                        Case 2
                                            T_In2 = Mid(rx_seriale, 7, rx_seriale.Length - 11)
                                    End Select
                                Case "T oss"
                                    Select Case T_IN
                                        Case 1
                                            T_Os1 = Mid(rx_seriale, 7, rx_seriale.Length - 11)
                                        Case 2
                                            T_Os2 = Mid(rx_seriale, 7, rx_seriale.Length - 11)
                                    End Select
                                Case "Allar"
                                    Select Case T_IN
                                        Case 1
                                            ' The whole alarm line except its last character
                                            ' becomes the level text for the current input.
                                            T_Liv1 = Mid(rx_seriale, 1, rx_seriale.Length - (1))
                                        Case 2
                                            T_Liv2 = Mid(rx_seriale, 1, rx_seriale.Length - (1))
                                    End Select
                            End Select

                            If rx_seriale.Length >= 4 Then
                                If Mid(rx_seriale, 1, 1) = ")" Then
                                    Operazione_In_Corso(False)
                                    ' Resetting T_IN on the closing line stops value lines that
                                    ' arrive afterwards from overwriting the stored inputs.
                                    T_IN = 0
                                    If T_Richiesta = True Then
                                        T_Richiesta = False
                                        ' Only inputs 1 and 2 exist in this format, so the summary
                                        ' shows two blocks.
                                        MsgBox(MSG033 & " 1:" & _
                                                       Chr(13) & MSG026 & " " & T_Liv1 & ";" & _
                                                       Chr(13) & MSG027 & " " & T_In1 & " " & MSG028 & _
                                                       Chr(13) & MSG029 & " " & T_Os1 & " " & MSG030 & _
                                                       vbCr & vbCr & _
                                                MSG033 & " 2:" & _
                                                       Chr(13) & MSG026 & " " & T_Liv2 & ";" & _
                                                       Chr(13) & MSG027 & " " & T_In2 & " " & MSG028 & _
                                                       Chr(13) & MSG029 & " " & T_Os2 & " " & MSG030 _
                                                       , MsgBoxStyle.Information, MSG032)
                                    End If
                                End If
                            End If
                    End Select
                End If
                '----------------------------------------------------------

            Case 10 'MEMORIZZA TEMPERATURA E IN MINUTI  --------
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 11 'STATO INGRESSI E USCITE---------------
                If rx_seriale.Length >= 5 Then
                    ' A "Pos" line reports one slot. The digit at character 4 selects which of the
                    ' eight SMS/call checkbox pairs it describes. Both "enabled" radio buttons are
                    ' switched on for any such line.
                    If Mid(rx_seriale, 1, 3) = "Pos" Then
                        RD_Avvisi_SMSAttiva.Checked = True
                        RD_Avvisi_ChiamataAttiva.Checked = True
                        dato_temp = Mid(rx_seriale, 4, 1)

                        Select Case Val(dato_temp)
                            Case 1
                                ' Slot 1 clears List_Master, so each full report starts from an
                                ' empty list.
                                List_Master.Items.Clear()
                                ptr_IN1 = CHK_Avvisi_SMS1
                                ptr_IN2 = CHK_Avvisi_Chiamata1
                            Case 2
                                ptr_IN1 = CHK_Avvisi_SMS2
                                ptr_IN2 = CHK_Avvisi_Chiamata2
                            Case 3
                                ptr_IN1 = CHK_Avvisi_SMS3
                                ptr_IN2 = CHK_Avvisi_Chiamata3
                            Case 4
                                ptr_IN1 = CHK_Avvisi_SMS4
                                ptr_IN2 = CHK_Avvisi_Chiamata4
                            Case 5
                                ptr_IN1 = CHK_Avvisi_SMS5
                                ptr_IN2 = CHK_Avvisi_Chiamata5
                            Case 6
                                ptr_IN1 = CHK_Avvisi_SMS6
                                ptr_IN2 = CHK_Avvisi_Chiamata6
                            Case 7
                                ptr_IN1 = CHK_Avvisi_SMS7
                                ptr_IN2 = CHK_Avvisi_Chiamata7
                            Case 8
                                ptr_IN1 = CHK_Avvisi_SMS8
                                ptr_IN2 = CHK_Avvisi_Chiamata8
                                ' For this command, the slot 8 line also ends the operation, in
                                ' addition to the ")" test below.
                                Operazione_In_Corso(False)
                        End Select

                        ' Both boxes are cleared first, so a line lacking an "S" or a "V" leaves
                        ' them unticked. If the digit is outside 1 to 8, the references are
                        ' Nothing, and these statements and the loop's assignments fail and are
                        ' skipped.
                        ptr_IN1.Checked = False
                        ptr_IN2.Checked = False

                        ' The whole line is scanned. Any "S" ticks the SMS box and any "V" ticks
                        ' the call box, wherever they appear.
                        For conta = 1 To rx_seriale.Length
                            MEX_String_Num = ""

                            If Mid(rx_seriale, conta, 1) = "S" Then
                                ptr_IN1.Checked = True
                            End If
                            If Mid(rx_seriale, conta, 1) = "V" Then
                                ptr_IN2.Checked = True
                            End If
                        Next
                    End If
                End If

                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 12 'STATO I/O SEGNA------------------------
                If rx_seriale.Length >= 5 Then
                    ' This branch decodes "Pos" lines exactly as case 11 does, but slot 8 does not
                    ' end the operation. Only the ")" line below does.
                    If Mid(rx_seriale, 1, 3) = "Pos" Then
                        dato_temp = Mid(rx_seriale, 4, 1)
                        RD_Avvisi_SMSAttiva.Checked = True
                        RD_Avvisi_ChiamataAttiva.Checked = True

                        Select Case Val(dato_temp)
                            Case 1
                                List_Master.Items.Clear()
                                ptr_IN1 = CHK_Avvisi_SMS1
                                ptr_IN2 = CHK_Avvisi_Chiamata1
                            Case 2
                                ptr_IN1 = CHK_Avvisi_SMS2
                                ptr_IN2 = CHK_Avvisi_Chiamata2
                            Case 3
                                ptr_IN1 = CHK_Avvisi_SMS3
                                ptr_IN2 = CHK_Avvisi_Chiamata3
                            Case 4
                                ptr_IN1 = CHK_Avvisi_SMS4
                                ptr_IN2 = CHK_Avvisi_Chiamata4
                            Case 5
                                ptr_IN1 = CHK_Avvisi_SMS5
                                ptr_IN2 = CHK_Avvisi_Chiamata5
                            Case 6
                                ptr_IN1 = CHK_Avvisi_SMS6
                                ptr_IN2 = CHK_Avvisi_Chiamata6
                            Case 7
                                ptr_IN1 = CHK_Avvisi_SMS7
                                ptr_IN2 = CHK_Avvisi_Chiamata7
                            Case 8
                                ptr_IN1 = CHK_Avvisi_SMS8
                                ptr_IN2 = CHK_Avvisi_Chiamata8
                        End Select

                        ptr_IN1.Checked = False
                        ptr_IN2.Checked = False

                        For conta = 1 To rx_seriale.Length
                            MEX_String_Num = ""

                            If Mid(rx_seriale, conta, 1) = "S" Then
                                ptr_IN1.Checked = True
                            End If
                            If Mid(rx_seriale, conta, 1) = "V" Then
                                ptr_IN2.Checked = True
                            End If
                        Next
                    End If
                End If

                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 13 'MESSAGGIO ACCENSIONE-------------------------
                If rx_seriale.Length >= 30 Then
                    If Mid(rx_seriale, 2, 30) = "Invio messaggio all'accensione" Then
                        Operazione_In_Corso(False)
                    End If

                    If Mid(rx_seriale, 2, 24) = "Messaggio all'accensione" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 14
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 15, 16, 19 '#SEGNALI MASTER 123
                If rx_seriale.Length >= 5 Then
                    ' Same slot decoding as case 11, plus capture of a telephone number. Each
                    ' decoded line adds one row to List_Master.
                    If Mid(rx_seriale, 1, 3) = "Pos" Then
                        dato_temp = Mid(rx_seriale, 4, 1)
                        RD_Avvisi_SMSAttiva.Checked = True
                        RD_Avvisi_ChiamataAttiva.Checked = True


                        Select Case Val(dato_temp)
                            Case 1
                                List_Master.Items.Clear()
                                ptr_IN1 = CHK_Avvisi_SMS1
                                ptr_IN2 = CHK_Avvisi_Chiamata1
                            Case 2
                                ptr_IN1 = CHK_Avvisi_SMS2
                                ptr_IN2 = CHK_Avvisi_Chiamata2
                            Case 3
                                ptr_IN1 = CHK_Avvisi_SMS3
                                ptr_IN2 = CHK_Avvisi_Chiamata3
                            Case 4
                                ptr_IN1 = CHK_Avvisi_SMS4
                                ptr_IN2 = CHK_Avvisi_Chiamata4
                            Case 5
                                ptr_IN1 = CHK_Avvisi_SMS5
                                ptr_IN2 = CHK_Avvisi_Chiamata5
                            Case 6
                                ptr_IN1 = CHK_Avvisi_SMS6
                                ptr_IN2 = CHK_Avvisi_Chiamata6
                            Case 7
                                ptr_IN1 = CHK_Avvisi_SMS7
                                ptr_IN2 = CHK_Avvisi_Chiamata7
                            Case 8
                                ptr_IN1 = CHK_Avvisi_SMS8
                                ptr_IN2 = CHK_Avvisi_Chiamata8
                        End Select

                        ptr_IN1.Checked = False
                        ptr_IN2.Checked = False

                        For conta = 1 To rx_seriale.Length

                            ' The number holder is emptied at the top of every pass. This is why
                            ' the loop must stop as soon as the number has been taken.
                            MEX_String_Num = ""

                            If Mid(rx_seriale, conta, 1) = "S" Then
                                ptr_IN1.Checked = True
                            End If
                            If Mid(rx_seriale, conta, 1) = "V" Then
                                ptr_IN2.Checked = True
                            End If
                            If Mid(rx_seriale, conta, 1) = "+" Then
                                ' The number runs from the "+" to the character before the last. A
                                ' 20-character line with "+" at position 10 gives Mid(10, 10),
                                ' which is characters 10 to 19.
                                MEX_String_Num = Mid(rx_seriale, conta, rx_seriale.Length - conta)
                                ' Moving the counter to Length makes this the last pass, so the
                                ' reset at the top of the loop cannot wipe the captured number.
                                ' Any "S" or "V" after the "+" is not examined.
                                conta = rx_seriale.Length
                            End If
                        Next

                        ' nome starts empty and is passed to Cerca_Database with the number. Its
                        ' value afterwards fills the name column. If no "+" was found, the row is
                        ' still added, with an empty number.
                        Dim nome As String = ""

                        Cerca_Database(MEX_String_Num, nome)

                        Dim elemento As System.Windows.Forms.ListViewItem
                        ' The row text is the slot digit, followed by the number and the name as
                        ' sub-items.
                        elemento = List_Master.Items.Add(dato_temp)
                        elemento.SubItems.Add(MEX_String_Num)
                        elemento.SubItems.Add(nome)
                    End If
                End If

                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 17 'AGGIUNGI NUMERO DI TELEFONO
                If rx_seriale.Length >= 13 Then
                    ' Either the added text or the already-present text ends the operation. The
                    ' 13-character gate admits lines too short to match the 17-character text;
                    ' those simply compare unequal.
                    If Mid(rx_seriale, 1, 17) = "AGGIUNTA ESEGUITA" Or Mid(rx_seriale, 1, 13) = "GIA' PRESENTE" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 18 'CANCELLA NUMERO DI TELEFONO
                If rx_seriale.Length >= 11 Then
                    ' Either the single-deletion text or the not-found text ends the operation.
                    If Mid(rx_seriale, 1, 21) = "CANCELLAZIONE SINGOLA" Then
                        Operazione_In_Corso(False)
                    End If

                    If Mid(rx_seriale, 1, 11) = "NON TROVATO" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 20 'SCARICA LISTA NUMERI DI TELEFONO
                If rx_seriale.Length >= 7 Then
                    ' The start marker, read from character 2, empties List_Apricancello so that
                    ' the download rebuilds it.
                    If Mid(rx_seriale, 2, 17) = "DOWNLOAD INIZIATO" Then
                        List_Apricancello.Items.Clear()
                    End If
                    ' A line whose second-to-last character is ";" is treated as a number entry.
                    ' The line "12345;X" (length 7) has ";" at position 6 and becomes "+" & Mid(1,
                    ' 5), which is "+12345".
                    If Mid(rx_seriale, rx_seriale.Length - 1, 1) = ";" Then
                        Dim nome As String = ""

                        ' The "+" is prepended because entries arrive without it, and the last two
                        ' characters (the ";" and the one after it) are dropped.
                        MEX_String_Num = "+" & Mid$(rx_seriale, 1, rx_seriale.Length - 2)

                        Cerca_Database(MEX_String_Num, nome)

                        Dim elemento As System.Windows.Forms.ListViewItem
                        elemento = List_Apricancello.Items.Add(MEX_String_Num)
                        elemento.SubItems.Add(nome)
                    End If
                    ' The end marker closes the operation. Number lines received before it have
                    ' already been added one by one.
                    If Mid(rx_seriale, 1, 15) = "DOWNLOAD FINITO" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            '###########################################################
            '   ASCOLTO RIPRISTINO OPERATIVO
            '###########################################################
            Case 23
                dato_temp = ""
                If rx_seriale.Length >= 7 Then
                    ' Both "VELVATEC" and "(VELVATEC" lines identify the device. MEX_PC is reset and the
                    ' whole line goes to Aggiorna_Dispositivo.
                    If Mid(rx_seriale, 1, 8) = "VELVATEC" Or Mid(rx_seriale, 1, 9) = "(VELVATEC" Then
                        MEX_PC = 0
                        dato_temp = Mid(rx_seriale, 1)

                        ' The busy state is cleared before the device line is applied through
                        ' Aggiorna_Dispositivo, and message 63 is logged after both.
                        Operazione_In_Corso(False)
                        Aggiorna_Dispositivo(dato_temp)

                        Aggiorna_LOG(63, "")


                    End If
                End If
                '----------------------------------------------------------

            Case 24
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 25
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 26
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 27
                If rx_seriale.Length >= 15 Then
                    ' The mode letter sits at character 16, after a leading character,
                    ' "Funzionamento" and one separator. A, M and T select combo entries 0, 1 and
                    ' 2. Any other letter leaves the selection but still ends the operation.
                    If Mid(rx_seriale, 2, 13) = "Funzionamento" Then
                        Select Case Mid(rx_seriale, 16, 1)
                            Case "A"
                                CMB_Funzionamento_Modalita_Modo.SelectedIndex = 0
                            Case "M"
                                CMB_Funzionamento_Modalita_Modo.SelectedIndex = 1
                            Case "T"
                                CMB_Funzionamento_Modalita_Modo.SelectedIndex = 2
                        End Select

                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 28 'CONFIGURA TEMPO INIBIZIONE LEGGI-------------------
                If rx_seriale.Length >= 15 Then
                    ' Reading and writing the inhibition time, cases 28 and 29, are both closed by
                    ' the same reply text found at character 2.
                    If Mid(rx_seriale, 2, 16) = "Tempo inibizione" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 29 'CONFIGURA TEMPO INIBIZIONE SCRIVI-------------------
                If rx_seriale.Length >= 15 Then
                    If Mid(rx_seriale, 2, 16) = "Tempo inibizione" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 30
                If rx_seriale.Length >= 30 Then
                    ' Thirty-four characters are compared from position 2. Any shorter line gives
                    ' a shorter substring and cannot match.
                    If Mid(rx_seriale, 2, 34) = "Temperature memorizzate cancellate" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 31 'IMPOSTA TEMPERATURA
                If rx_seriale.Length >= 21 Then
                    ' The set-temperature confirmation is matched from character 2, skipping the
                    ' line's first character.
                    If Mid(rx_seriale, 2, 21) = "Temperatura impostata" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 32
                If rx_seriale.Length >= 20 Then
                    If Mid(rx_seriale, 2, 15) = "TEMPERATURA DEC" Then
                        Operazione_In_Corso(False)
                        ' The prefix begins at character 2, so both the start and the end of the
                        ' value are one character later than in the status handler for the same
                        ' text. The value runs from character 18 and ends six characters before
                        ' the end of the line.
                        Dim temperatura As String = Mid(rx_seriale, 18, rx_seriale.Length - 23)
                        MsgBox(MSG034 & " " & temperatura & " °C", vbInformation, MSG035)
                    End If
                End If

            Case 33
                If rx_seriale.Length >= 21 Then
                    ' The stored-message confirmation is accepted one or two characters into the
                    ' line.
                    If Mid(rx_seriale, 2, 21) = "Messaggio memorizzato" Or Mid(rx_seriale, 3, 21) = "Messaggio memorizzato" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 34 'MESSAGGIO ERRORE RICONOSCIMENTO PASSWORD-------------
                If rx_seriale.Length >= 12 Then
                    If Mid(rx_seriale, 2, 12) = "MESSAGGIO: E" Then
                        Operazione_In_Corso(False)
                        ' Setting richiesto_nome stops the presence and acknowledge handlers above
                        ' from requesting credentials again. Visual Basic ignores case in
                        ' identifiers, so MONITOR_STATO is the same flag tested as Monitor_Stato
                        ' earlier.
                        richiesto_nome = True
                        MONITOR_STATO = True

                        Aggiorna_LOG(35, "")
                        ' Elimina_Tab runs after message 35 is logged and the state flags are set.
                        Elimina_Tab()

                    End If
                End If
                '----------------------------------------------------------

            Case 36
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

                '----------------------------------------------------------

            Case 37 'TEMPI INIBIZIONE OUT DA PROGRAMMA
                If rx_seriale.Length >= 12 Then
                    If Mid(rx_seriale, 1, 13) = "Tempo rele 1:" Then
                        ' The relay time begins at character 15, after the 13-character prefix and
                        ' a space, and ends five characters before the end of the line. Since
                        ' identifiers ignore case, T_IN1 and T_IN2 are the same fields as T_In1
                        ' and T_In2 used in case 9.
                        appoggio = Mid(rx_seriale, 15, rx_seriale.Length - 19)
                        T_IN1 = appoggio
                        ' The zero-padded text stays in appoggio only. T_IN1 has already received
                        ' the unpadded value.
                        If appoggio <= 9 Then appoggio = "0" & appoggio
                    End If
                    If Mid(rx_seriale, 1, 13) = "Tempo rele 2:" Then
                        appoggio = Mid(rx_seriale, 15, rx_seriale.Length - 19)
                        T_IN2 = appoggio
                        If appoggio <= 9 Then appoggio = "0" & appoggio
                    End If
                End If

                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                        ' The closing ")" line shows both relay times stored from the earlier
                        ' lines. A time that did not arrive shows whatever the field held before.
                        MsgBox(MSG036 & vbCr & _
                                        MSG037 & " 1: " & T_IN1 & " " & MSG030 & vbCr & _
                                        MSG037 & " 2: " & T_IN2 & " " & MSG030 _
                                       , vbInformation, MSG032)
                    End If
                End If
                '----------------------------------------------------------

            Case 38
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 39
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 40
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 41 'IMPOSTA IL TIPO DI MASTER O SLAVE
                If rx_seriale.Length >= 40 Then
                    If Mid(rx_seriale, 1, 36) = "(Il dispositivo e' configurato come " Then
                        ' The character right after the 36-character prefix is the type. M selects
                        ' combo entry 0 with "Master", and S selects entry 1 with "Slave". Any
                        ' other character is shown in the message as received.
                        Dim tipo As String = Mid(rx_seriale, 37, 1)
                        Select Case tipo
                            Case "M" : tipo = "Master" : CMB_MasterSlave_Tipo.SelectedIndex = 0
                            Case "S" : tipo = "Slave" : CMB_MasterSlave_Tipo.SelectedIndex = 1
                        End Select
                        Operazione_In_Corso(False)
                        MsgBox(MSG038 & " " & tipo, vbInformation, MSG032)
                    End If
                End If

            Case 42 'IMPOSTA TEMPI ATTESA MASTER
                If rx_seriale.Length >= 22 Then
                    If Mid(rx_seriale, 1, 17) = "(Tempo di attesa " Then
                        ' Two characters from position 18 are trimmed of spaces and converted
                        ' implicitly to a number for the index. "5 " gives index 4, and "12" gives
                        ' index 11.
                        Dim tempo As String = Mid(rx_seriale, 18, 2)
                        tempo = tempo.Trim(" "c)
                        CMB_MasterSlave_Tempo.SelectedIndex = tempo - 1

                        Operazione_In_Corso(False)
                        MsgBox(MSG039 & " " & tempo & " " & MSG040, vbInformation, MSG032)
                    End If
                End If

            Case 43
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 44
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 45
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 46
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 47
                If rx_seriale.Length >= 5 Then
                    ' Same slot decoding as case 11, except that List_Master is not cleared and
                    ' the radio buttons are not touched.
                    If Mid(rx_seriale, 1, 3) = "Pos" Then
                        dato_temp = Mid(rx_seriale, 4, 1)

                        Select Case Val(dato_temp)
                            Case 1
                                ptr_IN1 = CHK_Avvisi_SMS1
                                ptr_IN2 = CHK_Avvisi_Chiamata1
                            Case 2
                                ptr_IN1 = CHK_Avvisi_SMS2
                                ptr_IN2 = CHK_Avvisi_Chiamata2
                            Case 3
                                ptr_IN1 = CHK_Avvisi_SMS3
                                ptr_IN2 = CHK_Avvisi_Chiamata3
                            Case 4
                                ptr_IN1 = CHK_Avvisi_SMS4
                                ptr_IN2 = CHK_Avvisi_Chiamata4
                            Case 5
                                ptr_IN1 = CHK_Avvisi_SMS5
                                ptr_IN2 = CHK_Avvisi_Chiamata5
                            Case 6
                                ptr_IN1 = CHK_Avvisi_SMS6
                                ptr_IN2 = CHK_Avvisi_Chiamata6
                            Case 7
                                ptr_IN1 = CHK_Avvisi_SMS7
                                ptr_IN2 = CHK_Avvisi_Chiamata7
                            Case 8
                                ptr_IN1 = CHK_Avvisi_SMS8
                                ptr_IN2 = CHK_Avvisi_Chiamata8
                        End Select

                        ptr_IN1.Checked = False
                        ptr_IN2.Checked = False

                        For conta = 1 To rx_seriale.Length
                            MEX_String_Num = ""

                            If Mid(rx_seriale, conta, 1) = "S" Then
                                ptr_IN1.Checked = True
                            End If
                            If Mid(rx_seriale, conta, 1) = "V" Then
                                ptr_IN2.Checked = True
                            End If
                        Next
                    End If
                End If

                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 48
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 49
                If rx_seriale.Length >= 5 Then
                    Select Case VELVATEC
                        Case "VELVATEC145"
                            If Mid(rx_seriale, 1, 4) = "(IN1" Then
                                Dim separate() As String = Split(rx_seriale, " ")
                                ' The sixth space-separated field (index 5) holds the value at
                                ' characters 2 and 3. Val followed by CStr removes leading zeros,
                                ' so "07" becomes "7". A line with fewer fields leaves T_OSPWR
                                ' unchanged.
                                T_OSPWR = CStr(Val(Mid(separate(5), 2, 2)))

                                Operazione_In_Corso(False)

                                If T_Richiesta = True Then
                                    T_Richiesta = False
                                    appoggio = ""
                                    ' Zero selects the MSG041 text. Any other value selects
                                    ' MSG042, followed by MSG043, the value and MSG044.
                                    If Val(T_OSPWR) = 0 Then
                                        appoggio = appoggio & _
                                                        MSG041 & _
                                                        vbCr & vbCr
                                    Else
                                        appoggio = appoggio & _
                                                        MSG042 & _
                                                        vbCr & MSG043 & " " & T_OSPWR & " " & MSG044 & _
                                                        vbCr & vbCr
                                    End If
                                    Operazione_In_Corso(False)
                                    MsgBox(appoggio, vbInformation, "Info...")
                                End If
                            End If
                    End Select
                End If

                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 50
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 51 'MOSTRA STATO ONE SHOOT
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 4) = "(CHI" Then
                        Operazione_In_Corso(False)
                        ' The single character after "(CHI" is shown as the one-shot state.
                        MEX_String_Num = Mid(rx_seriale, 5, 1)
                        Operazione_In_Corso(False)
                        MsgBox(MSG045 & " " & MEX_String_Num, vbInformation, MSG032)
                    End If
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If
                '----------------------------------------------------------

            Case 52
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 53
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 54
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 55
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 56 ' STATO LIVELLO TEMPERATURA
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 3) = "(I1" Then
                        ' Fields 0 to 4 are read after the leading "(" is removed from field 0, so
                        ' all five have the same layout. A non-zero digit at character 4 becomes
                        ' MSG046 followed by that digit, and zero or non-numeric text becomes
                        ' MSG047.
                        Dim separate() As String = Split(rx_seriale, " ")
                        separate(0) = Mid(separate(0), 2)
                        For conta = 0 To 4
                            If Val(Mid(separate(conta), 4, 1)) > 0 Then
                                separate(conta) = MSG046 & CStr(Val(Mid(separate(conta), 4, 1)))
                            Else
                                separate(conta) = MSG047
                            End If
                        Next
                        ' T_Liv1 is taken from field 0 after that field has been replaced with its
                        ' message text.
                        T_Liv1 = Mid(separate(0), 6, 1)
                        ' Unlike cases 9, 49, 61 and 62, the box is shown here whatever
                        ' T_Richiesta was, and the flag is simply cleared.
                        T_Richiesta = False
                        appoggio = MSG048 & vbCr
                        appoggio &= MSG049 & " 1: " & separate(0) & vbCr
                        appoggio &= MSG049 & " 2: " & separate(1) & vbCr
                        appoggio &= MSG049 & " 3: " & separate(2) & vbCr
                        appoggio &= MSG049 & " 4: " & separate(3) & vbCr
                        appoggio &= MSG049 & " 5: " & separate(4) & vbCr

                        Operazione_In_Corso(False)

                        MsgBox(appoggio, MsgBoxStyle.Information, MSG032)
                    End If
                End If

            Case 57
                ' Only VELVATEC145 decodes this reply; the other listed models just wait for the ")"
                ' line below.
                Select Case VELVATEC
                    Case "VELVATEC133"
                    Case "VELVATEC134"
                    Case "VELVATEC135"
                    Case "VELVATEC138"
                    Case "VELVATEC140"
                    Case "VELVATEC145"
                        If rx_seriale.Length >= 4 Then
                            If Mid(rx_seriale, 1, 4) = "(SO:" Then
                                Dim separate() As String = Split(rx_seriale, " ")
                                ' Dropping the "(" aligns field 0 so that the five output digits
                                ' sit at characters 7 to 11.
                                separate(0) = Mid(separate(0), 2)
                                appoggio = MSG050 & vbCr

                                ' Digits are read from character 11 down to 7, so output 1 is the
                                ' rightmost digit. If characters 7 to 11 are "00101", output 1
                                ' reads "1" and gets MSG052, and output 2 reads "0" and gets
                                ' MSG051.
                                conta = 11
                                For x As Integer = 1 To 5
                                    If Val(Mid(separate(0), conta, 1)) = 0 Then
                                        appoggio &= MSG046 & x & MSG051 & vbCr
                                    Else
                                        appoggio &= MSG046 & x & MSG052 & vbCr
                                    End If
                                    conta -= 1
                                Next

                                appoggio &= vbCr

                                ' Field 1 is read right to left in the same way. Input 5 uses
                                ' MSG053 and MSG054, and inputs 1 to 4 use MSG055 and MSG056.
                                conta = 11
                                For x As Integer = 1 To 5
                                    Select Case x
                                        Case 5
                                            If Val(Mid(separate(1), conta, 1)) = 0 Then
                                                appoggio &= MSG049 & " " & x & MSG053 & vbCr
                                            Else
                                                appoggio &= MSG049 & " " & x & MSG054 & vbCr
                                            End If
                                        Case Else
                                            If Val(Mid(separate(1), conta, 1)) = 0 Then
                                                appoggio &= MSG049 & " " & x & MSG055 & vbCr
                                            Else
                                                appoggio &= MSG049 & " " & x & MSG056 & vbCr
                                            End If
                                    End Select
                                    conta -= 1
                                Next

                                Operazione_In_Corso(False)

                                MsgBox(appoggio, vbInformation, MSG032)
                            End If
                        End If
                End Select

                If rx_seriale.Length >= 4 Then

                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 58
                If rx_seriale.Length >= 18 Then
                    If Mid(rx_seriale, 1, 18) = "(MESSAGGIO: EXIT/)" Then
                        ' Clearing Disp_Rilevato lets the next presence message log detection
                        ' again. Setting MONITOR_SERIALE stops presence counting, and clearing
                        ' richiesto_nome allows credentials to be requested at the next
                        ' connection.
                        Disp_Rilevato = False
                        Operazione_In_Corso(False)
                        MONITOR_SERIALE = True
                        richiesto_nome = False

                        Elimina_Tab()

                    End If
                End If

            Case 61 'ATTIVAZIONE INGRESSO DEMONE
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 4) = "(Pwr" Then
                        Operazione_In_Corso(False)

                        If T_Richiesta = True Then
                            T_Richiesta = False
                            appoggio = ""
                            ' A "1" after "(Pwr" selects MSG042, and anything else selects MSG041.
                            ' This is the same pairing used for non-zero and zero values in case
                            ' 49.
                            If Mid(rx_seriale, 5, 1) = "1" Then
                                appoggio = appoggio & _
                                                MSG042 & _
                                                vbCr & vbCr
                            Else
                                appoggio = appoggio & _
                                                MSG041 & _
                                                vbCr & vbCr
                            End If
                            MsgBox(appoggio, vbInformation, "Info...")
                        End If
                    End If
                End If

                If rx_seriale.Length >= 4 Then

                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

            Case 62 'DISATTIVAZIONE INGRESSO DEMONE
                If rx_seriale.Length >= 4 Then
                    If Mid(rx_seriale, 1, 4) = "(Pwr" Then
                        Operazione_In_Corso(False)

                        If T_Richiesta = True Then
                            T_Richiesta = False
                            appoggio = ""
                            ' Same decoding as case 61. The box appears only if T_Richiesta was
                            ' set, and the busy state ends either way.
                            If Mid(rx_seriale, 5, 1) = "1" Then
                                appoggio = appoggio & _
                                                        MSG042 & _
                                                        vbCr & vbCr
                            Else
                                appoggio = appoggio & _
                                                        MSG041 & _
                                                        vbCr & vbCr
                            End If
                            MsgBox(appoggio, vbInformation, "Info...")
                        End If
                    End If
                End If

                If rx_seriale.Length >= 4 Then

                    If Mid(rx_seriale, 1, 1) = ")" Then
                        Operazione_In_Corso(False)
                    End If
                End If

        End Select

        ' The shared line buffer is emptied after every dispatch, so no later reader sees a line
        ' that has already been handled. Because errors are skipped, this statement is reached
        ' even when parsing failed earlier.
        rx_seriale = ""

    End Sub


End Class
