Partial Class Frm_Menu
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Menu))
        Me.TXT_Ingressi_SMSTesto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Ingressi_SMSTesto.Size = New System.Drawing.Size(280, 34)
        Me.TXT_Ingressi_SMSTesto.TabIndex = 44
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(9, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 37)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "Testo SMS:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Avvisi_StartupTesto
        '
        Me.TXT_Avvisi_StartupTesto.Location = New System.Drawing.Point(54, 50)
        Me.TXT_Avvisi_StartupTesto.MaxLength = 100
        Me.TXT_Avvisi_StartupTesto.Multiline = True
        Me.TXT_Avvisi_StartupTesto.Name = "TXT_Avvisi_StartupTesto"
        Me.TXT_Avvisi_StartupTesto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Avvisi_StartupTesto.Size = New System.Drawing.Size(209, 34)
        Me.TXT_Avvisi_StartupTesto.TabIndex = 47
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(11, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 37)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "Testo SMS:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_Avvisi_StartupAttiva
        '
        Me.RD_Avvisi_StartupAttiva.AutoSize = True
        Me.RD_Avvisi_StartupAttiva.Checked = True
        Me.RD_Avvisi_StartupAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_StartupAttiva.Location = New System.Drawing.Point(6, 19)
        Me.RD_Avvisi_StartupAttiva.Name = "RD_Avvisi_StartupAttiva"
        Me.RD_Avvisi_StartupAttiva.Size = New System.Drawing.Size(127, 17)
        Me.RD_Avvisi_StartupAttiva.TabIndex = 45
        Me.RD_Avvisi_StartupAttiva.TabStop = True
        Me.RD_Avvisi_StartupAttiva.Text = "Attiva avviso all'avvio"
        Me.RD_Avvisi_StartupAttiva.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Info)
        Me.TabControl1.Controls.Add(Me.Tab_MasterSlave)
        Me.TabControl1.Controls.Add(Me.Tab_Numeri)
        Me.TabControl1.Controls.Add(Me.Tab_Ingressi)
        Me.TabControl1.Controls.Add(Me.Tab_Uscite)
        Me.TabControl1.Controls.Add(Me.Tab_InOut)
        Me.TabControl1.Controls.Add(Me.Tab_DTMF)
        Me.TabControl1.Controls.Add(Me.Tab_Avvisi)
        Me.TabControl1.Controls.Add(Me.Tab_LimiteAvvisi)
        Me.TabControl1.Controls.Add(Me.Tab_TestoSMS)
        Me.TabControl1.Controls.Add(Me.Tab_Funz)
        Me.TabControl1.Controls.Add(Me.Tab_PWR)
        Me.TabControl1.Location = New System.Drawing.Point(7, 100)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(367, 398)
        Me.TabControl1.TabIndex = 44
        '
        'Tab_Info
        '
        Me.Tab_Info.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Info.Controls.Add(Me.GroupBox_Alimentazione)
        Me.Tab_Info.Controls.Add(Me.BT_Info_ForzaPCExit)
        Me.Tab_Info.Controls.Add(Me.GroupBox_ReteGSM)
        Me.Tab_Info.Controls.Add(Me.BT_Info_ForzaPC)
        Me.Tab_Info.Controls.Add(Me.CHK_Info_MonitorSeriale)
        Me.Tab_Info.Controls.Add(Me.GroupBox_PasswordConfig)
        Me.Tab_Info.Controls.Add(Me.GroupBox_Password)
        Me.Tab_Info.Controls.Add(Me.GroupBox_SchedaTecnica)
        Me.Tab_Info.Controls.Add(Me.GroupBox_Ripristino)
        Me.Tab_Info.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Info.Name = "Tab_Info"
        Me.Tab_Info.Size = New System.Drawing.Size(359, 372)
        Me.Tab_Info.TabIndex = 3
        Me.Tab_Info.Text = "Informazioni"
        '
        'GroupBox_Alimentazione
        '
        Me.GroupBox_Alimentazione.Controls.Add(Me.LBL_Info_Tensione)
        Me.GroupBox_Alimentazione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Alimentazione.Location = New System.Drawing.Point(238, 142)
        Me.GroupBox_Alimentazione.Name = "GroupBox_Alimentazione"
        Me.GroupBox_Alimentazione.Size = New System.Drawing.Size(114, 69)
        Me.GroupBox_Alimentazione.TabIndex = 58
        Me.GroupBox_Alimentazione.TabStop = False
        Me.GroupBox_Alimentazione.Text = "Alimentazione (V):"
        '
        'LBL_Info_Tensione
        '
        Me.LBL_Info_Tensione.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Info_Tensione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBL_Info_Tensione.Location = New System.Drawing.Point(16, 27)
        Me.LBL_Info_Tensione.Name = "LBL_Info_Tensione"
        Me.LBL_Info_Tensione.Size = New System.Drawing.Size(81, 20)
        Me.LBL_Info_Tensione.TabIndex = 55
        Me.LBL_Info_Tensione.Text = "- - -"
        Me.LBL_Info_Tensione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BT_Info_ForzaPCExit
        '
        Me.BT_Info_ForzaPCExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Info_ForzaPCExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Info_ForzaPCExit.Location = New System.Drawing.Point(181, 337)
        Me.BT_Info_ForzaPCExit.Name = "BT_Info_ForzaPCExit"
        Me.BT_Info_ForzaPCExit.Size = New System.Drawing.Size(169, 31)
        Me.BT_Info_ForzaPCExit.TabIndex = 57
        Me.BT_Info_ForzaPCExit.Text = "Disconnetti Telecontrollo"
        Me.BT_Info_ForzaPCExit.UseVisualStyleBackColor = True
        '
        'GroupBox_ReteGSM
        '
        Me.GroupBox_ReteGSM.Controls.Add(Me.PictureBox_GSM)
        Me.GroupBox_ReteGSM.Controls.Add(Me.LBL_Info_reteGSM)
        Me.GroupBox_ReteGSM.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_ReteGSM.Location = New System.Drawing.Point(6, 142)
        Me.GroupBox_ReteGSM.Name = "GroupBox_ReteGSM"
        Me.GroupBox_ReteGSM.Size = New System.Drawing.Size(220, 69)
        Me.GroupBox_ReteGSM.TabIndex = 54
        Me.GroupBox_ReteGSM.TabStop = False
        Me.GroupBox_ReteGSM.Text = "Rete GSM"
        '
        'PictureBox_GSM
        '
        Me.PictureBox_GSM.Image = CType(resources.GetObject("PictureBox_GSM.Image"), System.Drawing.Image)
        Me.PictureBox_GSM.InitialImage = CType(resources.GetObject("PictureBox_GSM.InitialImage"), System.Drawing.Image)
        Me.PictureBox_GSM.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox_GSM.Name = "PictureBox_GSM"
        Me.PictureBox_GSM.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox_GSM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_GSM.TabIndex = 56
        Me.PictureBox_GSM.TabStop = False
        '
        'LBL_Info_reteGSM
        '
        Me.LBL_Info_reteGSM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Info_reteGSM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBL_Info_reteGSM.Location = New System.Drawing.Point(58, 27)
        Me.LBL_Info_reteGSM.Name = "LBL_Info_reteGSM"
        Me.LBL_Info_reteGSM.Size = New System.Drawing.Size(152, 20)
        Me.LBL_Info_reteGSM.TabIndex = 55
        Me.LBL_Info_reteGSM.Text = "Informazione non presente"
        Me.LBL_Info_reteGSM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Info_ForzaPC
        '
        Me.BT_Info_ForzaPC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Info_ForzaPC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Info_ForzaPC.Location = New System.Drawing.Point(6, 337)
        Me.BT_Info_ForzaPC.Name = "BT_Info_ForzaPC"
        Me.BT_Info_ForzaPC.Size = New System.Drawing.Size(169, 31)
        Me.BT_Info_ForzaPC.TabIndex = 56
        Me.BT_Info_ForzaPC.Text = "Forza Connessione a PC"
        Me.BT_Info_ForzaPC.UseVisualStyleBackColor = True
        '
        'CHK_Info_MonitorSeriale
        '
        Me.CHK_Info_MonitorSeriale.AutoSize = True
        Me.CHK_Info_MonitorSeriale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Info_MonitorSeriale.Location = New System.Drawing.Point(6, 318)
        Me.CHK_Info_MonitorSeriale.Name = "CHK_Info_MonitorSeriale"
        Me.CHK_Info_MonitorSeriale.Size = New System.Drawing.Size(228, 17)
        Me.CHK_Info_MonitorSeriale.TabIndex = 55
        Me.CHK_Info_MonitorSeriale.Text = "Attiva monitor seriale nella finestra qui sotto"
        Me.CHK_Info_MonitorSeriale.UseVisualStyleBackColor = True
        '
        'GroupBox_PasswordConfig
        '
        Me.GroupBox_PasswordConfig.Controls.Add(Me.BT_PasswordConfig_Conferma)
        Me.GroupBox_PasswordConfig.Controls.Add(Me.Label51)
        Me.GroupBox_PasswordConfig.Controls.Add(Me.TXT_PasswordConfig)
        Me.GroupBox_PasswordConfig.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_PasswordConfig.Location = New System.Drawing.Point(6, 217)
        Me.GroupBox_PasswordConfig.Name = "GroupBox_PasswordConfig"
        Me.GroupBox_PasswordConfig.Size = New System.Drawing.Size(346, 46)
        Me.GroupBox_PasswordConfig.TabIndex = 53
        Me.GroupBox_PasswordConfig.TabStop = False
        Me.GroupBox_PasswordConfig.Text = "Password di Sistema:"
        '
        'BT_PasswordConfig_Conferma
        '
        Me.BT_PasswordConfig_Conferma.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_PasswordConfig_Conferma.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_PasswordConfig_Conferma.Location = New System.Drawing.Point(272, 15)
        Me.BT_PasswordConfig_Conferma.Name = "BT_PasswordConfig_Conferma"
        Me.BT_PasswordConfig_Conferma.Size = New System.Drawing.Size(60, 20)
        Me.BT_PasswordConfig_Conferma.TabIndex = 41
        Me.BT_PasswordConfig_Conferma.Text = "Conferma"
        Me.BT_PasswordConfig_Conferma.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(6, 15)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(204, 20)
        Me.Label51.TabIndex = 34
        Me.Label51.Text = "Password di accesso per configurazione:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_PasswordConfig
        '
        Me.TXT_PasswordConfig.Location = New System.Drawing.Point(216, 16)
        Me.TXT_PasswordConfig.MaxLength = 5
        Me.TXT_PasswordConfig.Name = "TXT_PasswordConfig"
        Me.TXT_PasswordConfig.Size = New System.Drawing.Size(49, 20)
        Me.TXT_PasswordConfig.TabIndex = 36
        Me.TXT_PasswordConfig.Text = "12345"
        '
        'GroupBox_SchedaTecnica
        '
        Me.GroupBox_SchedaTecnica.Controls.Add(Me.TXT_Firmware)
        Me.GroupBox_SchedaTecnica.Controls.Add(Me.Label22)
        Me.GroupBox_SchedaTecnica.Controls.Add(Me.TXT_Modello)
        Me.GroupBox_SchedaTecnica.Controls.Add(Me.Label19)
        Me.GroupBox_SchedaTecnica.Controls.Add(Me.Label21)
        Me.GroupBox_SchedaTecnica.Controls.Add(Me.TXT_IMEI)
        Me.GroupBox_SchedaTecnica.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_SchedaTecnica.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_SchedaTecnica.Name = "GroupBox_SchedaTecnica"
        Me.GroupBox_SchedaTecnica.Size = New System.Drawing.Size(346, 78)
        Me.GroupBox_SchedaTecnica.TabIndex = 51
        Me.GroupBox_SchedaTecnica.TabStop = False
        Me.GroupBox_SchedaTecnica.Text = "Scheda Tecnica Dispositivo:"
        '
        'TXT_Firmware
        '
        Me.TXT_Firmware.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Firmware.Location = New System.Drawing.Point(232, 19)
        Me.TXT_Firmware.MaxLength = 5
        Me.TXT_Firmware.Name = "TXT_Firmware"
        Me.TXT_Firmware.ReadOnly = True
        Me.TXT_Firmware.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Firmware.TabIndex = 50
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(175, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 20)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "Firmware:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Modello
        '
        Me.TXT_Modello.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Modello.Location = New System.Drawing.Point(66, 19)
        Me.TXT_Modello.MaxLength = 5
        Me.TXT_Modello.Name = "TXT_Modello"
        Me.TXT_Modello.ReadOnly = True
        Me.TXT_Modello.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Modello.TabIndex = 46
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(9, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 20)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "Modello:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(9, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 20)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "IMEI:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_IMEI
        '
        Me.TXT_IMEI.BackColor = System.Drawing.Color.Ivory
        Me.TXT_IMEI.Location = New System.Drawing.Point(66, 45)
        Me.TXT_IMEI.MaxLength = 5
        Me.TXT_IMEI.Name = "TXT_IMEI"
        Me.TXT_IMEI.ReadOnly = True
        Me.TXT_IMEI.Size = New System.Drawing.Size(100, 20)
        Me.TXT_IMEI.TabIndex = 48
        '
        'GroupBox_Ripristino
        '
        Me.GroupBox_Ripristino.Controls.Add(Me.BT_Info_Reset)
        Me.GroupBox_Ripristino.Controls.Add(Me.Label20)
        Me.GroupBox_Ripristino.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Ripristino.Location = New System.Drawing.Point(6, 269)
        Me.GroupBox_Ripristino.Name = "GroupBox_Ripristino"
        Me.GroupBox_Ripristino.Size = New System.Drawing.Size(346, 46)
        Me.GroupBox_Ripristino.TabIndex = 41
        Me.GroupBox_Ripristino.TabStop = False
        Me.GroupBox_Ripristino.Text = "Ripristino Default:"
        '
        'BT_Info_Reset
        '
        Me.BT_Info_Reset.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Info_Reset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Info_Reset.Location = New System.Drawing.Point(272, 15)
        Me.BT_Info_Reset.Name = "BT_Info_Reset"
        Me.BT_Info_Reset.Size = New System.Drawing.Size(60, 20)
        Me.BT_Info_Reset.TabIndex = 41
        Me.BT_Info_Reset.Text = "Esegui"
        Me.BT_Info_Reset.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(6, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(260, 20)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "Ripristino del dispositivo alle condizioni di fabbrica"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tab_MasterSlave
        '
        Me.Tab_MasterSlave.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_MasterSlave.Controls.Add(Me.GroupBox_TempoUscitaMaster)
        Me.Tab_MasterSlave.Controls.Add(Me.GroupBox_TempisticheChiamata)
        Me.Tab_MasterSlave.Controls.Add(Me.GroupBox_TipoDisp)
        Me.Tab_MasterSlave.Location = New System.Drawing.Point(4, 22)
        Me.Tab_MasterSlave.Name = "Tab_MasterSlave"
        Me.Tab_MasterSlave.Size = New System.Drawing.Size(359, 372)
        Me.Tab_MasterSlave.TabIndex = 8
        Me.Tab_MasterSlave.Text = "Master/Slave"
        '
        'GroupBox_TempoUscitaMaster
        '
        Me.GroupBox_TempoUscitaMaster.Controls.Add(Me.Label58)
        Me.GroupBox_TempoUscitaMaster.Controls.Add(Me.CMB_MasterSlave_TempoUscita)
        Me.GroupBox_TempoUscitaMaster.Controls.Add(Me.Label59)
        Me.GroupBox_TempoUscitaMaster.Controls.Add(Me.BT_MasterSlave_TempoUscita_Esegui)
        Me.GroupBox_TempoUscitaMaster.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_TempoUscitaMaster.Location = New System.Drawing.Point(3, 176)
        Me.GroupBox_TempoUscitaMaster.Name = "GroupBox_TempoUscitaMaster"
        Me.GroupBox_TempoUscitaMaster.Size = New System.Drawing.Size(346, 52)
        Me.GroupBox_TempoUscitaMaster.TabIndex = 51
        Me.GroupBox_TempoUscitaMaster.TabStop = False
        Me.GroupBox_TempoUscitaMaster.Text = "Tempo attivazione uscita su allarme Master:"
        '
        'Label58
        '
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(226, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 20)
        Me.Label58.TabIndex = 51
        Me.Label58.Text = "secondi"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_MasterSlave_TempoUscita
        '
        Me.CMB_MasterSlave_TempoUscita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_MasterSlave_TempoUscita.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_MasterSlave_TempoUscita.FormattingEnabled = True
        Me.CMB_MasterSlave_TempoUscita.Location = New System.Drawing.Point(147, 19)
        Me.CMB_MasterSlave_TempoUscita.Name = "CMB_MasterSlave_TempoUscita"
        Me.CMB_MasterSlave_TempoUscita.Size = New System.Drawing.Size(73, 21)
        Me.CMB_MasterSlave_TempoUscita.TabIndex = 47
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(5, 18)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(144, 20)
        Me.Label59.TabIndex = 48
        Me.Label59.Text = "Tempo attivazione Uscita 1:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_MasterSlave_TempoUscita_Esegui
        '
        Me.BT_MasterSlave_TempoUscita_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_MasterSlave_TempoUscita_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_MasterSlave_TempoUscita_Esegui.Location = New System.Drawing.Point(280, 19)
        Me.BT_MasterSlave_TempoUscita_Esegui.Name = "BT_MasterSlave_TempoUscita_Esegui"
        Me.BT_MasterSlave_TempoUscita_Esegui.Size = New System.Drawing.Size(60, 21)
        Me.BT_MasterSlave_TempoUscita_Esegui.TabIndex = 41
        Me.BT_MasterSlave_TempoUscita_Esegui.Text = "Esegui"
        Me.BT_MasterSlave_TempoUscita_Esegui.UseVisualStyleBackColor = True
        '
        'GroupBox_TempisticheChiamata
        '
        Me.GroupBox_TempisticheChiamata.Controls.Add(Me.Label57)
        Me.GroupBox_TempisticheChiamata.Controls.Add(Me.CHK_MasterSlave_Tempo_Richiesta)
        Me.GroupBox_TempisticheChiamata.Controls.Add(Me.CMB_MasterSlave_Tempo)
        Me.GroupBox_TempisticheChiamata.Controls.Add(Me.Label56)
        Me.GroupBox_TempisticheChiamata.Controls.Add(Me.BT_MasterSlave_Tempo_Esegui)
        Me.GroupBox_TempisticheChiamata.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_TempisticheChiamata.Location = New System.Drawing.Point(3, 91)
        Me.GroupBox_TempisticheChiamata.Name = "GroupBox_TempisticheChiamata"
        Me.GroupBox_TempisticheChiamata.Size = New System.Drawing.Size(346, 79)
        Me.GroupBox_TempisticheChiamata.TabIndex = 50
        Me.GroupBox_TempisticheChiamata.TabStop = False
        Me.GroupBox_TempisticheChiamata.Text = "Tempistiche Chiamata:"
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(226, 45)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 20)
        Me.Label57.TabIndex = 51
        Me.Label57.Text = "minuti"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CHK_MasterSlave_Tempo_Richiesta
        '
        Me.CHK_MasterSlave_Tempo_Richiesta.AutoSize = True
        Me.CHK_MasterSlave_Tempo_Richiesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_MasterSlave_Tempo_Richiesta.Location = New System.Drawing.Point(11, 21)
        Me.CHK_MasterSlave_Tempo_Richiesta.Name = "CHK_MasterSlave_Tempo_Richiesta"
        Me.CHK_MasterSlave_Tempo_Richiesta.Size = New System.Drawing.Size(200, 17)
        Me.CHK_MasterSlave_Tempo_Richiesta.TabIndex = 50
        Me.CHK_MasterSlave_Tempo_Richiesta.Text = "Richiedi tempo attesa tra le chiamate"
        Me.CHK_MasterSlave_Tempo_Richiesta.UseVisualStyleBackColor = True
        '
        'CMB_MasterSlave_Tempo
        '
        Me.CMB_MasterSlave_Tempo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_MasterSlave_Tempo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_MasterSlave_Tempo.FormattingEnabled = True
        Me.CMB_MasterSlave_Tempo.Items.AddRange(New Object() {"Unità Master", "Unità Slave"})
        Me.CMB_MasterSlave_Tempo.Location = New System.Drawing.Point(147, 46)
        Me.CMB_MasterSlave_Tempo.Name = "CMB_MasterSlave_Tempo"
        Me.CMB_MasterSlave_Tempo.Size = New System.Drawing.Size(73, 21)
        Me.CMB_MasterSlave_Tempo.TabIndex = 47
        '
        'Label56
        '
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(5, 45)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 20)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "Tempo tra le chiamate:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_MasterSlave_Tempo_Esegui
        '
        Me.BT_MasterSlave_Tempo_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_MasterSlave_Tempo_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_MasterSlave_Tempo_Esegui.Location = New System.Drawing.Point(280, 46)
        Me.BT_MasterSlave_Tempo_Esegui.Name = "BT_MasterSlave_Tempo_Esegui"
        Me.BT_MasterSlave_Tempo_Esegui.Size = New System.Drawing.Size(60, 21)
        Me.BT_MasterSlave_Tempo_Esegui.TabIndex = 41
        Me.BT_MasterSlave_Tempo_Esegui.Text = "Esegui"
        Me.BT_MasterSlave_Tempo_Esegui.UseVisualStyleBackColor = True
        '
        'GroupBox_TipoDisp
        '
        Me.GroupBox_TipoDisp.Controls.Add(Me.CHK_MasterSlave_Richiesta)
        Me.GroupBox_TipoDisp.Controls.Add(Me.CMB_MasterSlave_Tipo)
        Me.GroupBox_TipoDisp.Controls.Add(Me.Label55)
        Me.GroupBox_TipoDisp.Controls.Add(Me.BT_MasterSlave_Tipo_Esegui)
        Me.GroupBox_TipoDisp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_TipoDisp.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox_TipoDisp.Name = "GroupBox_TipoDisp"
        Me.GroupBox_TipoDisp.Size = New System.Drawing.Size(346, 79)
        Me.GroupBox_TipoDisp.TabIndex = 49
        Me.GroupBox_TipoDisp.TabStop = False
        Me.GroupBox_TipoDisp.Text = "Tipo di Dispositivo:"
        '
        'CHK_MasterSlave_Richiesta
        '
        Me.CHK_MasterSlave_Richiesta.AutoSize = True
        Me.CHK_MasterSlave_Richiesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_MasterSlave_Richiesta.Location = New System.Drawing.Point(11, 21)
        Me.CHK_MasterSlave_Richiesta.Name = "CHK_MasterSlave_Richiesta"
        Me.CHK_MasterSlave_Richiesta.Size = New System.Drawing.Size(158, 17)
        Me.CHK_MasterSlave_Richiesta.TabIndex = 50
        Me.CHK_MasterSlave_Richiesta.Text = "Richiedi tipologia dispositivo"
        Me.CHK_MasterSlave_Richiesta.UseVisualStyleBackColor = True
        '
        'CMB_MasterSlave_Tipo
        '
        Me.CMB_MasterSlave_Tipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_MasterSlave_Tipo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_MasterSlave_Tipo.FormattingEnabled = True
        Me.CMB_MasterSlave_Tipo.Items.AddRange(New Object() {"Unità Master", "Unità Slave"})
        Me.CMB_MasterSlave_Tipo.Location = New System.Drawing.Point(61, 44)
        Me.CMB_MasterSlave_Tipo.Name = "CMB_MasterSlave_Tipo"
        Me.CMB_MasterSlave_Tipo.Size = New System.Drawing.Size(108, 21)
        Me.CMB_MasterSlave_Tipo.TabIndex = 47
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(5, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(50, 20)
        Me.Label55.TabIndex = 48
        Me.Label55.Text = "Tipo:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_MasterSlave_Tipo_Esegui
        '
        Me.BT_MasterSlave_Tipo_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_MasterSlave_Tipo_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_MasterSlave_Tipo_Esegui.Location = New System.Drawing.Point(184, 44)
        Me.BT_MasterSlave_Tipo_Esegui.Name = "BT_MasterSlave_Tipo_Esegui"
        Me.BT_MasterSlave_Tipo_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_MasterSlave_Tipo_Esegui.TabIndex = 41
        Me.BT_MasterSlave_Tipo_Esegui.Text = "Esegui"
        Me.BT_MasterSlave_Tipo_Esegui.UseVisualStyleBackColor = True
        '
        'Tab_Numeri
        '
        Me.Tab_Numeri.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Numeri.Controls.Add(Me.GroupBox_Echo)
        Me.Tab_Numeri.Controls.Add(Me.GroupBox_Apricancello)
        Me.Tab_Numeri.Controls.Add(Me.GroupBox_Master)
        Me.Tab_Numeri.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Numeri.Name = "Tab_Numeri"
        Me.Tab_Numeri.Size = New System.Drawing.Size(359, 372)
        Me.Tab_Numeri.TabIndex = 2
        Me.Tab_Numeri.Text = "Numeri di Telefono"
        '
        'GroupBox_Echo
        '
        Me.GroupBox_Echo.Controls.Add(Me.CMB_Avvisi_Echo_Numero)
        Me.GroupBox_Echo.Controls.Add(Me.Label60)
        Me.GroupBox_Echo.Controls.Add(Me.RD_Avvisi_Echo_Disattiva)
        Me.GroupBox_Echo.Controls.Add(Me.RD_Avvisi_Echo_Attiva)
        Me.GroupBox_Echo.Controls.Add(Me.BT_Avvisi_Echo_Esegui)
        Me.GroupBox_Echo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Echo.Location = New System.Drawing.Point(6, 266)
        Me.GroupBox_Echo.Name = "GroupBox_Echo"
        Me.GroupBox_Echo.Size = New System.Drawing.Size(346, 48)
        Me.GroupBox_Echo.TabIndex = 53
        Me.GroupBox_Echo.TabStop = False
        Me.GroupBox_Echo.Text = "Echo SMS ricevuti:"
        '
        'CMB_Avvisi_Echo_Numero
        '
        Me.CMB_Avvisi_Echo_Numero.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Avvisi_Echo_Numero.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Avvisi_Echo_Numero.FormattingEnabled = True
        Me.CMB_Avvisi_Echo_Numero.Location = New System.Drawing.Point(198, 15)
        Me.CMB_Avvisi_Echo_Numero.Name = "CMB_Avvisi_Echo_Numero"
        Me.CMB_Avvisi_Echo_Numero.Size = New System.Drawing.Size(53, 21)
        Me.CMB_Avvisi_Echo_Numero.TabIndex = 52
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(136, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(56, 20)
        Me.Label60.TabIndex = 53
        Me.Label60.Text = "Posizione:"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_Avvisi_Echo_Disattiva
        '
        Me.RD_Avvisi_Echo_Disattiva.AutoSize = True
        Me.RD_Avvisi_Echo_Disattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_Echo_Disattiva.Location = New System.Drawing.Point(64, 17)
        Me.RD_Avvisi_Echo_Disattiva.Name = "RD_Avvisi_Echo_Disattiva"
        Me.RD_Avvisi_Echo_Disattiva.Size = New System.Drawing.Size(66, 17)
        Me.RD_Avvisi_Echo_Disattiva.TabIndex = 53
        Me.RD_Avvisi_Echo_Disattiva.Text = "Disattiva"
        Me.RD_Avvisi_Echo_Disattiva.UseVisualStyleBackColor = True
        '
        'RD_Avvisi_Echo_Attiva
        '
        Me.RD_Avvisi_Echo_Attiva.AutoSize = True
        Me.RD_Avvisi_Echo_Attiva.Checked = True
        Me.RD_Avvisi_Echo_Attiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_Echo_Attiva.Location = New System.Drawing.Point(6, 17)
        Me.RD_Avvisi_Echo_Attiva.Name = "RD_Avvisi_Echo_Attiva"
        Me.RD_Avvisi_Echo_Attiva.Size = New System.Drawing.Size(52, 17)
        Me.RD_Avvisi_Echo_Attiva.TabIndex = 52
        Me.RD_Avvisi_Echo_Attiva.TabStop = True
        Me.RD_Avvisi_Echo_Attiva.Text = "Attiva"
        Me.RD_Avvisi_Echo_Attiva.UseVisualStyleBackColor = True
        '
        'BT_Avvisi_Echo_Esegui
        '
        Me.BT_Avvisi_Echo_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_Echo_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_Echo_Esegui.Location = New System.Drawing.Point(272, 15)
        Me.BT_Avvisi_Echo_Esegui.Name = "BT_Avvisi_Echo_Esegui"
        Me.BT_Avvisi_Echo_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_Echo_Esegui.TabIndex = 41
        Me.BT_Avvisi_Echo_Esegui.Text = "Esegui"
        Me.BT_Avvisi_Echo_Esegui.UseVisualStyleBackColor = True
        '
        'GroupBox_Apricancello
        '
        Me.GroupBox_Apricancello.Controls.Add(Me.TXT_NumeriTelefono_ApricancelloNome)
        Me.GroupBox_Apricancello.Controls.Add(Me.Label28)
        Me.GroupBox_Apricancello.Controls.Add(Me.RD_NumeriTelefono_ApricancelloRichiedi)
        Me.GroupBox_Apricancello.Controls.Add(Me.TXT_NumeriTelefono_ApricancelloNumero)
        Me.GroupBox_Apricancello.Controls.Add(Me.RD_NumeriTelefono_ApricancelloCanc)
        Me.GroupBox_Apricancello.Controls.Add(Me.Label25)
        Me.GroupBox_Apricancello.Controls.Add(Me.RD_NumeriTelefono_ApricancelloMem)
        Me.GroupBox_Apricancello.Controls.Add(Me.BT_NumeriTelefono_ApricancelloEsegui)
        Me.GroupBox_Apricancello.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Apricancello.Location = New System.Drawing.Point(6, 137)
        Me.GroupBox_Apricancello.Name = "GroupBox_Apricancello"
        Me.GroupBox_Apricancello.Size = New System.Drawing.Size(346, 123)
        Me.GroupBox_Apricancello.TabIndex = 52
        Me.GroupBox_Apricancello.TabStop = False
        Me.GroupBox_Apricancello.Text = "Numeri per Apricancello:"
        '
        'TXT_NumeriTelefono_ApricancelloNome
        '
        Me.TXT_NumeriTelefono_ApricancelloNome.Location = New System.Drawing.Point(61, 65)
        Me.TXT_NumeriTelefono_ApricancelloNome.Name = "TXT_NumeriTelefono_ApricancelloNome"
        Me.TXT_NumeriTelefono_ApricancelloNome.Size = New System.Drawing.Size(136, 20)
        Me.TXT_NumeriTelefono_ApricancelloNome.TabIndex = 57
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(8, 65)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 20)
        Me.Label28.TabIndex = 56
        Me.Label28.Text = "Nome:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_NumeriTelefono_ApricancelloRichiedi
        '
        Me.RD_NumeriTelefono_ApricancelloRichiedi.AutoSize = True
        Me.RD_NumeriTelefono_ApricancelloRichiedi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_NumeriTelefono_ApricancelloRichiedi.Location = New System.Drawing.Point(162, 19)
        Me.RD_NumeriTelefono_ApricancelloRichiedi.Name = "RD_NumeriTelefono_ApricancelloRichiedi"
        Me.RD_NumeriTelefono_ApricancelloRichiedi.Size = New System.Drawing.Size(135, 17)
        Me.RD_NumeriTelefono_ApricancelloRichiedi.TabIndex = 55
        Me.RD_NumeriTelefono_ApricancelloRichiedi.Text = "Richiedi Lista Completa"
        Me.RD_NumeriTelefono_ApricancelloRichiedi.UseVisualStyleBackColor = True
        '
        'TXT_NumeriTelefono_ApricancelloNumero
        '
        Me.TXT_NumeriTelefono_ApricancelloNumero.Location = New System.Drawing.Point(61, 42)
        Me.TXT_NumeriTelefono_ApricancelloNumero.Name = "TXT_NumeriTelefono_ApricancelloNumero"
        Me.TXT_NumeriTelefono_ApricancelloNumero.Size = New System.Drawing.Size(136, 20)
        Me.TXT_NumeriTelefono_ApricancelloNumero.TabIndex = 50
        '
        'RD_NumeriTelefono_ApricancelloCanc
        '
        Me.RD_NumeriTelefono_ApricancelloCanc.AutoSize = True
        Me.RD_NumeriTelefono_ApricancelloCanc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_NumeriTelefono_ApricancelloCanc.Location = New System.Drawing.Point(90, 19)
        Me.RD_NumeriTelefono_ApricancelloCanc.Name = "RD_NumeriTelefono_ApricancelloCanc"
        Me.RD_NumeriTelefono_ApricancelloCanc.Size = New System.Drawing.Size(66, 17)
        Me.RD_NumeriTelefono_ApricancelloCanc.TabIndex = 49
        Me.RD_NumeriTelefono_ApricancelloCanc.Text = "Cancella"
        Me.RD_NumeriTelefono_ApricancelloCanc.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(8, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 20)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "Numero:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_NumeriTelefono_ApricancelloMem
        '
        Me.RD_NumeriTelefono_ApricancelloMem.AutoSize = True
        Me.RD_NumeriTelefono_ApricancelloMem.Checked = True
        Me.RD_NumeriTelefono_ApricancelloMem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_NumeriTelefono_ApricancelloMem.Location = New System.Drawing.Point(9, 19)
        Me.RD_NumeriTelefono_ApricancelloMem.Name = "RD_NumeriTelefono_ApricancelloMem"
        Me.RD_NumeriTelefono_ApricancelloMem.Size = New System.Drawing.Size(75, 17)
        Me.RD_NumeriTelefono_ApricancelloMem.TabIndex = 42
        Me.RD_NumeriTelefono_ApricancelloMem.TabStop = True
        Me.RD_NumeriTelefono_ApricancelloMem.Text = "Memorizza"
        Me.RD_NumeriTelefono_ApricancelloMem.UseVisualStyleBackColor = True
        '
        'BT_NumeriTelefono_ApricancelloEsegui
        '
        Me.BT_NumeriTelefono_ApricancelloEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_NumeriTelefono_ApricancelloEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_NumeriTelefono_ApricancelloEsegui.Location = New System.Drawing.Point(137, 91)
        Me.BT_NumeriTelefono_ApricancelloEsegui.Name = "BT_NumeriTelefono_ApricancelloEsegui"
        Me.BT_NumeriTelefono_ApricancelloEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_NumeriTelefono_ApricancelloEsegui.TabIndex = 41
        Me.BT_NumeriTelefono_ApricancelloEsegui.Text = "Esegui"
        Me.BT_NumeriTelefono_ApricancelloEsegui.UseVisualStyleBackColor = True
        '
        'GroupBox_Master
        '
        Me.GroupBox_Master.Controls.Add(Me.TXT_NumeriTelefono_MasterNome)
        Me.GroupBox_Master.Controls.Add(Me.Label29)
        Me.GroupBox_Master.Controls.Add(Me.RD_NumeriTelefono_MasterRichiedi)
        Me.GroupBox_Master.Controls.Add(Me.TXT_NumeriTelefono_MasterNumero)
        Me.GroupBox_Master.Controls.Add(Me.Label24)
        Me.GroupBox_Master.Controls.Add(Me.RD_NumeriTelefono_MasterCanc)
        Me.GroupBox_Master.Controls.Add(Me.CMB_NumeriTelefono_MasterPos)
        Me.GroupBox_Master.Controls.Add(Me.Label23)
        Me.GroupBox_Master.Controls.Add(Me.RD_NumeriTelefono_MasterMem)
        Me.GroupBox_Master.Controls.Add(Me.BT_NumeriTelefono_MasterEsegui)
        Me.GroupBox_Master.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Master.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_Master.Name = "GroupBox_Master"
        Me.GroupBox_Master.Size = New System.Drawing.Size(346, 125)
        Me.GroupBox_Master.TabIndex = 49
        Me.GroupBox_Master.TabStop = False
        Me.GroupBox_Master.Text = "Numeri Master:"
        '
        'TXT_NumeriTelefono_MasterNome
        '
        Me.TXT_NumeriTelefono_MasterNome.Location = New System.Drawing.Point(61, 63)
        Me.TXT_NumeriTelefono_MasterNome.Name = "TXT_NumeriTelefono_MasterNome"
        Me.TXT_NumeriTelefono_MasterNome.Size = New System.Drawing.Size(136, 20)
        Me.TXT_NumeriTelefono_MasterNome.TabIndex = 59
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 63)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 20)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "Nome:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_NumeriTelefono_MasterRichiedi
        '
        Me.RD_NumeriTelefono_MasterRichiedi.AutoSize = True
        Me.RD_NumeriTelefono_MasterRichiedi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_NumeriTelefono_MasterRichiedi.Location = New System.Drawing.Point(162, 18)
        Me.RD_NumeriTelefono_MasterRichiedi.Name = "RD_NumeriTelefono_MasterRichiedi"
        Me.RD_NumeriTelefono_MasterRichiedi.Size = New System.Drawing.Size(135, 17)
        Me.RD_NumeriTelefono_MasterRichiedi.TabIndex = 54
        Me.RD_NumeriTelefono_MasterRichiedi.Text = "Richiedi Lista Completa"
        Me.RD_NumeriTelefono_MasterRichiedi.UseVisualStyleBackColor = True
        '
        'TXT_NumeriTelefono_MasterNumero
        '
        Me.TXT_NumeriTelefono_MasterNumero.Location = New System.Drawing.Point(61, 40)
        Me.TXT_NumeriTelefono_MasterNumero.Name = "TXT_NumeriTelefono_MasterNumero"
        Me.TXT_NumeriTelefono_MasterNumero.Size = New System.Drawing.Size(136, 20)
        Me.TXT_NumeriTelefono_MasterNumero.TabIndex = 53
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(8, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 20)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Numero:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_NumeriTelefono_MasterCanc
        '
        Me.RD_NumeriTelefono_MasterCanc.AutoSize = True
        Me.RD_NumeriTelefono_MasterCanc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_NumeriTelefono_MasterCanc.Location = New System.Drawing.Point(90, 19)
        Me.RD_NumeriTelefono_MasterCanc.Name = "RD_NumeriTelefono_MasterCanc"
        Me.RD_NumeriTelefono_MasterCanc.Size = New System.Drawing.Size(66, 17)
        Me.RD_NumeriTelefono_MasterCanc.TabIndex = 49
        Me.RD_NumeriTelefono_MasterCanc.Text = "Cancella"
        Me.RD_NumeriTelefono_MasterCanc.UseVisualStyleBackColor = True
        '
        'CMB_NumeriTelefono_MasterPos
        '
        Me.CMB_NumeriTelefono_MasterPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_NumeriTelefono_MasterPos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_NumeriTelefono_MasterPos.FormattingEnabled = True
        Me.CMB_NumeriTelefono_MasterPos.Location = New System.Drawing.Point(270, 39)
        Me.CMB_NumeriTelefono_MasterPos.Name = "CMB_NumeriTelefono_MasterPos"
        Me.CMB_NumeriTelefono_MasterPos.Size = New System.Drawing.Size(70, 21)
        Me.CMB_NumeriTelefono_MasterPos.TabIndex = 50
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(217, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 20)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Posizione:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_NumeriTelefono_MasterMem
        '
        Me.RD_NumeriTelefono_MasterMem.AutoSize = True
        Me.RD_NumeriTelefono_MasterMem.Checked = True
        Me.RD_NumeriTelefono_MasterMem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_NumeriTelefono_MasterMem.Location = New System.Drawing.Point(9, 19)
        Me.RD_NumeriTelefono_MasterMem.Name = "RD_NumeriTelefono_MasterMem"
        Me.RD_NumeriTelefono_MasterMem.Size = New System.Drawing.Size(75, 17)
        Me.RD_NumeriTelefono_MasterMem.TabIndex = 42
        Me.RD_NumeriTelefono_MasterMem.TabStop = True
        Me.RD_NumeriTelefono_MasterMem.Text = "Memorizza"
        Me.RD_NumeriTelefono_MasterMem.UseVisualStyleBackColor = True
        '
        'BT_NumeriTelefono_MasterEsegui
        '
        Me.BT_NumeriTelefono_MasterEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_NumeriTelefono_MasterEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_NumeriTelefono_MasterEsegui.Location = New System.Drawing.Point(137, 93)
        Me.BT_NumeriTelefono_MasterEsegui.Name = "BT_NumeriTelefono_MasterEsegui"
        Me.BT_NumeriTelefono_MasterEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_NumeriTelefono_MasterEsegui.TabIndex = 41
        Me.BT_NumeriTelefono_MasterEsegui.Text = "Esegui"
        Me.BT_NumeriTelefono_MasterEsegui.UseVisualStyleBackColor = True
        '
        'Tab_Ingressi
        '
        Me.Tab_Ingressi.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Ingressi.Controls.Add(Me.GroupBox_RipristinoInibizione)
        Me.Tab_Ingressi.Controls.Add(Me.GroupBox_LogicaAllarmi)
        Me.Tab_Ingressi.Controls.Add(Me.GroupBox_Tempistiche)
        Me.Tab_Ingressi.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Ingressi.Name = "Tab_Ingressi"
        Me.Tab_Ingressi.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Ingressi.Size = New System.Drawing.Size(359, 372)
        Me.Tab_Ingressi.TabIndex = 0
        Me.Tab_Ingressi.Text = "Ingressi"
        '
        'GroupBox_RipristinoInibizione
        '
        Me.GroupBox_RipristinoInibizione.Controls.Add(Me.RD_Ingressi_RipristinoDisattiva)
        Me.GroupBox_RipristinoInibizione.Controls.Add(Me.CMB_Ingressi_RipristinoInibizione)
        Me.GroupBox_RipristinoInibizione.Controls.Add(Me.Label64)
        Me.GroupBox_RipristinoInibizione.Controls.Add(Me.RD_Ingressi_RipristinoAttiva)
        Me.GroupBox_RipristinoInibizione.Controls.Add(Me.BT_Ingressi_RipristinoInibizione)
        Me.GroupBox_RipristinoInibizione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_RipristinoInibizione.Location = New System.Drawing.Point(6, 264)
        Me.GroupBox_RipristinoInibizione.Name = "GroupBox_RipristinoInibizione"
        Me.GroupBox_RipristinoInibizione.Size = New System.Drawing.Size(346, 102)
        Me.GroupBox_RipristinoInibizione.TabIndex = 47
        Me.GroupBox_RipristinoInibizione.TabStop = False
        Me.GroupBox_RipristinoInibizione.Text = "Ripristino tempo Inibizione su cambio stato Ingresso:"
        '
        'RD_Ingressi_RipristinoDisattiva
        '
        Me.RD_Ingressi_RipristinoDisattiva.AutoSize = True
        Me.RD_Ingressi_RipristinoDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_RipristinoDisattiva.Location = New System.Drawing.Point(96, 23)
        Me.RD_Ingressi_RipristinoDisattiva.Name = "RD_Ingressi_RipristinoDisattiva"
        Me.RD_Ingressi_RipristinoDisattiva.Size = New System.Drawing.Size(66, 17)
        Me.RD_Ingressi_RipristinoDisattiva.TabIndex = 49
        Me.RD_Ingressi_RipristinoDisattiva.Text = "Disattiva"
        Me.RD_Ingressi_RipristinoDisattiva.UseVisualStyleBackColor = True
        '
        'CMB_Ingressi_RipristinoInibizione
        '
        Me.CMB_Ingressi_RipristinoInibizione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Ingressi_RipristinoInibizione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Ingressi_RipristinoInibizione.FormattingEnabled = True
        Me.CMB_Ingressi_RipristinoInibizione.Location = New System.Drawing.Point(62, 46)
        Me.CMB_Ingressi_RipristinoInibizione.Name = "CMB_Ingressi_RipristinoInibizione"
        Me.CMB_Ingressi_RipristinoInibizione.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Ingressi_RipristinoInibizione.TabIndex = 45
        '
        'Label64
        '
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(9, 45)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 20)
        Me.Label64.TabIndex = 46
        Me.Label64.Text = "Ingresso:"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_Ingressi_RipristinoAttiva
        '
        Me.RD_Ingressi_RipristinoAttiva.AutoSize = True
        Me.RD_Ingressi_RipristinoAttiva.Checked = True
        Me.RD_Ingressi_RipristinoAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_RipristinoAttiva.Location = New System.Drawing.Point(12, 23)
        Me.RD_Ingressi_RipristinoAttiva.Name = "RD_Ingressi_RipristinoAttiva"
        Me.RD_Ingressi_RipristinoAttiva.Size = New System.Drawing.Size(55, 17)
        Me.RD_Ingressi_RipristinoAttiva.TabIndex = 42
        Me.RD_Ingressi_RipristinoAttiva.TabStop = True
        Me.RD_Ingressi_RipristinoAttiva.Text = "Attiva "
        Me.RD_Ingressi_RipristinoAttiva.UseVisualStyleBackColor = True
        '
        'BT_Ingressi_RipristinoInibizione
        '
        Me.BT_Ingressi_RipristinoInibizione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Ingressi_RipristinoInibizione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Ingressi_RipristinoInibizione.Location = New System.Drawing.Point(140, 76)
        Me.BT_Ingressi_RipristinoInibizione.Name = "BT_Ingressi_RipristinoInibizione"
        Me.BT_Ingressi_RipristinoInibizione.Size = New System.Drawing.Size(60, 20)
        Me.BT_Ingressi_RipristinoInibizione.TabIndex = 41
        Me.BT_Ingressi_RipristinoInibizione.Text = "Esegui"
        Me.BT_Ingressi_RipristinoInibizione.UseVisualStyleBackColor = True
        '
        'GroupBox_LogicaAllarmi
        '
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.CHK_Ingressi_LogicaRichiedi)
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.RD_Ingressi_AllarmeVariazione)
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.RD_Ingressi_AllarmeAlto)
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.CMB_Ingressi_AllarmeIngresso)
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.RD_Ingressi_AllarmeBasso)
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.Label16)
        Me.GroupBox_LogicaAllarmi.Controls.Add(Me.BT_Ingressi_AllarmeEsegui)
        Me.GroupBox_LogicaAllarmi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_LogicaAllarmi.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_LogicaAllarmi.Name = "GroupBox_LogicaAllarmi"
        Me.GroupBox_LogicaAllarmi.Size = New System.Drawing.Size(346, 115)
        Me.GroupBox_LogicaAllarmi.TabIndex = 46
        Me.GroupBox_LogicaAllarmi.TabStop = False
    End Sub

End Class
