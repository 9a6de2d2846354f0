' Handles the serial link to a device and reshapes the main form's tabs and group boxes to suit
' the device model. Apri_COM opens or closes SerialPort1, using the connect button's caption as
' its on/off state. Aggiorna_Form_COM then sets the caption, status bar, log and shared flags to
' match whether the port really is open. Richiedi_Credenziali sends a version request over the
' same port. Aggiorna_Dispositivo splits a device string into model, firmware and a 15-character
' code, then shows only the pages and groups its Select Case lists for that model. Fields such as
' VELVATEC, VERSIONE, richiesto_nome, MONITOR_STATO and MEX_PC carry state from one step to the
' next.
Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the device fields from a space-separated string: field 0 is the model, field 2 the
    ''' firmware and field 3 holds the code for TXT_IMEI. Each later call changes the same tab
    ''' collections, and several properties are set in only some cases, so the result also depends
    ''' on which device was shown before.
    ''' </summary>
    Private Sub Aggiorna_Dispositivo(ByVal dispositivo As String)
        ' When a statement fails, it is skipped and the next one runs. For example, a string with
        ' only two fields makes campi(2) fail, so TXT_Firmware and VERSIONE keep their old values
        ' and the method carries on.
        On Error Resume Next
        Dim campi() As String = New String(5) {}
        ' Only one leading "(" is removed, so "(ABC 1 5.0 ..." splits with "ABC" as field 0 rather
        ' than "(ABC".
        If Mid(dispositivo, 1, 1) = "(" Then
            dispositivo = Mid(dispositivo, 2)
        End If

        ' Split replaces the 6-element array made above. Repeated spaces give empty fields, which
        ' would shift the indexes used below.
        campi = Split(dispositivo, " ")
        TXT_Modello.Text = campi(0)
        VELVATEC = campi(0)
        TXT_Firmware.Text = campi(2)
        VERSIONE = campi(2)

        ' Only the first character of the firmware field is read. "5.02" gives 5, so Echo is
        ' shown; "1.9" gives 1, so it is hidden; "10.1" also gives 1, so it is hidden. Val of a
        ' non-digit gives 0.
        If Val(Mid(campi(2), 1, 1)) >= 2 Then : GroupBox_Echo.Visible = True : Else : GroupBox_Echo.Visible = False : End If

        ' The same first-digit value decides the PWR page. For example, "5.02" adds it and "4.9"
        ' removes it. The VELVATEC145 case below can still remove it again.
        If Val(Mid(campi(2), 1, 1)) >= 5 Then
            '' È una revisione HW 5 che supporta l ingresso PWR.
            TabControl1.TabPages.Add(Tab_PWR)
        Else
            TabControl1.TabPages.Remove(Tab_PWR)
        End If
        ' Takes characters 6 to 20 of field 3 and skips its first five. For example,
        ' "ABCDE123456789012345" gives "123456789012345". If the field is shorter, Mid returns
        ' only what is left, or an empty string.
        TXT_IMEI.Text = Mid(campi(3), 6, 15)

        ' The config password box is refilled from the shared password value each time a device
        ' string is applied.
        TXT_PasswordConfig.Text = password

        ' Runs before the Select Case, so any control state it sets can be overridden by the model
        ' cases below.
        Inizializza_Tipo_Dispositivo(VELVATEC)

        ' A model string that matches no case leaves every tab and group below as it was before.
        ' Only the fields above and the Echo and PWR changes take effect.
        Select Case VELVATEC
            Case "VELVATEC133"
                ' TabPages.Add appends to the end of the collection, so tab order follows the
                ' order of these Add calls.
                TabControl1.TabPages.Add(Tab_Numeri)
                TabControl1.TabPages.Add(Tab_Avvisi)
                TabControl1.TabPages.Add(Tab_LimiteAvvisi)
                TabControl1.TabPages.Add(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                TabControl1.TabPages.Remove(Tab_InOut)
                TabControl2.TabPages.Add(Tab_Apricancello)
                TabControl1.TabPages.Remove(Tab_DTMF)
                TabControl1.TabPages.Add(Tab_TestoSMS)
                TabControl1.TabPages.Remove(Tab_Funz)
                TabControl1.TabPages.Remove(Tab_MasterSlave)
                TabControl2.TabPages.Remove(Tab_Stato)

                GroupBox_DTMFRele.Visible = False

                GroupBox_Apricancello.Visible = True
                GroupBox_TempoApricancello.Visible = True
                Me.RD_Uscite_ManualeMonostabile.Enabled = True
                Me.CMB_Uscite_ManualeTempo.Enabled = True
                GroupBox_AvvisiSMS.Visible = True
                GroupBox_AvvisiChiamata.Visible = True
                GroupBox_AvvisiRete.Visible = False
                GroupBox_Avvisi_LimiteChiamata.Visible = False
                GroupBox_Avvisi_LimiteSMS.Visible = True
                ' This group goes to (6, 6) here and in the VELVATEC140 case. In both cases the
                ' call-limit group is hidden.
                GroupBox_Avvisi_LimiteSMS.Location = New System.Drawing.Point(6, 6)
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                GroupBox_Testo_VELVATEC139.Visible = False
                GroupBox_PasswordConfig.Visible = True

                ' The AllarmeIN12 group's top edge depends on the model: 110 here and for
                ' VELVATEC135 and 140, 136 for VELVATEC138, and 240 where the group is hidden.
                GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 110)
                GroupBox_TestoSMS_AllarmeIN12.Visible = True
                GroupBox_Testo_Startup.Visible = True
                Me.CMB_Uscite_ManualeRele.Enabled = True

                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = False
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = True
            Case "VELVATEC138"
                TabControl1.TabPages.Add(Tab_MasterSlave)
                TabControl1.TabPages.Add(Tab_Numeri)
                TabControl1.TabPages.Add(Tab_Avvisi)
                TabControl1.TabPages.Remove(Tab_LimiteAvvisi)
                TabControl1.TabPages.Add(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                TabControl1.TabPages.Remove(Tab_InOut)
                TabControl2.TabPages.Remove(Tab_Apricancello)
                TabControl1.TabPages.Remove(Tab_DTMF)
                TabControl1.TabPages.Add(Tab_TestoSMS)
                TabControl1.TabPages.Remove(Tab_Funz)
                TabControl2.TabPages.Remove(Tab_Stato)

                GroupBox_DTMFRele.Visible = False
                ' Echo is moved to (6, 137) in every case except VELVATEC133 and VELVATEC134.
                ' Those two cases leave it where the designer or a previous device put it.
                GroupBox_Echo.Location = New System.Drawing.Point(6, 137)
                GroupBox_Apricancello.Visible = False
                GroupBox_TempoApricancello.Visible = False
                Me.RD_Uscite_ManualeMonostabile.Enabled = True
                Me.CMB_Uscite_ManualeTempo.Enabled = True

                GroupBox_AvvisiSMS.Visible = True
                GroupBox_AvvisiChiamata.Visible = True
                GroupBox_AvvisiRete.Visible = False
                GroupBox_Avvisi_LimiteChiamata.Visible = False
                GroupBox_Avvisi_LimiteSMS.Visible = False
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                ' In this method, only the VELVATEC138 case moves this group. The other cases
                ' leave its position unchanged.
                GroupBox_Testo_VELVATEC139.Location = New System.Drawing.Point(6, 6)
                GroupBox_Testo_VELVATEC139.Visible = True
                GroupBox_Testo_VELVATEC139.Text = MSG057
                ' VELVATEC139 is a list control, not the VELVATEC model field. It is cleared
                ' before the single item is added, so items from a previous model are not kept.
                ' Index 0 then selects that item.
                VELVATEC139.Items.Clear()
                VELVATEC139.Items.Add(MSG058)
                VELVATEC139.SelectedIndex = 0
                GroupBox_PasswordConfig.Visible = True

                GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 136)
                GroupBox_TestoSMS_AllarmeIN12.Visible = True
                Me.CMB_Uscite_ManualeRele.Enabled = True
                GroupBox_Testo_Startup.Visible = False
                ' No case in this method shows this option again, so it stays hidden for any model
                ' applied after a VELVATEC138.
                RD_Ingressi_TempoOsservazione.Visible = False

                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = False
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = True
            Case "VELVATEC134"
                TabControl1.TabPages.Add(Tab_Numeri)
                ' For VELVATEC134, the alarm, alarm limit, input and SMS text pages are all
                ' removed. Of the TabControl1 pages named here, only Numeri and Uscite remain.
                TabControl1.TabPages.Remove(Tab_Avvisi)
                TabControl1.TabPages.Remove(Tab_LimiteAvvisi)
                TabControl1.TabPages.Remove(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                TabControl1.TabPages.Remove(Tab_InOut)
                TabControl2.TabPages.Add(Tab_Apricancello)
                TabControl1.TabPages.Remove(Tab_DTMF)
                TabControl1.TabPages.Remove(Tab_TestoSMS)
                TabControl1.TabPages.Remove(Tab_Funz)
                TabControl1.TabPages.Remove(Tab_MasterSlave)
                TabControl2.TabPages.Remove(Tab_Stato)

                GroupBox_DTMFRele.Visible = False

                GroupBox_Apricancello.Visible = True
                GroupBox_TempoApricancello.Visible = True
                Me.RD_Uscite_ManualeMonostabile.Enabled = True
                Me.CMB_Uscite_ManualeTempo.Enabled = True
                GroupBox_AvvisiSMS.Visible = False
                GroupBox_AvvisiChiamata.Visible = False
                GroupBox_AvvisiRete.Visible = False
                GroupBox_Avvisi_LimiteChiamata.Visible = False
                GroupBox_Avvisi_LimiteSMS.Visible = False
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                GroupBox_Testo_VELVATEC139.Visible = False
                GroupBox_PasswordConfig.Visible = True

                GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 240)
                GroupBox_TestoSMS_AllarmeIN12.Visible = False
                GroupBox_Testo_Startup.Visible = True
                ' The manual relay selector is disabled only for VELVATEC134 and VELVATEC139.
                Me.CMB_Uscite_ManualeRele.Enabled = False

                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = False
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = True
            Case "VELVATEC135"
                TabControl1.TabPages.Add(Tab_Numeri)
                TabControl1.TabPages.Add(Tab_Avvisi)
                TabControl1.TabPages.Remove(Tab_LimiteAvvisi)
                TabControl1.TabPages.Add(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                TabControl1.TabPages.Remove(Tab_InOut)
                TabControl2.TabPages.Remove(Tab_Apricancello)
                ' The DTMF page is added only for VELVATEC135, VELVATEC140 and VELVATEC145.
                TabControl1.TabPages.Add(Tab_DTMF)
                TabControl1.TabPages.Add(Tab_TestoSMS)
                TabControl1.TabPages.Remove(Tab_Funz)
                TabControl1.TabPages.Remove(Tab_MasterSlave)
                TabControl2.TabPages.Remove(Tab_Stato)

                GroupBox_DTMFRele.Visible = False

                GroupBox_Echo.Location = New System.Drawing.Point(6, 137)
                GroupBox_Apricancello.Visible = False
                GroupBox_TempoApricancello.Visible = False
                Me.RD_Uscite_ManualeMonostabile.Enabled = True
                Me.CMB_Uscite_ManualeTempo.Enabled = True
                GroupBox_AvvisiSMS.Visible = True
                GroupBox_AvvisiChiamata.Visible = True
                GroupBox_AvvisiRete.Visible = False
                GroupBox_Avvisi_LimiteChiamata.Visible = False
                GroupBox_Avvisi_LimiteSMS.Visible = False
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                GroupBox_Testo_VELVATEC139.Visible = False
                GroupBox_PasswordConfig.Visible = True

                GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 110)
                GroupBox_TestoSMS_AllarmeIN12.Visible = True
                GroupBox_Testo_Startup.Visible = True
                Me.CMB_Uscite_ManualeRele.Enabled = True

                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = False
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = True
            Case "VELVATEC139"
                TabControl1.TabPages.Add(Tab_Numeri)
                TabControl1.TabPages.Add(Tab_Avvisi)
                TabControl1.TabPages.Remove(Tab_LimiteAvvisi)
                TabControl1.TabPages.Remove(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                TabControl1.TabPages.Remove(Tab_InOut)
                TabControl2.TabPages.Remove(Tab_Apricancello)
                TabControl1.TabPages.Remove(Tab_DTMF)

                TabControl1.TabPages.Add(Tab_TestoSMS)
                ' Funz and Stato are added only in this case. Every other case removes them.
                TabControl1.TabPages.Add(Tab_Funz)
                TabControl1.TabPages.Remove(Tab_MasterSlave)

                TabControl2.TabPages.Add(Tab_Stato)

                GroupBox_DTMFRele.Visible = False

                GroupBox_Echo.Location = New System.Drawing.Point(6, 137)
                GroupBox_Apricancello.Visible = False
                GroupBox_TempoApricancello.Visible = False
                ' The monostable option and its time selector are disabled only for VELVATEC139.
                Me.RD_Uscite_ManualeMonostabile.Enabled = False
                Me.CMB_Uscite_ManualeTempo.Enabled = False
                GroupBox_AvvisiSMS.Visible = True
                GroupBox_AvvisiChiamata.Visible = True
                GroupBox_AvvisiRete.Visible = False
                GroupBox_Avvisi_LimiteChiamata.Visible = False
                GroupBox_Avvisi_LimiteSMS.Visible = False
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                GroupBox_Testo_VELVATEC139.Visible = True
                ' The group caption and the three list items differ from the VELVATEC138 case. The
                ' first item is preselected.
                GroupBox_Testo_VELVATEC139.Text = MSG059
                VELVATEC139.Items.Clear()
                VELVATEC139.Items.Add(MSG060)
                VELVATEC139.Items.Add(MSG061)
                VELVATEC139.Items.Add(MSG062)
                VELVATEC139.SelectedIndex = 0
                GroupBox_PasswordConfig.Visible = True

                Me.CMB_Uscite_ManualeRele.Enabled = False

                GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 240)
                GroupBox_TestoSMS_AllarmeIN12.Visible = False
                GroupBox_Testo_Startup.Visible = True
                ' Only the VELVATEC139 case enables BT_AttivaMonitor; no case in this method
                ' disables it.
                BT_AttivaMonitor.Enabled = True
                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = False
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = True
            Case "VELVATEC140"
                TabControl1.TabPages.Add(Tab_Numeri)
                TabControl1.TabPages.Add(Tab_Avvisi)
                TabControl1.TabPages.Remove(Tab_LimiteAvvisi)
                TabControl1.TabPages.Add(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                TabControl1.TabPages.Remove(Tab_InOut)
                TabControl2.TabPages.Remove(Tab_Apricancello)
                TabControl1.TabPages.Add(Tab_DTMF)
                TabControl1.TabPages.Add(Tab_TestoSMS)
                TabControl1.TabPages.Remove(Tab_Funz)
                TabControl1.TabPages.Remove(Tab_MasterSlave)
                TabControl2.TabPages.Remove(Tab_Stato)

                ' The DTMF relay group is made visible only in this case.
                GroupBox_DTMFRele.Visible = True

                GroupBox_Echo.Location = New System.Drawing.Point(6, 137)
                GroupBox_Apricancello.Visible = False
                GroupBox_TempoApricancello.Visible = False
                Me.RD_Uscite_ManualeMonostabile.Enabled = True
                Me.CMB_Uscite_ManualeTempo.Enabled = True
                GroupBox_AvvisiSMS.Visible = True
                GroupBox_AvvisiChiamata.Visible = True
                GroupBox_AvvisiRete.Visible = False
                GroupBox_Avvisi_LimiteChiamata.Visible = False
                GroupBox_Avvisi_LimiteSMS.Visible = True
                GroupBox_Avvisi_LimiteSMS.Location = New System.Drawing.Point(6, 6)
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                GroupBox_Testo_VELVATEC139.Visible = False
                GroupBox_PasswordConfig.Visible = True
                GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 110)
                GroupBox_TestoSMS_AllarmeIN12.Visible = True
                GroupBox_Testo_Startup.Visible = True
                Me.CMB_Uscite_ManualeRele.Enabled = True

                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = False
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = True
            Case "VELVATEC145"
                TabControl1.TabPages.Add(Tab_Numeri)
                TabControl1.TabPages.Add(Tab_Avvisi)
                TabControl1.TabPages.Add(Tab_LimiteAvvisi)
                TabControl1.TabPages.Add(Tab_Ingressi)
                TabControl1.TabPages.Add(Tab_Uscite)
                ' Only this case adds the InOut page and shows the network alarm, call-limit and
                ' InOut association groups. It is also the only case that hides the power-loss
                ' group.
                TabControl1.TabPages.Add(Tab_InOut)
                TabControl2.TabPages.Remove(Tab_Apricancello)
                TabControl1.TabPages.Add(Tab_DTMF)
                TabControl1.TabPages.Add(Tab_TestoSMS)
                TabControl1.TabPages.Remove(Tab_Funz)
                TabControl1.TabPages.Remove(Tab_MasterSlave)
                ' This case runs after the firmware check above, so a VELVATEC145 never keeps the
                ' PWR page, even on firmware 5 or higher.
                TabControl1.TabPages.Remove(Tab_PWR)
                TabControl2.TabPages.Remove(Tab_Stato)

                GroupBox_DTMFRele.Visible = False


                GroupBox_Echo.Location = New System.Drawing.Point(6, 137)
                GroupBox_Apricancello.Visible = False
                GroupBox_TempoApricancello.Visible = False
                Me.RD_Uscite_ManualeMonostabile.Enabled = True
                Me.CMB_Uscite_ManualeTempo.Enabled = True
                GroupBox_AvvisiSMS.Visible = True
                GroupBox_AvvisiChiamata.Visible = True
                GroupBox_AvvisiRete.Visible = True
                GroupBox_Avvisi_LimiteChiamata.Visible = True
                GroupBox_Avvisi_LimiteSMS.Visible = False
                GroupBox_Ripristino.Visible = True
                GroupBox_Password.Visible = True
                GroupBox_Testo_VELVATEC139.Visible = True
                ' This case does not set GroupBox_Testo_VELVATEC139.Text or the AllarmeIN12
                ' location, so both keep whatever a previous device left.
                VELVATEC139.Items.Clear()
                VELVATEC139.Items.Add(MSG063)
                VELVATEC139.SelectedIndex = 0
                GroupBox_PasswordConfig.Visible = True
                GroupBox_TestoSMS_AllarmeIN12.Visible = True
                GroupBox_Testo_Startup.Visible = True
                Me.CMB_Uscite_ManualeRele.Enabled = True

                GroupBox_ReteGSM.Visible = True
                GroupBox_Alimentazione.Visible = True
                GroupBox_InOut_Associazione.Visible = True
                GroupBox_InOut_Stato.Visible = False
                GroupBox_MancanzaAlim.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Asks for confirmation on every close. Yes runs End, which stops the whole program at once;
    ''' No cancels the close and the form stays open.
    ''' </summary>
    Private Sub Frm_Menu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MsgBox(MSG064, MsgBoxStyle.Question + MsgBoxStyle.YesNo, MSG065) = vbYes Then
            End
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' All form setup is left to Inizializza when the form loads.
    ''' </summary>
    Private Sub Frm_Menu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inizializza()
    End Sub

    ''' <summary>
    ''' If the button shows the connect caption, the port is opened; any other caption closes it.
    ''' The port settings are fixed at 8 data bits, 1 stop bit, no parity and no handshake.
    ''' </summary>
    Private Sub Apri_COM()
        On Error Resume Next
        If Me.BT_ApriCOM.Text = BT_COM_CONNETTI_INI Then
            Me.SerialPort1.PortName = Me.CMB_COM.Text
            ' The combo text is converted to a number implicitly. Text that is not a number makes
            ' this line fail, so it is skipped and the previous baud rate is kept.
            Me.SerialPort1.BaudRate = Me.CMB_Baud.Text
            Me.SerialPort1.DataBits = "8"
            Me.SerialPort1.StopBits = "1"
            Me.SerialPort1.Handshake = IO.Ports.Handshake.None
            Me.SerialPort1.Parity = IO.Ports.Parity.None
            ' If Open fails, the error is skipped and Aggiorna_Form_COM still runs. It sees IsOpen
            ' as False and takes its closed branch, so the form shows the port as closed.
            Me.SerialPort1.Open()
            Aggiorna_Form_COM()
        Else
            Me.SerialPort1.Close()
            Aggiorna_Form_COM()
        End If
    End Sub

    Private Sub Richiedi_Credenziali()
        comando = "*/" & password & "-VER/*"
        Call Invio_Comando_Seriale(comando)
        Call Aggiorna_LOG(23, "")
        Call Operazione_In_Corso(True)
        ' Chiede la versione del firmware per poi compilare i campi in correlazione alla versione indicata dal firmware

        richiesto_nome = True
    End Sub


    ''' <summary>
    ''' The string is written as it is, with no line ending added. SerialPort.Write raises an error
    ''' if the port is not open.
    ''' </summary>
    Private Sub Invio_Comando_Seriale(ByVal comando As String)
        Me.SerialPort1.Write(comando)
    End Sub

    ''' <summary>
    ''' Sets the form to match the actual port state rather than the action just tried, so a failed
    ''' open still leaves a consistent UI.
    ''' </summary>
    Private Sub Aggiorna_Form_COM()
        On Error Resume Next

        ' Clears the firmware version on both open and close, so a version from an earlier
        ' connection is not reused until a new device string sets it again.
        VERSIONE = ""

        If Me.SerialPort1.IsOpen Then
            ' The force buttons are only ever shown here. The closed branch does not hide them.
            If MONITOR_SERIALE = True Then
                '// Show "forza PC/Pannello"
                Me.BT_Info_ForzaPC.Visible = True
                Me.BT_Info_ForzaPC.Location = New System.Drawing.Point(6, 335)
                Me.BT_Info_ForzaPCExit.Visible = True
                Me.BT_Info_ForzaPCExit.Location = New System.Drawing.Point(181, 335)
            End If

            COM_PORTA = Me.CMB_COM.Text

            '' Sovrascrivo ini file
            Call Scrivi_INI(Path_INI, "COM", "Porta", COM_PORTA)

            ' Apri_COM checks this caption on the next click, so setting it to the disconnect text
            ' makes that click close the port.
            Me.BT_ApriCOM.Text = BT_COM_DISCONNETTI_INI
            '' Nascondo il CheckBox di monitoraggio seriale
            Me.CHK_Info_MonitorSeriale.Visible = False

            '' Resetto le variabili
            richiesto_nome = False
            MONITOR_STATO = False
            MEX_PC = 0

            StatusBar_Connessione.Text = MSG067
            BT_Refresh.Enabled = False
            ' For example, COM3 at 9600 produces MSG066 & " COM3 " & MSG068 & " (9600/8/N/1)".
            StatusBar_COM.Text = MSG066 & " " & Me.CMB_COM.Text & " " & MSG068 & " (" & Me.CMB_Baud.Text & "/8/N/1)"

            Me.TXT_LOG.AppendText("_________COM Aperta_________" & vbCrLf)
            Call Aggiorna_LOG(1, Me.SerialPort1.PortName.ToString)
        Else
            ' Clears the busy state that Richiedi_Credenziali sets, so a closed port does not
            ' leave an operation shown as running.
            Call Operazione_In_Corso(False)
            BT_Refresh.Enabled = True
            Me.BT_ApriCOM.Text = BT_COM_CONNETTI_INI
            '' Resetto le variabili
            richiesto_nome = False
            MONITOR_STATO = False
            MEX_PC = 0

            StatusBar_Connessione.Text = MSG067
            StatusBar_COM.Text = MSG069
            Me.TXT_LOG.AppendText("_________COM Chiusa_________" & vbCrLf)
            Call Aggiorna_LOG(2, Me.SerialPort1.PortName.ToString)
            ' Elimina_Tab runs only when the port ends up closed, including after a failed open.
            Call Elimina_Tab()
        End If
    End Sub

    Private Sub BT_ApriCOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_ApriCOM.Click
        Call Apri_COM()
    End Sub

    Private Sub TXT_LOG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_LOG.TextChanged
        ' When the log passes 32000 characters it is cleared. Clearing it raises TextChanged
        ' again, but the new length of 0 stops any further clearing.
        If Me.TXT_LOG.Text.Length > 32000 Then
            Me.TXT_LOG.Text = ""
        End If
    End Sub

    Private Sub TXT_LOG_PassoPasso_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_LOG_PassoPasso.TextChanged
        ' Applies the same 32000-character clearing rule to the step-by-step log.
        If Me.TXT_LOG_PassoPasso.Text.Length > 32000 Then
            Me.TXT_LOG_PassoPasso.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Clears only the step-by-step log; TXT_LOG is left as it is.
    ''' </summary>
    Private Sub BT_Pulisci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Pulisci.Click
        Me.TXT_LOG_PassoPasso.Text = ""
    End Sub

End Class
