Partial Class Frm_Menu
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Menu))
        '
        'BT_AnnullaApricancello
        '
        Me.BT_AnnullaApricancello.Enabled = False
        Me.BT_AnnullaApricancello.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_AnnullaApricancello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_AnnullaApricancello.Location = New System.Drawing.Point(180, 285)
        Me.BT_AnnullaApricancello.Name = "BT_AnnullaApricancello"
        Me.BT_AnnullaApricancello.Size = New System.Drawing.Size(88, 20)
        Me.BT_AnnullaApricancello.TabIndex = 77
        Me.BT_AnnullaApricancello.Text = "Annulla"
        Me.BT_AnnullaApricancello.UseVisualStyleBackColor = True
        '
        'BT_SalvaApricancello
        '
        Me.BT_SalvaApricancello.Enabled = False
        Me.BT_SalvaApricancello.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_SalvaApricancello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_SalvaApricancello.Location = New System.Drawing.Point(180, 309)
        Me.BT_SalvaApricancello.Name = "BT_SalvaApricancello"
        Me.BT_SalvaApricancello.Size = New System.Drawing.Size(88, 20)
        Me.BT_SalvaApricancello.TabIndex = 76
        Me.BT_SalvaApricancello.Text = "Salva"
        Me.BT_SalvaApricancello.UseVisualStyleBackColor = True
        '
        'TXT_NomeApricancello
        '
        Me.TXT_NomeApricancello.Enabled = False
        Me.TXT_NomeApricancello.Location = New System.Drawing.Point(59, 309)
        Me.TXT_NomeApricancello.Name = "TXT_NomeApricancello"
        Me.TXT_NomeApricancello.Size = New System.Drawing.Size(118, 20)
        Me.TXT_NomeApricancello.TabIndex = 75
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 309)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 20)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Nome:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_NumeroApricancello
        '
        Me.TXT_NumeroApricancello.BackColor = System.Drawing.Color.Ivory
        Me.TXT_NumeroApricancello.Enabled = False
        Me.TXT_NumeroApricancello.Location = New System.Drawing.Point(59, 286)
        Me.TXT_NumeroApricancello.Name = "TXT_NumeroApricancello"
        Me.TXT_NumeroApricancello.ReadOnly = True
        Me.TXT_NumeroApricancello.Size = New System.Drawing.Size(118, 20)
        Me.TXT_NumeroApricancello.TabIndex = 73
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 286)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Numero:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_PulisciApricancello
        '
        Me.BT_PulisciApricancello.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_PulisciApricancello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_PulisciApricancello.Location = New System.Drawing.Point(6, 335)
        Me.BT_PulisciApricancello.Name = "BT_PulisciApricancello"
        Me.BT_PulisciApricancello.Size = New System.Drawing.Size(262, 31)
        Me.BT_PulisciApricancello.TabIndex = 50
        Me.BT_PulisciApricancello.Text = "Pulisci Lista"
        Me.BT_PulisciApricancello.UseVisualStyleBackColor = True
        '
        'Label_Apricancello
        '
        Me.Label_Apricancello.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Apricancello.Location = New System.Drawing.Point(6, 6)
        Me.Label_Apricancello.Name = "Label_Apricancello"
        Me.Label_Apricancello.Size = New System.Drawing.Size(262, 54)
        Me.Label_Apricancello.TabIndex = 47
        Me.Label_Apricancello.Text = "Lista dei numeri Apricancello attivi all'interno del sistema di telecontrollo. Su" & _
            " questi numeri è consentita solo l'attivazione della prima uscita mediante chiama" & _
            "ta."
        Me.Label_Apricancello.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Tab_Stato
        '
        Me.Tab_Stato.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Stato.Controls.Add(Me.GroupBox_Scheda_Allarme)
        Me.Tab_Stato.Controls.Add(Me.GroupBox_Scheda_Info)
        Me.Tab_Stato.Controls.Add(Me.GroupBox_Scheda_Temp)
        Me.Tab_Stato.Controls.Add(Me.BT_AttivaMonitor)
        Me.Tab_Stato.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Stato.Name = "Tab_Stato"
        Me.Tab_Stato.Size = New System.Drawing.Size(275, 372)
        Me.Tab_Stato.TabIndex = 2
        Me.Tab_Stato.Text = "Stato Sistema"
        '
        'GroupBox_Scheda_Allarme
        '
        Me.GroupBox_Scheda_Allarme.Controls.Add(Me.TXT_AllarmeMAX)
        Me.GroupBox_Scheda_Allarme.Controls.Add(Me.Label46)
        Me.GroupBox_Scheda_Allarme.Controls.Add(Me.TXT_AllarmeMIN)
        Me.GroupBox_Scheda_Allarme.Controls.Add(Me.Label47)
        Me.GroupBox_Scheda_Allarme.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Scheda_Allarme.Location = New System.Drawing.Point(6, 290)
        Me.GroupBox_Scheda_Allarme.Name = "GroupBox_Scheda_Allarme"
        Me.GroupBox_Scheda_Allarme.Size = New System.Drawing.Size(262, 76)
        Me.GroupBox_Scheda_Allarme.TabIndex = 56
        Me.GroupBox_Scheda_Allarme.TabStop = False
        Me.GroupBox_Scheda_Allarme.Text = "Soglie Allarme Temperatura:"
        '
        'TXT_AllarmeMAX
        '
        Me.TXT_AllarmeMAX.BackColor = System.Drawing.Color.Ivory
        Me.TXT_AllarmeMAX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_AllarmeMAX.Location = New System.Drawing.Point(135, 42)
        Me.TXT_AllarmeMAX.MaxLength = 5
        Me.TXT_AllarmeMAX.Name = "TXT_AllarmeMAX"
        Me.TXT_AllarmeMAX.ReadOnly = True
        Me.TXT_AllarmeMAX.Size = New System.Drawing.Size(100, 20)
        Me.TXT_AllarmeMAX.TabIndex = 55
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(6, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(123, 20)
        Me.Label46.TabIndex = 54
        Me.Label46.Text = "Allarme Temp. Minima:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_AllarmeMIN
        '
        Me.TXT_AllarmeMIN.BackColor = System.Drawing.Color.Ivory
        Me.TXT_AllarmeMIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_AllarmeMIN.Location = New System.Drawing.Point(135, 16)
        Me.TXT_AllarmeMIN.MaxLength = 5
        Me.TXT_AllarmeMIN.Name = "TXT_AllarmeMIN"
        Me.TXT_AllarmeMIN.ReadOnly = True
        Me.TXT_AllarmeMIN.Size = New System.Drawing.Size(100, 20)
        Me.TXT_AllarmeMIN.TabIndex = 55
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(6, 42)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(123, 20)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "Allarme Temp. Massima:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_Scheda_Info
        '
        Me.GroupBox_Scheda_Info.Controls.Add(Me.Label38)
        Me.GroupBox_Scheda_Info.Controls.Add(Me.TXT_Modalita)
        Me.GroupBox_Scheda_Info.Controls.Add(Me.Label41)
        Me.GroupBox_Scheda_Info.Controls.Add(Me.TXT_Allarme)
        Me.GroupBox_Scheda_Info.Controls.Add(Me.Label42)
        Me.GroupBox_Scheda_Info.Controls.Add(Me.TXT_SogliaTemp)
        Me.GroupBox_Scheda_Info.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Scheda_Info.Location = New System.Drawing.Point(6, 82)
        Me.GroupBox_Scheda_Info.Name = "GroupBox_Scheda_Info"
        Me.GroupBox_Scheda_Info.Size = New System.Drawing.Size(262, 98)
        Me.GroupBox_Scheda_Info.TabIndex = 54
        Me.GroupBox_Scheda_Info.TabStop = False
        Me.GroupBox_Scheda_Info.Text = "Infomazioni:"
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(6, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 20)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "Modalità:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Modalita
        '
        Me.TXT_Modalita.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Modalita.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Modalita.Location = New System.Drawing.Point(135, 16)
        Me.TXT_Modalita.MaxLength = 5
        Me.TXT_Modalita.Name = "TXT_Modalita"
        Me.TXT_Modalita.ReadOnly = True
        Me.TXT_Modalita.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Modalita.TabIndex = 55
        '
        'Label41
        '
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(6, 42)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 20)
        Me.Label41.TabIndex = 54
        Me.Label41.Text = "Allarme:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Allarme
        '
        Me.TXT_Allarme.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Allarme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Allarme.Location = New System.Drawing.Point(135, 42)
        Me.TXT_Allarme.MaxLength = 5
        Me.TXT_Allarme.Name = "TXT_Allarme"
        Me.TXT_Allarme.ReadOnly = True
        Me.TXT_Allarme.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Allarme.TabIndex = 55
        '
        'Label42
        '
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 68)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 20)
        Me.Label42.TabIndex = 54
        Me.Label42.Text = "Soglia Temp."
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_SogliaTemp
        '
        Me.TXT_SogliaTemp.BackColor = System.Drawing.Color.Ivory
        Me.TXT_SogliaTemp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_SogliaTemp.Location = New System.Drawing.Point(135, 68)
        Me.TXT_SogliaTemp.MaxLength = 5
        Me.TXT_SogliaTemp.Name = "TXT_SogliaTemp"
        Me.TXT_SogliaTemp.ReadOnly = True
        Me.TXT_SogliaTemp.Size = New System.Drawing.Size(100, 20)
        Me.TXT_SogliaTemp.TabIndex = 55
        '
        'GroupBox_Scheda_Temp
        '
        Me.GroupBox_Scheda_Temp.Controls.Add(Me.TXT_Attuale)
        Me.GroupBox_Scheda_Temp.Controls.Add(Me.Label43)
        Me.GroupBox_Scheda_Temp.Controls.Add(Me.Label44)
        Me.GroupBox_Scheda_Temp.Controls.Add(Me.TXT_Minima)
        Me.GroupBox_Scheda_Temp.Controls.Add(Me.TXT_Massima)
        Me.GroupBox_Scheda_Temp.Controls.Add(Me.Label45)
        Me.GroupBox_Scheda_Temp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Scheda_Temp.Location = New System.Drawing.Point(6, 186)
        Me.GroupBox_Scheda_Temp.Name = "GroupBox_Scheda_Temp"
        Me.GroupBox_Scheda_Temp.Size = New System.Drawing.Size(262, 98)
        Me.GroupBox_Scheda_Temp.TabIndex = 55
        Me.GroupBox_Scheda_Temp.TabStop = False
        Me.GroupBox_Scheda_Temp.Text = "Temperature Registrate:"
        '
        'TXT_Attuale
        '
        Me.TXT_Attuale.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Attuale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Attuale.Location = New System.Drawing.Point(135, 16)
        Me.TXT_Attuale.MaxLength = 5
        Me.TXT_Attuale.Name = "TXT_Attuale"
        Me.TXT_Attuale.ReadOnly = True
        Me.TXT_Attuale.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Attuale.TabIndex = 55
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(5, 17)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 20)
        Me.Label43.TabIndex = 54
        Me.Label43.Text = "Temp Attuale:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(5, 44)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(85, 20)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "Temp Minima:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Minima
        '
        Me.TXT_Minima.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Minima.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Minima.Location = New System.Drawing.Point(135, 43)
        Me.TXT_Minima.MaxLength = 5
        Me.TXT_Minima.Name = "TXT_Minima"
        Me.TXT_Minima.ReadOnly = True
        Me.TXT_Minima.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Minima.TabIndex = 55
        '
        'TXT_Massima
        '
        Me.TXT_Massima.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Massima.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Massima.Location = New System.Drawing.Point(135, 72)
        Me.TXT_Massima.MaxLength = 5
        Me.TXT_Massima.Name = "TXT_Massima"
        Me.TXT_Massima.ReadOnly = True
        Me.TXT_Massima.Size = New System.Drawing.Size(100, 20)
        Me.TXT_Massima.TabIndex = 55
        '
        'Label45
        '
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(5, 73)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(85, 20)
        Me.Label45.TabIndex = 54
        Me.Label45.Text = "Temp. Massima:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_AttivaMonitor
        '
        Me.BT_AttivaMonitor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_AttivaMonitor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_AttivaMonitor.Location = New System.Drawing.Point(6, 6)
        Me.BT_AttivaMonitor.Name = "BT_AttivaMonitor"
        Me.BT_AttivaMonitor.Size = New System.Drawing.Size(262, 70)
        Me.BT_AttivaMonitor.TabIndex = 54
        Me.BT_AttivaMonitor.Text = "Attiva Monitor di Stato"
        Me.BT_AttivaMonitor.UseVisualStyleBackColor = True
        '
        'PictureBox
        '
        Me.PictureBox.InitialImage = CType(resources.GetObject("PictureBox.InitialImage"), System.Drawing.Image)
        Me.PictureBox.Location = New System.Drawing.Point(378, 34)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(284, 60)
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox.TabIndex = 52
        Me.PictureBox.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Esci, Me.Tool_Configura, Me.Database, Me.Tool_Info})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(673, 24)
        Me.MenuStrip1.TabIndex = 53
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Tool_Esci
        '
        Me.Tool_Esci.Name = "Tool_Esci"
        Me.Tool_Esci.Size = New System.Drawing.Size(39, 20)
        Me.Tool_Esci.Text = "Esci"
        '
        'Tool_Configura
        '
        Me.Tool_Configura.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Config_Tecnico, Me.Menu_Config_Lingua})
        Me.Tool_Configura.Name = "Tool_Configura"
        Me.Tool_Configura.Size = New System.Drawing.Size(100, 20)
        Me.Tool_Configura.Text = "Configurazione"
        '
        'Menu_Config_Tecnico
        '
        Me.Menu_Config_Tecnico.CheckOnClick = True
        Me.Menu_Config_Tecnico.Name = "Menu_Config_Tecnico"
        Me.Menu_Config_Tecnico.Size = New System.Drawing.Size(164, 22)
        Me.Menu_Config_Tecnico.Text = "Funzioni Tecnico"
        '
        'Menu_Config_Lingua
        '
        Me.Menu_Config_Lingua.Name = "Menu_Config_Lingua"
        Me.Menu_Config_Lingua.Size = New System.Drawing.Size(164, 22)
        Me.Menu_Config_Lingua.Text = "Lingua"
        '
        'Database
        '
        Me.Database.Name = "Database"
        Me.Database.Size = New System.Drawing.Size(67, 20)
        Me.Database.Text = "Database"
        '
        'Tool_Info
        '
        Me.Tool_Info.Name = "Tool_Info"
        Me.Tool_Info.Size = New System.Drawing.Size(24, 20)
        Me.Tool_Info.Text = "?"
        '
        'BT_LOG_esteso
        '
        Me.BT_LOG_esteso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_LOG_esteso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_LOG_esteso.Location = New System.Drawing.Point(7, 679)
        Me.BT_LOG_esteso.Name = "BT_LOG_esteso"
        Me.BT_LOG_esteso.Size = New System.Drawing.Size(656, 23)
        Me.BT_LOG_esteso.TabIndex = 54
        Me.BT_LOG_esteso.Text = "Attiva LOG esteso"
        Me.BT_LOG_esteso.UseVisualStyleBackColor = True
        '
        'TXT_LOG
        '
        Me.TXT_LOG.BackColor = System.Drawing.Color.Ivory
        Me.TXT_LOG.Location = New System.Drawing.Point(687, 37)
        Me.TXT_LOG.Multiline = True
        Me.TXT_LOG.Name = "TXT_LOG"
        Me.TXT_LOG.ReadOnly = True
        Me.TXT_LOG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_LOG.Size = New System.Drawing.Size(317, 665)
        Me.TXT_LOG.TabIndex = 55
        '
        'ToolTip1
        '
        Me.ToolTip1.Tag = ""
        '
        'Frm_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(673, 729)
        Me.Controls.Add(Me.TXT_LOG)
        Me.Controls.Add(Me.BT_LOG_esteso)
        Me.Controls.Add(Me.PictureBox)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BT_Pulisci)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TXT_LOG_PassoPasso)
        Me.Controls.Add(Me.BT_Refresh)
        Me.Controls.Add(Me.CMB_COM)
        Me.Controls.Add(Me.LBL_COM)
        Me.Controls.Add(Me.CMB_Baud)
        Me.Controls.Add(Me.LBL_Baud)
        Me.Controls.Add(Me.BT_ApriCOM)
        Me.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Frm_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuratore VELVATEC"
        Me.StatusBar1.ResumeLayout(False)
        Me.StatusBar1.PerformLayout()
        Me.GroupBox_Password.ResumeLayout(False)
        Me.GroupBox_Password.PerformLayout()
        Me.GroupBox_AvvisiSMS.ResumeLayout(False)
        Me.GroupBox_AvvisiSMS.PerformLayout()
        Me.GroupBox_AvvisiChiamata.ResumeLayout(False)
        Me.GroupBox_AvvisiChiamata.PerformLayout()
        Me.GroupBox_TestoSMS_AllarmeIN12.ResumeLayout(False)
        Me.GroupBox_TestoSMS_AllarmeIN12.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Info.ResumeLayout(False)
        Me.Tab_Info.PerformLayout()
        Me.GroupBox_Alimentazione.ResumeLayout(False)
        Me.GroupBox_ReteGSM.ResumeLayout(False)
        CType(Me.PictureBox_GSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_PasswordConfig.ResumeLayout(False)
        Me.GroupBox_PasswordConfig.PerformLayout()
        Me.GroupBox_SchedaTecnica.ResumeLayout(False)
        Me.GroupBox_SchedaTecnica.PerformLayout()
        Me.GroupBox_Ripristino.ResumeLayout(False)
        Me.Tab_MasterSlave.ResumeLayout(False)
        Me.GroupBox_TempoUscitaMaster.ResumeLayout(False)
        Me.GroupBox_TempisticheChiamata.ResumeLayout(False)
        Me.GroupBox_TempisticheChiamata.PerformLayout()
        Me.GroupBox_TipoDisp.ResumeLayout(False)
        Me.GroupBox_TipoDisp.PerformLayout()
        Me.Tab_Numeri.ResumeLayout(False)
        Me.GroupBox_Echo.ResumeLayout(False)
        Me.GroupBox_Echo.PerformLayout()
        Me.GroupBox_Apricancello.ResumeLayout(False)
        Me.GroupBox_Apricancello.PerformLayout()
        Me.GroupBox_Master.ResumeLayout(False)
        Me.GroupBox_Master.PerformLayout()
        Me.Tab_Ingressi.ResumeLayout(False)
        Me.GroupBox_RipristinoInibizione.ResumeLayout(False)
        Me.GroupBox_RipristinoInibizione.PerformLayout()
        Me.GroupBox_LogicaAllarmi.ResumeLayout(False)
        Me.GroupBox_LogicaAllarmi.PerformLayout()
        Me.GroupBox_Tempistiche.ResumeLayout(False)
        Me.GroupBox_Tempistiche.PerformLayout()
        Me.Tab_Uscite.ResumeLayout(False)
        Me.GroupBox_TempoApricancello.ResumeLayout(False)
        Me.GroupBox_RipristinoAvvio.ResumeLayout(False)
        Me.GroupBox_RipristinoAvvio.PerformLayout()
        Me.GroupBox_ControlloManuale.ResumeLayout(False)
        Me.GroupBox_ControlloManuale.PerformLayout()
        Me.Tab_InOut.ResumeLayout(False)
        Me.GroupBox_InOut_Stato.ResumeLayout(False)
        Me.GroupBox_InOut_Associazione.ResumeLayout(False)
        Me.GroupBox_InOut_Associazione.PerformLayout()
        Me.Tab_DTMF.ResumeLayout(False)
        Me.GroupBox_DTMFFiltro.ResumeLayout(False)
        Me.GroupBox_DTMFFiltro.PerformLayout()
        Me.GroupBox_DTMFPassword.ResumeLayout(False)
        Me.GroupBox_DTMFPassword.PerformLayout()
        Me.GroupBox_DTMFRele.ResumeLayout(False)
        Me.GroupBox_DTMFRele.PerformLayout()
        Me.Tab_Avvisi.ResumeLayout(False)
        Me.GroupBox_AvvisiRete.ResumeLayout(False)
        Me.GroupBox_AvvisiRete.PerformLayout()
        Me.Tab_LimiteAvvisi.ResumeLayout(False)
        Me.GroupBox_Avvisi_LimiteSMS.ResumeLayout(False)
        Me.GroupBox_Avvisi_LimiteChiamata.ResumeLayout(False)
        Me.GroupBox_Avvisi_LimiteChiamata.PerformLayout()
        Me.Tab_TestoSMS.ResumeLayout(False)
        Me.GroupBox_Testo_Startup.ResumeLayout(False)
        Me.GroupBox_Testo_Startup.PerformLayout()
        Me.GroupBox_Testo_VELVATEC139.ResumeLayout(False)
        Me.GroupBox_Testo_VELVATEC139.PerformLayout()
        Me.Tab_Funz.ResumeLayout(False)
        Me.GroupBox_Temperatura.ResumeLayout(False)
        Me.GroupBox_TempoInibizione.ResumeLayout(False)
        Me.GroupBox_AllarmeTemperatura.ResumeLayout(False)
        Me.GroupBox_Modalita.ResumeLayout(False)
        Me.GroupBox_Modalita.PerformLayout()
        Me.Tab_PWR.ResumeLayout(False)
        Me.GroupBox_MancanzaAlim.ResumeLayout(False)
        Me.GroupBox_MancanzaAlim.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Tab_Master.ResumeLayout(False)
        Me.Tab_Master.PerformLayout()
        Me.Tab_Apricancello.ResumeLayout(False)
        Me.Tab_Apricancello.PerformLayout()
        Me.Tab_Stato.ResumeLayout(False)
        Me.GroupBox_Scheda_Allarme.ResumeLayout(False)
        Me.GroupBox_Scheda_Allarme.PerformLayout()
        Me.GroupBox_Scheda_Info.ResumeLayout(False)
        Me.GroupBox_Scheda_Info.PerformLayout()
        Me.GroupBox_Scheda_Temp.ResumeLayout(False)
        Me.GroupBox_Scheda_Temp.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
