Imports System.IO.Ports

Partial Public Class Frm_Menu
    Inherits Form

    Private Sub Aggiorna_LOG(ByVal evento As Integer, ByVal parametro As String)
        ' ****************************************************************
        ' SUBROUTINE PER AGGIORNARE CORRETTAMENTE IL LOG
        ' INVIO AL DISPOSITIVO DA DEBUG
        ' ****************************************************************
        Dim ora_temp As String = "00.00.00"
        Dim ora As String = "00"
        Dim minuti As String = "00"
        Dim secondi As String = "00"

        ' Now is read once, so the three fields come from the same instant.
        Dim adesso As Date = Now
        ora = adesso.Hour.ToString("00")
        minuti = adesso.Minute.ToString("00")
        secondi = adesso.Second.ToString("00")

        ' The stamp is two digits per field joined by dots, e.g. 9:05:03 gives "09.05.03".
        ora_temp = ora & "." & minuti & "." & secondi

        'altrimenti rimane l'indicazione 0 corrispondente ad un evento
        id_comando = evento
        ' The event code is stored in id_comando before this Select, so every call changes it.
        ' That includes code 53, which writes no line, and codes not listed here, which also write
        ' nothing because there is no Case Else.
        Select Case evento
            Case 0  ' PULISCI LA ZONA DI DEBUG
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG070 & vbCrLf)
            Case 1  ' ABILITAZIONE USCITA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG066 & " " & parametro & " " & MSG071 & vbCrLf)
            Case 2  ' DISATTIVAZIONE USCITA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG066 & " " & parametro & " " & MSG072 & vbCrLf)
            Case 3  ' RICHIESTA ESECUZIONE COMANDO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG073 & " " & parametro & ";" & vbCrLf)
            Case 4  ' CONFIGURA TEMPO DI ATTUANZIONE AUTOCANCELLO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG074 & " (" & parametro & ");" & vbCrLf)
            Case 5  ' CONFIGURA RIPRISTINO AUTOMATICO USCITE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG075 & " (" & parametro & ");" & vbCrLf)
            Case 6  ' RESET DEL DISPOSITIVO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG076 & vbCrLf)
            Case 7  ' CONFIGURA NUOVA PASSWORD
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG077 & vbCrLf)
            Case 8  ' CONFIGURA PARAMETRI INGRESSO
                ' The first character of parametro is the input number and the rest is the value,
                ' e.g. "3120" logs "3 (120);".
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG078 & " " & Mid(parametro, 1, 1) & " (" & Mid(parametro, 2) & ");" & vbCrLf)
            Case 9  ' REPORT PARAMETRI INGRESSO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG079 & vbCrLf)
            Case 10  ' CONFIGURAZIONI PARAMETRI GENERALI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG080 & " " & parametro & ";" & vbCrLf)
            Case 11  ' REQUEST CONFIGURAZIONI PARAMETRI GENERALI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG081 & vbCrLf)
            Case 12  ' REPORT STATO INGRESSI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG082 & vbCrLf)
            Case 13  ' PULISCI LOG stato
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG083 & " (" & parametro & ");" & vbCrLf)
            Case 14  ' REPORT STATO INGRESSI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG084 & vbCrLf)
            Case 15  ' RICHIEDI NUMERO TELEFONI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG085 & vbCrLf)
            Case 16  ' RICHIEDI REPORT NUM DA IMPOSTARE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG086 & vbCrLf)
            Case 17  ' RICHIEDI NUMERI DI TELEFONO REPORT FINE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG087 & vbCrLf)
            Case 18  ' RICHIEDI LE CENTRALI COMANDABILI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG088 & vbCrLf)
            Case 19  ' RICHIEDI LE CENTRALI COMANDABILI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG089 & vbCrLf)
            Case 20  ' COMANDA CENTRALI COMANDABILI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG090 & vbCrLf)
            Case 21  ' RICHIEDI CONFIGURAZIONI AVANZATE CLOUD
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG091 & vbCrLf)
            Case 22  ' CONFIGURAZIONI AVANZATE CLOUD
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG092 & " (" & parametro & ") " & MSG093 & vbCrLf)
            Case 23  ' RICHIEDI CONFIGURAZIONI IP WIFI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG094 & vbCrLf)
            Case 24  ' SCRIVI MIN DEFAULT SENSORE TEMPERATURA SCHEDA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG095 & " " & parametro & " °C;" & vbCrLf)
            Case 25  ' SCRIVI MAX DEFAULT SENSORE TEMPERATURA SCHEDA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG096 & " " & parametro & " °C;" & vbCrLf)
            Case 26  ' RICHIEDI CONFIGURAZIONI AVANZATE EXTENDER
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG097 & " (" & parametro & ");" & vbCrLf)
            Case 27  ' RICHIEDI CONFIGURAZIONI AVANZATE EXTENDER
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG098 & vbCrLf)
            Case 28
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG099 & " (" & parametro & " min.);" & vbCrLf)
            Case 29
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG100 & " (" & parametro & " min.);" & vbCrLf)
            Case 30  ' RICHIEDI CONFIGURAZIONI AVANZATE SMA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG101 & vbCrLf)
            Case 31  ' SCRIVI MAX DEFAULT SENSORE TEMPERATURA SCHEDA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG102 & " (" & parametro & " °C);" & vbCrLf)
            Case 32  ' RICHIEDI CONFIGURAZIONI AVANZATE SMA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG103 & vbCrLf)
            Case 33
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG104 & " " & parametro & ";" & vbCrLf)
            Case 34
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG105 & vbCrLf)
            Case 35  ' RICHIEDI CONFIGURAZIONI AVANZATE EXPANDER
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG106 & vbCrLf)
            Case 36  ' RICHIEDI CONFIGURAZIONI AVANZATE EXPANDER
                ' The first character is the number and the rest is seconds, e.g. "215" logs "2
                ' ... (15sec.);".
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG107 & " " & Mid(parametro, 1, 1) & " " & MSG108 & " (" & Mid(parametro, 2) & "sec.);" & vbCrLf)
            Case 37  ' RICHIEDI CONFIGURAZIONI AVANZATE BT
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG109 & vbCrLf)
            Case 38  ' SCRIVI MIN DEFAULT SENSORE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG110 & " (" & parametro & ");" & vbCrLf)
            Case 39  ' SCRIVI MAX DEFAULT SENSORE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG111 & " (" & parametro & ");" & vbCrLf)
            Case 40  ' SCRIVI MAX DEFAULT SENSORE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG112 & " (" & parametro & ");" & vbCrLf)
            Case 41  ' COMANDA MANUALE USCITA RELE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG113 & vbCrLf)
            Case 42  ' COMANDA MANUALE USCITA BR
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG114 & vbCrLf)
            Case 43  ' COMANDA MANUALE USCITA BR
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG115 & " (" & parametro & " " & MSG116 & ");" & vbCrLf)
            Case 44  ' COMANDA MANUALE USCITA BR
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG117 & " (" & parametro & " " & MSG118 & ");" & vbCrLf)
            Case 45  ' COMANDA MANUALE USCITA BR
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG119 & " " & parametro & " " & MSG120 & vbCrLf)
            Case 46 ' RICHIEDI PARAMETRI TERMOSTATO DA SENSORE INTERNO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG121 & vbCrLf)
            Case 47  ' CONFIGURAZIONI TEMPERATURE FRENOCROMATI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG122 & vbCrLf)
            Case 48  ' CONFIGURAZIONI TEMPERATURE FRENOCROMATI
                ' MSG123 is joined to the number with no space, unlike case 8.
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG123 & Mid(parametro, 1, 1) & " (" & Mid(parametro, 2) & ");" & vbCrLf)
            Case 49  ' CONFIGURAZIONI IP WIFI
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG124 & vbCrLf)
            Case 50  ' VARIAZIONE ABILITAZIONE A DISTANZA
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG125 & " (" & parametro & ");" & vbCrLf)
            Case 51  ' REPORT PERIFERICHE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG126 & vbCrLf)
            Case 52  ' LOG REGISTRO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG127 & " (" & parametro & ");" & vbCrLf)
            ' No line is written, but id_comando is still set to 53.
            Case 53  ' COMANDO CHE NON PREVEDE LOG INGRESSO (ES: SCAMBIO MEMORIA PER CANCELLAZIONE REGISTRO)
            Case 54  ' RICHIEDI TIMING E AZIONE UGUALI PER INGRESSO
                ' Only two characters after the first are shown, so "1045" logs "1  (04 SMS);".
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG128 & Mid(parametro, 1, 1) & "  (" & Mid(parametro, 2, 2) & " SMS);" & vbCrLf)
            Case 55 ' IMPOSTAZIONE DEL COMANDO RICHIESTO SU INGRESSO ELETTRICO
                ' This assumes a one-character input and a one-character output, as built by
                ' BT_InOut_Esegui from temp_in & temp_out. "30" logs input 3 with MSG130, and "32"
                ' logs input 3 with output 2. Val of an empty second character is 0, so a
                ' one-character parameter takes the MSG130 branch.
                If Val(Mid(parametro, 2, 1)) = 0 Then
                    TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG129 & ": " & Mid(parametro, 1, 1) & " - " & MSG130 & ");" & vbCrLf)
                Else
                    TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG129 & ": " & Mid(parametro, 1, 1) & " - " & MSG131 & " " & Mid(parametro, 2, 1) & ");" & vbCrLf)
                End If
            Case 56 ' RILETTURA TASTIERINO DA REMOTO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG132 & vbCrLf)
            Case 57 '  RICHIESTA STATO DI TUTTI GLI I/O
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG133 & vbCrLf)
            Case 58 ' RICHIESTA STATO DI TUTTI GLI I/O SINGLELINE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG134 & vbCrLf)
            Case 59 ' RICHIEDI PAGINA LOG ALLARMI INTERNO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG135 & vbCrLf)
            Case 60 ' RICHIEDI PAGINA LOG ALLARMI ESTERNO
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG136 & vbCrLf)
            Case 61 ' CONFIGURAZIONI IP WIFI
                ' This reuses MSG124 from case 49, so both codes log the same text.
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG124 & vbCrLf)
            Case 62 ' VARIAZIONE ABILITAZIONE DA COMPAILTIBILITA' SMS
                ' This reuses MSG125 from case 50, so both codes log the same text.
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG125 & " (" & parametro & ");" & vbCrLf)
            Case 63 ' IMPOSTAZIONE ABILITAZIONI OPZIONI AGGIUNTIVE
                TXT_LOG_PassoPasso.AppendText(ora_temp & ": " & MSG180 & vbCrLf)
        End Select

    End Sub

    Private Sub BT_Refresh_Click(sender As Object, e As EventArgs) Handles BT_Refresh.Click
        ' Refresh Delle COM
        Aggiorna_COM()
    End Sub

    Private Sub BT_Uscite_ManualeEsegui_Click(sender As Object, e As EventArgs) Handles BT_Uscite_ManualeEsegui.Click
        ' ****************************************************************
        ' COMPOSIZIONE DEL COMANDO PER GENERARE MANUALMENTE LE USCITE
        ' ****************************************************************
        Dim rele_cmb As String

        rele_cmb = "1"
        Dim tempo_cmb As String = "01"

        rele_cmb = CMB_Uscite_ManualeRele.Text
        tempo_cmb = CMB_Uscite_ManualeTempo.Text

        If RD_Uscite_ManualeBistabileON.Checked = True Then
            ' VELVATEC134 and VELVATEC139 take no relay number; other models put it after OUT,
            ' e.g. relay 2 gives "-OUT2:ON".
            Select Case VELVATEC
                Case "VELVATEC134"
                    comando = "*/" & password & "-OUT:ON/*"

                    ' PROTEZIONE PER LA XGW IP
                Case "VELVATEC139"
                    comando = "*/" & password & "-OUT:ON/*"
                Case Else
                    comando = "*/" & password & "-OUT" & rele_cmb & ":ON/*"
            End Select

        End If

        If RD_Uscite_ManualeBistabileOFF.Checked = True Then
            Select Case VELVATEC
                Case "VELVATEC134"
                    comando = "*/" & password & "-OUT:OFF/*"

                    ' PROTEZIONE PER LA XGW IP
                Case "VELVATEC139"
                    comando = "*/" & password & "-OUT:OFF/*"
                Case Else
                    comando = "*/" & password & "-OUT" & rele_cmb & ":OFF/*"
            End Select

        End If

        If RD_Uscite_ManualeMonostabile.Checked = True Then
            Select Case VELVATEC
                Case "VELVATEC134"
                    ' VELVATEC134 gets the time with no relay number, e.g. "-OUT:05".
                    comando = "*/" & password & "-OUT:" & tempo_cmb & "/*"
                Case Else
                    comando = "*/" & password & "-OUT" & rele_cmb & ":" & tempo_cmb & "/*"
            End Select

        End If

        ' The command is sent first, then logged, then the operation is marked in progress. The
        ' log shows the relay number even for models whose command omits it.
        Invio_Comando_Seriale(comando)
        Aggiorna_LOG(3, rele_cmb)
        Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Uscite_ApricancelloEsegui_Click(sender As Object, e As EventArgs) Handles BT_Uscite_ApricancelloEsegui.Click
        ' ****************************************************************
        ' COMPOSIZIONE DEL COMANDO PER GENERARE MANUALMENTE USCITA TAC
        ' ****************************************************************

        Dim tempo_cancello As String = "01"
        '
        tempo_cancello = CMB_Uscite_ApricancelloTempo.Text
        Dim tempo_log As String = tempo_cancello
        ' "Bistabile" is sent as time "00", while tempo_log keeps the original text so the log
        ' shows the word and no time unit.
        If tempo_cancello = "Bistabile" Then tempo_cancello = "00"
        comando = "*/" & password & "-TAC:" & tempo_cancello & "/*"
        Invio_Comando_Seriale(comando)
        ' Only a numeric time gets MSG137 appended, e.g. "05" logs "05 " & MSG137.
        If tempo_log <> "Bistabile" Then tempo_log = tempo_log & " " & MSG137
        Aggiorna_LOG(4, tempo_log)
        Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Uscite_RipristinoEsegui_Click(sender As Object, e As EventArgs) Handles BT_Uscite_RipristinoEsegui.Click
        ' ****************************************************************
        ' CONFIGURAZIONE DEL RIPRISTINO AUTOMATICO DELLE USCITE
        ' ****************************************************************
        Dim attiva As String
        Dim Seleziona As String = ""
        If CHK_Uscite_RipristinoAttiva.Checked = True Then
            attiva = "1"
            Seleziona = MSG138
        Else
            attiva = "0"
            Seleziona = MSG139
        End If

        ' Ticked sends "-RIP1"; unticked sends "-RIP0".
        comando = "*/" & password & "-RIP" & attiva & "/*"
        Invio_Comando_Seriale(comando)
        Aggiorna_LOG(5, Seleziona)
        Operazione_In_Corso(True)
    End Sub

    Private Sub CHK_InOut_Ingresso_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_InOut_Ingresso.CheckedChanged
        ' ****************************************************************
        ' ABILITAZIONE E DISABILITAZIONE DELLA SCELTA INGRESSO E USCITA
        ' ****************************************************************
        If CHK_InOut_Ingresso.Checked = True Then
            ' While ticked, BT_InOut_Esegui sends the "-ABB?" query and never reads these combos,
            ' so they are disabled.
            CMB_InOut_Ingresso.Enabled = False
            CMB_InOut_Uscita.Enabled = False
        Else
            CMB_InOut_Ingresso.Enabled = True
            CMB_InOut_Uscita.Enabled = True
        End If
    End Sub

    Private Sub BT_InOut_Esegui_Click(sender As Object, e As EventArgs) Handles BT_InOut_Esegui.Click
        ' ****************************************************************
        ' COMANDO PER IMPOSTARE IL RITARDO PER GLI ALLARMI DA INGRESSI
        ' ****************************************************************
        Dim temp_in, temp_out As String
        '
        If CHK_InOut_Ingresso.Checked = True Then
            ' Here the log is written before the command is sent, unlike the output handlers.
            comando = "*/" & password & "-ABB?/*"
            Aggiorna_LOG(56, "")
        Else
            temp_in = CMB_InOut_Ingresso.Text
            temp_out = CMB_InOut_Uscita.Text
            ' A non-numeric output becomes "0", e.g. input "3" with output "" sends "-ABB3-0" and
            ' logs "30". The input text is sent unchecked.
            If Not IsNumeric(temp_out) Then temp_out = "0"
            comando = "*/" & password & "-ABB" & temp_in & "-" & temp_out & "/*"
            Aggiorna_LOG(55, temp_in & temp_out)
        End If
        Invio_Comando_Seriale(comando)

        Operazione_In_Corso(True)

    End Sub

    Private Sub BT_InOut_Stato_Esegui_Click(sender As Object, e As EventArgs) Handles BT_InOut_Stato_Esegui.Click
        ' ****************************************************************
        ' COMANDO PER RICHIEDERE IL REPORT SU TUTTI GLI I/O
        ' ****************************************************************

        Select Case VELVATEC
            Case "VELVATEC133"
                comando = "*/" & password & "-STA?/*"
            Case "VELVATEC134"
                comando = "*/" & password & "-OUT?/*"
            Case "VELVATEC135"
                comando = "*/" & password & "-STA?/*"
            Case "VELVATEC138"
                comando = "*/" & password & "-STA?/*"
            Case "VELVATEC139" ' PROTEZIONE PER LA XGW IP
            Case "VELVATEC140"
                comando = "*/" & password & "-STA?/*"
            Case "VELVATEC145"
                comando = "*/" & password & "-STA?/*"
        End Select
        ' The log is written before sending. Code 57 is logged whatever model is selected.
        Aggiorna_LOG(57, "")
        Invio_Comando_Seriale(comando)

        Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Info_Reset_Click(sender As Object, e As EventArgs) Handles BT_Info_Reset.Click
        ' ****************************************************************
        ' COMANDO PER RESETTARE IL DISPOSITIVO (PROCEDURA SOFT)
        ' ****************************************************************
        Dim tempo_stringa As String = ""
        tempo_stringa = MSG140 & vbCr & vbCr & MSG141
        Dim bottone As MsgBoxStyle
        Dim risposta As MsgBoxResult
        bottone = MsgBoxStyle.YesNo Or MsgBoxStyle.Question             ' Define buttons.

        ' RADDOPPIO DEL CONTROLLO PER ESCLUDERE L'ESECUZIONE ACCIDENTALE DEL RESET DELLA CENTRALE
        risposta = MsgBox(tempo_stringa, bottone, MSG142)

        ' Only Yes sends "-RES"; any other answer leaves the unit and the log untouched.
        If risposta = MsgBoxResult.Yes Then
            comando = "*/" & password & "-RES/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(6, "")
            Operazione_In_Corso(True)

        End If

    End Sub

    Private Sub BT_PasswordEsegui_Click(sender As Object, e As EventArgs) Handles BT_PasswordEsegui.Click
        ' ****************************************************************
        ' COMANDO PER IMPOSTARE UNA NUOVA PASSWORD SUL DISPOSITIVO
        ' ****************************************************************

        Dim password_new As String
        Dim errore As Boolean = False

        password_new = TXT_PasswordNEW.Text

        ' The new password must be exactly five digits.
        If password_new.Length = 5 Then
            If (password_new Like "#####") Then
                ' The command is authenticated with the current password. The new one is only kept
                ' in PWD_TEMP, and password is not changed here.
                comando = "*/" & password & "-PWD" & password_new & "/*"
                PWD_TEMP = password_new
                Invio_Comando_Seriale(comando)
                Aggiorna_LOG(7, "")
                Operazione_In_Corso(True)
            Else
                errore = True
            End If
        Else : errore = True
        End If
        If errore = True Then
            ' Any failed check, length or numeric, shows the same message and sends nothing.
            MsgBox(MSG143 & vbCr & MSG144, MsgBoxStyle.Information, MSG145)
        End If

    End Sub

    Private Sub BT_Info_Credenziali_Click(sender As Object, e As EventArgs)
        Richiedi_Credenziali()
    End Sub

    Private Sub RD_Uscite_ManualeBistabileON_CheckedChanged(sender As Object, e As EventArgs) Handles RD_Uscite_ManualeBistabileON.CheckedChanged
        ' ****************************************************************
        ' ABILITAZIONE E DISABILITAZIONE SULLA CONFIGURAZIONE MANUALE USCITE DEL TEMPO SE ATTIVO IL MONOSTABILE
        ' ****************************************************************
        If RD_Uscite_ManualeMonostabile.Checked = True Then CMB_Uscite_ManualeTempo.Enabled = True Else CMB_Uscite_ManualeTempo.Enabled = False
    End Sub

    Private Sub RD_Uscite_ManualeBistabileOFF_CheckedChanged(sender As Object, e As EventArgs) Handles RD_Uscite_ManualeBistabileOFF.CheckedChanged
        ' ****************************************************************
        ' ABILITAZIONE E DISABILITAZIONE SULLA CONFIGURAZIONE MANUALE USCITE DEL TEMPO SE ATTIVO IL MONOSTABILE
        ' ****************************************************************
        If RD_Uscite_ManualeMonostabile.Checked = True Then CMB_Uscite_ManualeTempo.Enabled = True Else CMB_Uscite_ManualeTempo.Enabled = False
    End Sub

    Private Sub RD_Uscite_ManualeMonostabile_CheckedChanged(sender As Object, e As EventArgs) Handles RD_Uscite_ManualeMonostabile.CheckedChanged
        ' ****************************************************************
        ' ABILITAZIONE E DISABILITAZIONE SULLA CONFIGURAZIONE MANUALE USCITE DEL TEMPO SE ATTIVO IL MONOSTABILE
        ' ****************************************************************
        If RD_Uscite_ManualeMonostabile.Checked = True Then CMB_Uscite_ManualeTempo.Enabled = True Else CMB_Uscite_ManualeTempo.Enabled = False
    End Sub

    Private Sub CHK_Uscite_RipristinoAttiva_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_Uscite_RipristinoAttiva.CheckedChanged
        ' The two checkboxes are kept opposite. Setting Checked to the value it already has raises
        ' no CheckedChanged, so the calls between this handler and the Disattiva one stop after
        ' one round.
        If CHK_Uscite_RipristinoAttiva.Checked = True Then
            CHK_Uscite_RipristinoAttiva.Checked = True
            CHK_Uscite_RipristinoDisattiva.Checked = False
        Else
            CHK_Uscite_RipristinoAttiva.Checked = False
            CHK_Uscite_RipristinoDisattiva.Checked = True
        End If
    End Sub

    Private Sub CHK_Uscite_RipristinoDisattiva_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_Uscite_RipristinoDisattiva.CheckedChanged
        ' This mirrors the Attiva handler. Unticking Disattiva ticks Attiva, so one of the two is
        ' always checked.
        If CHK_Uscite_RipristinoDisattiva.Checked = True Then
            CHK_Uscite_RipristinoAttiva.Checked = False
            CHK_Uscite_RipristinoDisattiva.Checked = True
        Else
            CHK_Uscite_RipristinoAttiva.Checked = True
            CHK_Uscite_RipristinoDisattiva.Checked = False
        End If
    End Sub

    Private Sub RD_Ingressi_TempoOsservazione_CheckedChanged(sender As Object, e As EventArgs) Handles RD_Ingressi_TempoOsservazione.CheckedChanged
        If RD_Ingressi_TempoOsservazione.Checked = True Then
            RD_Ingressi_TempoInibizione.Checked = False
            LBL_Ingressi_TempoTempo.Text = MSG146
        Else
            RD_Ingressi_TempoOsservazione.Checked = False
            LBL_Ingressi_TempoTempo.Text = MSG147
        End If
    End Sub

    Private Sub RD_Ingressi_TempoInibizione_CheckedChanged(sender As Object, e As EventArgs) Handles RD_Ingressi_TempoInibizione.CheckedChanged
        ' This decides from the Osservazione state, not from Inibizione's own state. The label
        ' therefore always follows Osservazione.
        If RD_Ingressi_TempoOsservazione.Checked = False Then
            RD_Ingressi_TempoOsservazione.Checked = False
            LBL_Ingressi_TempoTempo.Text = MSG147
        Else
            RD_Ingressi_TempoInibizione.Checked = False
            LBL_Ingressi_TempoTempo.Text = MSG146
        End If
    End Sub

    Private Sub CHK_Ingressi_LogicaRichiedi_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_Ingressi_LogicaRichiedi.CheckedChanged
        ' While the request box is ticked, the alarm input and the three alarm-type options are
        ' locked. Unticking restores all four.
        If CHK_Ingressi_LogicaRichiedi.Checked = True Then
            CMB_Ingressi_AllarmeIngresso.Enabled = False
            RD_Ingressi_AllarmeAlto.Enabled = False
            RD_Ingressi_AllarmeBasso.Enabled = False
            RD_Ingressi_AllarmeVariazione.Enabled = False
        Else
            CMB_Ingressi_AllarmeIngresso.Enabled = True
            RD_Ingressi_AllarmeAlto.Enabled = True
            RD_Ingressi_AllarmeBasso.Enabled = True
            RD_Ingressi_AllarmeVariazione.Enabled = True
        End If
    End Sub

End Class
