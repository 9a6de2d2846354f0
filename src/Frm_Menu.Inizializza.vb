' Sets up and resets the configuration window of a serial-connected device, and handles traffic on
' its port. Inizializza runs the startup sequence: it sets the paths, reads the settings and
' language texts, probes the COM ports, then calls Elimina_Tab to put the form in its disconnected
' state. Inizializza_Tipo_Dispositivo fills the option lists for a given model. Incoming lines
' arrive on the port's worker thread and are handed to the UI thread. Outgoing commands are
' re-sent by Timer_Invio while Timer_ProgressBar animates and enforces a timeout;
' Operazione_In_Corso starts and stops both timers together and owns the shared comando,
' id_comando and ora_avvio_comando state.
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.Threading
Imports System

Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every option list of the settings tabs for the given model and selects a default in
    ''' each. Each list is cleared first, so repeated calls never duplicate items. Only
    ''' "VELVATEC145" and, for the echo number list, "VELVATEC138" change the layout; any other
    ''' string, including an empty one, gets the generic lists.
    ''' </summary>
    Private Sub Inizializza_Tipo_Dispositivo(ByVal Modello As String)
        Dim i As Integer
        Dim testo As String = ""
        Dim riferimento As String
        Dim max As Integer = 0
        CHK_Info_MonitorSeriale.Visible = False
        CMB_Uscite_ManualeRele.Items.Clear()
        ' VELVATEC145 gets 5 entries and every other model 2. max is reused by each following list
        ' and set again before each use.
        Select Case Modello
            Case "VELVATEC145"
                max = 5
            Case Else
                max = 2
        End Select

        For i = 1 To max
            CMB_Uscite_ManualeRele.Items.Add(i)
        Next
        CMB_Uscite_ManualeRele.SelectedIndex = 0
        CMB_Uscite_ManualeTempo.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                max = 9
            Case Else
                max = 59
        End Select
        For i = 1 To max
            ' VELVATEC145 lists 1 to 9 unpadded; other models list "01" to "59".
            If i < 10 And Modello <> "VELVATEC145" Then
                testo = "0" & CStr(i)
            Else
                testo = CStr(i)
            End If
            CMB_Uscite_ManualeTempo.Items.Add(testo)
        Next
        CMB_Uscite_ManualeTempo.SelectedIndex = 0


        CMB_Uscite_ApricancelloTempo.Items.Clear()


        ' Index 0 is "Bistabile" and index n holds n padded to two digits, so the default at index
        ' 2 below is "02".
        For i = 0 To 59
            If i = 0 Then
                testo = "Bistabile"
            Else
                If i < 10 Then
                    testo = "0" & CStr(i)
                Else
                    testo = CStr(i)
                End If
            End If

            CMB_Uscite_ApricancelloTempo.Items.Add(testo)
        Next


        CMB_Uscite_ApricancelloTempo.SelectedIndex = 2


        CMB_Ingressi_AllarmeIngresso.Items.Clear()
        CMB_Ingressi_TempoIngresso.Items.Clear()
        CMB_Ingressi_SMSIngresso.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                max = 5
            Case Else
                max = 2
        End Select
        For i = 1 To max
            CMB_Ingressi_AllarmeIngresso.Items.Add(i)
            CMB_Ingressi_TempoIngresso.Items.Add(i)
            CMB_Ingressi_SMSIngresso.Items.Add(i)
        Next

        CMB_Ingressi_AllarmeIngresso.SelectedIndex = 0
        CMB_Ingressi_TempoIngresso.SelectedIndex = 0
        CMB_Ingressi_SMSIngresso.SelectedIndex = 0

        CMB_Ingressi_TempoTempo.Items.Clear()
        For i = 0 To 59
            If i < 10 Then
                testo = "0" & CStr(i)
            Else
                testo = CStr(i)
            End If
            CMB_Ingressi_TempoTempo.Items.Add(testo)
        Next
        ' This list starts at "00", so index 1 is "01".
        CMB_Ingressi_TempoTempo.SelectedIndex = 1


        CMB_Ingressi_SMSLivello.Items.Clear()

        CMB_Ingressi_SMSLivello.Items.Add(Lingua_Sistema.MSG004)
        CMB_Ingressi_SMSLivello.Items.Add(Lingua_Sistema.MSG005)
        CMB_Ingressi_SMSLivello.SelectedIndex = 0


        CMB_Ingressi_RipristinoInibizione.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                max = 5
            Case Else
                max = 2
        End Select
        For i = 1 To max
            CMB_Ingressi_RipristinoInibizione.Items.Add(i)
        Next
        CMB_Ingressi_RipristinoInibizione.SelectedIndex = 0
        CMB_InOut_Ingresso.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                max = 5
            Case Else
                max = 2
        End Select
        For i = 1 To max
            CMB_InOut_Ingresso.Items.Add(i)
        Next
        CMB_InOut_Ingresso.SelectedIndex = 0

        CMB_InOut_Uscita.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                max = 5
            Case Else
                max = 2
        End Select
        ' The MSG006 text takes index 0, so index n is output n and the default selects that text
        ' rather than an output.
        CMB_InOut_Uscita.Items.Add(Lingua_Sistema.MSG006)
        For i = 1 To max
            CMB_InOut_Uscita.Items.Add(i)
        Next
        CMB_InOut_Uscita.SelectedIndex = 0


        CMB_NumeriTelefono_MasterPos.Items.Clear()
        ' Positions 1 to 8 are the same for every model.
        For i = 1 To 8
            riferimento = CStr(i)

            CMB_NumeriTelefono_MasterPos.Items.Add(riferimento)


        Next
        CMB_NumeriTelefono_MasterPos.SelectedIndex = 0

        CMB_Allarmi_TemperaturaMIN.Items.Clear()
        CMB_Allarmi_TemperaturaMAX.Items.Clear()
        ' Both lists get -99 down to -01 here, then +01 to +99 in the second loop; only the MAX
        ' list gets the " 00 °C" entry in between.
        For i = 99 To 1 Step -1
            riferimento = CStr(i)
            ' riferimento is a string compared with the number 9; VB converts it to a number for
            ' the comparison, so "10" counts as greater than 9.
            If riferimento <= 9 Then
                CMB_Allarmi_TemperaturaMIN.Items.Add("-0" + riferimento + " °C")
                CMB_Allarmi_TemperaturaMAX.Items.Add("-0" + riferimento + " °C")
            Else
                CMB_Allarmi_TemperaturaMIN.Items.Add("-" + riferimento + " °C")
                CMB_Allarmi_TemperaturaMAX.Items.Add("-" + riferimento + " °C")
            End If
        Next
        CMB_Allarmi_TemperaturaMAX.Items.Add(" 00 °C")
        For i = 1 To 99
            riferimento = CStr(i)
            If riferimento <= 9 Then
                CMB_Allarmi_TemperaturaMIN.Items.Add("+0" + riferimento + " °C")
                CMB_Allarmi_TemperaturaMAX.Items.Add("+0" + riferimento + " °C")
            Else
                CMB_Allarmi_TemperaturaMIN.Items.Add("+" + riferimento + " °C")
                CMB_Allarmi_TemperaturaMAX.Items.Add("+" + riferimento + " °C")
            End If
        Next
        ' MIN has no zero entry: its indices 0 to 98 are -99 to -01 and index 99 is +01, so index
        ' 106 is "+08 °C". In MAX, " 00 °C" sits at index 99 and shifts the positives by one, so
        ' index 120 is "+21 °C".
        CMB_Allarmi_TemperaturaMIN.SelectedIndex = 106
        CMB_Allarmi_TemperaturaMAX.SelectedIndex = 120

        CMB_Funzionamento_Modalita_Modo.Items.Clear()
        CMB_Funzionamento_Modalita_Modo.Items.Add(Lingua_Sistema.CMB_FUN_AUTOMATICA)
        CMB_Funzionamento_Modalita_Modo.Items.Add(Lingua_Sistema.CMB_FUN_MANUALE)
        CMB_Funzionamento_Modalita_Modo.Items.Add(Lingua_Sistema.CMB_FUN_TERMOSTATO)
        CMB_Funzionamento_Modalita_Modo.SelectedIndex = 0

        CMB_Funzionamento_Inibizione_Caldaia.Items.Clear()
        CMB_Funzionamento_Inibizione_Temp.Items.Clear()
        For i = 0 To 59
            If i <= 9 Then
                riferimento = "0" & CStr(i)
            Else
                riferimento = CStr(i)
            End If

            CMB_Funzionamento_Inibizione_Caldaia.Items.Add(riferimento)
            CMB_Funzionamento_Inibizione_Temp.Items.Add(riferimento)
        Next
        ' In these "00" to "59" lists, index 5 is "05".
        CMB_Funzionamento_Inibizione_Caldaia.SelectedIndex = 5
        CMB_Funzionamento_Inibizione_Temp.SelectedIndex = 5

        CMB_Funzionamento_Temperature_Mantenere.Items.Clear()
        For i = 0 To 99
            If i <= 9 Then
                riferimento = "0" & CStr(i)
            Else
                riferimento = CStr(i)
            End If

            CMB_Funzionamento_Temperature_Mantenere.Items.Add(riferimento)
        Next
        ' The list starts at "00", so index 21 is "21".
        CMB_Funzionamento_Temperature_Mantenere.SelectedIndex = 21

        VELVATEC139.SelectedIndex = 0

        CMB_DTMF_Attivazione_Tempo1.Items.Clear()
        CMB_DTMF_Attivazione_Tempo2.Items.Clear()


        For i = 0 To 59
            If i <= 9 Then
                riferimento = "0" & CStr(i)
            Else
                riferimento = CStr(i)
            End If

            CMB_DTMF_Attivazione_Tempo1.Items.Add(riferimento)
            CMB_DTMF_Attivazione_Tempo2.Items.Add(riferimento)
        Next
        CMB_DTMF_Attivazione_Tempo1.SelectedIndex = 5
        CMB_DTMF_Attivazione_Tempo2.SelectedIndex = 5

        CMB_MasterSlave_Tipo.SelectedIndex = 0
        CMB_MasterSlave_Tempo.Items.Clear()
        CMB_MasterSlave_TempoUscita.Items.Clear()
        ' Entries below 10 are added as padded strings and the rest as integers. Index 0 is "01"
        ' and index 49 is 50.
        For i = 1 To 99
            If i < 10 Then
                CMB_MasterSlave_Tempo.Items.Add("0" + CStr(i))
                CMB_MasterSlave_TempoUscita.Items.Add("0" + CStr(i))
            Else
                CMB_MasterSlave_Tempo.Items.Add(i)
                CMB_MasterSlave_TempoUscita.Items.Add(i)
            End If
        Next
        CMB_MasterSlave_Tempo.SelectedIndex = 49
        CMB_MasterSlave_TempoUscita.SelectedIndex = 0


        CMB_Avvisi_Echo_Numero.Items.Clear()
        Select Case Modello
            Case "VELVATEC138"
                ' For VELVATEC138 the list starts at 2, so index 0 means number 2, not 1.
                For i = 2 To 8
                    CMB_Avvisi_Echo_Numero.Items.Add(i)
                Next
            Case Else
                For i = 1 To 8
                    CMB_Avvisi_Echo_Numero.Items.Add(i)
                Next

        End Select

        CMB_Avvisi_Echo_Numero.SelectedIndex = 0
        CMB_Avvisi_ReteAttiva.Items.Clear()
        ' The list starts at 1, so index 0 is "01".
        For i = 1 To 59
            If i < 10 Then
                CMB_Avvisi_ReteAttiva.Items.Add("0" + CStr(i))
            Else
                CMB_Avvisi_ReteAttiva.Items.Add(i)
            End If
        Next
        CMB_Avvisi_ReteAttiva.SelectedIndex = 0

        CMB_Avvisi_LimiteSMS.Items.Clear()
        For i = 1 To 99
            If i < 10 Then
                CMB_Avvisi_LimiteSMS.Items.Add("0" + CStr(i))
            Else
                CMB_Avvisi_LimiteSMS.Items.Add(i)
            End If
        Next
        CMB_Avvisi_LimiteSMS.SelectedIndex = 0

        CMB_Avvisi_LimiteSMSIN.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                max = 5
            Case Else
                max = 2
        End Select

        For i = 1 To max
            ' Entries are "IN1" to "IN5" for VELVATEC145, or "IN1" and "IN2" for other models.
            CMB_Avvisi_LimiteSMSIN.Items.Add("IN" & CStr(i))
        Next
        CMB_Avvisi_LimiteSMSIN.SelectedIndex = 0

        CMB_Avvisi_LimiteChimate.Items.Clear()
        Select Case Modello
            Case "VELVATEC145"
                For i = 1 To 9
                    CMB_Avvisi_LimiteChimate.Items.Add(i)
                Next
            Case Else

        End Select
        ' Only VELVATEC145 fills this list. Setting SelectedIndex on an empty ComboBox throws,
        ' hence the count check.
        If CMB_Avvisi_LimiteChimate.Items.Count > 0 Then
            CMB_Avvisi_LimiteChimate.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Returns the form to its disconnected look: it hides the configuration tabs, clears the
    ''' status and entry fields and resets the password. If the port is open and MONITOR_SERIALE is
    ''' set, it shows the force buttons and calls MonitorSeriale_OnOff, leaving the monitor checkbox
    ''' alone. Otherwise the checkbox shows only with MENU_TECNICO, and it is also unchecked
    ''' whenever it is hidden.
    ''' </summary>
    Private Sub Elimina_Tab()


        If SerialPort1.IsOpen And MONITOR_SERIALE Then
            BT_Info_ForzaPC.Visible = True
            BT_Info_ForzaPCExit.Visible = True
            MonitorSeriale_OnOff()
        Else

            If MENU_TECNICO Then
                CHK_Info_MonitorSeriale.Visible = True
            Else
                CHK_Info_MonitorSeriale.Visible = False
                CHK_Info_MonitorSeriale.Checked = False
            End If

            BT_Info_ForzaPC.Visible = False
            BT_Info_ForzaPCExit.Visible = False
        End If
        CHK_Info_MonitorSeriale.Location = New Point(6, 349)

        ' The tabs are removed from the collection rather than hidden, because a WinForms
        ' TabPage's Visible property does not hide its tab.
        TabControl1.TabPages.Remove(Tab_Ingressi)
        TabControl1.TabPages.Remove(Tab_Uscite)
        TabControl1.TabPages.Remove(Tab_InOut)
        TabControl1.TabPages.Remove(Tab_Avvisi)
        TabControl1.TabPages.Remove(Tab_LimiteAvvisi)
        TabControl1.TabPages.Remove(Tab_Numeri)
        TabControl1.TabPages.Remove(Tab_Funz)
        TabControl1.TabPages.Remove(Tab_PWR)
        TabControl1.TabPages.Remove(Tab_DTMF)
        TabControl1.TabPages.Remove(Tab_TestoSMS)
        TabControl1.TabPages.Remove(Tab_MasterSlave)

        TabControl2.TabPages.Remove(Tab_Apricancello)

        ' Tab_Stato stays only when status monitoring is on, and then its start button is
        ' disabled. The IMEI, firmware and model fields are cleared only when the tab is removed.
        If Not Variabili.MONITOR_STATO Then
            TXT_IMEI.Text = ""
            TXT_Firmware.Text = ""
            TXT_Modello.Text = ""
            TabControl2.TabPages.Remove(Tab_Stato)
        Else
            BT_AttivaMonitor.Enabled = False
        End If

        GroupBox_Ripristino.Visible = False
        GroupBox_Password.Visible = False
        GroupBox_PasswordConfig.Visible = False
        GroupBox_ReteGSM.Visible = False
        GroupBox_Alimentazione.Visible = False
        GroupBox_Alimentazione.Visible = False


        List_Apricancello.Items.Clear()
        List_Master.Items.Clear()

        LBL_Info_reteGSM.Text = Lingua_Sistema.MSG007
        LBL_Info_Tensione.Text = "- - - - -"
        ' Image.FromFile throws if the bitmap is missing from the "Immagini" folder under the
        ' program path, and nothing here catches that.
        PictureBox_GSM.Image = Image.FromFile(Percorso_Software() + "Immagini" + IO.Path.DirectorySeparatorChar + "Signal_np.bmp")

        TXT_Allarme.Text = ""
        TXT_AllarmeMAX.Text = ""
        TXT_AllarmeMIN.Text = ""
        TXT_Attuale.Text = ""
        TXT_Massima.Text = ""
        TXT_Minima.Text = ""
        TXT_Modalita.Text = ""
        TXT_SogliaTemp.Text = ""
        TXT_Avvisi_StartupTesto.Text = ""
        TXT_SMSAllarmi_Testo.Text = ""
        TXT_Ingressi_SMSTesto.Text = ""
        TXT_NumeriTelefono_ApricancelloNome.Text = ""
        TXT_NumeriTelefono_ApricancelloNumero.Text = ""
        TXT_NumeriTelefono_MasterNome.Text = ""
        TXT_NumeriTelefono_MasterNumero.Text = ""

        ' The password variable and the three password boxes all receive the same default value,
        ' so every reset starts from a known password.
        TXT_PasswordNEW.Text = "12345"
        TXT_PasswordOLD.Text = "12345"
        password = "12345"
        TXT_PasswordConfig.Text = password

    End Sub

    ''' <summary>
    ''' Prepares the window at startup: paths, settings, texts, port lists and the disconnected state.
    ''' </summary>
    Private Sub Inizializza()
        Path_Software = Percorso_Software()
        Path_INI = Percorso_INI()
        Path_Database = Percorso_Database()
        Leggi_Config()
        Lingua_Sistema.Leggi_File_Lingua()
        Aggiorna_Lingua()
        ' Aggiorna_COM clears both port boxes and restores their old text, so the saved COM_PORTA
        ' and COM_BAUD are written after it to become the final values. Elimina_Tab runs last,
        ' once MENU_TECNICO has been applied to the menu.
        Aggiorna_COM()
        CMB_COM.Text = COM_PORTA
        CMB_Baud.Text = COM_BAUD
        Menu_Config_Tecnico.Checked = MENU_TECNICO
        StatusBar_COM.Text = MSG001
        StatusBar_Connessione.Text = MSG002
        Elimina_Tab()
    End Sub

    ''' <summary>
    ''' Finds usable ports by trying to open COM1 to COM255 on SerialPort1 and keeping each name
    ''' that opens, then closing it again. Ports that don't exist or are held by another program
    ''' fail to open, and On Error Resume Next skips them. The open button is enabled only when at
    ''' least one port was found.
    ''' </summary>
    Private Sub Aggiorna_COM()
        On Error Resume Next

        Dim riferimento As String
        Dim i As Integer
        Dim curr As String
        curr = CMB_COM.Text

        CMB_COM.Items.Clear()

        For i = 1 To 255
            On Error Resume Next
            SerialPort1.PortName = "COM" & CStr(i)
            SerialPort1.Open()
            If SerialPort1.IsOpen Then
                SerialPort1.Close()
                riferimento = "COM" & CStr(i)
                CMB_COM.Items.Add(riferimento)
            End If
        Next i
        If CMB_COM.Items.Count > 0 Then
            CMB_COM.SelectedIndex = 0
            BT_ApriCOM.Enabled = True
        Else
            BT_ApriCOM.Enabled = False
        End If
        ' The earlier text is put back after the list is rebuilt, so a previous choice wins over
        ' the first listed port.
        CMB_COM.Text = curr
        curr = CMB_Baud.Text
        ' The baud list is fixed at 2400 to 115200 and keeps its earlier text the same way.
        CMB_Baud.Items.Clear()
        CMB_Baud.Items.Add("2400")
        CMB_Baud.Items.Add("4800")
        CMB_Baud.Items.Add("9600")
        CMB_Baud.Items.Add("19200")
        CMB_Baud.Items.Add("38400")
        CMB_Baud.Items.Add("57600")
        CMB_Baud.Items.Add("115200")
        CMB_Baud.Text = curr
    End Sub

    ''' <summary>
    ''' Runs on the port's worker thread, not the UI thread. ReadLine blocks until a full line
    ''' ending in the port's NewLine arrives, and Controllo_Buffer_Seriale is True for that wait.
    ''' Any error jumps to Salta, and the line is dropped.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.EventArgs) Handles SerialPort1.DataReceived
        Dim RxString As String = ""


        On Error GoTo Salta
        Controllo_Buffer_Seriale = True
        RxString = SerialPort1.ReadLine
        Controllo_Buffer_Seriale = False


        If Me.InvokeRequired Then
            Dim d As New CambiaTesto(AddressOf Controlla_Dato_Seriale)
            ' Invoke runs Controlla_Dato_Seriale on the UI thread and waits for it to return, so
            ' the next line is read only after the current one has been handled.
            Me.Invoke(d, New Object() {RxString})
        End If

