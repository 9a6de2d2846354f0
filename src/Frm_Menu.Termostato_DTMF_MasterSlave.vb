Imports System.IO.Ports
Imports System.Data.OleDb

Imports Microsoft.Win32

Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form

    Private Sub BT_Allarmi_TemperaturaMIN_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Allarmi_TemperaturaMIN_Esegui.Click

        ' The combo text, as typed or picked, is normalized below into a signed value before it
        ' goes into the frame.
        Dim STR As String = CMB_Allarmi_TemperaturaMIN.Text

        'Conformo la stringa ad almeno 3 digiti
        If (Not Mid(STR, 1, 1) = "+") And (Not Mid(STR, 1, 1) = "-") Then
            ' When the text has no leading sign, characters 2 and 3 are kept and "+" is prepended,
            ' so " 18" becomes "+18". A signed text keeps only its first three characters, so
            ' "-050" becomes "-05".
            STR = Mid(STR, 2, 2)

            STR = "+" & STR
        Else
            STR = Mid(STR, 1, 3)
        End If

        Comando = "*/" & password & "-ALLMIN:" & STR & "/*"

        ' Order used by almost every handler here: send the frame, log it with its event code and
        ' value, then flag the operation as running.
        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(24, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Allarmi_TemperaturaMAX_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Allarmi_TemperaturaMAX_Esegui.Click
        Dim STR As String = CMB_Allarmi_TemperaturaMAX.Text


        'Conformo la stringa ad almeno 3 digiti
        If (Not Mid(STR, 1, 1) = "+") And (Not Mid(STR, 1, 1) = "-") Then
            ' Same sign normalization as the minimum alarm; for example, " 35" becomes "+35".
            STR = Mid(STR, 2, 2)

            STR = "+" & STR
        Else
            STR = Mid(STR, 1, 3)
        End If


        ' Frame and log code 25 mirror the minimum alarm but use the ALLMAX keyword.
        Comando = "*/" & password & "-ALLMAX:" & STR & "/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(25, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Funzionamento_Modalita_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Funzionamento_Modalita_Esegui.Click
        Dim STR1 As String = ""
        Dim STR As String = ""

        ' In set mode a mode letter is sent; otherwise the device is asked for its current mode.
        If Me.RD_Funzionamento_Modalita_Imposta.Checked = True Then
            ' Index 0, 1 and 2 map to A, M and T, with the localized name used only for the log.
            ' With no selection (index -1), both strings stay empty.
            Select Case Me.CMB_Funzionamento_Modalita_Modo.SelectedIndex
                Case 0
                    STR = "A"
                    STR1 = Lingua_Sistema.CMB_FUN_AUTOMATICA

                Case 1
                    STR = "M"
                    STR1 = Lingua_Sistema.CMB_FUN_MANUALE

                Case 2
                    STR = "T"
                    STR1 = Lingua_Sistema.CMB_FUN_TERMOSTATO
            End Select

            ' Only the first character of the letter is sent; for example, Termostato gives
            ' "-FUN:T".
            Comando = "*/" & password & "-FUN:" & Mid(STR, 1, 1) & "/*"

            Call Invio_Comando_Seriale(Comando)
            Call Aggiorna_LOG(26, STR1)
        Else
            STR = Mid(Me.CMB_Funzionamento_Modalita_Modo.Text, 1)

            ' The query frame carries "?" in place of a letter and is logged under code 27 with no
            ' value.
            Comando = "*/" & password & "-FUN:?/*"

            Call Invio_Comando_Seriale(Comando)
            Call Aggiorna_LOG(27, "")

        End If

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub RD_Funzionamento_Modalita_Imposta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_Funzionamento_Modalita_Imposta.CheckedChanged
        ' The mode combo is editable only while the set option is chosen.
        If Me.RD_Funzionamento_Modalita_Imposta.Checked = True Then
            Me.CMB_Funzionamento_Modalita_Modo.Enabled = True

        Else
            Me.CMB_Funzionamento_Modalita_Modo.Enabled = False
        End If
    End Sub
    Private Sub RD_Funzionamento_Modalita_Richiedi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_Funzionamento_Modalita_Richiedi.CheckedChanged
        ' Reads the set button rather than its own, so whichever radio button raises the event,
        ' both handlers reach the same enabled state.
        If Me.RD_Funzionamento_Modalita_Imposta.Checked = True Then
            Me.CMB_Funzionamento_Modalita_Modo.Enabled = True
        Else
            Me.CMB_Funzionamento_Modalita_Modo.Enabled = False
        End If

    End Sub

    Private Sub BT_Funzionamento_Inibizione_Temp_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Funzionamento_Inibizione_Temp_Esegui.Click
        Dim STR As String = CMB_Funzionamento_Inibizione_Temp.Text


        ' The combo text goes into the frame verbatim with no normalization; for example, "30"
        ' gives "-INT:30".
        Comando = "*/" & password & "-INT:" & STR & "/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(28, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Funzionamento_Inibizione_Caldaia_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Funzionamento_Inibizione_Caldaia_Esegui.Click
        Dim STR As String = CMB_Funzionamento_Inibizione_Caldaia.Text


        ' Same shape as the INT frame, under the INC keyword and log code 29.
        Comando = "*/" & password & "-INC:" & STR & "/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(29, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Funzionamento_Temperature_Azzera_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Funzionamento_Temperature_Azzera_Esegui.Click


        ' A valueless command with no colon, logged under code 30.
        Comando = "*/" & password & "-TRES/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(30, "")

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Funzionamento_Temperature_Mantenere_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Funzionamento_Temperature_Mantenere_Esegui.Click
        Dim STR As String = CMB_Funzionamento_Temperature_Mantenere.Text


        ' Combo text is sent verbatim after "NOR:" and logged under code 31.
        Comando = "*/" & password & "-NOR:" & STR & "/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(31, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_Funzionamento_Temperature_TempRilevata_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_Funzionamento_Temperature_TempRilevata_Esegui.Click

        Comando = "*/" & password & "-TEMP:/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(32, "")

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_SMSAllarmi_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_SMSAllarmi_Esegui.Click

        Dim STR As String = ""
        Dim STR1 As String = ""

        ' An empty message text only shows a notice; no frame is built or sent.
        If TXT_SMSAllarmi_Testo.Text.Length > 0 Then
            STR1 = TXT_SMSAllarmi_Testo.Text
            ' The log records the selected entry of VELVATEC139, not the message text.
            STR = VELVATEC139.Text

            ' VELVATEC is a string compared by value, and it decides which family of message codes
            ' applies.
            Select Case VELVATEC

                ' This branch uses a single TAL code whatever entry is selected.
                Case "VELVATEC138"

                    Comando = "*/" & password & "-TAL:" & STR1 & "/*"

                    Call Aggiorna_LOG(33, STR)

                Case "VELVATEC139"

                    ' Selected entry 0, 1 or 2 picks the THI, TLO or TIN code; the message text
                    ' follows the colon.
                    Select Case VELVATEC139.SelectedIndex
                        Case 0
                            Comando = "*/" & password & "-THI:" & STR1 & "/*"

                            Call Aggiorna_LOG(33, STR)

                        Case 1
                            Comando = "*/" & password & "-TLO:" & STR1 & "/*"

                            Call Aggiorna_LOG(33, STR)

                        Case 2
                            Comando = "*/" & password & "-TIN:" & STR1 & "/*"

                            Call Aggiorna_LOG(33, STR)
                    End Select

                Case "VELVATEC145"

                    ' In this branch only entry 0 builds a frame, with the TIP code.
                    Select Case VELVATEC139.SelectedIndex
                        Case 0
                            Comando = "*/" & password & "-TIP:" & STR1 & "/*"

                            Call Aggiorna_LOG(33, STR)
                    End Select
            End Select

            ' Sends whatever Comando holds once the selection above is done.
            Call Invio_Comando_Seriale(Comando)
            Call Operazione_In_Corso(True)
        Else
            Call MsgBox(Lingua_Sistema.MSG166, MsgBoxStyle.Information, Lingua_Sistema.MSG167)
        End If
    End Sub

    Private Sub BT_AttivaMonitor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_AttivaMonitor.Click
        Comando = "*/" & password & "-Ex/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(34, "")

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_PasswordConfig_Conferma_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_PasswordConfig_Conferma.Click
        ' Only five digits pass; any other input is ignored without a message, and the password
        ' changes only after Yes. Every later frame embeds the new value.
        If TXT_PasswordConfig.Text.Length = 5 And TXT_PasswordConfig.Text Like "#####" Then
            ' The confirmation shows the candidate password between quotes before asking Yes or
            ' No.
            If MsgBox(Lingua_Sistema.MSG168 & " '" & TXT_PasswordConfig.Text & "' " & Lingua_Sistema.MSG169 & vbCr & Lingua_Sistema.MSG170, _
                            MsgBoxStyle.YesNo + MsgBoxStyle.Question, Lingua_Sistema.MSG171) = MsgBoxResult.Yes Then
                password = TXT_PasswordConfig.Text
            End If
        End If
    End Sub

    Private Sub RD_DTMF_Attivazione_Imposta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_DTMF_Attivazione_Imposta.CheckedChanged
        ' Set mode enables both send buttons and disables the request button; request mode does
        ' the reverse.
        If Me.RD_DTMF_Attivazione_Imposta.Checked = True Then
            Me.BT_DTMF_Attivazione_Esegui1.Enabled = True
            Me.BT_DTMF_Attivazione_Esegui2.Enabled = True
            Me.BT_DTMF_Attivazione_Richiesta.Enabled = False
        Else
            Me.BT_DTMF_Attivazione_Esegui1.Enabled = False
            Me.BT_DTMF_Attivazione_Esegui2.Enabled = False
            Me.BT_DTMF_Attivazione_Richiesta.Enabled = True

        End If
    End Sub
    Private Sub RD_DTMF_Attivazione_Richiedi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RD_DTMF_Attivazione_Richiedi.CheckedChanged
        ' Tests the set button, like its sibling, so both radio events leave the buttons in the
        ' same state.
        If Me.RD_DTMF_Attivazione_Imposta.Checked = True Then

            Me.BT_DTMF_Attivazione_Esegui1.Enabled = True
            Me.BT_DTMF_Attivazione_Esegui2.Enabled = True
            Me.BT_DTMF_Attivazione_Richiesta.Enabled = False
        Else
            Me.BT_DTMF_Attivazione_Esegui1.Enabled = False
            Me.BT_DTMF_Attivazione_Esegui2.Enabled = False
            Me.BT_DTMF_Attivazione_Richiesta.Enabled = True
        End If

    End Sub

    Private Sub BT_DTMF_Attivazione_Esegui1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_DTMF_Attivazione_Esegui1.Click
        Dim STR1 As String = "1"
        Dim STR2 As String = CMB_DTMF_Attivazione_Tempo1.Text


        ' Channel 1 time frame; for example, "30" gives "-TIM1:30".
        Comando = "*/" & password & "-TIM1:" & STR2 & "/*"

        Call Invio_Comando_Seriale(Comando)
        ' The log value is the channel digit joined to the time, so channel "1" with "30" is
        ' logged as "130".
        Call Aggiorna_LOG(36, STR1 & STR2)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_DTMF_Attivazione_Esegui2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_DTMF_Attivazione_Esegui2.Click
        Dim STR1 As String = "2"
        Dim STR2 As String = CMB_DTMF_Attivazione_Tempo2.Text


        ' Channel 2 counterpart, logged under the same code 36 with the prefix "2".
        Comando = "*/" & password & "-TIM2:" & STR2 & "/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(36, STR1 & STR2)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_DTMF_Attivazione_Richiesta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_DTMF_Attivazione_Richiesta.Click


        ' Queries the timings and is logged under code 37 with no value.
        Comando = "*/" & password & "-TIM?/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(37, "")

        Call Operazione_In_Corso(True)

    End Sub

    Private Sub BT_DTMF_Password_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_DTMF_Password_Esegui.Click
        Dim STR As String

        ' The ON box picks SIC1 and anything else picks SIC0; the log records the matching ON or
        ' OFF text.
        If CHK_DTMF_Password_ON.Checked = True Then
            Comando = "*/" & password & "-SIC1/*"

            STR = "ON"
        Else
            Comando = "*/" & password & "-SIC0/*"

            STR = "OFF"
        End If

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(38, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub CHK_DTMF_Password_ON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_DTMF_Password_ON.CheckedChanged
        ' The ON and OFF boxes keep each other opposite. Setting Checked to the value it already
        ' has raises no CheckedChanged event, so the two handlers stop after at most one round.
        If CHK_DTMF_Password_ON.Checked = True Then
            CHK_DTMF_Password_OFF.Checked = False
        Else
            CHK_DTMF_Password_OFF.Checked = True
        End If
    End Sub
    Private Sub CHK_DTMF_Password_OFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_DTMF_Password_OFF.CheckedChanged
        ' Mirror of the ON handler: unchecking OFF checks ON, so exactly one box stays checked.
        If CHK_DTMF_Password_OFF.Checked = True Then
            CHK_DTMF_Password_ON.Checked = False
        Else
            CHK_DTMF_Password_ON.Checked = True
        End If
    End Sub

    Private Sub CHK_DTMF_Filtro_ON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_DTMF_Filtro_ON.CheckedChanged
        ' Same mutual exclusion as the password pair, applied to the filter boxes.
        If CHK_DTMF_Filtro_ON.Checked = True Then
            CHK_DTMF_Filtro_OFF.Checked = False
        Else
            CHK_DTMF_Filtro_OFF.Checked = True
        End If
    End Sub
    Private Sub CHK_DTMF_Filtro_OFF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_DTMF_Filtro_OFF.CheckedChanged
        ' Mirror of the filter ON handler.
        If CHK_DTMF_Filtro_OFF.Checked = True Then
            CHK_DTMF_Filtro_ON.Checked = False
        Else
            CHK_DTMF_Filtro_ON.Checked = True
        End If
    End Sub


    Private Sub BT_DTMF_Filtro_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_DTMF_Filtro_Esegui.Click
        Dim STR As String
        ' FIL1 or FIL0 follows the ON box, logged as ON or OFF under code 39.
        If CHK_DTMF_Filtro_ON.Checked = True Then
            Comando = "*/" & password & "-FIL1/*"

            STR = "ON"
        Else
            Comando = "*/" & password & "-FIL0/*"

            STR = "OFF"
        End If

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(39, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub CHK_MasterSlave_Richiesta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_MasterSlave_Richiesta.CheckedChanged
        ' A checked request box locks the type combo because the query frame carries no value.
        If CHK_MasterSlave_Richiesta.Checked = True Then
            CMB_MasterSlave_Tipo.Enabled = False
        Else
            CMB_MasterSlave_Tipo.Enabled = True
        End If

    End Sub

    Private Sub BT_MasterSlave_Tipo_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_MasterSlave_Tipo_Esegui.Click
        Dim STR As String

        ' Request mode sends "-DEV?" under log code 41; otherwise the chosen type is sent under
        ' code 40.
        If CHK_MasterSlave_Richiesta.Checked = True Then
            Comando = "*/" & password & "-DEV?/*"

            Call Invio_Comando_Seriale(Comando)
            Call Aggiorna_LOG(41, "")

        Else
            Comando = "*/" & password & "-DEV:" & CMB_MasterSlave_Tipo.SelectedIndex & "/*"

            ' Index 0 logs MSG172, and any other index, including -1, logs MSG173.
            If CMB_MasterSlave_Tipo.SelectedIndex = 0 Then
                STR = Lingua_Sistema.MSG172
            Else
                STR = Lingua_Sistema.MSG173
            End If

            Call Invio_Comando_Seriale(Comando)
            Call Aggiorna_LOG(40, STR)
        End If

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub CHK_MasterSlave_Tempo_Richiesta_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_MasterSlave_Tempo_Richiesta.CheckedChanged
        ' A checked request box locks the time combo, as in the type section.
        If CHK_MasterSlave_Tempo_Richiesta.Checked = True Then
            CMB_MasterSlave_Tempo.Enabled = False
        Else
            CMB_MasterSlave_Tempo.Enabled = True
        End If
    End Sub

    Private Sub BT_MasterSlave_Tempo_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_MasterSlave_Tempo_Esegui.Click

        ' Request mode sends "-ATT?" under log code 42; otherwise the combo time is sent under
        ' code 43.
        If CHK_MasterSlave_Tempo_Richiesta.Checked = True Then
            Comando = "*/" & password & "-ATT?/*"

            Call Invio_Comando_Seriale(Comando)
            Call Aggiorna_LOG(42, "")

        Else
            Dim STR As String = CMB_MasterSlave_Tempo.Text

            Comando = "*/" & password & "-ATT:" & STR & "/*"

            Call Invio_Comando_Seriale(Comando)
            Call Aggiorna_LOG(43, STR)
        End If

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub BT_MasterSlave_TempoUscita_Esegui_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_MasterSlave_TempoUscita_Esegui.Click
        Dim STR As String = CMB_MasterSlave_TempoUscita.Text

        ' The exit time goes into the TAC frame verbatim and is logged under code 44.
        Comando = "*/" & password & "-TAC:" & STR & "/*"

        Call Invio_Comando_Seriale(Comando)
        Call Aggiorna_LOG(44, STR)

        Call Operazione_In_Corso(True)
    End Sub

    Private Sub CHK_Ingressi_TempoRichiedi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Ingressi_TempoRichiedi.CheckedChanged
        ' While the request box is checked, all four timing inputs are disabled together;
        ' unchecking it enables all four again.
        If CHK_Ingressi_TempoRichiedi.Checked = True Then
            CMB_Ingressi_TempoTempo.Enabled = False
            CMB_Ingressi_TempoIngresso.Enabled = False
            RD_Ingressi_TempoInibizione.Enabled = False
            RD_Ingressi_TempoOsservazione.Enabled = False
        Else
            CMB_Ingressi_TempoTempo.Enabled = True
            CMB_Ingressi_TempoIngresso.Enabled = True
            RD_Ingressi_TempoInibizione.Enabled = True
            RD_Ingressi_TempoOsservazione.Enabled = True
        End If
    End Sub

    Private Sub BT_LOG_esteso_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_LOG_esteso.Click
        ' Opens the extended log window and sets LOG_Esteso; the button stays disabled afterward,
        ' so it cannot be opened a second time from here.
        Frm_LOG.Show()

        LOG_Esteso = True

        BT_LOG_esteso.Enabled = False
    End Sub

    Private Sub Tool_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Info.Click
        Frm_About.ShowDialog()
    End Sub

    Private Sub Tool_Esci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool_Esci.Click
        Me.Close()

    End Sub

    Private Sub BT_Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Salva.Click
        Dim R As Boolean
        Dim Ris As Integer
        Dim NOME As String = ""
        Dim NUM As String = ""

        R = False

        ' Only the MODIFICA state set by Tool_Associa saves anything; with any other state the
        ' form is just reset and the fail message shown.
        Select Case Funzione
            Case "MODIFICA"
                NOME = TXT_Nome.Text
                NUM = TXT_Numero.Text

                ' Cerca_Database writes the stored name for NUM into NOME and returns a value; a
                ' positive result means the number exists and is updated, otherwise it is
                ' inserted.
                Ris = Cerca_Database(NUM, NOME)

                If Ris > 0 Then
                    ' Restores the typed name, since the search just overwrote NOME.
                    NOME = TXT_Nome.Text

                    ' The connection is created and pointed at Path_Database before RS_Aggiorna
                    ' runs the query.
                    Call Conn_Crea(CONN)
                    Call Conn_Percorso(CONN, Path_Database)

                    ' Single quotes are doubled for the SQL literals, so "D'Angelo" is stored as
                    ' typed. The WHERE number equals NUM because the number box is locked while
                    ' editing.
                    R = RS_Aggiorna(RS, CONN, "UPDATE Utente SET Nominativo='" & NOME.Replace("'", "''") & "', Numero='" & NUM.Replace("'", "''") & "' WHERE Numero='" & TXT_Numero.Text.Replace("'", "''") & "'")
                Else
                    ' The insert path leaves R False, so the message below is MSG174 even after an
                    ' insert.
                    Call Inserisci_Database(NUM, NOME)
                End If
        End Select

        ' The edit state is cleared in every case, so a new edit must start again from
        ' Tool_Associa.
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False

        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False

        Funzione = ""

        ' R is True only when the update path's RS_Aggiorna returned True, which selects MSG175.
        Select Case R
            Case False
                MsgBox(Lingua_Sistema.MSG174, MsgBoxStyle.Information, "...")

            Case True
                MsgBox(Lingua_Sistema.MSG175, MsgBoxStyle.Information, "...")
        End Select

        ' Rebuilds the list so the saved name appears next to its number.
        Aggiorna_Lista_Master()
    End Sub

    Private Sub Tool_Associa_Click(ByVal sender As Object, e As System.EventArgs) Handles Tool_Associa.Click
        ' The state read by BT_Salva_Click to decide whether anything is saved.
        Funzione = "MODIFICA"

        ' Needs a selected row; Tool_Associa is enabled only when a row with a number longer than
        ' one character is selected. Column 1 holds the number and column 2 the name.
        TXT_Numero.Text = List_Master.SelectedItems(0).SubItems(1).Text
        TXT_Nome.Text = List_Master.SelectedItems(0).SubItems(2).Text
        ' The integers convert to Booleans (1 to True, 0 to False), so only the name is editable
        ' and the number used as the update key stays fixed.
        TXT_Nome.Enabled = 1
        TXT_Numero.Enabled = 0

        BT_Annulla.Enabled = True
        BT_Salva.Enabled = True
    End Sub
    Private Sub BT_Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Annulla.Click
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False

        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False

        Funzione = ""

    End Sub
    ''' <summary>
    ''' Rebuilds the eight rows in place: it saves each number, clears the list, and re-adds each
    ''' row with its position, number and the name Cerca_Database finds.
    ''' </summary>
    Private Sub Aggiorna_Lista_Master()

        Dim x As System.Windows.Forms.ListViewItem
        Dim INDICE As Integer
        Dim TMP_NUM(10), TMP_NOME As String
        Dim Nome As String

        Nome = ""

        'Acquisizione numeri presenti in lista
        For INDICE = 0 To 7
            ' Reads column 1 of rows 0 to 7, so the list must already hold at least eight rows or
            ' the indexer throws; only 8 of the 11 array slots are used.
            TMP_NUM(INDICE) = List_Master.Items(INDICE).SubItems.Item(1).Text
        Next

        'Resetto la Lista per fare spazio ai nuovi numeri inseriti
        List_Master.Items.Clear()

        'Visualizzo in lista i numeri inseriti e i relativi nomi
        For INDICE = 0 To 7
            TMP_NOME = TMP_NUM(INDICE)

            Nome = ""

            ' Nome is reset each pass so an earlier row's name cannot carry over when the search
            ' leaves it untouched.
            Call Cerca_Database(TMP_NOME, Nome)

            ' Column 0 is the one-based position, 1 through 8, followed by number and name.
            x = List_Master.Items.Add(CStr(INDICE + 1))
            x.SubItems.Add(TMP_NOME)
            x.SubItems.Add(Nome)
        Next
    End Sub

    Private Sub List_Master_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Master.SelectedIndexChanged
        If List_Master.SelectedItems.Count = 0 Then
            Tool_Associa.Enabled = False
        Else
            ' A number of one character or less counts as empty, so associating is not offered for
            ' it.
            If List_Master.SelectedItems(0).SubItems(1).Text.Length > 1 Then
                Tool_Associa.Enabled = True
            Else
                Tool_Associa.Enabled = False
            End If
        End If

        ' Any change of selection abandons an edit in progress by clearing and locking the boxes.
        TXT_Nome.Text = ""
        TXT_Numero.Text = ""
        TXT_Nome.Enabled = False
        TXT_Numero.Enabled = False

        BT_Annulla.Enabled = False
        BT_Salva.Enabled = False
    End Sub

    Private Sub List_Apricancello_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Apricancello.SelectedIndexChanged
        If List_Apricancello.SelectedItems.Count = 0 Then
            Tool_AssociaApricancello.Enabled = False
        Else
            ' In this list the number sits in column 0, as there is no position column.
            If List_Apricancello.SelectedItems(0).SubItems(0).Text.Length > 1 Then
                Tool_AssociaApricancello.Enabled = True
            Else
                Tool_AssociaApricancello.Enabled = False
            End If
        End If

        TXT_NomeApricancello.Text = ""
        TXT_NumeroApricancello.Text = ""
        TXT_NomeApricancello.Enabled = False
        TXT_NumeroApricancello.Enabled = False

        BT_AnnullaApricancello.Enabled = False
        BT_SalvaApricancello.Enabled = False
    End Sub
    Private Sub BT_AnnullaApricancello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_AnnullaApricancello.Click
        TXT_NomeApricancello.Text = ""
        TXT_NumeroApricancello.Text = ""
        TXT_NomeApricancello.Enabled = False
        TXT_NumeroApricancello.Enabled = False

        BT_AnnullaApricancello.Enabled = False
        BT_SalvaApricancello.Enabled = False

        Funzione = ""
    End Sub
    Private Sub BT_SalvaApricancello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SalvaApricancello.Click
        Dim R As Boolean
        Dim Ris As Integer
        Dim NOME As String = ""
        Dim NUM As String = ""

        R = False

        Select Case Funzione
            Case "MODIFICA"
                NOME = TXT_NomeApricancello.Text
                NUM = TXT_NumeroApricancello.Text

                ' Same existence test as in BT_Salva_Click: the search fills NOME and its result
                ' chooses update or insert.
                Ris = Cerca_Database(NUM, NOME)

                If Ris > 0 Then
                    NOME = TXT_NomeApricancello.Text

                    Call Conn_Crea(CONN)
                    Call Conn_Percorso(CONN, Path_Database)

                    ' Quote doubling and a fixed number key, as in the master list update.
                    R = RS_Aggiorna(RS, CONN, "UPDATE Utente SET Nominativo='" & NOME.Replace("'", "''") & "', Numero='" & NUM.Replace("'", "''") & "' WHERE Numero='" & TXT_NumeroApricancello.Text.Replace("'", "''") & "'")
                Else
                    ' The insert path leaves R False, so MSG174 follows.
                    Call Inserisci_Database(NUM, NOME)
                End If
        End Select

        TXT_NomeApricancello.Text = ""
        TXT_NumeroApricancello.Text = ""
        TXT_NomeApricancello.Enabled = False
        TXT_NumeroApricancello.Enabled = False

        BT_AnnullaApricancello.Enabled = False
        BT_SalvaApricancello.Enabled = False

        Funzione = ""

        Select Case R
            Case False
                MsgBox(Lingua_Sistema.MSG174, MsgBoxStyle.Information, "...")

            Case True
                MsgBox(Lingua_Sistema.MSG175, MsgBoxStyle.Information, "...")
        End Select

        ' Refreshes this list only; the master list is not rebuilt.
        Aggiorna_Lista_Apricancello()

    End Sub

    ''' <summary>
    ''' Same rebuild as Aggiorna_Lista_Master over the rows listed, whose columns are number and name.
    ''' </summary>
    Private Sub Aggiorna_Lista_Apricancello()

        Dim x As System.Windows.Forms.ListViewItem
        Dim INDICE As Integer
        Dim TMP_NUM(10), TMP_NOME As String
        Dim Nome As String
        ' Works over however many rows the list has now, rather than a fixed eight.
        Dim righe As Integer = List_Apricancello.Items.Count

        Nome = ""

        'Acquisizione numeri presenti in lista
        ReDim TMP_NUM(righe)
        ' With an empty list this loop and the rebuild loop run zero times, leaving the list
        ' empty.
        For INDICE = 0 To righe - 1
            TMP_NUM(INDICE) = List_Apricancello.Items(INDICE).SubItems.Item(0).Text
        Next

        'Resetto la Lista per fare spazio ai nuovi numeri inseriti
        List_Apricancello.Items.Clear()

        'Visualizzo in lista i numeri inseriti e i relativi nomi
        For INDICE = 0 To righe - 1
            TMP_NOME = TMP_NUM(INDICE)

            Nome = ""

            Call Cerca_Database(TMP_NOME, Nome)

            ' The number becomes the item text in column 0 and the found name is added as column
            ' 1.
            x = List_Apricancello.Items.Add(TMP_NOME)
            x.SubItems.Add(Nome)
        Next
    End Sub

    Private Sub Tool_AssociaApricancello_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tool_AssociaApricancello.Click
        Funzione = "MODIFICA"

        ' Copies number and name from columns 0 and 1 of the selected row, which the selection
        ' handler guarantees exists.
        TXT_NumeroApricancello.Text = List_Apricancello.SelectedItems(0).SubItems(0).Text
        TXT_NomeApricancello.Text = List_Apricancello.SelectedItems(0).SubItems(1).Text
        ' As in Tool_Associa_Click, only the name stays editable; the number is the key for the
        ' update.
        TXT_NomeApricancello.Enabled = 1
        TXT_NumeroApricancello.Enabled = 0

        BT_AnnullaApricancello.Enabled = True
        BT_SalvaApricancello.Enabled = True
    End Sub

    Private Sub CHK_Info_MonitorSeriale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_Info_MonitorSeriale.CheckedChanged
        Call MonitorSeriale_OnOff()
    End Sub

    Private Sub MonitorSeriale_OnOff()

        ' Sets MONITOR_SERIALE and rearranges the two log boxes to match. When on, TXT_LOG shrinks
        ' to 322x129 at (340,515) beside a narrowed step log.
        If CHK_Info_MonitorSeriale.Checked = True Then
            MONITOR_SERIALE = True

            TXT_LOG.Size = New Size(322, 129)
            TXT_LOG.Location = New Point(340, 515)

            TXT_LOG_PassoPasso.Size = New Size(322, 129)
        Else
            MONITOR_SERIALE = False

            ' When off, TXT_LOG returns to a tall 218x536 column at (687,108) and the step log
            ' widens to 655.
            TXT_LOG.Size = New Size(218, 536)
            TXT_LOG.Location = New Point(687, 108)

            TXT_LOG_PassoPasso.Size = New Size(655, 129)
        End If
        ' The status text is set the same way in both branches.
        StatusBar_Connessione.Text = Lingua_Sistema.MSG002
    End Sub
    Private Sub BT_Info_ForzaPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Info_ForzaPC.Click
        ' Only clears the monitor flag; no frame is sent and the checkbox is not changed.
        MONITOR_SERIALE = False
    End Sub
    Private Sub BT_Info_ForzaPCExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Info_ForzaPCExit.Click
        Comando = "*/" & password & "-EXIT/*"

        ' Unlike the other handlers, this one logs before sending.
        Call Aggiorna_LOG(58, "")
        Call Invio_Comando_Seriale(Comando)
        Call Operazione_In_Corso(True)
    End Sub

    Private Sub Menu_Config_Tecnico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Config_Tecnico.Click
        ' The menu's checked state is stored in MENU_TECNICO and written to the INI file under
        ' MENU/Tecnico each time it is clicked.
        MENU_TECNICO = Menu_Config_Tecnico.Checked

        Scrivi_INI(Path_INI, "MENU", "Tecnico", MENU_TECNICO)

        ' The monitor checkbox's visibility follows the menu only while the port is closed; with
        ' the port open, it is left as is.
        If SerialPort1.IsOpen = False Then
            If Menu_Config_Tecnico.Checked = True Then
                CHK_Info_MonitorSeriale.Visible = True
            Else
                CHK_Info_MonitorSeriale.Visible = False
            End If
        End If
    End Sub

    Private Sub CMB_Baud_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMB_Baud.SelectedIndexChanged
        ' Each change stores the combo text and writes it under COM/Baud without checking it.
        COM_BAUD = CMB_Baud.Text
        Scrivi_INI(Path_INI, "COM", "Baud", COM_BAUD)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Frm_Avvio.ShowDialog()
    End Sub


End Class
