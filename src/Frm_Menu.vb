' Declares the field half of a Windows Forms window built around one serial port: port and baud
' selectors, a step log, a status strip with a progress bar, two timers, and many groups of combo
' boxes, check boxes, radio buttons and execute buttons spread over nested tab pages. Every
' control field is Friend WithEvents, so any code in the assembly can reach the controls. Methods
' in the class that use a Handles clause on a field receive that control's events. Reassigning a
' field moves those event bindings to the new object. Partial and the DesignerGenerated attribute
' let the Windows Forms designer own this part while other parts of the class add behaviour. Two
' private fields at the end carry state between the class's methods.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Menu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' SerialPort raises DataReceived on a thread-pool thread, not the UI thread, so a handler
    ''' bound through WithEvents has to use Invoke or BeginInvoke before touching any control
    ''' declared here. Assigning a new port to this field moves the event bindings but does not
    ''' close the old port object.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents BT_Refresh As System.Windows.Forms.Button
    ''' <summary>
    ''' SerialPort.PortName throws InvalidOperationException if set while the port is open, so a
    ''' port picked here only takes effect after a close and reopen.
    ''' </summary>
    Friend WithEvents CMB_COM As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_COM As System.Windows.Forms.Label
    ''' <summary>
    ''' BaudRate, unlike PortName, can be changed on an open port. A ComboBox item is an Object, so
    ''' the chosen text has to be converted to an Integer before it is assigned to BaudRate.
    ''' </summary>
    Friend WithEvents CMB_Baud As System.Windows.Forms.ComboBox
    Friend WithEvents LBL_Baud As System.Windows.Forms.Label
    Friend WithEvents BT_ApriCOM As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.MaxLength limits only what the user types, not text appended from code, so a log
    ''' written here keeps growing until something clears it.
    ''' </summary>
    Friend WithEvents TXT_LOG_PassoPasso As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ToolStripStatusLabel is a ToolStripItem, not a Control, so it has no InvokeRequired or
    ''' Invoke of its own. Updates coming from the serial thread must go through the hosting
    ''' StatusStrip or the form.
    ''' </summary>
    Friend WithEvents StatusBar_COM As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BT_Pulisci As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Password As System.Windows.Forms.GroupBox
    Friend WithEvents BT_PasswordEsegui As System.Windows.Forms.Button
    Friend WithEvents TXT_PasswordNEW As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TXT_PasswordOLD As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_AvvisiSMS As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are eight independent fields declared from 8 down to 1. Only the numeric suffix
    ''' identifies each one. Handling them in a loop needs an array built from the fields by hand.
    ''' </summary>
    Friend WithEvents CHK_Avvisi_SMS8 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS7 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS6 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS5 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS4 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS3 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS2 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_SMS1 As System.Windows.Forms.CheckBox
    Friend WithEvents BT_Avvisi_SMSEsegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_AvvisiChiamata As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This set mirrors the SMS check boxes with its own eight separate fields, so code written for
    ''' one set does not reach the other.
    ''' </summary>
    Friend WithEvents CHK_Avvisi_Chiamata8 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata7 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata6 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata5 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata4 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata3 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata2 As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Avvisi_Chiamata1 As System.Windows.Forms.CheckBox
    Friend WithEvents BT_Avvisi_ChiamataEsegui As System.Windows.Forms.Button
    Friend WithEvents BT_Ingressi_SMSEsegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_TestoSMS_AllarmeIN12 As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_Avvisi_StartupTesto As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' This button and RD_Avvisi_StartupDisattiva are declared far apart. As radio buttons with
    ''' AutoCheck on, the default, they clear each other only if they share the same parent
    ''' container. Both may start unchecked until the user clicks one.
    ''' </summary>
    Friend WithEvents RD_Avvisi_StartupAttiva As System.Windows.Forms.RadioButton
    Friend WithEvents TXT_Ingressi_SMSTesto As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Ingressi As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Uscite As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Numeri As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Info As System.Windows.Forms.TabPage
    Friend WithEvents CMB_Ingressi_SMSLivello As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CMB_Ingressi_SMSIngresso As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_LogicaAllarmi As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With AutoCheck on and a shared parent, checking any one of the three alarm-logic radio
    ''' buttons clears the other two. Code that sets Checked on one of them gets the same clearing.
    ''' </summary>
    Friend WithEvents RD_Ingressi_AllarmeVariazione As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Ingressi_AllarmeAlto As System.Windows.Forms.RadioButton
    Friend WithEvents CMB_Ingressi_AllarmeIngresso As System.Windows.Forms.ComboBox
    Friend WithEvents RD_Ingressi_AllarmeBasso As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BT_Ingressi_AllarmeEsegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Tempistiche As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The observation and inhibition radio buttons exclude each other only under the same parent
    ''' rule. If both are unchecked, neither mode is selected.
    ''' </summary>
    Friend WithEvents RD_Ingressi_TempoOsservazione As System.Windows.Forms.RadioButton
    Friend WithEvents CMB_Ingressi_TempoTempo As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CMB_Ingressi_TempoIngresso As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RD_Ingressi_TempoInibizione As System.Windows.Forms.RadioButton
    Friend WithEvents BT_Ingressi_TempoEsegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_TempoApricancello As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_Uscite_ApricancelloTempo As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BT_Uscite_ApricancelloEsegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_RipristinoAvvio As System.Windows.Forms.GroupBox
    Friend WithEvents BT_Uscite_RipristinoEsegui As System.Windows.Forms.Button
    ''' <summary>
    ''' Check boxes do not clear each other the way radio buttons do. This one and
    ''' CHK_Uscite_RipristinoAttiva can both be checked, or both unchecked, at once unless code
    ''' unchecks one.
    ''' </summary>
    Friend WithEvents CHK_Uscite_RipristinoDisattiva As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Uscite_RipristinoAttiva As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_ControlloManuale As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_Uscite_ManualeTempo As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CMB_Uscite_ManualeRele As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BT_Uscite_ManualeEsegui As System.Windows.Forms.Button
    Friend WithEvents Tab_Avvisi As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Testo_Startup As System.Windows.Forms.GroupBox
    Friend WithEvents BT_Avvisi_StartupTesto_Esegui As System.Windows.Forms.Button
    Friend WithEvents RD_Avvisi_StartupDisattiva As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_Ripristino As System.Windows.Forms.GroupBox
    Friend WithEvents BT_Info_Reset As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_SchedaTecnica As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_Firmware As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TXT_Modello As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TXT_IMEI As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ListView rows are ListViewItems: the first column shows the item's Text and later columns
    ''' show SubItems, matched to ColumnHeaders by position. The two ColumnHeader fields below only
    ''' name columns and hold no row data.
    ''' </summary>
    Friend WithEvents List_Apricancello As System.Windows.Forms.ListView
    Friend WithEvents List_CancelloNome As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_CancelloNumero As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' List_MasterPos, declared further down, is a third header for this list. Field declaration
    ''' order does not set column order; the order columns are added to the ListView does, so
    ''' SubItem indexes must follow that.
    ''' </summary>
    Friend WithEvents List_Master As System.Windows.Forms.ListView
    Friend WithEvents List_MasterNome As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_MasterNumero As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox_Apricancello As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_NumeriTelefono_ApricancelloNumero As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The three radio buttons here (Canc, Mem and, further down, Richiedi) form one exclusive
    ''' choice only when they share a parent container.
    ''' </summary>
    Friend WithEvents RD_NumeriTelefono_ApricancelloCanc As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RD_NumeriTelefono_ApricancelloMem As System.Windows.Forms.RadioButton
    Friend WithEvents BT_NumeriTelefono_ApricancelloEsegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Master As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_NumeriTelefono_MasterNumero As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents RD_NumeriTelefono_MasterCanc As System.Windows.Forms.RadioButton
    Friend WithEvents CMB_NumeriTelefono_MasterPos As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents RD_NumeriTelefono_MasterMem As System.Windows.Forms.RadioButton
    Friend WithEvents BT_NumeriTelefono_MasterEsegui As System.Windows.Forms.Button
    ''' <summary>
    ''' The monostable and two bistable radio buttons form one exclusive choice under the same
    ''' parent rule.
    ''' </summary>
    Friend WithEvents RD_Uscite_ManualeMonostabile As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Uscite_ManualeBistabileOFF As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Uscite_ManualeBistabileON As System.Windows.Forms.RadioButton
    Friend WithEvents LBL_Ingressi_TempoTempo As System.Windows.Forms.Label
    Friend WithEvents RD_Avvisi_SMSDisattiva As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Avvisi_SMSAttiva As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Avvisi_ChiamataDisattiva As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Avvisi_ChiamataAttiva As System.Windows.Forms.RadioButton
    Friend WithEvents BT_Avvisi_StartupON_Esegui As System.Windows.Forms.Button
    Friend WithEvents List_MasterPos As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Inside this class, the bare name ProgressBar refers to this ToolStripProgressBar field, not
    ''' the System.Windows.Forms.ProgressBar type, which is why the As clause is fully qualified.
    ''' Setting Value outside Minimum to Maximum throws ArgumentOutOfRangeException, so a
    ''' timer-driven step needs clamping or wrapping.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread, and only while the message loop
    ''' runs. Its handler can update controls directly, but a long Tick handler freezes the whole
    ''' window.
    ''' </summary>
    Friend WithEvents Timer_ProgressBar As System.Windows.Forms.Timer
    Friend WithEvents RD_NumeriTelefono_MasterRichiedi As System.Windows.Forms.RadioButton
    Friend WithEvents RD_NumeriTelefono_ApricancelloRichiedi As System.Windows.Forms.RadioButton
    Friend WithEvents StatusBar_Connessione As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The StatusStrip is a Control, so its Invoke is a route for updating the status labels and
    ''' progress bar from a non-UI thread.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Like Timer_ProgressBar, this timer ticks on the UI thread, so the two Tick handlers never
    ''' run in parallel with each other or with control event handlers.
    ''' </summary>
    Friend WithEvents Timer_Invio As System.Windows.Forms.Timer
    Friend WithEvents Tab_Funz As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Master As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Apricancello As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Stato As System.Windows.Forms.TabPage
    Friend WithEvents BT_PulisciMaster As System.Windows.Forms.Button
    Friend WithEvents Label_Master As System.Windows.Forms.Label
    Friend WithEvents BT_PulisciApricancello As System.Windows.Forms.Button
    Friend WithEvents Label_Apricancello As System.Windows.Forms.Label
    ''' <summary>
    ''' The field name matches the PictureBox type name. Inside the class the bare name resolves to
    ''' this field, and the type has to be written fully qualified, as in the As clause.
    ''' </summary>
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TXT_NumeriTelefono_ApricancelloNome As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TXT_NumeriTelefono_MasterNome As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Despite its name, this field holds only a ToolStripMenuItem, which raises Click and can own
    ''' drop-down items.
    ''' </summary>
    Friend WithEvents Database As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab_TestoSMS As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_AllarmeTemperatura As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_Allarmi_TemperaturaMAX As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_Allarmi_TemperaturaMIN As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BT_Allarmi_TemperaturaMIN_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents BT_Allarmi_TemperaturaMAX_Esegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Modalita As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_Funzionamento_Modalita_Modo As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents BT_Funzionamento_Modalita_Esegui As System.Windows.Forms.Button
    Friend WithEvents RD_Funzionamento_Modalita_Richiedi As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Richiedi and Imposta exclude each other only when they share a parent, so a handler reading
    ''' them should handle the case where neither is checked.
    ''' </summary>
    Friend WithEvents RD_Funzionamento_Modalita_Imposta As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_TempoInibizione As System.Windows.Forms.GroupBox
    Friend WithEvents BT_Funzionamento_Inibizione_Caldaia_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents BT_Funzionamento_Inibizione_Temp_Esegui As System.Windows.Forms.Button
    Friend WithEvents CMB_Funzionamento_Inibizione_Caldaia As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CMB_Funzionamento_Inibizione_Temp As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Temperatura As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_Funzionamento_Temperature_Mantenere As System.Windows.Forms.ComboBox
    Friend WithEvents BT_Funzionamento_Temperature_Mantenere_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents BT_Funzionamento_Temperature_Azzera_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents BT_Funzionamento_Temperature_TempRilevata_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Testo_VELVATEC139 As System.Windows.Forms.GroupBox
    Friend WithEvents VELVATEC139 As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TXT_SMSAllarmi_Testo As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents BT_SMSAllarmi_Esegui As System.Windows.Forms.Button
    Friend WithEvents BT_AttivaMonitor As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.ReadOnly defaults to False, so these readout boxes accept typing unless ReadOnly is
    ''' set to True.
    ''' </summary>
    Friend WithEvents TXT_AllarmeMAX As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TXT_AllarmeMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TXT_Massima As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TXT_Minima As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TXT_Attuale As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TXT_SogliaTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TXT_Allarme As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TXT_Modalita As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Scheda_Allarme As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Scheda_Info As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Scheda_Temp As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_PasswordConfig As System.Windows.Forms.GroupBox
    Friend WithEvents BT_PasswordConfig_Conferma As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TXT_PasswordConfig As System.Windows.Forms.TextBox
    Friend WithEvents Tab_DTMF As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_DTMFRele As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Esegui1 and CMB_DTMF_Attivazione_Tempo1, and the matching "2" controls, are linked only by
    ''' their name suffixes. Nothing in the fields ties a button to its combo box.
    ''' </summary>
    Friend WithEvents BT_DTMF_Attivazione_Esegui1 As System.Windows.Forms.Button
    Friend WithEvents CMB_DTMF_Attivazione_Tempo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents RD_DTMF_Attivazione_Richiedi As System.Windows.Forms.RadioButton
    Friend WithEvents RD_DTMF_Attivazione_Imposta As System.Windows.Forms.RadioButton
    Friend WithEvents BT_DTMF_Attivazione_Esegui2 As System.Windows.Forms.Button
    Friend WithEvents CMB_DTMF_Attivazione_Tempo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents BT_DTMF_Attivazione_Richiesta As System.Windows.Forms.Button
    Friend WithEvents GroupBox_DTMFPassword As System.Windows.Forms.GroupBox
    Friend WithEvents BT_DTMF_Password_Esegui As System.Windows.Forms.Button
    ''' <summary>
    ''' As check boxes, the OFF and ON fields can both be checked at once. The same holds for the
    ''' filter pair below.
    ''' </summary>
    Friend WithEvents CHK_DTMF_Password_OFF As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_DTMF_Password_ON As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_DTMFFiltro As System.Windows.Forms.GroupBox
    Friend WithEvents BT_DTMF_Filtro_Esegui As System.Windows.Forms.Button
    Friend WithEvents CHK_DTMF_Filtro_OFF As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_DTMF_Filtro_ON As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_Ingressi_TempoRichiedi As System.Windows.Forms.CheckBox
    Friend WithEvents BT_LOG_esteso As System.Windows.Forms.Button
    ''' <summary>
    ''' Because it is Friend, any code in the assembly can write to this box, including through the
    ''' Visual Basic default instance Frm_Menu. That default instance can be a different object from
    ''' a Frm_Menu created with New.
    ''' </summary>
    Friend WithEvents TXT_LOG As System.Windows.Forms.TextBox
    Friend WithEvents Tool_Esci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BT_Annulla As System.Windows.Forms.Button
    Friend WithEvents BT_Salva As System.Windows.Forms.Button
    Friend WithEvents TXT_Nome As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_Numero As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' points to it. Declaring the field attaches it to nothing.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Tool_Associa As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This second context menu is independent of ContextMenuStrip1. Each menu item raises its own
    ''' Click event.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Tool_AssociaApricancello As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BT_AnnullaApricancello As System.Windows.Forms.Button
    Friend WithEvents BT_SalvaApricancello As System.Windows.Forms.Button
    Friend WithEvents TXT_NomeApricancello As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_NumeroApricancello As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tab_MasterSlave As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_TipoDisp As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_MasterSlave_Richiesta As System.Windows.Forms.CheckBox
    Friend WithEvents CMB_MasterSlave_Tipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents BT_MasterSlave_Tipo_Esegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_TempisticheChiamata As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents CHK_MasterSlave_Tempo_Richiesta As System.Windows.Forms.CheckBox
    Friend WithEvents CMB_MasterSlave_Tempo As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents BT_MasterSlave_Tempo_Esegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_TempoUscitaMaster As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents CMB_MasterSlave_TempoUscita As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents BT_MasterSlave_TempoUscita_Esegui As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Echo As System.Windows.Forms.GroupBox
    Friend WithEvents CMB_Avvisi_Echo_Numero As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents RD_Avvisi_Echo_Disattiva As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Avvisi_Echo_Attiva As System.Windows.Forms.RadioButton
    Friend WithEvents BT_Avvisi_Echo_Esegui As System.Windows.Forms.Button
    ''' <summary>
    ''' One ToolTip serves many controls. The text for each control is stored in the ToolTip through
    ''' SetToolTip, not on the control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CHK_Ingressi_LogicaRichiedi As System.Windows.Forms.CheckBox
    Friend WithEvents BT_Avvisi_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_RipristinoInibizione As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The two radio buttons exclude each other under the shared-parent rule, independently of
    ''' CMB_Ingressi_RipristinoInibizione.
    ''' </summary>
    Friend WithEvents RD_Ingressi_RipristinoDisattiva As System.Windows.Forms.RadioButton
    Friend WithEvents CMB_Ingressi_RipristinoInibizione As System.Windows.Forms.ComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents RD_Ingressi_RipristinoAttiva As System.Windows.Forms.RadioButton
    Friend WithEvents BT_Ingressi_RipristinoInibizione As System.Windows.Forms.Button
    Friend WithEvents GroupBox_AvvisiRete As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Disattiva and Attiva form one exclusive pair only under a common parent.
    ''' CHK_Avvisi_ReteRichiesta is a check box, so it stays independent of both.
    ''' </summary>
    Friend WithEvents RD_Avvisi_ReteDisattiva As System.Windows.Forms.RadioButton
    Friend WithEvents RD_Avvisi_ReteAttiva As System.Windows.Forms.RadioButton
    Friend WithEvents BT_Avvisi_ReteEsegui As System.Windows.Forms.Button
    Friend WithEvents CHK_Avvisi_ReteRichiesta As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_ReteGSM As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_Info_reteGSM As System.Windows.Forms.Label
    Friend WithEvents PictureBox_GSM As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_LimiteAvvisi As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Avvisi_LimiteChiamata As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents BT_Avvisi_LimiteChiamateEsegui As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents CMB_Avvisi_LimiteChimate As System.Windows.Forms.ComboBox
    Friend WithEvents BT_Avvisi_LimiteSMSEsegui As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents CMB_Avvisi_LimiteSMS As System.Windows.Forms.ComboBox
    Friend WithEvents CHK_Avvisi_LimiteChimate As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_Avvisi_LimiteSMS As System.Windows.Forms.GroupBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents CMB_Avvisi_LimiteSMSIN As System.Windows.Forms.ComboBox
    Friend WithEvents Tab_InOut As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_InOut_Associazione As System.Windows.Forms.GroupBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents CMB_InOut_Uscita As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents CMB_InOut_Ingresso As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents BT_InOut_Esegui As System.Windows.Forms.Button
    Friend WithEvents CHK_InOut_Ingresso As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_InOut_Stato As System.Windows.Forms.GroupBox
    Friend WithEvents BT_InOut_Stato_Esegui As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents CHK_Info_MonitorSeriale As System.Windows.Forms.CheckBox
    Friend WithEvents BT_Info_ForzaPC As System.Windows.Forms.Button
    Friend WithEvents BT_Info_ForzaPCExit As System.Windows.Forms.Button
    Friend WithEvents Tool_Configura As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Config_Tecnico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMB_Avvisi_ReteAttiva As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Alimentazione As System.Windows.Forms.GroupBox
    Friend WithEvents LBL_Info_Tensione As System.Windows.Forms.Label
    Friend WithEvents Menu_Config_Lingua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tab_PWR As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_MancanzaAlim As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_MancanzaAlim_ReteStato As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These two radio buttons exclude each other under a shared parent, while
    ''' CHK_MancanzaAlim_ReteStato remains an independent check box.
    ''' </summary>
    Friend WithEvents RD_MancanzaAlim_ReteDisattiva As System.Windows.Forms.RadioButton
    Friend WithEvents RD_MancanzaAlim_ReteAttiva As System.Windows.Forms.RadioButton
    Friend WithEvents BT_MancanzaAlim_ReteOnOff_Esegui As System.Windows.Forms.Button
    Friend WithEvents BT_MancanzaAlim_ReteRichiedi_Esegui As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes this field Private to Frm_Menu and all its partial parts. As a
    ''' String it is Nothing until a method assigns it, so comparisons have to allow for that.
    ''' </summary>
    Dim Funzione As String

    ''' <summary>
    ''' True while SerialPort1_DataReceived waits in ReadLine for the end of a line.
    ''' </summary>
    Dim Controllo_Buffer_Seriale As Boolean

End Class