Salta:
    End Sub


    ''' <summary>
    ''' Starts or ends the wait for a device reply. True starts both timers and stamps
    ''' ora_avvio_comando, the base for the timeout. False stops both timers and clears comando,
    ''' id_comando and the progress bar. comando should hold the command before this is called with
    ''' True, since Timer_Invio sends whatever comando holds.
    ''' </summary>
    Private Sub Operazione_In_Corso(ByVal InCorso As Boolean)
        Select Case InCorso
            Case False
                Timer_Invio.Enabled = False
                Timer_ProgressBar.Enabled = False
                comando = ""
                id_comando = 0
                ProgressBar.Value = 0
            Case True
                Timer_ProgressBar.Enabled = True
                Timer_Invio.Enabled = True
                ora_avvio_comando = Now
        End Select
    End Sub

    Private Sub Timer_ProgressBar_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ProgressBar.Tick
        ' Timer per gestire l'animazione della Progress Bar minmentre il PLC è in attesa di un messaggio di risposta all'invio di un comando
        If ProgressBar.Value < 200 Then
            ProgressBar.Value = ProgressBar.Value + 1
        Else
            ProgressBar.Value = 1
        End If
        ' DateDiff in seconds counts second boundaries crossed. With a TIMEOUT of 10, the timeout
        ' fires on the first tick after the eleventh boundary.
        If DateDiff(DateInterval.Second, ora_avvio_comando, Now) > TIMEOUT Then
            ' id_comando is saved into CMD_Login before Operazione_In_Corso(False) resets it to 0.
            CMD_Login = id_comando
            Operazione_In_Corso(False)
            ' ShowDialog blocks until the login dialog closes, and the timers are already stopped,
            ' so no tick runs meanwhile. The password box then shows the password value as it
            ' stands once the dialog has closed.
            LoginForm.ShowDialog()
            TXT_PasswordConfig.Text = password
        End If
    End Sub

    ''' <summary>
    ''' Re-sends comando on every tick for as long as the operation runs. Operazione_In_Corso(False)
    ''' disables this timer in the same step that empties comando, so this handler never sends an
    ''' empty command.
    ''' </summary>
    Private Sub Timer_Invio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer_Invio.Tick
        Invio_Comando_Seriale(comando)
    End Sub

End Class
