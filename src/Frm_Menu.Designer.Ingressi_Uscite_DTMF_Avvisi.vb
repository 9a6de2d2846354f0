Partial Class Frm_Menu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'GroupBox_LogicaAllarmi
        '
        Me.GroupBox_LogicaAllarmi.Text = "Logica di Allarme:"
        '
        'CHK_Ingressi_LogicaRichiedi
        '
        Me.CHK_Ingressi_LogicaRichiedi.AutoSize = True
        Me.CHK_Ingressi_LogicaRichiedi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Ingressi_LogicaRichiedi.Location = New System.Drawing.Point(12, 20)
        Me.CHK_Ingressi_LogicaRichiedi.Name = "CHK_Ingressi_LogicaRichiedi"
        Me.CHK_Ingressi_LogicaRichiedi.Size = New System.Drawing.Size(154, 17)
        Me.CHK_Ingressi_LogicaRichiedi.TabIndex = 52
        Me.CHK_Ingressi_LogicaRichiedi.Text = "Richiedi livelli logici ingressi"
        Me.CHK_Ingressi_LogicaRichiedi.UseVisualStyleBackColor = True
        '
        'RD_Ingressi_AllarmeVariazione
        '
        Me.RD_Ingressi_AllarmeVariazione.AutoSize = True
        Me.RD_Ingressi_AllarmeVariazione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_AllarmeVariazione.Location = New System.Drawing.Point(157, 64)
        Me.RD_Ingressi_AllarmeVariazione.Name = "RD_Ingressi_AllarmeVariazione"
        Me.RD_Ingressi_AllarmeVariazione.Size = New System.Drawing.Size(74, 17)
        Me.RD_Ingressi_AllarmeVariazione.TabIndex = 47
        Me.RD_Ingressi_AllarmeVariazione.Text = "Variazione"
        Me.RD_Ingressi_AllarmeVariazione.UseVisualStyleBackColor = True
        '
        'RD_Ingressi_AllarmeAlto
        '
        Me.RD_Ingressi_AllarmeAlto.AutoSize = True
        Me.RD_Ingressi_AllarmeAlto.Checked = True
        Me.RD_Ingressi_AllarmeAlto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_AllarmeAlto.Location = New System.Drawing.Point(10, 64)
        Me.RD_Ingressi_AllarmeAlto.Name = "RD_Ingressi_AllarmeAlto"
        Me.RD_Ingressi_AllarmeAlto.Size = New System.Drawing.Size(43, 17)
        Me.RD_Ingressi_AllarmeAlto.TabIndex = 49
        Me.RD_Ingressi_AllarmeAlto.TabStop = True
        Me.RD_Ingressi_AllarmeAlto.Text = "Alto"
        Me.RD_Ingressi_AllarmeAlto.UseVisualStyleBackColor = True
        '
        'CMB_Ingressi_AllarmeIngresso
        '
        Me.CMB_Ingressi_AllarmeIngresso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Ingressi_AllarmeIngresso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Ingressi_AllarmeIngresso.FormattingEnabled = True
        Me.CMB_Ingressi_AllarmeIngresso.Location = New System.Drawing.Point(62, 41)
        Me.CMB_Ingressi_AllarmeIngresso.Name = "CMB_Ingressi_AllarmeIngresso"
        Me.CMB_Ingressi_AllarmeIngresso.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Ingressi_AllarmeIngresso.TabIndex = 45
        '
        'RD_Ingressi_AllarmeBasso
        '
        Me.RD_Ingressi_AllarmeBasso.AutoSize = True
        Me.RD_Ingressi_AllarmeBasso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_AllarmeBasso.Location = New System.Drawing.Point(78, 65)
        Me.RD_Ingressi_AllarmeBasso.Name = "RD_Ingressi_AllarmeBasso"
        Me.RD_Ingressi_AllarmeBasso.Size = New System.Drawing.Size(54, 17)
        Me.RD_Ingressi_AllarmeBasso.TabIndex = 42
        Me.RD_Ingressi_AllarmeBasso.Text = "Basso"
        Me.RD_Ingressi_AllarmeBasso.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(9, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 20)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Ingresso:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Ingressi_AllarmeEsegui
        '
        Me.BT_Ingressi_AllarmeEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Ingressi_AllarmeEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Ingressi_AllarmeEsegui.Location = New System.Drawing.Point(140, 89)
        Me.BT_Ingressi_AllarmeEsegui.Name = "BT_Ingressi_AllarmeEsegui"
        Me.BT_Ingressi_AllarmeEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Ingressi_AllarmeEsegui.TabIndex = 41
        Me.BT_Ingressi_AllarmeEsegui.Text = "Esegui"
        Me.BT_Ingressi_AllarmeEsegui.UseVisualStyleBackColor = True
        '
        'GroupBox_Tempistiche
        '
        Me.GroupBox_Tempistiche.Controls.Add(Me.CHK_Ingressi_TempoRichiedi)
        Me.GroupBox_Tempistiche.Controls.Add(Me.LBL_Ingressi_TempoTempo)
        Me.GroupBox_Tempistiche.Controls.Add(Me.RD_Ingressi_TempoOsservazione)
        Me.GroupBox_Tempistiche.Controls.Add(Me.CMB_Ingressi_TempoTempo)
        Me.GroupBox_Tempistiche.Controls.Add(Me.Label12)
        Me.GroupBox_Tempistiche.Controls.Add(Me.CMB_Ingressi_TempoIngresso)
        Me.GroupBox_Tempistiche.Controls.Add(Me.Label14)
        Me.GroupBox_Tempistiche.Controls.Add(Me.RD_Ingressi_TempoInibizione)
        Me.GroupBox_Tempistiche.Controls.Add(Me.BT_Ingressi_TempoEsegui)
        Me.GroupBox_Tempistiche.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Tempistiche.Location = New System.Drawing.Point(6, 127)
        Me.GroupBox_Tempistiche.Name = "GroupBox_Tempistiche"
        Me.GroupBox_Tempistiche.Size = New System.Drawing.Size(346, 131)
        Me.GroupBox_Tempistiche.TabIndex = 45
        Me.GroupBox_Tempistiche.TabStop = False
        Me.GroupBox_Tempistiche.Text = "Tempistiche:"
        '
        'CHK_Ingressi_TempoRichiedi
        '
        Me.CHK_Ingressi_TempoRichiedi.AutoSize = True
        Me.CHK_Ingressi_TempoRichiedi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Ingressi_TempoRichiedi.Location = New System.Drawing.Point(12, 19)
        Me.CHK_Ingressi_TempoRichiedi.Name = "CHK_Ingressi_TempoRichiedi"
        Me.CHK_Ingressi_TempoRichiedi.Size = New System.Drawing.Size(136, 17)
        Me.CHK_Ingressi_TempoRichiedi.TabIndex = 51
        Me.CHK_Ingressi_TempoRichiedi.Text = "Richiedi tempi impostati"
        Me.CHK_Ingressi_TempoRichiedi.UseVisualStyleBackColor = True
        '
        'LBL_Ingressi_TempoTempo
        '
        Me.LBL_Ingressi_TempoTempo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBL_Ingressi_TempoTempo.Location = New System.Drawing.Point(273, 79)
        Me.LBL_Ingressi_TempoTempo.Name = "LBL_Ingressi_TempoTempo"
        Me.LBL_Ingressi_TempoTempo.Size = New System.Drawing.Size(47, 20)
        Me.LBL_Ingressi_TempoTempo.TabIndex = 50
        Me.LBL_Ingressi_TempoTempo.Text = "Minuti"
        Me.LBL_Ingressi_TempoTempo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_Ingressi_TempoOsservazione
        '
        Me.RD_Ingressi_TempoOsservazione.AutoSize = True
        Me.RD_Ingressi_TempoOsservazione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_TempoOsservazione.Location = New System.Drawing.Point(11, 55)
        Me.RD_Ingressi_TempoOsservazione.Name = "RD_Ingressi_TempoOsservazione"
        Me.RD_Ingressi_TempoOsservazione.Size = New System.Drawing.Size(136, 17)
        Me.RD_Ingressi_TempoOsservazione.TabIndex = 49
        Me.RD_Ingressi_TempoOsservazione.Text = "Tempo di Osservazione"
        Me.RD_Ingressi_TempoOsservazione.UseVisualStyleBackColor = True
        '
        'CMB_Ingressi_TempoTempo
        '
        Me.CMB_Ingressi_TempoTempo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Ingressi_TempoTempo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Ingressi_TempoTempo.FormattingEnabled = True
        Me.CMB_Ingressi_TempoTempo.Location = New System.Drawing.Point(197, 78)
        Me.CMB_Ingressi_TempoTempo.Name = "CMB_Ingressi_TempoTempo"
        Me.CMB_Ingressi_TempoTempo.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Ingressi_TempoTempo.TabIndex = 47
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(153, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 20)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Tempo:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Ingressi_TempoIngresso
        '
        Me.CMB_Ingressi_TempoIngresso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Ingressi_TempoIngresso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Ingressi_TempoIngresso.FormattingEnabled = True
        Me.CMB_Ingressi_TempoIngresso.Location = New System.Drawing.Point(62, 78)
        Me.CMB_Ingressi_TempoIngresso.Name = "CMB_Ingressi_TempoIngresso"
        Me.CMB_Ingressi_TempoIngresso.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Ingressi_TempoIngresso.TabIndex = 45
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(9, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 20)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Ingresso:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_Ingressi_TempoInibizione
        '
        Me.RD_Ingressi_TempoInibizione.AutoSize = True
        Me.RD_Ingressi_TempoInibizione.Checked = True
        Me.RD_Ingressi_TempoInibizione.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Ingressi_TempoInibizione.Location = New System.Drawing.Point(11, 38)
        Me.RD_Ingressi_TempoInibizione.Name = "RD_Ingressi_TempoInibizione"
        Me.RD_Ingressi_TempoInibizione.Size = New System.Drawing.Size(116, 17)
        Me.RD_Ingressi_TempoInibizione.TabIndex = 42
        Me.RD_Ingressi_TempoInibizione.TabStop = True
        Me.RD_Ingressi_TempoInibizione.Text = "Tempo di Inibizione"
        Me.RD_Ingressi_TempoInibizione.UseVisualStyleBackColor = True
        '
        'BT_Ingressi_TempoEsegui
        '
        Me.BT_Ingressi_TempoEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Ingressi_TempoEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Ingressi_TempoEsegui.Location = New System.Drawing.Point(140, 105)
        Me.BT_Ingressi_TempoEsegui.Name = "BT_Ingressi_TempoEsegui"
        Me.BT_Ingressi_TempoEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Ingressi_TempoEsegui.TabIndex = 41
        Me.BT_Ingressi_TempoEsegui.Text = "Esegui"
        Me.BT_Ingressi_TempoEsegui.UseVisualStyleBackColor = True
        '
        'Tab_Uscite
        '
        Me.Tab_Uscite.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Uscite.Controls.Add(Me.GroupBox_TempoApricancello)
        Me.Tab_Uscite.Controls.Add(Me.GroupBox_RipristinoAvvio)
        Me.Tab_Uscite.Controls.Add(Me.GroupBox_ControlloManuale)
        Me.Tab_Uscite.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Uscite.Name = "Tab_Uscite"
        Me.Tab_Uscite.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Uscite.Size = New System.Drawing.Size(359, 372)
        Me.Tab_Uscite.TabIndex = 1
        Me.Tab_Uscite.Text = "Uscite"
        '
        'GroupBox_TempoApricancello
        '
        Me.GroupBox_TempoApricancello.Controls.Add(Me.CMB_Uscite_ApricancelloTempo)
        Me.GroupBox_TempoApricancello.Controls.Add(Me.Label18)
        Me.GroupBox_TempoApricancello.Controls.Add(Me.BT_Uscite_ApricancelloEsegui)
        Me.GroupBox_TempoApricancello.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_TempoApricancello.Location = New System.Drawing.Point(6, 288)
        Me.GroupBox_TempoApricancello.Name = "GroupBox_TempoApricancello"
        Me.GroupBox_TempoApricancello.Size = New System.Drawing.Size(346, 76)
        Me.GroupBox_TempoApricancello.TabIndex = 47
        Me.GroupBox_TempoApricancello.TabStop = False
        Me.GroupBox_TempoApricancello.Text = "Tempo Apricancello:"
        '
        'CMB_Uscite_ApricancelloTempo
        '
        Me.CMB_Uscite_ApricancelloTempo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Uscite_ApricancelloTempo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Uscite_ApricancelloTempo.FormattingEnabled = True
        Me.CMB_Uscite_ApricancelloTempo.Location = New System.Drawing.Point(139, 19)
        Me.CMB_Uscite_ApricancelloTempo.Name = "CMB_Uscite_ApricancelloTempo"
        Me.CMB_Uscite_ApricancelloTempo.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Uscite_ApricancelloTempo.TabIndex = 47
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(10, 18)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 20)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Tempo Attivazione Relè:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Uscite_ApricancelloEsegui
        '
        Me.BT_Uscite_ApricancelloEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Uscite_ApricancelloEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Uscite_ApricancelloEsegui.Location = New System.Drawing.Point(139, 46)
        Me.BT_Uscite_ApricancelloEsegui.Name = "BT_Uscite_ApricancelloEsegui"
        Me.BT_Uscite_ApricancelloEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Uscite_ApricancelloEsegui.TabIndex = 41
        Me.BT_Uscite_ApricancelloEsegui.Text = "Esegui"
        Me.BT_Uscite_ApricancelloEsegui.UseVisualStyleBackColor = True
        '
        'GroupBox_RipristinoAvvio
        '
        Me.GroupBox_RipristinoAvvio.Controls.Add(Me.BT_Uscite_RipristinoEsegui)
        Me.GroupBox_RipristinoAvvio.Controls.Add(Me.CHK_Uscite_RipristinoDisattiva)
        Me.GroupBox_RipristinoAvvio.Controls.Add(Me.CHK_Uscite_RipristinoAttiva)
        Me.GroupBox_RipristinoAvvio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_RipristinoAvvio.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_RipristinoAvvio.Name = "GroupBox_RipristinoAvvio"
        Me.GroupBox_RipristinoAvvio.Size = New System.Drawing.Size(346, 96)
        Me.GroupBox_RipristinoAvvio.TabIndex = 47
        Me.GroupBox_RipristinoAvvio.TabStop = False
        Me.GroupBox_RipristinoAvvio.Text = "Ripristino all'avvio:"
        '
        'BT_Uscite_RipristinoEsegui
        '
        Me.BT_Uscite_RipristinoEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Uscite_RipristinoEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Uscite_RipristinoEsegui.Location = New System.Drawing.Point(142, 65)
        Me.BT_Uscite_RipristinoEsegui.Name = "BT_Uscite_RipristinoEsegui"
        Me.BT_Uscite_RipristinoEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Uscite_RipristinoEsegui.TabIndex = 41
        Me.BT_Uscite_RipristinoEsegui.Text = "Esegui"
        Me.BT_Uscite_RipristinoEsegui.UseVisualStyleBackColor = True
        '
        'CHK_Uscite_RipristinoDisattiva
        '
        Me.CHK_Uscite_RipristinoDisattiva.AutoSize = True
        Me.CHK_Uscite_RipristinoDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Uscite_RipristinoDisattiva.Location = New System.Drawing.Point(9, 42)
        Me.CHK_Uscite_RipristinoDisattiva.Name = "CHK_Uscite_RipristinoDisattiva"
        Me.CHK_Uscite_RipristinoDisattiva.Size = New System.Drawing.Size(298, 17)
        Me.CHK_Uscite_RipristinoDisattiva.TabIndex = 50
        Me.CHK_Uscite_RipristinoDisattiva.Text = "Disattiva ripristino stato uscite su mancanza alimentazione"
        Me.CHK_Uscite_RipristinoDisattiva.UseVisualStyleBackColor = True
        '
        'CHK_Uscite_RipristinoAttiva
        '
        Me.CHK_Uscite_RipristinoAttiva.AutoSize = True
        Me.CHK_Uscite_RipristinoAttiva.Checked = True
        Me.CHK_Uscite_RipristinoAttiva.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Uscite_RipristinoAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Uscite_RipristinoAttiva.Location = New System.Drawing.Point(9, 19)
        Me.CHK_Uscite_RipristinoAttiva.Name = "CHK_Uscite_RipristinoAttiva"
        Me.CHK_Uscite_RipristinoAttiva.Size = New System.Drawing.Size(284, 17)
        Me.CHK_Uscite_RipristinoAttiva.TabIndex = 49
        Me.CHK_Uscite_RipristinoAttiva.Text = "Attiva ripristino stato uscite su mancanza alimentazione"
        Me.CHK_Uscite_RipristinoAttiva.UseVisualStyleBackColor = True
        '
        'GroupBox_ControlloManuale
        '
        Me.GroupBox_ControlloManuale.Controls.Add(Me.RD_Uscite_ManualeMonostabile)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.RD_Uscite_ManualeBistabileOFF)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.RD_Uscite_ManualeBistabileON)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.CMB_Uscite_ManualeTempo)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.Label15)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.CMB_Uscite_ManualeRele)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.Label17)
        Me.GroupBox_ControlloManuale.Controls.Add(Me.BT_Uscite_ManualeEsegui)
        Me.GroupBox_ControlloManuale.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_ControlloManuale.Location = New System.Drawing.Point(6, 108)
        Me.GroupBox_ControlloManuale.Name = "GroupBox_ControlloManuale"
        Me.GroupBox_ControlloManuale.Size = New System.Drawing.Size(346, 174)
        Me.GroupBox_ControlloManuale.TabIndex = 46
        Me.GroupBox_ControlloManuale.TabStop = False
        Me.GroupBox_ControlloManuale.Text = "Controllo Manuale:"
        '
        'RD_Uscite_ManualeMonostabile
        '
        Me.RD_Uscite_ManualeMonostabile.AutoSize = True
        Me.RD_Uscite_ManualeMonostabile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Uscite_ManualeMonostabile.Location = New System.Drawing.Point(13, 92)
        Me.RD_Uscite_ManualeMonostabile.Name = "RD_Uscite_ManualeMonostabile"
        Me.RD_Uscite_ManualeMonostabile.Size = New System.Drawing.Size(196, 17)
        Me.RD_Uscite_ManualeMonostabile.TabIndex = 51
        Me.RD_Uscite_ManualeMonostabile.Text = "Attiva uscita in modalità Monostabile"
        Me.RD_Uscite_ManualeMonostabile.UseVisualStyleBackColor = True
        '
        'RD_Uscite_ManualeBistabileOFF
        '
        Me.RD_Uscite_ManualeBistabileOFF.AutoSize = True
        Me.RD_Uscite_ManualeBistabileOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Uscite_ManualeBistabileOFF.Location = New System.Drawing.Point(13, 69)
        Me.RD_Uscite_ManualeBistabileOFF.Name = "RD_Uscite_ManualeBistabileOFF"
        Me.RD_Uscite_ManualeBistabileOFF.Size = New System.Drawing.Size(192, 17)
        Me.RD_Uscite_ManualeBistabileOFF.TabIndex = 50
        Me.RD_Uscite_ManualeBistabileOFF.Text = "Disattiva uscita in modalità Bistabile"
        Me.RD_Uscite_ManualeBistabileOFF.UseVisualStyleBackColor = True
        '
        'RD_Uscite_ManualeBistabileON
        '
        Me.RD_Uscite_ManualeBistabileON.AutoSize = True
        Me.RD_Uscite_ManualeBistabileON.Checked = True
        Me.RD_Uscite_ManualeBistabileON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Uscite_ManualeBistabileON.Location = New System.Drawing.Point(13, 46)
        Me.RD_Uscite_ManualeBistabileON.Name = "RD_Uscite_ManualeBistabileON"
        Me.RD_Uscite_ManualeBistabileON.Size = New System.Drawing.Size(178, 17)
        Me.RD_Uscite_ManualeBistabileON.TabIndex = 49
        Me.RD_Uscite_ManualeBistabileON.TabStop = True
        Me.RD_Uscite_ManualeBistabileON.Text = "Attiva uscita in modalità Bistabile"
        Me.RD_Uscite_ManualeBistabileON.UseVisualStyleBackColor = True
        '
        'CMB_Uscite_ManualeTempo
        '
        Me.CMB_Uscite_ManualeTempo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Uscite_ManualeTempo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Uscite_ManualeTempo.FormattingEnabled = True
        Me.CMB_Uscite_ManualeTempo.Location = New System.Drawing.Point(83, 115)
        Me.CMB_Uscite_ManualeTempo.Name = "CMB_Uscite_ManualeTempo"
        Me.CMB_Uscite_ManualeTempo.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Uscite_ManualeTempo.TabIndex = 47
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(34, 114)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 20)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "Tempo:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Uscite_ManualeRele
        '
        Me.CMB_Uscite_ManualeRele.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Uscite_ManualeRele.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Uscite_ManualeRele.FormattingEnabled = True
        Me.CMB_Uscite_ManualeRele.Location = New System.Drawing.Point(83, 19)
        Me.CMB_Uscite_ManualeRele.Name = "CMB_Uscite_ManualeRele"
        Me.CMB_Uscite_ManualeRele.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Uscite_ManualeRele.TabIndex = 45
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(8, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 20)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "Relè numero:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Uscite_ManualeEsegui
        '
        Me.BT_Uscite_ManualeEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Uscite_ManualeEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Uscite_ManualeEsegui.Location = New System.Drawing.Point(143, 144)
        Me.BT_Uscite_ManualeEsegui.Name = "BT_Uscite_ManualeEsegui"
        Me.BT_Uscite_ManualeEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Uscite_ManualeEsegui.TabIndex = 41
        Me.BT_Uscite_ManualeEsegui.Text = "Esegui"
        Me.BT_Uscite_ManualeEsegui.UseVisualStyleBackColor = True
        '
        'Tab_InOut
        '
        Me.Tab_InOut.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_InOut.Controls.Add(Me.GroupBox_InOut_Stato)
        Me.Tab_InOut.Controls.Add(Me.GroupBox_InOut_Associazione)
        Me.Tab_InOut.Location = New System.Drawing.Point(4, 22)
        Me.Tab_InOut.Name = "Tab_InOut"
        Me.Tab_InOut.Size = New System.Drawing.Size(359, 372)
        Me.Tab_InOut.TabIndex = 10
        Me.Tab_InOut.Text = "Ingresso - Uscita"
        '
        'GroupBox_InOut_Stato
        '
        Me.GroupBox_InOut_Stato.Controls.Add(Me.Label67)
        Me.GroupBox_InOut_Stato.Controls.Add(Me.BT_InOut_Stato_Esegui)
        Me.GroupBox_InOut_Stato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_InOut_Stato.Location = New System.Drawing.Point(6, 143)
        Me.GroupBox_InOut_Stato.Name = "GroupBox_InOut_Stato"
        Me.GroupBox_InOut_Stato.Size = New System.Drawing.Size(346, 96)
        Me.GroupBox_InOut_Stato.TabIndex = 48
        Me.GroupBox_InOut_Stato.TabStop = False
        Me.GroupBox_InOut_Stato.Text = "Richiesta stato:"
        '
        'Label67
        '
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(7, 21)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(333, 38)
        Me.Label67.TabIndex = 63
        Me.Label67.Text = "Richiesta stato attuale degli ingressi e uscite presenti sull'unità di telecontro" & _
    "llo."
        '
        'BT_InOut_Stato_Esegui
        '
        Me.BT_InOut_Stato_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_InOut_Stato_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_InOut_Stato_Esegui.Location = New System.Drawing.Point(142, 65)
        Me.BT_InOut_Stato_Esegui.Name = "BT_InOut_Stato_Esegui"
        Me.BT_InOut_Stato_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_InOut_Stato_Esegui.TabIndex = 41
        Me.BT_InOut_Stato_Esegui.Text = "Esegui"
        Me.BT_InOut_Stato_Esegui.UseVisualStyleBackColor = True
        '
        'GroupBox_InOut_Associazione
        '
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.CHK_InOut_Ingresso)
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.Label70)
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.CMB_InOut_Uscita)
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.Label68)
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.CMB_InOut_Ingresso)
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.Label69)
        Me.GroupBox_InOut_Associazione.Controls.Add(Me.BT_InOut_Esegui)
        Me.GroupBox_InOut_Associazione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_InOut_Associazione.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_InOut_Associazione.Name = "GroupBox_InOut_Associazione"
        Me.GroupBox_InOut_Associazione.Size = New System.Drawing.Size(346, 131)
        Me.GroupBox_InOut_Associazione.TabIndex = 46
        Me.GroupBox_InOut_Associazione.TabStop = False
        Me.GroupBox_InOut_Associazione.Text = "Associazione Ingresso - Uscita:"
        '
        'CHK_InOut_Ingresso
        '
        Me.CHK_InOut_Ingresso.AutoSize = True
        Me.CHK_InOut_Ingresso.Checked = True
        Me.CHK_InOut_Ingresso.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_InOut_Ingresso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_InOut_Ingresso.Location = New System.Drawing.Point(9, 54)
        Me.CHK_InOut_Ingresso.Name = "CHK_InOut_Ingresso"
        Me.CHK_InOut_Ingresso.Size = New System.Drawing.Size(174, 17)
        Me.CHK_InOut_Ingresso.TabIndex = 63
        Me.CHK_InOut_Ingresso.Text = "Richiesta attuale stato funzione"
        Me.CHK_InOut_Ingresso.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(6, 16)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(333, 38)
        Me.Label70.TabIndex = 62
        Me.Label70.Text = "In questa sezione è possibile associare ad un ingresso un'uscita, in questo modo," & _
    " se l'ingresso va in allarme anche l'uscita viene attivata."
        '
        'CMB_InOut_Uscita
        '
        Me.CMB_InOut_Uscita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_InOut_Uscita.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_InOut_Uscita.FormattingEnabled = True
        Me.CMB_InOut_Uscita.Location = New System.Drawing.Point(252, 76)
        Me.CMB_InOut_Uscita.Name = "CMB_InOut_Uscita"
        Me.CMB_InOut_Uscita.Size = New System.Drawing.Size(87, 21)
        Me.CMB_InOut_Uscita.TabIndex = 47
        '
        'Label68
        '
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(186, 77)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(60, 20)
        Me.Label68.TabIndex = 48
        Me.Label68.Text = "Uscita:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_InOut_Ingresso
        '
        Me.CMB_InOut_Ingresso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_InOut_Ingresso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_InOut_Ingresso.FormattingEnabled = True
        Me.CMB_InOut_Ingresso.Location = New System.Drawing.Point(71, 77)
        Me.CMB_InOut_Ingresso.Name = "CMB_InOut_Ingresso"
        Me.CMB_InOut_Ingresso.Size = New System.Drawing.Size(87, 21)
        Me.CMB_InOut_Ingresso.TabIndex = 45
        '
        'Label69
        '
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(9, 77)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(56, 20)
        Me.Label69.TabIndex = 46
        Me.Label69.Text = "Ingresso:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_InOut_Esegui
        '
        Me.BT_InOut_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_InOut_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_InOut_Esegui.Location = New System.Drawing.Point(140, 105)
        Me.BT_InOut_Esegui.Name = "BT_InOut_Esegui"
        Me.BT_InOut_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_InOut_Esegui.TabIndex = 41
        Me.BT_InOut_Esegui.Text = "Esegui"
        Me.BT_InOut_Esegui.UseVisualStyleBackColor = True
        '
        'Tab_DTMF
        '
        Me.Tab_DTMF.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_DTMF.Controls.Add(Me.GroupBox_DTMFFiltro)
        Me.Tab_DTMF.Controls.Add(Me.GroupBox_DTMFPassword)
        Me.Tab_DTMF.Controls.Add(Me.GroupBox_DTMFRele)
        Me.Tab_DTMF.Location = New System.Drawing.Point(4, 22)
        Me.Tab_DTMF.Name = "Tab_DTMF"
        Me.Tab_DTMF.Size = New System.Drawing.Size(359, 372)
        Me.Tab_DTMF.TabIndex = 7
        Me.Tab_DTMF.Text = "DTMF"
        '
        'GroupBox_DTMFFiltro
        '
        Me.GroupBox_DTMFFiltro.Controls.Add(Me.BT_DTMF_Filtro_Esegui)
        Me.GroupBox_DTMFFiltro.Controls.Add(Me.CHK_DTMF_Filtro_OFF)
        Me.GroupBox_DTMFFiltro.Controls.Add(Me.CHK_DTMF_Filtro_ON)
        Me.GroupBox_DTMFFiltro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_DTMFFiltro.Location = New System.Drawing.Point(6, 108)
        Me.GroupBox_DTMFFiltro.Name = "GroupBox_DTMFFiltro"
        Me.GroupBox_DTMFFiltro.Size = New System.Drawing.Size(346, 96)
        Me.GroupBox_DTMFFiltro.TabIndex = 56
        Me.GroupBox_DTMFFiltro.TabStop = False
        Me.GroupBox_DTMFFiltro.Text = "Filtro Chiamate DTMF:"
        '
        'BT_DTMF_Filtro_Esegui
        '
        Me.BT_DTMF_Filtro_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_DTMF_Filtro_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_DTMF_Filtro_Esegui.Location = New System.Drawing.Point(143, 65)
        Me.BT_DTMF_Filtro_Esegui.Name = "BT_DTMF_Filtro_Esegui"
        Me.BT_DTMF_Filtro_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_DTMF_Filtro_Esegui.TabIndex = 41
        Me.BT_DTMF_Filtro_Esegui.Text = "Esegui"
        Me.BT_DTMF_Filtro_Esegui.UseVisualStyleBackColor = True
        '
        'CHK_DTMF_Filtro_OFF
        '
        Me.CHK_DTMF_Filtro_OFF.AutoSize = True
        Me.CHK_DTMF_Filtro_OFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_DTMF_Filtro_OFF.Location = New System.Drawing.Point(9, 42)
        Me.CHK_DTMF_Filtro_OFF.Name = "CHK_DTMF_Filtro_OFF"
        Me.CHK_DTMF_Filtro_OFF.Size = New System.Drawing.Size(241, 17)
        Me.CHK_DTMF_Filtro_OFF.TabIndex = 50
        Me.CHK_DTMF_Filtro_OFF.Text = "Disttiva il filtro di chiamate per gestione DTMF"
        Me.CHK_DTMF_Filtro_OFF.UseVisualStyleBackColor = True
        '
        'CHK_DTMF_Filtro_ON
        '
        Me.CHK_DTMF_Filtro_ON.AutoSize = True
        Me.CHK_DTMF_Filtro_ON.Checked = True
        Me.CHK_DTMF_Filtro_ON.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_DTMF_Filtro_ON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_DTMF_Filtro_ON.Location = New System.Drawing.Point(9, 19)
        Me.CHK_DTMF_Filtro_ON.Name = "CHK_DTMF_Filtro_ON"
        Me.CHK_DTMF_Filtro_ON.Size = New System.Drawing.Size(233, 17)
        Me.CHK_DTMF_Filtro_ON.TabIndex = 49
        Me.CHK_DTMF_Filtro_ON.Text = "Attiva il filtro di chiamate per gestione DTMF"
        Me.CHK_DTMF_Filtro_ON.UseVisualStyleBackColor = True
        '
        'GroupBox_DTMFPassword
        '
        Me.GroupBox_DTMFPassword.Controls.Add(Me.BT_DTMF_Password_Esegui)
        Me.GroupBox_DTMFPassword.Controls.Add(Me.CHK_DTMF_Password_OFF)
        Me.GroupBox_DTMFPassword.Controls.Add(Me.CHK_DTMF_Password_ON)
        Me.GroupBox_DTMFPassword.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_DTMFPassword.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_DTMFPassword.Name = "GroupBox_DTMFPassword"
        Me.GroupBox_DTMFPassword.Size = New System.Drawing.Size(346, 96)
        Me.GroupBox_DTMFPassword.TabIndex = 55
        Me.GroupBox_DTMFPassword.TabStop = False
        Me.GroupBox_DTMFPassword.Text = "Password DTMF:"
        '
        'BT_DTMF_Password_Esegui
        '
        Me.BT_DTMF_Password_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_DTMF_Password_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_DTMF_Password_Esegui.Location = New System.Drawing.Point(143, 65)
        Me.BT_DTMF_Password_Esegui.Name = "BT_DTMF_Password_Esegui"
        Me.BT_DTMF_Password_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_DTMF_Password_Esegui.TabIndex = 41
        Me.BT_DTMF_Password_Esegui.Text = "Esegui"
        Me.BT_DTMF_Password_Esegui.UseVisualStyleBackColor = True
        '
        'CHK_DTMF_Password_OFF
        '
        Me.CHK_DTMF_Password_OFF.AutoSize = True
        Me.CHK_DTMF_Password_OFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_DTMF_Password_OFF.Location = New System.Drawing.Point(9, 42)
        Me.CHK_DTMF_Password_OFF.Name = "CHK_DTMF_Password_OFF"
        Me.CHK_DTMF_Password_OFF.Size = New System.Drawing.Size(210, 17)
        Me.CHK_DTMF_Password_OFF.TabIndex = 50
        Me.CHK_DTMF_Password_OFF.Text = "Disattiva richiesta password su risposta"
        Me.CHK_DTMF_Password_OFF.UseVisualStyleBackColor = True
        '
        'CHK_DTMF_Password_ON
        '
        Me.CHK_DTMF_Password_ON.AutoSize = True
        Me.CHK_DTMF_Password_ON.Checked = True
        Me.CHK_DTMF_Password_ON.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_DTMF_Password_ON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_DTMF_Password_ON.Location = New System.Drawing.Point(9, 19)
        Me.CHK_DTMF_Password_ON.Name = "CHK_DTMF_Password_ON"
        Me.CHK_DTMF_Password_ON.Size = New System.Drawing.Size(196, 17)
        Me.CHK_DTMF_Password_ON.TabIndex = 49
        Me.CHK_DTMF_Password_ON.Text = "Attiva richiesta password su risposta"
        Me.CHK_DTMF_Password_ON.UseVisualStyleBackColor = True
        '
        'GroupBox_DTMFRele
        '
        Me.GroupBox_DTMFRele.Controls.Add(Me.BT_DTMF_Attivazione_Richiesta)
        Me.GroupBox_DTMFRele.Controls.Add(Me.BT_DTMF_Attivazione_Esegui2)
        Me.GroupBox_DTMFRele.Controls.Add(Me.RD_DTMF_Attivazione_Richiedi)
        Me.GroupBox_DTMFRele.Controls.Add(Me.CMB_DTMF_Attivazione_Tempo2)
        Me.GroupBox_DTMFRele.Controls.Add(Me.Label53)
        Me.GroupBox_DTMFRele.Controls.Add(Me.RD_DTMF_Attivazione_Imposta)
        Me.GroupBox_DTMFRele.Controls.Add(Me.Label54)
        Me.GroupBox_DTMFRele.Controls.Add(Me.BT_DTMF_Attivazione_Esegui1)
        Me.GroupBox_DTMFRele.Controls.Add(Me.CMB_DTMF_Attivazione_Tempo1)
        Me.GroupBox_DTMFRele.Controls.Add(Me.Label50)
        Me.GroupBox_DTMFRele.Controls.Add(Me.Label52)
        Me.GroupBox_DTMFRele.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_DTMFRele.Location = New System.Drawing.Point(6, 210)
        Me.GroupBox_DTMFRele.Name = "GroupBox_DTMFRele"
        Me.GroupBox_DTMFRele.Size = New System.Drawing.Size(346, 127)
        Me.GroupBox_DTMFRele.TabIndex = 54
        Me.GroupBox_DTMFRele.TabStop = False
        Me.GroupBox_DTMFRele.Text = "Tempo Attivazione relè via DTMF:"
        '
        'BT_DTMF_Attivazione_Richiesta
        '
        Me.BT_DTMF_Attivazione_Richiesta.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_DTMF_Attivazione_Richiesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_DTMF_Attivazione_Richiesta.Location = New System.Drawing.Point(143, 97)
        Me.BT_DTMF_Attivazione_Richiesta.Name = "BT_DTMF_Attivazione_Richiesta"
        Me.BT_DTMF_Attivazione_Richiesta.Size = New System.Drawing.Size(60, 20)
        Me.BT_DTMF_Attivazione_Richiesta.TabIndex = 56
        Me.BT_DTMF_Attivazione_Richiesta.Text = "Esegui"
        Me.BT_DTMF_Attivazione_Richiesta.UseVisualStyleBackColor = True
        '
        'BT_DTMF_Attivazione_Esegui2
        '
        Me.BT_DTMF_Attivazione_Esegui2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_DTMF_Attivazione_Esegui2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_DTMF_Attivazione_Esegui2.Location = New System.Drawing.Point(166, 71)
        Me.BT_DTMF_Attivazione_Esegui2.Name = "BT_DTMF_Attivazione_Esegui2"
        Me.BT_DTMF_Attivazione_Esegui2.Size = New System.Drawing.Size(60, 20)
        Me.BT_DTMF_Attivazione_Esegui2.TabIndex = 55
        Me.BT_DTMF_Attivazione_Esegui2.Text = "Esegui"
        Me.BT_DTMF_Attivazione_Esegui2.UseVisualStyleBackColor = True
        '
        'RD_DTMF_Attivazione_Richiedi
        '
        Me.RD_DTMF_Attivazione_Richiedi.AutoSize = True
        Me.RD_DTMF_Attivazione_Richiedi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_DTMF_Attivazione_Richiedi.Location = New System.Drawing.Point(143, 19)
        Me.RD_DTMF_Attivazione_Richiedi.Name = "RD_DTMF_Attivazione_Richiedi"
        Me.RD_DTMF_Attivazione_Richiedi.Size = New System.Drawing.Size(105, 17)
        Me.RD_DTMF_Attivazione_Richiedi.TabIndex = 56
        Me.RD_DTMF_Attivazione_Richiedi.Text = "Richiesta Tempo"
        Me.RD_DTMF_Attivazione_Richiedi.UseVisualStyleBackColor = True
        '
        'CMB_DTMF_Attivazione_Tempo2
        '
        Me.CMB_DTMF_Attivazione_Tempo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_DTMF_Attivazione_Tempo2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_DTMF_Attivazione_Tempo2.FormattingEnabled = True
        Me.CMB_DTMF_Attivazione_Tempo2.Location = New System.Drawing.Point(54, 70)
        Me.CMB_DTMF_Attivazione_Tempo2.Name = "CMB_DTMF_Attivazione_Tempo2"
        Me.CMB_DTMF_Attivazione_Tempo2.Size = New System.Drawing.Size(70, 21)
        Me.CMB_DTMF_Attivazione_Tempo2.TabIndex = 57
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(130, 69)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(52, 20)
        Me.Label53.TabIndex = 58
        Me.Label53.Text = "sec."
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RD_DTMF_Attivazione_Imposta
        '
        Me.RD_DTMF_Attivazione_Imposta.AutoSize = True
        Me.RD_DTMF_Attivazione_Imposta.Checked = True
        Me.RD_DTMF_Attivazione_Imposta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_DTMF_Attivazione_Imposta.Location = New System.Drawing.Point(8, 19)
        Me.RD_DTMF_Attivazione_Imposta.Name = "RD_DTMF_Attivazione_Imposta"
        Me.RD_DTMF_Attivazione_Imposta.Size = New System.Drawing.Size(123, 17)
        Me.RD_DTMF_Attivazione_Imposta.TabIndex = 55
        Me.RD_DTMF_Attivazione_Imposta.TabStop = True
        Me.RD_DTMF_Attivazione_Imposta.Text = "Impostazione Tempo"
        Me.RD_DTMF_Attivazione_Imposta.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(10, 69)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 20)
        Me.Label54.TabIndex = 56
        Me.Label54.Text = "Relè 2:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_DTMF_Attivazione_Esegui1
        '
        Me.BT_DTMF_Attivazione_Esegui1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_DTMF_Attivazione_Esegui1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_DTMF_Attivazione_Esegui1.Location = New System.Drawing.Point(166, 44)
        Me.BT_DTMF_Attivazione_Esegui1.Name = "BT_DTMF_Attivazione_Esegui1"
        Me.BT_DTMF_Attivazione_Esegui1.Size = New System.Drawing.Size(60, 20)
        Me.BT_DTMF_Attivazione_Esegui1.TabIndex = 41
        Me.BT_DTMF_Attivazione_Esegui1.Text = "Esegui"
        Me.BT_DTMF_Attivazione_Esegui1.UseVisualStyleBackColor = True
        '
        'CMB_DTMF_Attivazione_Tempo1
        '
        Me.CMB_DTMF_Attivazione_Tempo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_DTMF_Attivazione_Tempo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_DTMF_Attivazione_Tempo1.FormattingEnabled = True
        Me.CMB_DTMF_Attivazione_Tempo1.Location = New System.Drawing.Point(54, 43)
        Me.CMB_DTMF_Attivazione_Tempo1.Name = "CMB_DTMF_Attivazione_Tempo1"
        Me.CMB_DTMF_Attivazione_Tempo1.Size = New System.Drawing.Size(70, 21)
        Me.CMB_DTMF_Attivazione_Tempo1.TabIndex = 52
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(130, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(52, 20)
        Me.Label50.TabIndex = 53
        Me.Label50.Text = "sec."
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(10, 42)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 20)
        Me.Label52.TabIndex = 51
        Me.Label52.Text = "Relè 1:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tab_Avvisi
        '
        Me.Tab_Avvisi.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Avvisi.Controls.Add(Me.GroupBox_AvvisiRete)
        Me.Tab_Avvisi.Controls.Add(Me.Label61)
        Me.Tab_Avvisi.Controls.Add(Me.BT_Avvisi_Esegui)
        Me.Tab_Avvisi.Controls.Add(Me.GroupBox_AvvisiSMS)
        Me.Tab_Avvisi.Controls.Add(Me.GroupBox_AvvisiChiamata)
        Me.Tab_Avvisi.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Avvisi.Name = "Tab_Avvisi"
        Me.Tab_Avvisi.Size = New System.Drawing.Size(359, 372)
        Me.Tab_Avvisi.TabIndex = 4
        Me.Tab_Avvisi.Text = "Avvisi"
        '
        'GroupBox_AvvisiRete
        '
        Me.GroupBox_AvvisiRete.Controls.Add(Me.CMB_Avvisi_ReteAttiva)
        Me.GroupBox_AvvisiRete.Controls.Add(Me.Label71)
        Me.GroupBox_AvvisiRete.Controls.Add(Me.CHK_Avvisi_ReteRichiesta)
        Me.GroupBox_AvvisiRete.Controls.Add(Me.RD_Avvisi_ReteDisattiva)
        Me.GroupBox_AvvisiRete.Controls.Add(Me.RD_Avvisi_ReteAttiva)
        Me.GroupBox_AvvisiRete.Controls.Add(Me.BT_Avvisi_ReteEsegui)
        Me.GroupBox_AvvisiRete.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_AvvisiRete.Location = New System.Drawing.Point(10, 223)
        Me.GroupBox_AvvisiRete.Name = "GroupBox_AvvisiRete"
        Me.GroupBox_AvvisiRete.Size = New System.Drawing.Size(346, 116)
        Me.GroupBox_AvvisiRete.TabIndex = 58
        Me.GroupBox_AvvisiRete.TabStop = False
        Me.GroupBox_AvvisiRete.Text = "Avviso mancanza rete elettrica:"
        '
        'CMB_Avvisi_ReteAttiva
        '
        Me.CMB_Avvisi_ReteAttiva.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Avvisi_ReteAttiva.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Avvisi_ReteAttiva.FormattingEnabled = True
        Me.CMB_Avvisi_ReteAttiva.Location = New System.Drawing.Point(243, 39)
        Me.CMB_Avvisi_ReteAttiva.Name = "CMB_Avvisi_ReteAttiva"
        Me.CMB_Avvisi_ReteAttiva.Size = New System.Drawing.Size(54, 21)
        Me.CMB_Avvisi_ReteAttiva.TabIndex = 59
        '
        'Label71
        '
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(301, 39)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(31, 20)
        Me.Label71.TabIndex = 60
        Me.Label71.Text = "sec."
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CHK_Avvisi_ReteRichiesta
        '
        Me.CHK_Avvisi_ReteRichiesta.AutoSize = True
        Me.CHK_Avvisi_ReteRichiesta.Checked = True
        Me.CHK_Avvisi_ReteRichiesta.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Avvisi_ReteRichiesta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_ReteRichiesta.Location = New System.Drawing.Point(9, 19)
        Me.CHK_Avvisi_ReteRichiesta.Name = "CHK_Avvisi_ReteRichiesta"
        Me.CHK_Avvisi_ReteRichiesta.Size = New System.Drawing.Size(174, 17)
        Me.CHK_Avvisi_ReteRichiesta.TabIndex = 59
        Me.CHK_Avvisi_ReteRichiesta.Text = "Richiesta attuale stato funzione"
        Me.CHK_Avvisi_ReteRichiesta.UseVisualStyleBackColor = True
        '
        'RD_Avvisi_ReteDisattiva
        '
        Me.RD_Avvisi_ReteDisattiva.AutoSize = True
        Me.RD_Avvisi_ReteDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_ReteDisattiva.Location = New System.Drawing.Point(10, 68)
        Me.RD_Avvisi_ReteDisattiva.Name = "RD_Avvisi_ReteDisattiva"
        Me.RD_Avvisi_ReteDisattiva.Size = New System.Drawing.Size(66, 17)
        Me.RD_Avvisi_ReteDisattiva.TabIndex = 49
        Me.RD_Avvisi_ReteDisattiva.Text = "Disattiva"
        Me.RD_Avvisi_ReteDisattiva.UseVisualStyleBackColor = True
        '
        'RD_Avvisi_ReteAttiva
        '
        Me.RD_Avvisi_ReteAttiva.AutoSize = True
        Me.RD_Avvisi_ReteAttiva.Checked = True
        Me.RD_Avvisi_ReteAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_ReteAttiva.Location = New System.Drawing.Point(10, 40)
        Me.RD_Avvisi_ReteAttiva.Name = "RD_Avvisi_ReteAttiva"
        Me.RD_Avvisi_ReteAttiva.Size = New System.Drawing.Size(238, 17)
        Me.RD_Avvisi_ReteAttiva.TabIndex = 42
        Me.RD_Avvisi_ReteAttiva.TabStop = True
        Me.RD_Avvisi_ReteAttiva.Text = "Attiva quando la tensione manca per almeno "
        Me.RD_Avvisi_ReteAttiva.UseVisualStyleBackColor = True
        '
        'BT_Avvisi_ReteEsegui
        '
        Me.BT_Avvisi_ReteEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_ReteEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_ReteEsegui.Location = New System.Drawing.Point(143, 86)
        Me.BT_Avvisi_ReteEsegui.Name = "BT_Avvisi_ReteEsegui"
        Me.BT_Avvisi_ReteEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_ReteEsegui.TabIndex = 41
        Me.BT_Avvisi_ReteEsegui.Text = "Esegui"
        Me.BT_Avvisi_ReteEsegui.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(10, 8)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(267, 18)
        Me.Label61.TabIndex = 57
        Me.Label61.Text = "Richiedi Attuale configurazione Avvisi SMS e Chiamata"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Avvisi_Esegui
        '
        Me.BT_Avvisi_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_Esegui.Location = New System.Drawing.Point(282, 6)
        Me.BT_Avvisi_Esegui.Name = "BT_Avvisi_Esegui"
        Me.BT_Avvisi_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_Esegui.TabIndex = 56
        Me.BT_Avvisi_Esegui.Text = "Esegui"
        Me.BT_Avvisi_Esegui.UseVisualStyleBackColor = True
        '
        'Tab_LimiteAvvisi
        '
        Me.Tab_LimiteAvvisi.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_LimiteAvvisi.Controls.Add(Me.GroupBox_Avvisi_LimiteSMS)
        Me.Tab_LimiteAvvisi.Controls.Add(Me.GroupBox_Avvisi_LimiteChiamata)
        Me.Tab_LimiteAvvisi.Location = New System.Drawing.Point(4, 22)
        Me.Tab_LimiteAvvisi.Name = "Tab_LimiteAvvisi"
        Me.Tab_LimiteAvvisi.Size = New System.Drawing.Size(359, 372)
        Me.Tab_LimiteAvvisi.TabIndex = 9
        Me.Tab_LimiteAvvisi.Text = "Limite Avvisi"
        '
        'GroupBox_Avvisi_LimiteSMS
        '
        Me.GroupBox_Avvisi_LimiteSMS.Controls.Add(Me.CMB_Avvisi_LimiteSMSIN)
        Me.GroupBox_Avvisi_LimiteSMS.Controls.Add(Me.Label66)
        Me.GroupBox_Avvisi_LimiteSMS.Controls.Add(Me.Label62)
        Me.GroupBox_Avvisi_LimiteSMS.Controls.Add(Me.BT_Avvisi_LimiteSMSEsegui)
        Me.GroupBox_Avvisi_LimiteSMS.Controls.Add(Me.CMB_Avvisi_LimiteSMS)
        Me.GroupBox_Avvisi_LimiteSMS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Avvisi_LimiteSMS.Location = New System.Drawing.Point(6, 120)

    End Sub
End Class
