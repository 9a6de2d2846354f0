Partial Class Frm_Menu
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.BT_Refresh = New System.Windows.Forms.Button()
        Me.CMB_COM = New System.Windows.Forms.ComboBox()
        Me.LBL_COM = New System.Windows.Forms.Label()
        Me.CMB_Baud = New System.Windows.Forms.ComboBox()
        Me.LBL_Baud = New System.Windows.Forms.Label()
        Me.BT_ApriCOM = New System.Windows.Forms.Button()
        Me.TXT_LOG_PassoPasso = New System.Windows.Forms.TextBox()
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip()
        Me.StatusBar_COM = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusBar_Connessione = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.BT_Pulisci = New System.Windows.Forms.Button()
        Me.GroupBox_Password = New System.Windows.Forms.GroupBox()
        Me.BT_PasswordEsegui = New System.Windows.Forms.Button()
        Me.TXT_PasswordNEW = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXT_PasswordOLD = New System.Windows.Forms.TextBox()
        Me.GroupBox_AvvisiSMS = New System.Windows.Forms.GroupBox()
        Me.RD_Avvisi_SMSDisattiva = New System.Windows.Forms.RadioButton()
        Me.CHK_Avvisi_SMS8 = New System.Windows.Forms.CheckBox()
        Me.RD_Avvisi_SMSAttiva = New System.Windows.Forms.RadioButton()
        Me.CHK_Avvisi_SMS7 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_SMS6 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_SMS5 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_SMS4 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_SMS3 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_SMS2 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_SMS1 = New System.Windows.Forms.CheckBox()
        Me.BT_Avvisi_SMSEsegui = New System.Windows.Forms.Button()
        Me.GroupBox_AvvisiChiamata = New System.Windows.Forms.GroupBox()
        Me.RD_Avvisi_ChiamataDisattiva = New System.Windows.Forms.RadioButton()
        Me.RD_Avvisi_ChiamataAttiva = New System.Windows.Forms.RadioButton()
        Me.CHK_Avvisi_Chiamata8 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata7 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata6 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata5 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata4 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata3 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata2 = New System.Windows.Forms.CheckBox()
        Me.CHK_Avvisi_Chiamata1 = New System.Windows.Forms.CheckBox()
        Me.BT_Avvisi_ChiamataEsegui = New System.Windows.Forms.Button()
        Me.BT_Ingressi_SMSEsegui = New System.Windows.Forms.Button()
        Me.GroupBox_TestoSMS_AllarmeIN12 = New System.Windows.Forms.GroupBox()
        Me.CMB_Ingressi_SMSLivello = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CMB_Ingressi_SMSIngresso = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_Ingressi_SMSTesto = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXT_Avvisi_StartupTesto = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RD_Avvisi_StartupAttiva = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Info = New System.Windows.Forms.TabPage()
        Me.GroupBox_Alimentazione = New System.Windows.Forms.GroupBox()
        Me.LBL_Info_Tensione = New System.Windows.Forms.Label()
        Me.BT_Info_ForzaPCExit = New System.Windows.Forms.Button()
        Me.GroupBox_ReteGSM = New System.Windows.Forms.GroupBox()
        Me.PictureBox_GSM = New System.Windows.Forms.PictureBox()
        Me.LBL_Info_reteGSM = New System.Windows.Forms.Label()
        Me.BT_Info_ForzaPC = New System.Windows.Forms.Button()
        Me.CHK_Info_MonitorSeriale = New System.Windows.Forms.CheckBox()
        Me.GroupBox_PasswordConfig = New System.Windows.Forms.GroupBox()
        Me.BT_PasswordConfig_Conferma = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TXT_PasswordConfig = New System.Windows.Forms.TextBox()
        Me.GroupBox_SchedaTecnica = New System.Windows.Forms.GroupBox()
        Me.TXT_Firmware = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXT_Modello = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXT_IMEI = New System.Windows.Forms.TextBox()
        Me.GroupBox_Ripristino = New System.Windows.Forms.GroupBox()
        Me.BT_Info_Reset = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Tab_MasterSlave = New System.Windows.Forms.TabPage()
        Me.GroupBox_TempoUscitaMaster = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.CMB_MasterSlave_TempoUscita = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.BT_MasterSlave_TempoUscita_Esegui = New System.Windows.Forms.Button()
        Me.GroupBox_TempisticheChiamata = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CHK_MasterSlave_Tempo_Richiesta = New System.Windows.Forms.CheckBox()
        Me.CMB_MasterSlave_Tempo = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.BT_MasterSlave_Tempo_Esegui = New System.Windows.Forms.Button()
        Me.GroupBox_TipoDisp = New System.Windows.Forms.GroupBox()
        Me.CHK_MasterSlave_Richiesta = New System.Windows.Forms.CheckBox()
        Me.CMB_MasterSlave_Tipo = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.BT_MasterSlave_Tipo_Esegui = New System.Windows.Forms.Button()
        Me.Tab_Numeri = New System.Windows.Forms.TabPage()
        Me.GroupBox_Echo = New System.Windows.Forms.GroupBox()
        Me.CMB_Avvisi_Echo_Numero = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.RD_Avvisi_Echo_Disattiva = New System.Windows.Forms.RadioButton()
        Me.RD_Avvisi_Echo_Attiva = New System.Windows.Forms.RadioButton()
        Me.BT_Avvisi_Echo_Esegui = New System.Windows.Forms.Button()
        Me.GroupBox_Apricancello = New System.Windows.Forms.GroupBox()
        Me.TXT_NumeriTelefono_ApricancelloNome = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RD_NumeriTelefono_ApricancelloRichiedi = New System.Windows.Forms.RadioButton()
        Me.TXT_NumeriTelefono_ApricancelloNumero = New System.Windows.Forms.TextBox()
        Me.RD_NumeriTelefono_ApricancelloCanc = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RD_NumeriTelefono_ApricancelloMem = New System.Windows.Forms.RadioButton()
        Me.BT_NumeriTelefono_ApricancelloEsegui = New System.Windows.Forms.Button()
        Me.GroupBox_Master = New System.Windows.Forms.GroupBox()
        Me.TXT_NumeriTelefono_MasterNome = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.RD_NumeriTelefono_MasterRichiedi = New System.Windows.Forms.RadioButton()
        Me.TXT_NumeriTelefono_MasterNumero = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RD_NumeriTelefono_MasterCanc = New System.Windows.Forms.RadioButton()
        Me.CMB_NumeriTelefono_MasterPos = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RD_NumeriTelefono_MasterMem = New System.Windows.Forms.RadioButton()
        Me.BT_NumeriTelefono_MasterEsegui = New System.Windows.Forms.Button()
        Me.Tab_Ingressi = New System.Windows.Forms.TabPage()
        Me.GroupBox_RipristinoInibizione = New System.Windows.Forms.GroupBox()
        Me.RD_Ingressi_RipristinoDisattiva = New System.Windows.Forms.RadioButton()
        Me.CMB_Ingressi_RipristinoInibizione = New System.Windows.Forms.ComboBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.RD_Ingressi_RipristinoAttiva = New System.Windows.Forms.RadioButton()
        Me.BT_Ingressi_RipristinoInibizione = New System.Windows.Forms.Button()
        Me.GroupBox_LogicaAllarmi = New System.Windows.Forms.GroupBox()
        Me.CHK_Ingressi_LogicaRichiedi = New System.Windows.Forms.CheckBox()
        Me.RD_Ingressi_AllarmeVariazione = New System.Windows.Forms.RadioButton()
        Me.RD_Ingressi_AllarmeAlto = New System.Windows.Forms.RadioButton()
        Me.CMB_Ingressi_AllarmeIngresso = New System.Windows.Forms.ComboBox()
        Me.RD_Ingressi_AllarmeBasso = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BT_Ingressi_AllarmeEsegui = New System.Windows.Forms.Button()
        Me.GroupBox_Tempistiche = New System.Windows.Forms.GroupBox()
        Me.CHK_Ingressi_TempoRichiedi = New System.Windows.Forms.CheckBox()
        Me.LBL_Ingressi_TempoTempo = New System.Windows.Forms.Label()
        Me.RD_Ingressi_TempoOsservazione = New System.Windows.Forms.RadioButton()
        Me.CMB_Ingressi_TempoTempo = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CMB_Ingressi_TempoIngresso = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RD_Ingressi_TempoInibizione = New System.Windows.Forms.RadioButton()
        Me.BT_Ingressi_TempoEsegui = New System.Windows.Forms.Button()
        Me.Tab_Uscite = New System.Windows.Forms.TabPage()
        Me.GroupBox_TempoApricancello = New System.Windows.Forms.GroupBox()
        Me.CMB_Uscite_ApricancelloTempo = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.BT_Uscite_ApricancelloEsegui = New System.Windows.Forms.Button()
        Me.GroupBox_RipristinoAvvio = New System.Windows.Forms.GroupBox()
        Me.BT_Uscite_RipristinoEsegui = New System.Windows.Forms.Button()
        Me.CHK_Uscite_RipristinoDisattiva = New System.Windows.Forms.CheckBox()
        Me.CHK_Uscite_RipristinoAttiva = New System.Windows.Forms.CheckBox()
        Me.GroupBox_ControlloManuale = New System.Windows.Forms.GroupBox()
        Me.RD_Uscite_ManualeMonostabile = New System.Windows.Forms.RadioButton()
        Me.RD_Uscite_ManualeBistabileOFF = New System.Windows.Forms.RadioButton()
        Me.RD_Uscite_ManualeBistabileON = New System.Windows.Forms.RadioButton()
        Me.CMB_Uscite_ManualeTempo = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CMB_Uscite_ManualeRele = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BT_Uscite_ManualeEsegui = New System.Windows.Forms.Button()
        Me.Tab_InOut = New System.Windows.Forms.TabPage()
        Me.GroupBox_InOut_Stato = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.BT_InOut_Stato_Esegui = New System.Windows.Forms.Button()
        Me.GroupBox_InOut_Associazione = New System.Windows.Forms.GroupBox()
        Me.CHK_InOut_Ingresso = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.CMB_InOut_Uscita = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.CMB_InOut_Ingresso = New System.Windows.Forms.ComboBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.BT_InOut_Esegui = New System.Windows.Forms.Button()
        Me.Tab_DTMF = New System.Windows.Forms.TabPage()
        Me.GroupBox_DTMFFiltro = New System.Windows.Forms.GroupBox()
        Me.BT_DTMF_Filtro_Esegui = New System.Windows.Forms.Button()
        Me.CHK_DTMF_Filtro_OFF = New System.Windows.Forms.CheckBox()
        Me.CHK_DTMF_Filtro_ON = New System.Windows.Forms.CheckBox()
        Me.GroupBox_DTMFPassword = New System.Windows.Forms.GroupBox()
        Me.BT_DTMF_Password_Esegui = New System.Windows.Forms.Button()
        Me.CHK_DTMF_Password_OFF = New System.Windows.Forms.CheckBox()
        Me.CHK_DTMF_Password_ON = New System.Windows.Forms.CheckBox()
        Me.GroupBox_DTMFRele = New System.Windows.Forms.GroupBox()
        Me.BT_DTMF_Attivazione_Richiesta = New System.Windows.Forms.Button()
        Me.BT_DTMF_Attivazione_Esegui2 = New System.Windows.Forms.Button()
        Me.RD_DTMF_Attivazione_Richiedi = New System.Windows.Forms.RadioButton()
        Me.CMB_DTMF_Attivazione_Tempo2 = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.RD_DTMF_Attivazione_Imposta = New System.Windows.Forms.RadioButton()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.BT_DTMF_Attivazione_Esegui1 = New System.Windows.Forms.Button()
        Me.CMB_DTMF_Attivazione_Tempo1 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Tab_Avvisi = New System.Windows.Forms.TabPage()
        Me.GroupBox_AvvisiRete = New System.Windows.Forms.GroupBox()
        Me.CMB_Avvisi_ReteAttiva = New System.Windows.Forms.ComboBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.CHK_Avvisi_ReteRichiesta = New System.Windows.Forms.CheckBox()
        Me.RD_Avvisi_ReteDisattiva = New System.Windows.Forms.RadioButton()
        Me.RD_Avvisi_ReteAttiva = New System.Windows.Forms.RadioButton()
        Me.BT_Avvisi_ReteEsegui = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.BT_Avvisi_Esegui = New System.Windows.Forms.Button()
        Me.Tab_LimiteAvvisi = New System.Windows.Forms.TabPage()
        Me.GroupBox_Avvisi_LimiteSMS = New System.Windows.Forms.GroupBox()
        Me.CMB_Avvisi_LimiteSMSIN = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.BT_Avvisi_LimiteSMSEsegui = New System.Windows.Forms.Button()
        Me.CMB_Avvisi_LimiteSMS = New System.Windows.Forms.ComboBox()
        Me.GroupBox_Avvisi_LimiteChiamata = New System.Windows.Forms.GroupBox()
        Me.CHK_Avvisi_LimiteChimate = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.BT_Avvisi_LimiteChiamateEsegui = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.CMB_Avvisi_LimiteChimate = New System.Windows.Forms.ComboBox()
        Me.Tab_TestoSMS = New System.Windows.Forms.TabPage()
        Me.GroupBox_Testo_Startup = New System.Windows.Forms.GroupBox()
        Me.BT_Avvisi_StartupON_Esegui = New System.Windows.Forms.Button()
        Me.BT_Avvisi_StartupTesto_Esegui = New System.Windows.Forms.Button()
        Me.RD_Avvisi_StartupDisattiva = New System.Windows.Forms.RadioButton()
        Me.GroupBox_Testo_VELVATEC139 = New System.Windows.Forms.GroupBox()
        Me.VELVATEC139 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TXT_SMSAllarmi_Testo = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.BT_SMSAllarmi_Esegui = New System.Windows.Forms.Button()
        Me.Tab_Funz = New System.Windows.Forms.TabPage()
        Me.GroupBox_Temperatura = New System.Windows.Forms.GroupBox()
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CMB_Funzionamento_Temperature_Mantenere = New System.Windows.Forms.ComboBox()
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.BT_Funzionamento_Temperature_Azzera_Esegui = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.GroupBox_TempoInibizione = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.BT_Funzionamento_Inibizione_Temp_Esegui = New System.Windows.Forms.Button()
        Me.CMB_Funzionamento_Inibizione_Caldaia = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CMB_Funzionamento_Inibizione_Temp = New System.Windows.Forms.ComboBox()
        Me.GroupBox_AllarmeTemperatura = New System.Windows.Forms.GroupBox()
        Me.BT_Allarmi_TemperaturaMAX_Esegui = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CMB_Allarmi_TemperaturaMAX = New System.Windows.Forms.ComboBox()
        Me.CMB_Allarmi_TemperaturaMIN = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.BT_Allarmi_TemperaturaMIN_Esegui = New System.Windows.Forms.Button()
        Me.GroupBox_Modalita = New System.Windows.Forms.GroupBox()
        Me.RD_Funzionamento_Modalita_Richiedi = New System.Windows.Forms.RadioButton()
        Me.CMB_Funzionamento_Modalita_Modo = New System.Windows.Forms.ComboBox()
        Me.RD_Funzionamento_Modalita_Imposta = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.BT_Funzionamento_Modalita_Esegui = New System.Windows.Forms.Button()
        Me.Tab_PWR = New System.Windows.Forms.TabPage()
        Me.GroupBox_MancanzaAlim = New System.Windows.Forms.GroupBox()
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui = New System.Windows.Forms.Button()
        Me.CHK_MancanzaAlim_ReteStato = New System.Windows.Forms.CheckBox()
        Me.RD_MancanzaAlim_ReteDisattiva = New System.Windows.Forms.RadioButton()
        Me.RD_MancanzaAlim_ReteAttiva = New System.Windows.Forms.RadioButton()
        Me.BT_MancanzaAlim_ReteOnOff_Esegui = New System.Windows.Forms.Button()
        Me.List_Apricancello = New System.Windows.Forms.ListView()
        Me.List_CancelloNumero = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List_CancelloNome = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tool_AssociaApricancello = New System.Windows.Forms.ToolStripMenuItem()
        Me.List_Master = New System.Windows.Forms.ListView()
        Me.List_MasterPos = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List_MasterNumero = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List_MasterNome = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tool_Associa = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer_ProgressBar = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Invio = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Tab_Master = New System.Windows.Forms.TabPage()
        Me.BT_Annulla = New System.Windows.Forms.Button()
        Me.BT_Salva = New System.Windows.Forms.Button()
        Me.TXT_Nome = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_Numero = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BT_PulisciMaster = New System.Windows.Forms.Button()
        Me.Label_Master = New System.Windows.Forms.Label()
        Me.Tab_Apricancello = New System.Windows.Forms.TabPage()
        Me.BT_AnnullaApricancello = New System.Windows.Forms.Button()
        Me.BT_SalvaApricancello = New System.Windows.Forms.Button()
        Me.TXT_NomeApricancello = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_NumeroApricancello = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BT_PulisciApricancello = New System.Windows.Forms.Button()
        Me.Label_Apricancello = New System.Windows.Forms.Label()
        Me.Tab_Stato = New System.Windows.Forms.TabPage()
        Me.GroupBox_Scheda_Allarme = New System.Windows.Forms.GroupBox()
        Me.TXT_AllarmeMAX = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TXT_AllarmeMIN = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox_Scheda_Info = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TXT_Modalita = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TXT_Allarme = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TXT_SogliaTemp = New System.Windows.Forms.TextBox()
        Me.GroupBox_Scheda_Temp = New System.Windows.Forms.GroupBox()
        Me.TXT_Attuale = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TXT_Minima = New System.Windows.Forms.TextBox()
        Me.TXT_Massima = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.BT_AttivaMonitor = New System.Windows.Forms.Button()
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Tool_Esci = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Configura = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Config_Tecnico = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Config_Lingua = New System.Windows.Forms.ToolStripMenuItem()
        Me.Database = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.BT_LOG_esteso = New System.Windows.Forms.Button()
        Me.TXT_LOG = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusBar1.SuspendLayout()
        Me.GroupBox_Password.SuspendLayout()
        Me.GroupBox_AvvisiSMS.SuspendLayout()
        Me.GroupBox_AvvisiChiamata.SuspendLayout()
        Me.GroupBox_TestoSMS_AllarmeIN12.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Info.SuspendLayout()
        Me.GroupBox_Alimentazione.SuspendLayout()
        Me.GroupBox_ReteGSM.SuspendLayout()
        CType(Me.PictureBox_GSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_PasswordConfig.SuspendLayout()
        Me.GroupBox_SchedaTecnica.SuspendLayout()
        Me.GroupBox_Ripristino.SuspendLayout()
        Me.Tab_MasterSlave.SuspendLayout()
        Me.GroupBox_TempoUscitaMaster.SuspendLayout()
        Me.GroupBox_TempisticheChiamata.SuspendLayout()
        Me.GroupBox_TipoDisp.SuspendLayout()
        Me.Tab_Numeri.SuspendLayout()
        Me.GroupBox_Echo.SuspendLayout()
        Me.GroupBox_Apricancello.SuspendLayout()
        Me.GroupBox_Master.SuspendLayout()
        Me.Tab_Ingressi.SuspendLayout()
        Me.GroupBox_RipristinoInibizione.SuspendLayout()
        Me.GroupBox_LogicaAllarmi.SuspendLayout()
        Me.GroupBox_Tempistiche.SuspendLayout()
        Me.Tab_Uscite.SuspendLayout()
        Me.GroupBox_TempoApricancello.SuspendLayout()
        Me.GroupBox_RipristinoAvvio.SuspendLayout()
        Me.GroupBox_ControlloManuale.SuspendLayout()
        Me.Tab_InOut.SuspendLayout()
        Me.GroupBox_InOut_Stato.SuspendLayout()
        Me.GroupBox_InOut_Associazione.SuspendLayout()
        Me.Tab_DTMF.SuspendLayout()
        Me.GroupBox_DTMFFiltro.SuspendLayout()
        Me.GroupBox_DTMFPassword.SuspendLayout()
        Me.GroupBox_DTMFRele.SuspendLayout()
        Me.Tab_Avvisi.SuspendLayout()
        Me.GroupBox_AvvisiRete.SuspendLayout()
        Me.Tab_LimiteAvvisi.SuspendLayout()
        Me.GroupBox_Avvisi_LimiteSMS.SuspendLayout()
        Me.GroupBox_Avvisi_LimiteChiamata.SuspendLayout()
        Me.Tab_TestoSMS.SuspendLayout()
        Me.GroupBox_Testo_Startup.SuspendLayout()
        Me.GroupBox_Testo_VELVATEC139.SuspendLayout()
        Me.Tab_Funz.SuspendLayout()
        Me.GroupBox_Temperatura.SuspendLayout()
        Me.GroupBox_TempoInibizione.SuspendLayout()
        Me.GroupBox_AllarmeTemperatura.SuspendLayout()
        Me.GroupBox_Modalita.SuspendLayout()
        Me.Tab_PWR.SuspendLayout()
        Me.GroupBox_MancanzaAlim.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Tab_Master.SuspendLayout()
        Me.Tab_Apricancello.SuspendLayout()
        Me.Tab_Stato.SuspendLayout()
        Me.GroupBox_Scheda_Allarme.SuspendLayout()
        Me.GroupBox_Scheda_Info.SuspendLayout()
        Me.GroupBox_Scheda_Temp.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BT_Refresh
        '
        Me.BT_Refresh.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Refresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Refresh.Location = New System.Drawing.Point(243, 37)
        Me.BT_Refresh.Name = "BT_Refresh"
        Me.BT_Refresh.Size = New System.Drawing.Size(127, 21)
        Me.BT_Refresh.TabIndex = 30
        Me.BT_Refresh.Text = "Aggiorna"
        Me.BT_Refresh.UseVisualStyleBackColor = True
        '
        'CMB_COM
        '
        Me.CMB_COM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_COM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_COM.FormattingEnabled = True
        Me.CMB_COM.Location = New System.Drawing.Point(102, 36)
        Me.CMB_COM.Name = "CMB_COM"
        Me.CMB_COM.Size = New System.Drawing.Size(103, 21)
        Me.CMB_COM.TabIndex = 27
        '
        'LBL_COM
        '
        Me.LBL_COM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBL_COM.Location = New System.Drawing.Point(11, 37)
        Me.LBL_COM.Name = "LBL_COM"
        Me.LBL_COM.Size = New System.Drawing.Size(86, 20)
        Me.LBL_COM.TabIndex = 26
        Me.LBL_COM.Text = "Porta COM"
        Me.LBL_COM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Baud
        '
        Me.CMB_Baud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Baud.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Baud.FormattingEnabled = True
        Me.CMB_Baud.Location = New System.Drawing.Point(102, 64)
        Me.CMB_Baud.Name = "CMB_Baud"
        Me.CMB_Baud.Size = New System.Drawing.Size(103, 21)
        Me.CMB_Baud.TabIndex = 25
        Me.CMB_Baud.Tag = ""
        Me.ToolTip1.SetToolTip(Me.CMB_Baud, "BaudRate di default 9600bps")
        '
        'LBL_Baud
        '
        Me.LBL_Baud.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBL_Baud.Location = New System.Drawing.Point(11, 65)
        Me.LBL_Baud.Name = "LBL_Baud"
        Me.LBL_Baud.Size = New System.Drawing.Size(86, 20)
        Me.LBL_Baud.TabIndex = 24
        Me.LBL_Baud.Text = "BaudRate (bps)"
        Me.LBL_Baud.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_ApriCOM
        '
        Me.BT_ApriCOM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_ApriCOM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_ApriCOM.Location = New System.Drawing.Point(243, 64)
        Me.BT_ApriCOM.Name = "BT_ApriCOM"
        Me.BT_ApriCOM.Size = New System.Drawing.Size(127, 21)
        Me.BT_ApriCOM.TabIndex = 17
        Me.BT_ApriCOM.Text = "Connetti"
        Me.BT_ApriCOM.UseVisualStyleBackColor = True
        '
        'TXT_LOG_PassoPasso
        '
        Me.TXT_LOG_PassoPasso.BackColor = System.Drawing.Color.Ivory
        Me.TXT_LOG_PassoPasso.ForeColor = System.Drawing.Color.Black
        Me.TXT_LOG_PassoPasso.Location = New System.Drawing.Point(7, 515)
        Me.TXT_LOG_PassoPasso.Multiline = True
        Me.TXT_LOG_PassoPasso.Name = "TXT_LOG_PassoPasso"
        Me.TXT_LOG_PassoPasso.ReadOnly = True
        Me.TXT_LOG_PassoPasso.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_LOG_PassoPasso.Size = New System.Drawing.Size(655, 129)
        Me.TXT_LOG_PassoPasso.TabIndex = 32
        '
        'StatusBar1
        '
        Me.StatusBar1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBar_COM, Me.StatusBar_Connessione, Me.ProgressBar})
        Me.StatusBar1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusBar1.Location = New System.Drawing.Point(0, 707)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(673, 22)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 33
        Me.StatusBar1.Text = "StatusStrip1"
        '
        'StatusBar_COM
        '
        Me.StatusBar_COM.AutoSize = False
        Me.StatusBar_COM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusBar_COM.Name = "StatusBar_COM"
        Me.StatusBar_COM.Size = New System.Drawing.Size(200, 14)
        Me.StatusBar_COM.Text = "Porta COM"
        Me.StatusBar_COM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusBar_Connessione
        '
        Me.StatusBar_Connessione.AutoSize = False
        Me.StatusBar_Connessione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatusBar_Connessione.Name = "StatusBar_Connessione"
        Me.StatusBar_Connessione.Size = New System.Drawing.Size(200, 14)
        '
        'ProgressBar
        '
        Me.ProgressBar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ProgressBar.AutoSize = False
        Me.ProgressBar.Maximum = 200
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(245, 13)
        '
        'BT_Pulisci
        '
        Me.BT_Pulisci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Pulisci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Pulisci.Location = New System.Drawing.Point(7, 650)
        Me.BT_Pulisci.Name = "BT_Pulisci"
        Me.BT_Pulisci.Size = New System.Drawing.Size(656, 23)
        Me.BT_Pulisci.TabIndex = 38
        Me.BT_Pulisci.Text = "Pulisci LOG Eventi"
        Me.BT_Pulisci.UseVisualStyleBackColor = True
        '
        'GroupBox_Password
        '
        Me.GroupBox_Password.Controls.Add(Me.BT_PasswordEsegui)
        Me.GroupBox_Password.Controls.Add(Me.TXT_PasswordNEW)
        Me.GroupBox_Password.Controls.Add(Me.Label11)
        Me.GroupBox_Password.Controls.Add(Me.Label13)
        Me.GroupBox_Password.Controls.Add(Me.TXT_PasswordOLD)
        Me.GroupBox_Password.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Password.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox_Password.Name = "GroupBox_Password"
        Me.GroupBox_Password.Size = New System.Drawing.Size(346, 46)
        Me.GroupBox_Password.TabIndex = 40
        Me.GroupBox_Password.TabStop = False
        Me.GroupBox_Password.Text = "Variazione Password:"
        '
        'BT_PasswordEsegui
        '
        Me.BT_PasswordEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_PasswordEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_PasswordEsegui.Location = New System.Drawing.Point(150, 19)
        Me.BT_PasswordEsegui.Name = "BT_PasswordEsegui"
        Me.BT_PasswordEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_PasswordEsegui.TabIndex = 41
        Me.BT_PasswordEsegui.Text = "Esegui"
        Me.BT_PasswordEsegui.UseVisualStyleBackColor = True
        '
        'TXT_PasswordNEW
        '
        Me.TXT_PasswordNEW.Location = New System.Drawing.Point(65, 19)
        Me.TXT_PasswordNEW.MaxLength = 5
        Me.TXT_PasswordNEW.Name = "TXT_PasswordNEW"
        Me.TXT_PasswordNEW.Size = New System.Drawing.Size(64, 20)
        Me.TXT_PasswordNEW.TabIndex = 39
        Me.TXT_PasswordNEW.Text = "12345"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(13, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 20)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Nuova:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(219, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 20)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Vecchia:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Visible = False
        '
        'TXT_PasswordOLD
        '
        Me.TXT_PasswordOLD.Location = New System.Drawing.Point(276, 19)
        Me.TXT_PasswordOLD.MaxLength = 5
        Me.TXT_PasswordOLD.Name = "TXT_PasswordOLD"
        Me.TXT_PasswordOLD.Size = New System.Drawing.Size(64, 20)
        Me.TXT_PasswordOLD.TabIndex = 36
        Me.TXT_PasswordOLD.Text = "12345"
        Me.TXT_PasswordOLD.Visible = False
        '
        'GroupBox_AvvisiSMS
        '
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.RD_Avvisi_SMSDisattiva)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS8)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.RD_Avvisi_SMSAttiva)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS7)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS6)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS5)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS4)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS3)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS2)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.CHK_Avvisi_SMS1)
        Me.GroupBox_AvvisiSMS.Controls.Add(Me.BT_Avvisi_SMSEsegui)
        Me.GroupBox_AvvisiSMS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_AvvisiSMS.Location = New System.Drawing.Point(10, 31)
        Me.GroupBox_AvvisiSMS.Name = "GroupBox_AvvisiSMS"
        Me.GroupBox_AvvisiSMS.Size = New System.Drawing.Size(346, 90)
        Me.GroupBox_AvvisiSMS.TabIndex = 41
        Me.GroupBox_AvvisiSMS.TabStop = False
        Me.GroupBox_AvvisiSMS.Text = "Numeri Abilitati Ricezione SMS di Allarme:"
        '
        'RD_Avvisi_SMSDisattiva
        '
        Me.RD_Avvisi_SMSDisattiva.AutoSize = True
        Me.RD_Avvisi_SMSDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_SMSDisattiva.Location = New System.Drawing.Point(121, 17)
        Me.RD_Avvisi_SMSDisattiva.Name = "RD_Avvisi_SMSDisattiva"
        Me.RD_Avvisi_SMSDisattiva.Size = New System.Drawing.Size(102, 17)
        Me.RD_Avvisi_SMSDisattiva.TabIndex = 51
        Me.RD_Avvisi_SMSDisattiva.Text = "Disattiva Numeri"
        Me.RD_Avvisi_SMSDisattiva.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS8
        '
        Me.CHK_Avvisi_SMS8.AutoSize = True
        Me.CHK_Avvisi_SMS8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS8.Location = New System.Drawing.Point(195, 63)
        Me.CHK_Avvisi_SMS8.Name = "CHK_Avvisi_SMS8"
        Me.CHK_Avvisi_SMS8.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS8.TabIndex = 49
        Me.CHK_Avvisi_SMS8.Text = "Pos. 8"
        Me.CHK_Avvisi_SMS8.UseVisualStyleBackColor = True
        '
        'RD_Avvisi_SMSAttiva
        '
        Me.RD_Avvisi_SMSAttiva.AutoSize = True
        Me.RD_Avvisi_SMSAttiva.Checked = True
        Me.RD_Avvisi_SMSAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_SMSAttiva.Location = New System.Drawing.Point(6, 17)
        Me.RD_Avvisi_SMSAttiva.Name = "RD_Avvisi_SMSAttiva"
        Me.RD_Avvisi_SMSAttiva.Size = New System.Drawing.Size(88, 17)
        Me.RD_Avvisi_SMSAttiva.TabIndex = 50
        Me.RD_Avvisi_SMSAttiva.TabStop = True
        Me.RD_Avvisi_SMSAttiva.Text = "Attiva Numeri"
        Me.RD_Avvisi_SMSAttiva.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS7
        '
        Me.CHK_Avvisi_SMS7.AutoSize = True
        Me.CHK_Avvisi_SMS7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS7.Location = New System.Drawing.Point(133, 63)
        Me.CHK_Avvisi_SMS7.Name = "CHK_Avvisi_SMS7"
        Me.CHK_Avvisi_SMS7.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS7.TabIndex = 48
        Me.CHK_Avvisi_SMS7.Text = "Pos. 7"
        Me.CHK_Avvisi_SMS7.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS6
        '
        Me.CHK_Avvisi_SMS6.AutoSize = True
        Me.CHK_Avvisi_SMS6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS6.Location = New System.Drawing.Point(71, 63)
        Me.CHK_Avvisi_SMS6.Name = "CHK_Avvisi_SMS6"
        Me.CHK_Avvisi_SMS6.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS6.TabIndex = 47
        Me.CHK_Avvisi_SMS6.Text = "Pos. 6"
        Me.CHK_Avvisi_SMS6.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS5
        '
        Me.CHK_Avvisi_SMS5.AutoSize = True
        Me.CHK_Avvisi_SMS5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS5.Location = New System.Drawing.Point(9, 63)
        Me.CHK_Avvisi_SMS5.Name = "CHK_Avvisi_SMS5"
        Me.CHK_Avvisi_SMS5.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS5.TabIndex = 46
        Me.CHK_Avvisi_SMS5.Text = "Pos. 5"
        Me.CHK_Avvisi_SMS5.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS4
        '
        Me.CHK_Avvisi_SMS4.AutoSize = True
        Me.CHK_Avvisi_SMS4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS4.Location = New System.Drawing.Point(195, 40)
        Me.CHK_Avvisi_SMS4.Name = "CHK_Avvisi_SMS4"
        Me.CHK_Avvisi_SMS4.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS4.TabIndex = 45
        Me.CHK_Avvisi_SMS4.Text = "Pos. 4"
        Me.CHK_Avvisi_SMS4.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS3
        '
        Me.CHK_Avvisi_SMS3.AutoSize = True
        Me.CHK_Avvisi_SMS3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS3.Location = New System.Drawing.Point(133, 40)
        Me.CHK_Avvisi_SMS3.Name = "CHK_Avvisi_SMS3"
        Me.CHK_Avvisi_SMS3.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS3.TabIndex = 44
        Me.CHK_Avvisi_SMS3.Text = "Pos. 3"
        Me.CHK_Avvisi_SMS3.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS2
        '
        Me.CHK_Avvisi_SMS2.AutoSize = True
        Me.CHK_Avvisi_SMS2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS2.Location = New System.Drawing.Point(71, 40)
        Me.CHK_Avvisi_SMS2.Name = "CHK_Avvisi_SMS2"
        Me.CHK_Avvisi_SMS2.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS2.TabIndex = 43
        Me.CHK_Avvisi_SMS2.Text = "Pos. 2"
        Me.CHK_Avvisi_SMS2.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_SMS1
        '
        Me.CHK_Avvisi_SMS1.AutoSize = True
        Me.CHK_Avvisi_SMS1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_SMS1.Location = New System.Drawing.Point(9, 40)
        Me.CHK_Avvisi_SMS1.Name = "CHK_Avvisi_SMS1"
        Me.CHK_Avvisi_SMS1.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_SMS1.TabIndex = 42
        Me.CHK_Avvisi_SMS1.Text = "Pos. 1"
        Me.CHK_Avvisi_SMS1.UseVisualStyleBackColor = True
        '
        'BT_Avvisi_SMSEsegui
        '
        Me.BT_Avvisi_SMSEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_SMSEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_SMSEsegui.Location = New System.Drawing.Point(272, 15)
        Me.BT_Avvisi_SMSEsegui.Name = "BT_Avvisi_SMSEsegui"
        Me.BT_Avvisi_SMSEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_SMSEsegui.TabIndex = 41
        Me.BT_Avvisi_SMSEsegui.Text = "Esegui"
        Me.BT_Avvisi_SMSEsegui.UseVisualStyleBackColor = True
        '
        'GroupBox_AvvisiChiamata
        '
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.RD_Avvisi_ChiamataDisattiva)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.RD_Avvisi_ChiamataAttiva)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata8)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata7)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata6)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata5)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata4)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata3)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata2)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.CHK_Avvisi_Chiamata1)
        Me.GroupBox_AvvisiChiamata.Controls.Add(Me.BT_Avvisi_ChiamataEsegui)
        Me.GroupBox_AvvisiChiamata.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_AvvisiChiamata.Location = New System.Drawing.Point(10, 127)
        Me.GroupBox_AvvisiChiamata.Name = "GroupBox_AvvisiChiamata"
        Me.GroupBox_AvvisiChiamata.Size = New System.Drawing.Size(346, 90)
        Me.GroupBox_AvvisiChiamata.TabIndex = 42
        Me.GroupBox_AvvisiChiamata.TabStop = False
        Me.GroupBox_AvvisiChiamata.Text = "Numeri Abilitati Ricezione Chiamate di Allarme:"
        '
        'RD_Avvisi_ChiamataDisattiva
        '
        Me.RD_Avvisi_ChiamataDisattiva.AutoSize = True
        Me.RD_Avvisi_ChiamataDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_ChiamataDisattiva.Location = New System.Drawing.Point(121, 17)
        Me.RD_Avvisi_ChiamataDisattiva.Name = "RD_Avvisi_ChiamataDisattiva"
        Me.RD_Avvisi_ChiamataDisattiva.Size = New System.Drawing.Size(102, 17)
        Me.RD_Avvisi_ChiamataDisattiva.TabIndex = 53
        Me.RD_Avvisi_ChiamataDisattiva.Text = "Disattiva Numeri"
        Me.RD_Avvisi_ChiamataDisattiva.UseVisualStyleBackColor = True
        '
        'RD_Avvisi_ChiamataAttiva
        '
        Me.RD_Avvisi_ChiamataAttiva.AutoSize = True
        Me.RD_Avvisi_ChiamataAttiva.Checked = True
        Me.RD_Avvisi_ChiamataAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_ChiamataAttiva.Location = New System.Drawing.Point(6, 17)
        Me.RD_Avvisi_ChiamataAttiva.Name = "RD_Avvisi_ChiamataAttiva"
        Me.RD_Avvisi_ChiamataAttiva.Size = New System.Drawing.Size(88, 17)
        Me.RD_Avvisi_ChiamataAttiva.TabIndex = 52
        Me.RD_Avvisi_ChiamataAttiva.TabStop = True
        Me.RD_Avvisi_ChiamataAttiva.Text = "Attiva Numeri"
        Me.RD_Avvisi_ChiamataAttiva.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata8
        '
        Me.CHK_Avvisi_Chiamata8.AutoSize = True
        Me.CHK_Avvisi_Chiamata8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata8.Location = New System.Drawing.Point(195, 63)
        Me.CHK_Avvisi_Chiamata8.Name = "CHK_Avvisi_Chiamata8"
        Me.CHK_Avvisi_Chiamata8.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata8.TabIndex = 49
        Me.CHK_Avvisi_Chiamata8.Text = "Pos. 8"
        Me.CHK_Avvisi_Chiamata8.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata7
        '
        Me.CHK_Avvisi_Chiamata7.AutoSize = True
        Me.CHK_Avvisi_Chiamata7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata7.Location = New System.Drawing.Point(133, 63)
        Me.CHK_Avvisi_Chiamata7.Name = "CHK_Avvisi_Chiamata7"
        Me.CHK_Avvisi_Chiamata7.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata7.TabIndex = 48
        Me.CHK_Avvisi_Chiamata7.Text = "Pos. 7"
        Me.CHK_Avvisi_Chiamata7.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata6
        '
        Me.CHK_Avvisi_Chiamata6.AutoSize = True
        Me.CHK_Avvisi_Chiamata6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata6.Location = New System.Drawing.Point(71, 63)
        Me.CHK_Avvisi_Chiamata6.Name = "CHK_Avvisi_Chiamata6"
        Me.CHK_Avvisi_Chiamata6.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata6.TabIndex = 47
        Me.CHK_Avvisi_Chiamata6.Text = "Pos. 6"
        Me.CHK_Avvisi_Chiamata6.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata5
        '
        Me.CHK_Avvisi_Chiamata5.AutoSize = True
        Me.CHK_Avvisi_Chiamata5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata5.Location = New System.Drawing.Point(9, 63)
        Me.CHK_Avvisi_Chiamata5.Name = "CHK_Avvisi_Chiamata5"
        Me.CHK_Avvisi_Chiamata5.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata5.TabIndex = 46
        Me.CHK_Avvisi_Chiamata5.Text = "Pos. 5"
        Me.CHK_Avvisi_Chiamata5.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata4
        '
        Me.CHK_Avvisi_Chiamata4.AutoSize = True
        Me.CHK_Avvisi_Chiamata4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata4.Location = New System.Drawing.Point(195, 40)
        Me.CHK_Avvisi_Chiamata4.Name = "CHK_Avvisi_Chiamata4"
        Me.CHK_Avvisi_Chiamata4.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata4.TabIndex = 45
        Me.CHK_Avvisi_Chiamata4.Text = "Pos. 4"
        Me.CHK_Avvisi_Chiamata4.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata3
        '
        Me.CHK_Avvisi_Chiamata3.AutoSize = True
        Me.CHK_Avvisi_Chiamata3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata3.Location = New System.Drawing.Point(133, 40)
        Me.CHK_Avvisi_Chiamata3.Name = "CHK_Avvisi_Chiamata3"
        Me.CHK_Avvisi_Chiamata3.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata3.TabIndex = 44
        Me.CHK_Avvisi_Chiamata3.Text = "Pos. 3"
        Me.CHK_Avvisi_Chiamata3.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata2
        '
        Me.CHK_Avvisi_Chiamata2.AutoSize = True
        Me.CHK_Avvisi_Chiamata2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata2.Location = New System.Drawing.Point(71, 40)
        Me.CHK_Avvisi_Chiamata2.Name = "CHK_Avvisi_Chiamata2"
        Me.CHK_Avvisi_Chiamata2.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata2.TabIndex = 43
        Me.CHK_Avvisi_Chiamata2.Text = "Pos. 2"
        Me.CHK_Avvisi_Chiamata2.UseVisualStyleBackColor = True
        '
        'CHK_Avvisi_Chiamata1
        '
        Me.CHK_Avvisi_Chiamata1.AutoSize = True
        Me.CHK_Avvisi_Chiamata1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_Chiamata1.Location = New System.Drawing.Point(9, 40)
        Me.CHK_Avvisi_Chiamata1.Name = "CHK_Avvisi_Chiamata1"
        Me.CHK_Avvisi_Chiamata1.Size = New System.Drawing.Size(56, 17)
        Me.CHK_Avvisi_Chiamata1.TabIndex = 42
        Me.CHK_Avvisi_Chiamata1.Text = "Pos. 1"
        Me.CHK_Avvisi_Chiamata1.UseVisualStyleBackColor = True
        '
        'BT_Avvisi_ChiamataEsegui
        '
        Me.BT_Avvisi_ChiamataEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_ChiamataEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_ChiamataEsegui.Location = New System.Drawing.Point(272, 15)
        Me.BT_Avvisi_ChiamataEsegui.Name = "BT_Avvisi_ChiamataEsegui"
        Me.BT_Avvisi_ChiamataEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_ChiamataEsegui.TabIndex = 41
        Me.BT_Avvisi_ChiamataEsegui.Text = "Esegui"
        Me.BT_Avvisi_ChiamataEsegui.UseVisualStyleBackColor = True
        '
        'BT_Ingressi_SMSEsegui
        '
        Me.BT_Ingressi_SMSEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Ingressi_SMSEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Ingressi_SMSEsegui.Location = New System.Drawing.Point(140, 95)
        Me.BT_Ingressi_SMSEsegui.Name = "BT_Ingressi_SMSEsegui"
        Me.BT_Ingressi_SMSEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Ingressi_SMSEsegui.TabIndex = 41
        Me.BT_Ingressi_SMSEsegui.Text = "Esegui"
        Me.BT_Ingressi_SMSEsegui.UseVisualStyleBackColor = True
        '
        'GroupBox_TestoSMS_AllarmeIN12
        '
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.CMB_Ingressi_SMSLivello)
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.Label10)
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.CMB_Ingressi_SMSIngresso)
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.Label9)
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.TXT_Ingressi_SMSTesto)
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.Label7)
        Me.GroupBox_TestoSMS_AllarmeIN12.Controls.Add(Me.BT_Ingressi_SMSEsegui)
        Me.GroupBox_TestoSMS_AllarmeIN12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_TestoSMS_AllarmeIN12.Location = New System.Drawing.Point(6, 240)
        Me.GroupBox_TestoSMS_AllarmeIN12.Name = "GroupBox_TestoSMS_AllarmeIN12"
        Me.GroupBox_TestoSMS_AllarmeIN12.Size = New System.Drawing.Size(346, 124)
        Me.GroupBox_TestoSMS_AllarmeIN12.TabIndex = 43
        Me.GroupBox_TestoSMS_AllarmeIN12.TabStop = False
        Me.GroupBox_TestoSMS_AllarmeIN12.Text = "Personalizzazione SMS ingressi:"
        '
        'CMB_Ingressi_SMSLivello
        '
        Me.CMB_Ingressi_SMSLivello.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Ingressi_SMSLivello.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Ingressi_SMSLivello.FormattingEnabled = True
        Me.CMB_Ingressi_SMSLivello.Location = New System.Drawing.Point(197, 23)
        Me.CMB_Ingressi_SMSLivello.Name = "CMB_Ingressi_SMSLivello"
        Me.CMB_Ingressi_SMSLivello.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Ingressi_SMSLivello.TabIndex = 47
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(153, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 20)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Livello:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Ingressi_SMSIngresso
        '
        Me.CMB_Ingressi_SMSIngresso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Ingressi_SMSIngresso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Ingressi_SMSIngresso.FormattingEnabled = True
        Me.CMB_Ingressi_SMSIngresso.Location = New System.Drawing.Point(62, 23)
        Me.CMB_Ingressi_SMSIngresso.Name = "CMB_Ingressi_SMSIngresso"
        Me.CMB_Ingressi_SMSIngresso.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Ingressi_SMSIngresso.TabIndex = 45
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(9, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 20)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Ingresso:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Ingressi_SMSTesto
        '
        Me.TXT_Ingressi_SMSTesto.Location = New System.Drawing.Point(52, 54)
        Me.TXT_Ingressi_SMSTesto.MaxLength = 100
        Me.TXT_Ingressi_SMSTesto.Multiline = True
        Me.TXT_Ingressi_SMSTesto.Name = "TXT_Ingressi_SMSTesto"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
