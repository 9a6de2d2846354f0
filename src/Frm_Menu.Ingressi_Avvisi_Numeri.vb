Imports System.IO.Ports
Imports System.Data.OleDb


Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form

    'Imposta gruppo "Ingressi" : Allarme
    Private Sub BT_Ingressi_AllarmeEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Ingressi_AllarmeEsegui.Click
        ' The initial values "1" and "A" are overwritten in the set branch; if no level radio is
        ' checked, Tmp_Livello stays "A" and tmp_Stato stays empty.
        Dim tmp_Ingresso, Tmp_Livello As String
        Dim tmp_Stato As String = ""
        tmp_Ingresso = "1"
        Tmp_Livello = "A"
        ' With the request box checked, every choice on the panel is ignored and only the query
        ' -LIV? is sent. T_Richiesta is set to True here; the set branch leaves it unchanged.
        If CHK_Ingressi_LogicaRichiedi.Checked = True Then
            comando = "*/" & password & "-LIV?/*"
            T_Richiesta = True
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(9, "")
        Else
            tmp_Ingresso = CMB_Ingressi_AllarmeIngresso.Text
            If RD_Ingressi_AllarmeAlto.Checked = True Then
                Tmp_Livello = "A"
                tmp_Stato = MSG004
            End If
            If RD_Ingressi_AllarmeBasso.Checked = True Then
                Tmp_Livello = "B"
                tmp_Stato = MSG005
            End If
            If RD_Ingressi_AllarmeVariazione.Checked = True Then
                Tmp_Livello = "V"
                tmp_Stato = MSG006
            End If
            comando = "*/" & password & "-LIV" & tmp_Ingresso & ":" & Tmp_Livello & "/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(8, tmp_Ingresso & tmp_Stato)
        End If
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo "Ingressi" : Tempi di inibizione / Osservazione
    Private Sub BT_Ingressi_TempoEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Ingressi_TempoEsegui.Click
        ' The same input and time values feed both the inhibition (-INI) and the observation
        ' (-OSS) commands; the inhibition radio decides which code is used.
        Dim tmp_Ingresso As String = "1"
        Dim tmp_Tempo As String = ""
        tmp_Ingresso = CMB_Ingressi_TempoIngresso.Text
        tmp_Tempo = CMB_Ingressi_TempoTempo.Text
        If RD_Ingressi_TempoInibizione.Checked = True Then
            ' Query forms carry no input number and set T_Richiesta to True. Set forms clear it,
            ' so the flag always reflects the last command built in this handler.
            If CHK_Ingressi_TempoRichiedi.Checked = True Then
                comando = "*/" & password & "-INI?/*"
                T_Richiesta = True
                ' The log text joins the input with a word whose first letter marks request (R) or
                ' set (I), e.g. "3Rinibizione" for input 3.
                Aggiorna_LOG(9, tmp_Ingresso & "Rinibizione")
            Else
                ' For example, input "1" with time "10" builds "-INI1:10"; the time is sent
                ' exactly as typed in the combo, without checking.
                comando = "*/" & password & "-INI" & tmp_Ingresso & ":" & tmp_Tempo & "/*"
                T_Richiesta = False
                Aggiorna_LOG(9, tmp_Ingresso & "Iinibizione")
            End If
            Invio_Comando_Seriale(comando)
        Else
            If CHK_Ingressi_TempoRichiedi.Checked = True Then
                comando = "*/" & password & "-OSS?/*"
                T_Richiesta = True
                Aggiorna_LOG(9, tmp_Ingresso & "Rosservazione")
            Else
                comando = "*/" & password & "-OSS" & tmp_Ingresso & ":" & tmp_Tempo & "/*"
                T_Richiesta = False
                Aggiorna_LOG(9, tmp_Ingresso & "Iosservazione")
            End If
            Invio_Comando_Seriale(comando)
        End If
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo Ingressi : Inibizione ripristino
    Private Sub BT_Ingressi_RipristinoInibizione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Ingressi_RipristinoInibizione.Click
        Dim tmp_Ingresso, Tmp_Stato As String
        Dim tmp_Stato_Stringa As String = ""
        tmp_Ingresso = "1"
        Tmp_Stato = "A"
        'controllo i radiobutton se il causale d'inibizione è attivo o disattivo
        tmp_Ingresso = CMB_Ingressi_RipristinoInibizione.Text
        If RD_Ingressi_RipristinoAttiva.Checked = True Then
            Tmp_Stato = "1"
            tmp_Stato_Stringa = MSG138
        Else
            Tmp_Stato = "0"
            tmp_Stato_Stringa = MSG139
        End If
        ' No separator sits between input and state, so input "3" with the active radio gives
        ' "-TIZ31" and with the inactive radio "-TIZ30".
        comando = "*/" & password & "-TIZ" & tmp_Ingresso & Tmp_Stato & "/*"
        Invio_Comando_Seriale(comando)
        Aggiorna_LOG(48, tmp_Ingresso & tmp_Stato_Stringa)
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo Ingressi : SMS
    Private Sub BT_Ingressi_SMSEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Ingressi_SMSEsegui.Click

        Dim TMP_Ingresso, TMP_Stato As String
        Dim TMP_Messaggio As String
        TMP_Ingresso = "1"
        TMP_Stato = ""
        TMP_Messaggio = ""
        ' An empty message text sends nothing and does not enter the busy state; the user only
        ' sees MSG148.
        If TXT_Ingressi_SMSTesto.Text.Length > 0 Then
            TMP_Ingresso = CMB_Ingressi_SMSIngresso.Text
            ' Index 0 maps to "A"; any other index, including -1 when nothing is selected, maps to
            ' "B".
            If CMB_Ingressi_SMSLivello.SelectedIndex = 0 Then
                TMP_Stato = "A"
            Else
                TMP_Stato = "B"
            End If
            TMP_Messaggio = TXT_Ingressi_SMSTesto.Text
            comando = "*/" & password & "-TIN" & TMP_Ingresso & TMP_Stato & ":" & TMP_Messaggio & "/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(10, TMP_Ingresso)
            Operazione_In_Corso(True)
        Else
            MsgBox(MSG148, MsgBoxStyle.Information, MSG145)
        End If
    End Sub


    '   Impostazioni gruppo "Avvisi" : MASTER!
    Private Sub BT_Avvisi_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_Esegui.Click
        ' This sends the same -NUM? query as the request mode of the master number panel and
        ' switches to the same tab, so the reply can be viewed there.
        comando = "*/" & password & "-NUM?/*"
        Invio_Comando_Seriale(comando)
        Aggiorna_LOG(47, "")
        TabControl2.SelectTab(Tab_Master)
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo "Avvisi" : SMS
    Private Sub BT_Avvisi_SMSEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_SMSEsegui.Click
        ' Each checked box appends its digit in ascending order, so boxes 1, 3 and 8 give "138"
        ' and the command "-SMS138:ON". With no box checked the list is empty, giving "-SMS:ON" or
        ' "-SMS:OFF".
        Dim SMS_Temp As String = ""
        If CHK_Avvisi_SMS1.Checked = True Then
            SMS_Temp = SMS_Temp & "1"
        End If
        If CHK_Avvisi_SMS2.Checked = True Then
            SMS_Temp = SMS_Temp & "2"
        End If
        If CHK_Avvisi_SMS3.Checked = True Then
            SMS_Temp = SMS_Temp & "3"
        End If
        If CHK_Avvisi_SMS4.Checked = True Then
            SMS_Temp = SMS_Temp & "4"
        End If
        If CHK_Avvisi_SMS5.Checked = True Then
            SMS_Temp = SMS_Temp & "5"
        End If
        If CHK_Avvisi_SMS6.Checked = True Then
            SMS_Temp = SMS_Temp & "6"
        End If
        If CHK_Avvisi_SMS7.Checked = True Then
            SMS_Temp = SMS_Temp & "7"
        End If
        If CHK_Avvisi_SMS8.Checked = True Then
            SMS_Temp = SMS_Temp & "8"
        End If
        If RD_Avvisi_SMSAttiva.Checked = True Then
            comando = "*/" & password & "-SMS" & SMS_Temp & ":ON/*"
            Invio_Comando_Seriale(comando)
        Else
            comando = "*/" & password & "-SMS" & SMS_Temp & ":OFF/*"
            Invio_Comando_Seriale(comando)
        End If
        Aggiorna_LOG(11, "")
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo "Avvisi" : CHIAMATA
    Private Sub BT_Avvisi_ChiamataEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_ChiamataEsegui.Click
        ' The digit list is built the same way as in the SMS handler, e.g. boxes 2 and 5 give
        ' "-VOC25:ON"; the ON/OFF suffix comes only from the active radio.
        Dim VOCE_Temp As String = ""
        If CHK_Avvisi_Chiamata1.Checked = True Then
            VOCE_Temp = VOCE_Temp & "1"
        End If
        If CHK_Avvisi_Chiamata2.Checked = True Then
            VOCE_Temp = VOCE_Temp & "2"
        End If
        If CHK_Avvisi_Chiamata3.Checked = True Then
            VOCE_Temp = VOCE_Temp & "3"
        End If
        If CHK_Avvisi_Chiamata4.Checked = True Then
            VOCE_Temp = VOCE_Temp & "4"
        End If
        If CHK_Avvisi_Chiamata5.Checked = True Then
            VOCE_Temp = VOCE_Temp & "5"
        End If
        If CHK_Avvisi_Chiamata6.Checked = True Then
            VOCE_Temp = VOCE_Temp & "6"
        End If
        If CHK_Avvisi_Chiamata7.Checked = True Then
            VOCE_Temp = VOCE_Temp & "7"
        End If
        If CHK_Avvisi_Chiamata8.Checked = True Then
            VOCE_Temp = VOCE_Temp & "8"
        End If
        If RD_Avvisi_ChiamataAttiva.Checked = True Then
            comando = "*/" & password & "-VOC" & VOCE_Temp & ":ON/*"
            Invio_Comando_Seriale(comando)
        Else
            comando = "*/" & password & "-VOC" & VOCE_Temp & ":OFF/*"
            Invio_Comando_Seriale(comando)
        End If
        Aggiorna_LOG(12, "")
        Operazione_In_Corso(True)
    End Sub


    'Impostazioni gruppo "Avvisi" : STATO RETE ELETTRICA
    Private Sub BT_Avvisi_ReteEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_ReteEsegui.Click
        Dim Tmp_Stato As String = ""
        Dim tmp_Stato_Stringa As String = ""
        ' The request form sends "-OSS?" without the P, while the set form below uses "-OSSP:";
        ' T_Richiesta is set accordingly in each branch.
        If CHK_Avvisi_ReteRichiesta.Checked = True Then
            comando = "*/" & password & "-OSS?/*"
            T_Richiesta = True
            Aggiorna_LOG(49, "")
        Else
            If RD_Avvisi_ReteAttiva.Checked = True Then
                ' When enabled, the state is the combo text as typed. When disabled, it is the
                ' fixed "00", giving "-OSSP:00".
                Tmp_Stato = CMB_Avvisi_ReteAttiva.Text
                tmp_Stato_Stringa = MSG138
            Else
                Tmp_Stato = "00"
                tmp_Stato_Stringa = MSG139
            End If
            comando = "*/" & password & "-OSSP:" & Tmp_Stato & "/*"
            T_Richiesta = False
            Aggiorna_LOG(50, tmp_Stato_Stringa)
        End If
        Invio_Comando_Seriale(comando)
        Operazione_In_Corso(True)
    End Sub
    ''' <summary>
    ''' Works together with the radio handler below: the value combo is enabled only when the
    ''' request box is unchecked and the active radio is checked, whichever control changed last.
    ''' </summary>
    Private Sub CHK_Avvisi_ReteRichiesta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Avvisi_ReteRichiesta.CheckedChanged
        If CHK_Avvisi_ReteRichiesta.Checked = True Then
            RD_Avvisi_ReteAttiva.Enabled = False
            RD_Avvisi_ReteDisattiva.Enabled = False
            CMB_Avvisi_ReteAttiva.Enabled = False
        Else
            RD_Avvisi_ReteAttiva.Enabled = True
            RD_Avvisi_ReteDisattiva.Enabled = True
            If RD_Avvisi_ReteAttiva.Checked = True Then CMB_Avvisi_ReteAttiva.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' When the request box is checked, this leaves the combo disabled even if the active radio
    ''' becomes checked, so the rule set by the request checkbox holds.
    ''' </summary>
    Private Sub RD_Avvisi_ReteAttiva_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_Avvisi_ReteAttiva.CheckedChanged
        If RD_Avvisi_ReteAttiva.Checked = True Then

            If CHK_Avvisi_ReteRichiesta.Checked = False Then CMB_Avvisi_ReteAttiva.Enabled = True
        Else
            CMB_Avvisi_ReteAttiva.Enabled = False
        End If
    End Sub


    'Impostazioni gruppo "Avvisi" : ECHO
    Private Sub BT_Avvisi_Echo_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_Echo_Esegui.Click
        ' Disabling is sent as number "0", so "-ECHO:0" serves as the off command; the enabled
        ' path sends the combo text unvalidated.
        If RD_Avvisi_Echo_Attiva.Checked = True Then
            comando = "*/" & password & "-ECHO:" & CMB_Avvisi_Echo_Numero.Text & "/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(45, CMB_Avvisi_Echo_Numero.Text)
        Else
            comando = "*/" & password & "-ECHO:0/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(46, "0")
        End If
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo "Avvisi" : Avvisi alla partenza
    Private Sub BT_Avvisi_StartupON_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_StartupON_Esegui.Click
        ' The whole setting is a single digit appended to the code: "-AVV1" for active, "-AVV0"
        ' for inactive.
        If RD_Avvisi_StartupAttiva.Checked = True Then
            comando = "*/" & password & "-AVV1/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(13, MSG138)
        Else
            comando = "*/" & password & "-AVV0/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(13, MSG139)
        End If
        Operazione_In_Corso(True)
    End Sub

    ' Impostazioni gruppo "Avvisi" : Testo avviso d'avviatura
    Private Sub BT_Avvisi_StartupTesto_Esegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_StartupTesto_Esegui.Click
        Dim Tmp_Testo As String = ""
        ' As with the input SMS text, an empty field sends nothing and skips the busy state.
        If TXT_Avvisi_StartupTesto.Text.Length > 0 Then
            Tmp_Testo = TXT_Avvisi_StartupTesto.Text
            comando = "*/" & password & "-TSU:" & Tmp_Testo & "/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(14, "")
            Operazione_In_Corso(True)
        Else
            MsgBox(MSG148, MsgBoxStyle.Information, MSG145)
        End If
    End Sub


    'Impostazioni gruppo "Avvisi" :limite massimo di chiamate ripetute degli avvisi vocali
    Private Sub CHK_Avvisi_LimiteChimate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Avvisi_LimiteChimate.CheckedChanged
        ' The limit combo is enabled only while the request box is unchecked, because the request
        ' path never reads it.
        If CHK_Avvisi_LimiteChimate.Checked = True Then CMB_Avvisi_LimiteChimate.Enabled = False Else CMB_Avvisi_LimiteChimate.Enabled = True
    End Sub
    Private Sub BT_Avvisi_LimiteChiamateEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_LimiteChiamateEsegui.Click
        Dim TMP_StatoChiamate As String = ""
        ' The request path sends "-CHI?" and the set path sends "-CHI:" plus the combo text.
        If CHK_Avvisi_LimiteChimate.Checked = True Then
            comando = "*/" & password & "-CHI?/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(51, "")
        Else
            TMP_StatoChiamate = CMB_Avvisi_LimiteChimate.Text
            comando = "*/" & password & "-CHI:" & TMP_StatoChiamate & "/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(52, TMP_StatoChiamate)
        End If
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni gruppo "Avvisi" :limite massimo di SMS inviabili automaticamente 
    Private Sub BT_Avvisi_LimiteSMSEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Avvisi_LimiteSMSEsegui.Click
        Dim TMP_IntervalloSMS As String = ""
        Dim TMP_Ingresso As String = ""
        ' Only the third character of the input combo text is kept, so a text such as "IN2" yields
        ' "2". Shorter text yields an empty input in the command.
        TMP_Ingresso = Mid(CMB_Avvisi_LimiteSMSIN.Text, 3, 1)
        TMP_IntervalloSMS = CMB_Avvisi_LimiteSMS.Text
        ' For example, input "2" with interval "30" gives "-ALN2:30", and the log entry receives
        ' "230".
        comando = "*/" & password & "-ALN" & TMP_Ingresso & ":" & TMP_IntervalloSMS & "/*"
        Invio_Comando_Seriale(comando)
        Aggiorna_LOG(54, TMP_Ingresso & TMP_IntervalloSMS)
        Operazione_In_Corso(True)
    End Sub

    'Impostazioni dei numeri di telefoni gruppo MASTER
    Private Sub BT_NumeriTelefono_MasterEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_NumeriTelefono_MasterEsegui.Click
        Dim TMP_Posizione As String = ""
        Dim TMP_Numero As String = ""
        Dim numeroerrato As Boolean = False
        Dim blocca As Boolean = False
        TMP_Posizione = CMB_NumeriTelefono_MasterPos.Text 'prende dal combo Pozizione
        TMP_Numero = TXT_NumeriTelefono_MasterNumero.Text 'prende dalla casella testo numero telefono
        If RD_NumeriTelefono_MasterMem.Checked = True Then 'controlla se abbiamo spuntato scrittura
            ' The number must pass IsNumeric (which allows a leading sign), be at least 7
            ' characters long, and start with "+", e.g. "+3912345". Because the operators are And
            ' rather than AndAlso, all three tests run even when an earlier one fails.
            If IsNumeric(TMP_Numero) And Len(TMP_Numero) > 6 And Mid(TMP_Numero, 1, 1) = "+" Then  'Controlla che sia numerico, lungo più di 6 caratteri e che inizi col + 
                If (MsgBox(MSG149 & " '" & TMP_Numero & "' " & MSG150 & " '" & TMP_Posizione & "'?" & vbCr & MSG151, MsgBoxStyle.YesNo + MsgBoxStyle.Question, MSG152) = MsgBoxResult.Yes) Then
                    ' The name is stored locally before the command is sent, so declining the
                    ' overwrite prompt inside Inserisci_Database still sends the number to the
                    ' device.
                    Inserisci_Database(TMP_Numero, TXT_NumeriTelefono_MasterNome.Text)
                    ' The position is joined directly to the number, e.g. position "1" and
                    ' "+3912345" give "-NUM1+3912345"; deletion below sends the position alone.
                    comando = "*/" & password & "-NUM" & TMP_Posizione & TMP_Numero & "/*"
                    Invio_Comando_Seriale(comando)
                    Aggiorna_LOG(15, "")
                Else
                    ' A declined write or delete sets blocca, which skips the busy state at the end
                    ' because nothing was sent.
                    blocca = True
                End If
            Else
                numeroerrato = True
            End If
        End If
        ' Deletion needs only the position, so the number is not validated and the local name
        ' table is not touched.
        If RD_NumeriTelefono_MasterCanc.Checked Then 'controlla se abbiamo spuntato cancellazione
            If (MsgBox(MSG153 & " '" & TMP_Posizione & "'?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, MSG154) = MsgBoxResult.Yes) Then
                comando = "*/" & password & "-NUM" & TMP_Posizione & "/*"
                Invio_Comando_Seriale(comando)
                Aggiorna_LOG(16, "")
            Else
                blocca = True
            End If
        End If
        If RD_NumeriTelefono_MasterRichiedi.Checked = True Then 'controlla se abbiamo spuntato richiesta
            comando = "*/" & password & "-NUM?/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(19, "")
            TabControl2.SelectTab(Tab_Master)
        End If
        ' A failed validation shows MSG155/MSG156 and never enters the busy state, even though
        ' nothing else was sent.
        If numeroerrato = True Then
            numeroerrato = False
            MsgBox(MSG155 & vbCr & MSG156, MsgBoxStyle.Exclamation, MSG157)
        Else
            If blocca = False Then Operazione_In_Corso(True)
        End If
    End Sub

    'Impostazioni dei numeri di telefoni gruppo APRICANCELLO
    Private Sub BT_NumeriTelefono_ApricancelloEsegui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_NumeriTelefono_ApricancelloEsegui.Click
        Dim TMP_Numero As String = ""
        Dim numeroerrato As Boolean = False
        Dim blocca As Boolean = False
        TMP_Numero = TXT_NumeriTelefono_ApricancelloNumero.Text 'prende dalla casella testo numero telefono
        If RD_NumeriTelefono_ApricancelloMem.Checked = True Then 'controlla se abbiamo spuntato scrittura
            ' Uses the same format test as the master panel; here writing sends "-MAC" with the
            ' number and no position.
            If IsNumeric(TMP_Numero) And Len(TMP_Numero) > 6 And Mid(TMP_Numero, 1, 1) = "+" Then
                If (MsgBox(MSG158 & " '" & TMP_Numero & "' " & MSG159, MsgBoxStyle.YesNo + MsgBoxStyle.Question, MSG160) = MsgBoxResult.Yes) Then
                    Inserisci_Database(TMP_Numero, TXT_NumeriTelefono_ApricancelloNome.Text)
                    comando = "*/" & password & "-MAC" & TMP_Numero & "/*"
                    Invio_Comando_Seriale(comando)
                    Aggiorna_LOG(17, "")
                Else
                    blocca = True
                End If
            Else
                numeroerrato = True
            End If
        End If
        If RD_NumeriTelefono_ApricancelloCanc.Checked = True Then 'controlla se abbiamo spuntato cancellazione
            ' Unlike master deletion, deletion here uses the number itself ("-DAC" plus number),
            ' so the number must pass the same format test as a write.
            If IsNumeric(TMP_Numero) And Len(TMP_Numero) > 6 And Mid(TMP_Numero, 1, 1) = "+" Then
                If (MsgBox(MSG161 & " '" & TMP_Numero & "'?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, MSG154) = MsgBoxResult.Yes) Then
                    comando = "*/" & password & "-DAC" & TMP_Numero & "/*"
                    Invio_Comando_Seriale(comando)
                    Aggiorna_LOG(18, "")
                Else
                    blocca = True
                End If
            Else
                numeroerrato = True
            End If
        End If
        If RD_NumeriTelefono_ApricancelloRichiedi.Checked = True Then 'controlla se abbiamo spuntato richiesta
            ' The request command carries no password-protected payload beyond the code "-AM", and
            ' the tab switch makes the reply list visible.
            comando = "*/" & password & "-AM/*"
            Invio_Comando_Seriale(comando)
            Aggiorna_LOG(20, "")
            TabControl2.SelectTab(Tab_Apricancello)
        End If
        If numeroerrato = True Then
            numeroerrato = False
            MsgBox(MSG155 & vbCr & MSG156, MsgBoxStyle.Exclamation, MSG157)
        Else
            If blocca = False Then Operazione_In_Corso(True)
        End If
    End Sub

    ''' <summary>
    ''' All three master radio handlers share the same body, and the one that fires rebuilds every
    ''' control state from the currently checked radio. The result stays correct whether the event
    ''' comes from the radio being checked or the one being unchecked.
    ''' </summary>
    Private Sub RD_NumeriTelefono_MasterCanc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_NumeriTelefono_MasterCanc.CheckedChanged
        If RD_NumeriTelefono_MasterMem.Checked = True Then 'scrittura
            TXT_NumeriTelefono_MasterNumero.Enabled = True
            TXT_NumeriTelefono_MasterNome.Enabled = True
            CMB_NumeriTelefono_MasterPos.Enabled = True
        End If
        If RD_NumeriTelefono_MasterCanc.Checked = True Then  'cancellazione
            ' Delete mode keeps only the position combo enabled, matching the position-only "-NUM"
            ' delete command.
            TXT_NumeriTelefono_MasterNumero.Enabled = False
            TXT_NumeriTelefono_MasterNome.Enabled = False
            CMB_NumeriTelefono_MasterPos.Enabled = True
        End If
        If RD_NumeriTelefono_MasterRichiedi.Checked = True Then  'richiedi
            TXT_NumeriTelefono_MasterNumero.Enabled = False
            TXT_NumeriTelefono_MasterNome.Enabled = False
            CMB_NumeriTelefono_MasterPos.Enabled = False
        End If
    End Sub
    Private Sub RD_NumeriTelefono_MasterMem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_NumeriTelefono_MasterMem.CheckedChanged
        If RD_NumeriTelefono_MasterMem.Checked = True Then 'scrittura
            TXT_NumeriTelefono_MasterNumero.Enabled = True
            TXT_NumeriTelefono_MasterNome.Enabled = True
            CMB_NumeriTelefono_MasterPos.Enabled = True
        End If
        If RD_NumeriTelefono_MasterCanc.Checked = True Then  'cancellazione
            TXT_NumeriTelefono_MasterNumero.Enabled = False
            TXT_NumeriTelefono_MasterNome.Enabled = False
            CMB_NumeriTelefono_MasterPos.Enabled = True
        End If
        If RD_NumeriTelefono_MasterRichiedi.Checked = True Then  'richiedi
            TXT_NumeriTelefono_MasterNumero.Enabled = False
            TXT_NumeriTelefono_MasterNome.Enabled = False
            CMB_NumeriTelefono_MasterPos.Enabled = False
        End If
    End Sub
    Private Sub RD_NumeriTelefono_MasterRichiedi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_NumeriTelefono_MasterRichiedi.CheckedChanged
        If RD_NumeriTelefono_MasterMem.Checked = True Then 'scrittura
            TXT_NumeriTelefono_MasterNumero.Enabled = True
            TXT_NumeriTelefono_MasterNome.Enabled = True
            CMB_NumeriTelefono_MasterPos.Enabled = True
        End If
        If RD_NumeriTelefono_MasterCanc.Checked = True Then  'cancellazione
            TXT_NumeriTelefono_MasterNumero.Enabled = False
            TXT_NumeriTelefono_MasterNome.Enabled = False
            CMB_NumeriTelefono_MasterPos.Enabled = True
        End If
        If RD_NumeriTelefono_MasterRichiedi.Checked = True Then  'richiedi
            TXT_NumeriTelefono_MasterNumero.Enabled = False
            TXT_NumeriTelefono_MasterNome.Enabled = False
            CMB_NumeriTelefono_MasterPos.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' The three gate-number handlers share one body. Delete mode keeps the number box enabled
    ''' because "-DAC" identifies the entry by number, while the name box is used only when writing.
    ''' </summary>
    Private Sub RD_NumeriTelefono_ApricancelloMem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_NumeriTelefono_ApricancelloMem.CheckedChanged
        If RD_NumeriTelefono_ApricancelloMem.Checked = True Then 'scrittura
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = True
            TXT_NumeriTelefono_ApricancelloNome.Enabled = True
        End If
        If RD_NumeriTelefono_ApricancelloCanc.Checked = True Then  'cancellazione
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = True
            TXT_NumeriTelefono_ApricancelloNome.Enabled = False
        End If
        If RD_NumeriTelefono_ApricancelloRichiedi.Checked = True Then  'richiedi
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = False
            TXT_NumeriTelefono_ApricancelloNome.Enabled = False
        End If
    End Sub
    Private Sub RD_NumeriTelefono_ApricancelloCanc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_NumeriTelefono_ApricancelloCanc.CheckedChanged
        If RD_NumeriTelefono_ApricancelloMem.Checked = True Then 'scrittura
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = True
            TXT_NumeriTelefono_ApricancelloNome.Enabled = True
        End If
        If RD_NumeriTelefono_ApricancelloCanc.Checked = True Then  'cancellazione
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = True
            TXT_NumeriTelefono_ApricancelloNome.Enabled = False
        End If
        If RD_NumeriTelefono_ApricancelloRichiedi.Checked = True Then  'richiedi
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = False
            TXT_NumeriTelefono_ApricancelloNome.Enabled = False
        End If
    End Sub
    Private Sub RD_NumeriTelefono_ApricancelloRichiedi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_NumeriTelefono_ApricancelloRichiedi.CheckedChanged
        If RD_NumeriTelefono_ApricancelloMem.Checked = True Then 'scrittura
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = True
            TXT_NumeriTelefono_ApricancelloNome.Enabled = True
        End If
        If RD_NumeriTelefono_ApricancelloCanc.Checked = True Then  'cancellazione
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = True
            TXT_NumeriTelefono_ApricancelloNome.Enabled = False
        End If
        If RD_NumeriTelefono_ApricancelloRichiedi.Checked = True Then  'richiedi
            TXT_NumeriTelefono_ApricancelloNumero.Enabled = False
            TXT_NumeriTelefono_ApricancelloNome.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Only the local list display is cleared; no command is sent to the device.
    ''' </summary>
    Private Sub BT_PulisciMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PulisciMaster.Click
        List_Master.Items.Clear()
    End Sub
    Private Sub BT_PulisciApricancello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PulisciApricancello.Click
        List_Apricancello.Items.Clear()
    End Sub


    'DataBase
    Private Function Cerca_Database(ByVal NUM As String, ByRef NOME As String) As Integer
        ' The shared connection CONN is created and given the database path before each query.
        ' Each helper here repeats this pair of calls before using CONN and RS.
        Configuratore_VELVATEC.Database.Conn_Crea(Configuratore_VELVATEC.Database.CONN)
        Configuratore_VELVATEC.Database.Conn_Percorso(Configuratore_VELVATEC.Database.CONN, Path_Database)
        ' Single quotes in the number are doubled so it stays inside the SQL string literal, e.g.
        ' a value d'A becomes d''A. The result of RS_Cerca is returned unchanged, and NOME is
        ' passed through ByRef.
        Return Configuratore_VELVATEC.Database.RS_Cerca(Configuratore_VELVATEC.Database.RS, Configuratore_VELVATEC.Database.CONN, "SELECT * FROM Utente WHERE Numero='" & Replace(NUM, "'", "''") & "'", NOME)
    End Function
    Private Sub Inserisci_Database(ByVal NUM As String, ByVal NOME As String)
        Dim tmp_nome As String
        Dim tmp_esiste As Integer
        tmp_nome = NOME
        tmp_esiste = 0
        ' tmp_nome starts as the new name and is passed ByRef, so after the lookup it holds
        ' whatever RS_Cerca put there. The prompt below shows that value as the stored name next
        ' to the new one.
        tmp_esiste = Cerca_Database(NUM, tmp_nome)
        ' A result of 0 is treated as "not found"; any other value is treated as an existing row,
        ' and the user chooses whether to replace its name.
        If tmp_esiste = 0 Then 'numero non ancora memorizzato nel DataBase
            Configuratore_VELVATEC.Database.Conn_Crea(Configuratore_VELVATEC.Database.CONN)
            Configuratore_VELVATEC.Database.Conn_Percorso(Configuratore_VELVATEC.Database.CONN, Path_Database)
            Configuratore_VELVATEC.Database.RS_Inserisci(Configuratore_VELVATEC.Database.RS, Configuratore_VELVATEC.Database.CONN, "INSERT INTO Utente (Nominativo, Numero) values ('" & Replace(NOME, "'", "''") & "','" & Replace(NUM, "'", "''") & "')")
        Else 'numero gia memorizzato, aggiorna il nome associato
            If MsgBox(MSG162 & vbCr & MSG163 & " " & tmp_nome & vbCr & vbCr & MSG164 & " " & NOME, MsgBoxStyle.YesNo + MsgBoxStyle.Question, MSG165) = MsgBoxResult.Yes Then
                Configuratore_VELVATEC.Database.Conn_Crea(Configuratore_VELVATEC.Database.CONN)
                Configuratore_VELVATEC.Database.Conn_Percorso(Configuratore_VELVATEC.Database.CONN, Path_Database)
                ' Both values have their quotes doubled, as in the lookup, and the update targets
                ' every row whose Numero matches.
                Configuratore_VELVATEC.Database.RS_Aggiorna(Configuratore_VELVATEC.Database.RS, Configuratore_VELVATEC.Database.CONN, "UPDATE Utente SET Nominativo='" & Replace(NOME, "'", "''") & "'WHERE Numero='" & Replace(NUM, "'", "''") & "'")
            Else
                'Non sovrascrive 
            End If
        End If
    End Sub

    Private Function Cancella_Database(ByVal NUM As String, ByRef NOME As String) As Integer
        Configuratore_VELVATEC.Database.Conn_Crea(Configuratore_VELVATEC.Database.CONN)
        Configuratore_VELVATEC.Database.Conn_Percorso(Configuratore_VELVATEC.Database.CONN, Path_Database)
        ' Deletes every row matching the number, using the DELETE * form accepted by the OleDb
        ' data source. The NOME argument is not read.
        Configuratore_VELVATEC.Database.RS_Cancella(Configuratore_VELVATEC.Database.RS, Configuratore_VELVATEC.Database.CONN, "DELETE * FROM Utente WHERE Numero='" & Replace(NUM, "'", "''") & "'")
    End Function

    Private Sub Database_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Database.Click
        ' Opens Frm_Lista modally, so this form waits until that window is closed.
        Frm_Lista.ShowDialog()
    End Sub


End Class
