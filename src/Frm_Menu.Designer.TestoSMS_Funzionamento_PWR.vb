Imports System.Threading.Thread
Imports System.IO.Ports

Partial Public Class Frm_Menu
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'GroupBox_Avvisi_LimiteSMS
        '
        Me.GroupBox_Avvisi_LimiteSMS.Name = "GroupBox_Avvisi_LimiteSMS"
        Me.GroupBox_Avvisi_LimiteSMS.Size = New System.Drawing.Size(346, 87)
        Me.GroupBox_Avvisi_LimiteSMS.TabIndex = 63
        Me.GroupBox_Avvisi_LimiteSMS.TabStop = False
        Me.GroupBox_Avvisi_LimiteSMS.Text = "Numero SMS di avviso:"
        '
        'CMB_Avvisi_LimiteSMSIN
        '
        Me.CMB_Avvisi_LimiteSMSIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Avvisi_LimiteSMSIN.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Avvisi_LimiteSMSIN.FormattingEnabled = True
        Me.CMB_Avvisi_LimiteSMSIN.Location = New System.Drawing.Point(181, 51)
        Me.CMB_Avvisi_LimiteSMSIN.Name = "CMB_Avvisi_LimiteSMSIN"
        Me.CMB_Avvisi_LimiteSMSIN.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Avvisi_LimiteSMSIN.TabIndex = 64
        '
        'Label66
        '
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(7, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(333, 32)
        Me.Label66.TabIndex = 61
        Me.Label66.Text = "Imposta il numero di SMS che devono essere inviati in caso di allarme."
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(6, 54)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(88, 18)
        Me.Label62.TabIndex = 58
        Me.Label62.Text = "Numero SMS:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Avvisi_LimiteSMSEsegui
        '
        Me.BT_Avvisi_LimiteSMSEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_LimiteSMSEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_LimiteSMSEsegui.Location = New System.Drawing.Point(272, 50)
        Me.BT_Avvisi_LimiteSMSEsegui.Name = "BT_Avvisi_LimiteSMSEsegui"
        Me.BT_Avvisi_LimiteSMSEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_LimiteSMSEsegui.TabIndex = 41
        Me.BT_Avvisi_LimiteSMSEsegui.Text = "Esegui"
        Me.BT_Avvisi_LimiteSMSEsegui.UseVisualStyleBackColor = True
        '
        'CMB_Avvisi_LimiteSMS
        '
        Me.CMB_Avvisi_LimiteSMS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Avvisi_LimiteSMS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Avvisi_LimiteSMS.FormattingEnabled = True
        Me.CMB_Avvisi_LimiteSMS.Location = New System.Drawing.Point(100, 51)
        Me.CMB_Avvisi_LimiteSMS.Name = "CMB_Avvisi_LimiteSMS"
        Me.CMB_Avvisi_LimiteSMS.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Avvisi_LimiteSMS.TabIndex = 53
        '
        'GroupBox_Avvisi_LimiteChiamata
        '
        Me.GroupBox_Avvisi_LimiteChiamata.Controls.Add(Me.CHK_Avvisi_LimiteChimate)
        Me.GroupBox_Avvisi_LimiteChiamata.Controls.Add(Me.Label65)
        Me.GroupBox_Avvisi_LimiteChiamata.Controls.Add(Me.BT_Avvisi_LimiteChiamateEsegui)
        Me.GroupBox_Avvisi_LimiteChiamata.Controls.Add(Me.Label63)
        Me.GroupBox_Avvisi_LimiteChiamata.Controls.Add(Me.CMB_Avvisi_LimiteChimate)
        Me.GroupBox_Avvisi_LimiteChiamata.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Avvisi_LimiteChiamata.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_Avvisi_LimiteChiamata.Name = "GroupBox_Avvisi_LimiteChiamata"
        Me.GroupBox_Avvisi_LimiteChiamata.Size = New System.Drawing.Size(346, 108)
        Me.GroupBox_Avvisi_LimiteChiamata.TabIndex = 60
        Me.GroupBox_Avvisi_LimiteChiamata.TabStop = False
        Me.GroupBox_Avvisi_LimiteChiamata.Text = "Chiamate voce:"
        '
        'CHK_Avvisi_LimiteChimate
        '
        Me.CHK_Avvisi_LimiteChimate.AutoSize = True
        Me.CHK_Avvisi_LimiteChimate.Checked = True
        Me.CHK_Avvisi_LimiteChimate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CHK_Avvisi_LimiteChimate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_Avvisi_LimiteChimate.Location = New System.Drawing.Point(10, 52)
        Me.CHK_Avvisi_LimiteChimate.Name = "CHK_Avvisi_LimiteChimate"
        Me.CHK_Avvisi_LimiteChimate.Size = New System.Drawing.Size(174, 17)
        Me.CHK_Avvisi_LimiteChimate.TabIndex = 61
        Me.CHK_Avvisi_LimiteChimate.Text = "Richiesta attuale stato funzione"
        Me.CHK_Avvisi_LimiteChimate.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(7, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(333, 32)
        Me.Label65.TabIndex = 61
        Me.Label65.Text = "Imposta il numero di tentativi da effettuare nel caso il destinatario non rispond" & _
            "a. (Il destinatario deve avere la segreteria disattivata)"
        '
        'BT_Avvisi_LimiteChiamateEsegui
        '
        Me.BT_Avvisi_LimiteChiamateEsegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_LimiteChiamateEsegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_LimiteChiamateEsegui.Location = New System.Drawing.Point(272, 75)
        Me.BT_Avvisi_LimiteChiamateEsegui.Name = "BT_Avvisi_LimiteChiamateEsegui"
        Me.BT_Avvisi_LimiteChiamateEsegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_LimiteChiamateEsegui.TabIndex = 60
        Me.BT_Avvisi_LimiteChiamateEsegui.Text = "Esegui"
        Me.BT_Avvisi_LimiteChiamateEsegui.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(6, 77)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(169, 18)
        Me.Label63.TabIndex = 59
        Me.Label63.Text = "Numero tentativi di chiamata:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Avvisi_LimiteChimate
        '
        Me.CMB_Avvisi_LimiteChimate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Avvisi_LimiteChimate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Avvisi_LimiteChimate.FormattingEnabled = True
        Me.CMB_Avvisi_LimiteChimate.Location = New System.Drawing.Point(181, 75)
        Me.CMB_Avvisi_LimiteChimate.Name = "CMB_Avvisi_LimiteChimate"
        Me.CMB_Avvisi_LimiteChimate.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Avvisi_LimiteChimate.TabIndex = 54
        '
        'Tab_TestoSMS
        '
        Me.Tab_TestoSMS.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_TestoSMS.Controls.Add(Me.GroupBox_Testo_Startup)
        Me.Tab_TestoSMS.Controls.Add(Me.GroupBox_Testo_VELVATEC139)
        Me.Tab_TestoSMS.Controls.Add(Me.GroupBox_TestoSMS_AllarmeIN12)
        Me.Tab_TestoSMS.Location = New System.Drawing.Point(4, 22)
        Me.Tab_TestoSMS.Name = "Tab_TestoSMS"
        Me.Tab_TestoSMS.Size = New System.Drawing.Size(359, 372)
        Me.Tab_TestoSMS.TabIndex = 6
        Me.Tab_TestoSMS.Text = "Testo SMS"
        '
        'GroupBox_Testo_Startup
        '
        Me.GroupBox_Testo_Startup.Controls.Add(Me.BT_Avvisi_StartupON_Esegui)
        Me.GroupBox_Testo_Startup.Controls.Add(Me.BT_Avvisi_StartupTesto_Esegui)
        Me.GroupBox_Testo_Startup.Controls.Add(Me.RD_Avvisi_StartupAttiva)
        Me.GroupBox_Testo_Startup.Controls.Add(Me.Label8)
        Me.GroupBox_Testo_Startup.Controls.Add(Me.RD_Avvisi_StartupDisattiva)
        Me.GroupBox_Testo_Startup.Controls.Add(Me.TXT_Avvisi_StartupTesto)
        Me.GroupBox_Testo_Startup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Testo_Startup.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_Testo_Startup.Name = "GroupBox_Testo_Startup"
        Me.GroupBox_Testo_Startup.Size = New System.Drawing.Size(346, 98)
        Me.GroupBox_Testo_Startup.TabIndex = 49
        Me.GroupBox_Testo_Startup.TabStop = False
        Me.GroupBox_Testo_Startup.Text = "SMS Startup Modulo:"
        '
        'BT_Avvisi_StartupON_Esegui
        '
        Me.BT_Avvisi_StartupON_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_StartupON_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_StartupON_Esegui.Location = New System.Drawing.Point(272, 16)
        Me.BT_Avvisi_StartupON_Esegui.Name = "BT_Avvisi_StartupON_Esegui"
        Me.BT_Avvisi_StartupON_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_StartupON_Esegui.TabIndex = 50
        Me.BT_Avvisi_StartupON_Esegui.Text = "Esegui"
        Me.BT_Avvisi_StartupON_Esegui.UseVisualStyleBackColor = True
        '
        'BT_Avvisi_StartupTesto_Esegui
        '
        Me.BT_Avvisi_StartupTesto_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Avvisi_StartupTesto_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Avvisi_StartupTesto_Esegui.Location = New System.Drawing.Point(272, 55)
        Me.BT_Avvisi_StartupTesto_Esegui.Name = "BT_Avvisi_StartupTesto_Esegui"
        Me.BT_Avvisi_StartupTesto_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Avvisi_StartupTesto_Esegui.TabIndex = 41
        Me.BT_Avvisi_StartupTesto_Esegui.Text = "Esegui"
        Me.BT_Avvisi_StartupTesto_Esegui.UseVisualStyleBackColor = True
        '
        'RD_Avvisi_StartupDisattiva
        '
        Me.RD_Avvisi_StartupDisattiva.AutoSize = True
        Me.RD_Avvisi_StartupDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Avvisi_StartupDisattiva.Location = New System.Drawing.Point(133, 19)
        Me.RD_Avvisi_StartupDisattiva.Name = "RD_Avvisi_StartupDisattiva"
        Me.RD_Avvisi_StartupDisattiva.Size = New System.Drawing.Size(141, 17)
        Me.RD_Avvisi_StartupDisattiva.TabIndex = 48
        Me.RD_Avvisi_StartupDisattiva.Text = "Disattiva avviso all'avvio"
        Me.RD_Avvisi_StartupDisattiva.UseVisualStyleBackColor = True
        '
        'GroupBox_Testo_VELVATEC139
        '
        Me.GroupBox_Testo_VELVATEC139.Controls.Add(Me.VELVATEC139)
        Me.GroupBox_Testo_VELVATEC139.Controls.Add(Me.Label39)
        Me.GroupBox_Testo_VELVATEC139.Controls.Add(Me.TXT_SMSAllarmi_Testo)
        Me.GroupBox_Testo_VELVATEC139.Controls.Add(Me.Label40)
        Me.GroupBox_Testo_VELVATEC139.Controls.Add(Me.BT_SMSAllarmi_Esegui)
        Me.GroupBox_Testo_VELVATEC139.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Testo_VELVATEC139.Location = New System.Drawing.Point(6, 110)
        Me.GroupBox_Testo_VELVATEC139.Name = "GroupBox_Testo_VELVATEC139"
        Me.GroupBox_Testo_VELVATEC139.Size = New System.Drawing.Size(346, 124)
        Me.GroupBox_Testo_VELVATEC139.TabIndex = 48
        Me.GroupBox_Testo_VELVATEC139.TabStop = False
        Me.GroupBox_Testo_VELVATEC139.Text = "Personalizzazione SMS di Allarme:"
        '
        'VELVATEC139
        '
        Me.VELVATEC139.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VELVATEC139.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.VELVATEC139.FormattingEnabled = True
        Me.VELVATEC139.Items.AddRange(New Object() {"Temperatura superiore a soglia Massima", "Temperatura inferiore a soglia Minima", "Ingresso Caldaia"})
        Me.VELVATEC139.Location = New System.Drawing.Point(74, 23)
        Me.VELVATEC139.Name = "VELVATEC139"
        Me.VELVATEC139.Size = New System.Drawing.Size(258, 21)
        Me.VELVATEC139.TabIndex = 45
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(9, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 20)
        Me.Label39.TabIndex = 46
        Me.Label39.Text = "Tipo SMS:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_SMSAllarmi_Testo
        '
        Me.TXT_SMSAllarmi_Testo.Location = New System.Drawing.Point(52, 54)
        Me.TXT_SMSAllarmi_Testo.MaxLength = 100
        Me.TXT_SMSAllarmi_Testo.Multiline = True
        Me.TXT_SMSAllarmi_Testo.Name = "TXT_SMSAllarmi_Testo"
        Me.TXT_SMSAllarmi_Testo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_SMSAllarmi_Testo.Size = New System.Drawing.Size(280, 34)
        Me.TXT_SMSAllarmi_Testo.TabIndex = 44
        '
        'Label40
        '
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(9, 51)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(43, 37)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "Testo SMS:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_SMSAllarmi_Esegui
        '
        Me.BT_SMSAllarmi_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_SMSAllarmi_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_SMSAllarmi_Esegui.Location = New System.Drawing.Point(140, 95)
        Me.BT_SMSAllarmi_Esegui.Name = "BT_SMSAllarmi_Esegui"
        Me.BT_SMSAllarmi_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_SMSAllarmi_Esegui.TabIndex = 41
        Me.BT_SMSAllarmi_Esegui.Text = "Esegui"
        Me.BT_SMSAllarmi_Esegui.UseVisualStyleBackColor = True
        '
        'Tab_Funz
        '
        Me.Tab_Funz.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Funz.Controls.Add(Me.GroupBox_Temperatura)
        Me.Tab_Funz.Controls.Add(Me.GroupBox_TempoInibizione)
        Me.Tab_Funz.Controls.Add(Me.GroupBox_AllarmeTemperatura)
        Me.Tab_Funz.Controls.Add(Me.GroupBox_Modalita)
        Me.Tab_Funz.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Funz.Name = "Tab_Funz"
        Me.Tab_Funz.Size = New System.Drawing.Size(359, 372)
        Me.Tab_Funz.TabIndex = 5
        Me.Tab_Funz.Text = "Funzionamento"
        '
        'GroupBox_Temperatura
        '
        Me.GroupBox_Temperatura.Controls.Add(Me.BT_Funzionamento_Temperature_TempRilevata_Esegui)
        Me.GroupBox_Temperatura.Controls.Add(Me.Label37)
        Me.GroupBox_Temperatura.Controls.Add(Me.CMB_Funzionamento_Temperature_Mantenere)
        Me.GroupBox_Temperatura.Controls.Add(Me.BT_Funzionamento_Temperature_Mantenere_Esegui)
        Me.GroupBox_Temperatura.Controls.Add(Me.Label33)
        Me.GroupBox_Temperatura.Controls.Add(Me.BT_Funzionamento_Temperature_Azzera_Esegui)
        Me.GroupBox_Temperatura.Controls.Add(Me.Label36)
        Me.GroupBox_Temperatura.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Temperatura.Location = New System.Drawing.Point(6, 91)
        Me.GroupBox_Temperatura.Name = "GroupBox_Temperatura"
        Me.GroupBox_Temperatura.Size = New System.Drawing.Size(346, 101)
        Me.GroupBox_Temperatura.TabIndex = 50
        Me.GroupBox_Temperatura.TabStop = False
        Me.GroupBox_Temperatura.Text = "Temperature:"
        '
        'BT_Funzionamento_Temperature_TempRilevata_Esegui
        '
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.Location = New System.Drawing.Point(281, 46)
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.Name = "BT_Funzionamento_Temperature_TempRilevata_Esegui"
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.TabIndex = 53
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.Text = "Esegui"
        Me.BT_Funzionamento_Temperature_TempRilevata_Esegui.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(10, 46)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(264, 20)
        Me.Label37.TabIndex = 54
        Me.Label37.Text = "Richiedi Temperaura attualmente rilevata"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Funzionamento_Temperature_Mantenere
        '
        Me.CMB_Funzionamento_Temperature_Mantenere.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Funzionamento_Temperature_Mantenere.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Funzionamento_Temperature_Mantenere.FormattingEnabled = True
        Me.CMB_Funzionamento_Temperature_Mantenere.Items.AddRange(New Object() {"Minima", "Massima"})
        Me.CMB_Funzionamento_Temperature_Mantenere.Location = New System.Drawing.Point(159, 20)
        Me.CMB_Funzionamento_Temperature_Mantenere.Name = "CMB_Funzionamento_Temperature_Mantenere"
        Me.CMB_Funzionamento_Temperature_Mantenere.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Funzionamento_Temperature_Mantenere.TabIndex = 52
        '
        'BT_Funzionamento_Temperature_Mantenere_Esegui
        '
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.Location = New System.Drawing.Point(235, 20)
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.Name = "BT_Funzionamento_Temperature_Mantenere_Esegui"
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.TabIndex = 53
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.Text = "Esegui"
        Me.BT_Funzionamento_Temperature_Mantenere_Esegui.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(10, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(153, 20)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Temperatura da Mantenere:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Funzionamento_Temperature_Azzera_Esegui
        '
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.Location = New System.Drawing.Point(281, 70)
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.Name = "BT_Funzionamento_Temperature_Azzera_Esegui"
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.TabIndex = 50
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.Text = "Esegui"
        Me.BT_Funzionamento_Temperature_Azzera_Esegui.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(10, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(264, 20)
        Me.Label36.TabIndex = 52
        Me.Label36.Text = "Azzeramento Temperature Massime e Minime rilevate"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_TempoInibizione
        '
        Me.GroupBox_TempoInibizione.Controls.Add(Me.Label49)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.Label48)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.BT_Funzionamento_Inibizione_Caldaia_Esegui)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.Label34)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.BT_Funzionamento_Inibizione_Temp_Esegui)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.CMB_Funzionamento_Inibizione_Caldaia)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.Label35)
        Me.GroupBox_TempoInibizione.Controls.Add(Me.CMB_Funzionamento_Inibizione_Temp)
        Me.GroupBox_TempoInibizione.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_TempoInibizione.Location = New System.Drawing.Point(6, 284)
        Me.GroupBox_TempoInibizione.Name = "GroupBox_TempoInibizione"
        Me.GroupBox_TempoInibizione.Size = New System.Drawing.Size(346, 80)
        Me.GroupBox_TempoInibizione.TabIndex = 49
        Me.GroupBox_TempoInibizione.TabStop = False
        Me.GroupBox_TempoInibizione.Text = "Tempi di Inibizione:"
        '
        'Label49
        '
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(204, 46)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 20)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "min."
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(204, 19)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(36, 20)
        Me.Label48.TabIndex = 56
        Me.Label48.Text = "min."
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Funzionamento_Inibizione_Caldaia_Esegui
        '
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.Location = New System.Drawing.Point(246, 45)
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.Name = "BT_Funzionamento_Inibizione_Caldaia_Esegui"
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.TabIndex = 53
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.Text = "Esegui"
        Me.BT_Funzionamento_Inibizione_Caldaia_Esegui.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(9, 46)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(115, 20)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "Ingresso Caldaia:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Funzionamento_Inibizione_Temp_Esegui
        '
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.Location = New System.Drawing.Point(246, 19)
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.Name = "BT_Funzionamento_Inibizione_Temp_Esegui"
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.TabIndex = 50
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.Text = "Esegui"
        Me.BT_Funzionamento_Inibizione_Temp_Esegui.UseVisualStyleBackColor = True
        '
        'CMB_Funzionamento_Inibizione_Caldaia
        '
        Me.CMB_Funzionamento_Inibizione_Caldaia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Funzionamento_Inibizione_Caldaia.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Funzionamento_Inibizione_Caldaia.FormattingEnabled = True
        Me.CMB_Funzionamento_Inibizione_Caldaia.Items.AddRange(New Object() {"Minima", "Massima"})
        Me.CMB_Funzionamento_Inibizione_Caldaia.Location = New System.Drawing.Point(128, 47)
        Me.CMB_Funzionamento_Inibizione_Caldaia.Name = "CMB_Funzionamento_Inibizione_Caldaia"
        Me.CMB_Funzionamento_Inibizione_Caldaia.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Funzionamento_Inibizione_Caldaia.TabIndex = 55
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(9, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 20)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "Allarme Temperatura:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Funzionamento_Inibizione_Temp
        '
        Me.CMB_Funzionamento_Inibizione_Temp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Funzionamento_Inibizione_Temp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Funzionamento_Inibizione_Temp.FormattingEnabled = True
        Me.CMB_Funzionamento_Inibizione_Temp.Items.AddRange(New Object() {"Minima", "Massima"})
        Me.CMB_Funzionamento_Inibizione_Temp.Location = New System.Drawing.Point(128, 20)
        Me.CMB_Funzionamento_Inibizione_Temp.Name = "CMB_Funzionamento_Inibizione_Temp"
        Me.CMB_Funzionamento_Inibizione_Temp.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Funzionamento_Inibizione_Temp.TabIndex = 51
        '
        'GroupBox_AllarmeTemperatura
        '
        Me.GroupBox_AllarmeTemperatura.Controls.Add(Me.BT_Allarmi_TemperaturaMAX_Esegui)
        Me.GroupBox_AllarmeTemperatura.Controls.Add(Me.Label31)
        Me.GroupBox_AllarmeTemperatura.Controls.Add(Me.CMB_Allarmi_TemperaturaMAX)
        Me.GroupBox_AllarmeTemperatura.Controls.Add(Me.CMB_Allarmi_TemperaturaMIN)
        Me.GroupBox_AllarmeTemperatura.Controls.Add(Me.Label30)
        Me.GroupBox_AllarmeTemperatura.Controls.Add(Me.BT_Allarmi_TemperaturaMIN_Esegui)
        Me.GroupBox_AllarmeTemperatura.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_AllarmeTemperatura.Location = New System.Drawing.Point(6, 198)
        Me.GroupBox_AllarmeTemperatura.Name = "GroupBox_AllarmeTemperatura"
        Me.GroupBox_AllarmeTemperatura.Size = New System.Drawing.Size(346, 80)
        Me.GroupBox_AllarmeTemperatura.TabIndex = 47
        Me.GroupBox_AllarmeTemperatura.TabStop = False
        Me.GroupBox_AllarmeTemperatura.Text = "Allarme Temperatura:"
        '
        'BT_Allarmi_TemperaturaMAX_Esegui
        '
        Me.BT_Allarmi_TemperaturaMAX_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Allarmi_TemperaturaMAX_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Allarmi_TemperaturaMAX_Esegui.Location = New System.Drawing.Point(203, 47)
        Me.BT_Allarmi_TemperaturaMAX_Esegui.Name = "BT_Allarmi_TemperaturaMAX_Esegui"
        Me.BT_Allarmi_TemperaturaMAX_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Allarmi_TemperaturaMAX_Esegui.TabIndex = 48
        Me.BT_Allarmi_TemperaturaMAX_Esegui.Text = "Esegui"
        Me.BT_Allarmi_TemperaturaMAX_Esegui.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(8, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(115, 20)
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "Temperatura Massima:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMB_Allarmi_TemperaturaMAX
        '
        Me.CMB_Allarmi_TemperaturaMAX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Allarmi_TemperaturaMAX.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Allarmi_TemperaturaMAX.FormattingEnabled = True
        Me.CMB_Allarmi_TemperaturaMAX.Items.AddRange(New Object() {"Minima", "Massima"})
        Me.CMB_Allarmi_TemperaturaMAX.Location = New System.Drawing.Point(127, 46)
        Me.CMB_Allarmi_TemperaturaMAX.Name = "CMB_Allarmi_TemperaturaMAX"
        Me.CMB_Allarmi_TemperaturaMAX.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Allarmi_TemperaturaMAX.TabIndex = 48
        '
        'CMB_Allarmi_TemperaturaMIN
        '
        Me.CMB_Allarmi_TemperaturaMIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Allarmi_TemperaturaMIN.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Allarmi_TemperaturaMIN.FormattingEnabled = True
        Me.CMB_Allarmi_TemperaturaMIN.Items.AddRange(New Object() {"Minima", "Massima"})
        Me.CMB_Allarmi_TemperaturaMIN.Location = New System.Drawing.Point(127, 19)
        Me.CMB_Allarmi_TemperaturaMIN.Name = "CMB_Allarmi_TemperaturaMIN"
        Me.CMB_Allarmi_TemperaturaMIN.Size = New System.Drawing.Size(70, 21)
        Me.CMB_Allarmi_TemperaturaMIN.TabIndex = 45
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(8, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 20)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "Temperatura Minima:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Allarmi_TemperaturaMIN_Esegui
        '
        Me.BT_Allarmi_TemperaturaMIN_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Allarmi_TemperaturaMIN_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Allarmi_TemperaturaMIN_Esegui.Location = New System.Drawing.Point(203, 21)
        Me.BT_Allarmi_TemperaturaMIN_Esegui.Name = "BT_Allarmi_TemperaturaMIN_Esegui"
        Me.BT_Allarmi_TemperaturaMIN_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Allarmi_TemperaturaMIN_Esegui.TabIndex = 41
        Me.BT_Allarmi_TemperaturaMIN_Esegui.Text = "Esegui"
        Me.BT_Allarmi_TemperaturaMIN_Esegui.UseVisualStyleBackColor = True
        '
        'GroupBox_Modalita
        '
        Me.GroupBox_Modalita.Controls.Add(Me.RD_Funzionamento_Modalita_Richiedi)
        Me.GroupBox_Modalita.Controls.Add(Me.CMB_Funzionamento_Modalita_Modo)
        Me.GroupBox_Modalita.Controls.Add(Me.RD_Funzionamento_Modalita_Imposta)
        Me.GroupBox_Modalita.Controls.Add(Me.Label32)
        Me.GroupBox_Modalita.Controls.Add(Me.BT_Funzionamento_Modalita_Esegui)
        Me.GroupBox_Modalita.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_Modalita.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_Modalita.Name = "GroupBox_Modalita"
        Me.GroupBox_Modalita.Size = New System.Drawing.Size(346, 79)
        Me.GroupBox_Modalita.TabIndex = 48
        Me.GroupBox_Modalita.TabStop = False
        Me.GroupBox_Modalita.Text = "Modalità:"
        '
        'RD_Funzionamento_Modalita_Richiedi
        '
        Me.RD_Funzionamento_Modalita_Richiedi.AutoSize = True
        Me.RD_Funzionamento_Modalita_Richiedi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Funzionamento_Modalita_Richiedi.Location = New System.Drawing.Point(81, 19)
        Me.RD_Funzionamento_Modalita_Richiedi.Name = "RD_Funzionamento_Modalita_Richiedi"
        Me.RD_Funzionamento_Modalita_Richiedi.Size = New System.Drawing.Size(63, 17)
        Me.RD_Funzionamento_Modalita_Richiedi.TabIndex = 51
        Me.RD_Funzionamento_Modalita_Richiedi.Text = "Richiedi"
        Me.RD_Funzionamento_Modalita_Richiedi.UseVisualStyleBackColor = True
        '
        'CMB_Funzionamento_Modalita_Modo
        '
        Me.CMB_Funzionamento_Modalita_Modo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Funzionamento_Modalita_Modo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CMB_Funzionamento_Modalita_Modo.FormattingEnabled = True
        Me.CMB_Funzionamento_Modalita_Modo.Location = New System.Drawing.Point(148, 45)
        Me.CMB_Funzionamento_Modalita_Modo.Name = "CMB_Funzionamento_Modalita_Modo"
        Me.CMB_Funzionamento_Modalita_Modo.Size = New System.Drawing.Size(99, 21)
        Me.CMB_Funzionamento_Modalita_Modo.TabIndex = 47
        '
        'RD_Funzionamento_Modalita_Imposta
        '
        Me.RD_Funzionamento_Modalita_Imposta.AutoSize = True
        Me.RD_Funzionamento_Modalita_Imposta.Checked = True
        Me.RD_Funzionamento_Modalita_Imposta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_Funzionamento_Modalita_Imposta.Location = New System.Drawing.Point(13, 19)
        Me.RD_Funzionamento_Modalita_Imposta.Name = "RD_Funzionamento_Modalita_Imposta"
        Me.RD_Funzionamento_Modalita_Imposta.Size = New System.Drawing.Size(62, 17)
        Me.RD_Funzionamento_Modalita_Imposta.TabIndex = 50
        Me.RD_Funzionamento_Modalita_Imposta.TabStop = True
        Me.RD_Funzionamento_Modalita_Imposta.Text = "Imposta"
        Me.RD_Funzionamento_Modalita_Imposta.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(10, 44)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(143, 20)
        Me.Label32.TabIndex = 48
        Me.Label32.Text = "Modalità di Fnzionamento:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Funzionamento_Modalita_Esegui
        '
        Me.BT_Funzionamento_Modalita_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Funzionamento_Modalita_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Funzionamento_Modalita_Esegui.Location = New System.Drawing.Point(280, 46)
        Me.BT_Funzionamento_Modalita_Esegui.Name = "BT_Funzionamento_Modalita_Esegui"
        Me.BT_Funzionamento_Modalita_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_Funzionamento_Modalita_Esegui.TabIndex = 41
        Me.BT_Funzionamento_Modalita_Esegui.Text = "Esegui"
        Me.BT_Funzionamento_Modalita_Esegui.UseVisualStyleBackColor = True
        '
        'Tab_PWR
        '
        Me.Tab_PWR.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_PWR.Controls.Add(Me.GroupBox_MancanzaAlim)
        Me.Tab_PWR.Location = New System.Drawing.Point(4, 22)
        Me.Tab_PWR.Name = "Tab_PWR"
        Me.Tab_PWR.Size = New System.Drawing.Size(359, 372)
        Me.Tab_PWR.TabIndex = 11
        Me.Tab_PWR.Text = "Mancanza Alim."
        '
        'GroupBox_MancanzaAlim
        '
        Me.GroupBox_MancanzaAlim.Controls.Add(Me.BT_MancanzaAlim_ReteRichiedi_Esegui)
        Me.GroupBox_MancanzaAlim.Controls.Add(Me.CHK_MancanzaAlim_ReteStato)
        Me.GroupBox_MancanzaAlim.Controls.Add(Me.RD_MancanzaAlim_ReteDisattiva)
        Me.GroupBox_MancanzaAlim.Controls.Add(Me.RD_MancanzaAlim_ReteAttiva)
        Me.GroupBox_MancanzaAlim.Controls.Add(Me.BT_MancanzaAlim_ReteOnOff_Esegui)
        Me.GroupBox_MancanzaAlim.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox_MancanzaAlim.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_MancanzaAlim.Name = "GroupBox_MancanzaAlim"
        Me.GroupBox_MancanzaAlim.Size = New System.Drawing.Size(346, 104)
        Me.GroupBox_MancanzaAlim.TabIndex = 59
        Me.GroupBox_MancanzaAlim.TabStop = False
        Me.GroupBox_MancanzaAlim.Text = "Avviso mancanza rete elettrica:"
        '
        'BT_MancanzaAlim_ReteRichiedi_Esegui
        '
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.Location = New System.Drawing.Point(280, 19)
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.Name = "BT_MancanzaAlim_ReteRichiedi_Esegui"
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.TabIndex = 60
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.Text = "Esegui"
        Me.BT_MancanzaAlim_ReteRichiedi_Esegui.UseVisualStyleBackColor = True
        '
        'CHK_MancanzaAlim_ReteStato
        '
        Me.CHK_MancanzaAlim_ReteStato.AutoSize = True
        Me.CHK_MancanzaAlim_ReteStato.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CHK_MancanzaAlim_ReteStato.Location = New System.Drawing.Point(9, 19)
        Me.CHK_MancanzaAlim_ReteStato.Name = "CHK_MancanzaAlim_ReteStato"
        Me.CHK_MancanzaAlim_ReteStato.Size = New System.Drawing.Size(174, 17)
        Me.CHK_MancanzaAlim_ReteStato.TabIndex = 59
        Me.CHK_MancanzaAlim_ReteStato.Text = "Richiesta attuale stato funzione"
        Me.CHK_MancanzaAlim_ReteStato.UseVisualStyleBackColor = True
        '
        'RD_MancanzaAlim_ReteDisattiva
        '
        Me.RD_MancanzaAlim_ReteDisattiva.AutoSize = True
        Me.RD_MancanzaAlim_ReteDisattiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_MancanzaAlim_ReteDisattiva.Location = New System.Drawing.Point(85, 45)
        Me.RD_MancanzaAlim_ReteDisattiva.Name = "RD_MancanzaAlim_ReteDisattiva"
        Me.RD_MancanzaAlim_ReteDisattiva.Size = New System.Drawing.Size(66, 17)
        Me.RD_MancanzaAlim_ReteDisattiva.TabIndex = 49
        Me.RD_MancanzaAlim_ReteDisattiva.Text = "Disattiva"
        Me.RD_MancanzaAlim_ReteDisattiva.UseVisualStyleBackColor = True
        '
        'RD_MancanzaAlim_ReteAttiva
        '
        Me.RD_MancanzaAlim_ReteAttiva.AutoSize = True
        Me.RD_MancanzaAlim_ReteAttiva.Checked = True
        Me.RD_MancanzaAlim_ReteAttiva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RD_MancanzaAlim_ReteAttiva.Location = New System.Drawing.Point(10, 45)
        Me.RD_MancanzaAlim_ReteAttiva.Name = "RD_MancanzaAlim_ReteAttiva"
        Me.RD_MancanzaAlim_ReteAttiva.Size = New System.Drawing.Size(52, 17)
        Me.RD_MancanzaAlim_ReteAttiva.TabIndex = 42
        Me.RD_MancanzaAlim_ReteAttiva.TabStop = True
        Me.RD_MancanzaAlim_ReteAttiva.Text = "Attiva"
        Me.RD_MancanzaAlim_ReteAttiva.UseVisualStyleBackColor = True
        '
        'BT_MancanzaAlim_ReteOnOff_Esegui
        '
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.Location = New System.Drawing.Point(280, 45)
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.Name = "BT_MancanzaAlim_ReteOnOff_Esegui"
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.Size = New System.Drawing.Size(60, 20)
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.TabIndex = 41
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.Text = "Esegui"
        Me.BT_MancanzaAlim_ReteOnOff_Esegui.UseVisualStyleBackColor = True
        '
        'List_Apricancello
        '
        Me.List_Apricancello.BackColor = System.Drawing.Color.Ivory
        Me.List_Apricancello.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.List_CancelloNumero, Me.List_CancelloNome})
        Me.List_Apricancello.ContextMenuStrip = Me.ContextMenuStrip2
        Me.List_Apricancello.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List_Apricancello.FullRowSelect = True
        Me.List_Apricancello.GridLines = True
        Me.List_Apricancello.Location = New System.Drawing.Point(6, 63)
        Me.List_Apricancello.MultiSelect = False
        Me.List_Apricancello.Name = "List_Apricancello"
        Me.List_Apricancello.Size = New System.Drawing.Size(262, 217)
        Me.List_Apricancello.TabIndex = 45
        Me.List_Apricancello.UseCompatibleStateImageBehavior = False
        Me.List_Apricancello.View = System.Windows.Forms.View.Details
        '
        'List_CancelloNumero
        '
        Me.List_CancelloNumero.Text = "Numero"
        Me.List_CancelloNumero.Width = 90
        '
        'List_CancelloNome
        '
        Me.List_CancelloNome.Text = "Nominativo"
        Me.List_CancelloNome.Width = 145
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_AssociaApricancello})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(160, 26)
        '
        'Tool_AssociaApricancello
        '
        Me.Tool_AssociaApricancello.Enabled = False
        Me.Tool_AssociaApricancello.Name = "Tool_AssociaApricancello"
        Me.Tool_AssociaApricancello.Size = New System.Drawing.Size(159, 22)
        Me.Tool_AssociaApricancello.Text = "Associa il Nome"
        '
        'List_Master
        '
        Me.List_Master.BackColor = System.Drawing.Color.Ivory
        Me.List_Master.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.List_MasterPos, Me.List_MasterNumero, Me.List_MasterNome})
        Me.List_Master.ContextMenuStrip = Me.ContextMenuStrip1
        Me.List_Master.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List_Master.FullRowSelect = True
        Me.List_Master.GridLines = True
        Me.List_Master.Location = New System.Drawing.Point(6, 63)
        Me.List_Master.MultiSelect = False
        Me.List_Master.Name = "List_Master"
        Me.List_Master.Size = New System.Drawing.Size(262, 217)
        Me.List_Master.TabIndex = 45
        Me.List_Master.UseCompatibleStateImageBehavior = False
        Me.List_Master.View = System.Windows.Forms.View.Details
        '
        'List_MasterPos
        '
        Me.List_MasterPos.Text = "Pos."
        Me.List_MasterPos.Width = 35
        '
        'List_MasterNumero
        '
        Me.List_MasterNumero.Text = "Numero"
        Me.List_MasterNumero.Width = 90
        '
        'List_MasterNome
        '
        Me.List_MasterNome.Text = "Nominativo"
        Me.List_MasterNome.Width = 110
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Associa})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(160, 26)
        '
        'Tool_Associa
        '
        Me.Tool_Associa.Enabled = False
        Me.Tool_Associa.Name = "Tool_Associa"
        Me.Tool_Associa.Size = New System.Drawing.Size(159, 22)
        Me.Tool_Associa.Text = "Associa il Nome"
        '
        'Timer_ProgressBar
        '
        Me.Timer_ProgressBar.Interval = 50
        '
        'Timer_Invio
        '
        Me.Timer_Invio.Interval = 700
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Tab_Master)
        Me.TabControl2.Controls.Add(Me.Tab_Apricancello)
        Me.TabControl2.Controls.Add(Me.Tab_Stato)
        Me.TabControl2.Location = New System.Drawing.Point(380, 100)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(283, 398)
        Me.TabControl2.TabIndex = 51
        '
        'Tab_Master
        '
        Me.Tab_Master.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Master.Controls.Add(Me.BT_Annulla)
        Me.Tab_Master.Controls.Add(Me.BT_Salva)
        Me.Tab_Master.Controls.Add(Me.TXT_Nome)
        Me.Tab_Master.Controls.Add(Me.Label1)
        Me.Tab_Master.Controls.Add(Me.TXT_Numero)
        Me.Tab_Master.Controls.Add(Me.Label2)
        Me.Tab_Master.Controls.Add(Me.BT_PulisciMaster)
        Me.Tab_Master.Controls.Add(Me.Label_Master)
        Me.Tab_Master.Controls.Add(Me.List_Master)
        Me.Tab_Master.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Master.Name = "Tab_Master"
        Me.Tab_Master.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Master.Size = New System.Drawing.Size(275, 372)
        Me.Tab_Master.TabIndex = 0
        Me.Tab_Master.Text = "Numeri Master"
        '
        'BT_Annulla
        '
        Me.BT_Annulla.Enabled = False
        Me.BT_Annulla.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Annulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Annulla.Location = New System.Drawing.Point(180, 285)
        Me.BT_Annulla.Name = "BT_Annulla"
        Me.BT_Annulla.Size = New System.Drawing.Size(88, 20)
        Me.BT_Annulla.TabIndex = 71
        Me.BT_Annulla.Text = "Annulla"
        Me.BT_Annulla.UseVisualStyleBackColor = True
        '
        'BT_Salva
        '
        Me.BT_Salva.Enabled = False
        Me.BT_Salva.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Salva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Salva.Location = New System.Drawing.Point(180, 309)
        Me.BT_Salva.Name = "BT_Salva"
        Me.BT_Salva.Size = New System.Drawing.Size(88, 20)
        Me.BT_Salva.TabIndex = 70
        Me.BT_Salva.Text = "Salva"
        Me.BT_Salva.UseVisualStyleBackColor = True
        '
        'TXT_Nome
        '
        Me.TXT_Nome.Enabled = False
        Me.TXT_Nome.Location = New System.Drawing.Point(59, 309)
        Me.TXT_Nome.Name = "TXT_Nome"
        Me.TXT_Nome.Size = New System.Drawing.Size(118, 20)
        Me.TXT_Nome.TabIndex = 69
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Nome:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Numero
        '
        Me.TXT_Numero.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Numero.Enabled = False
        Me.TXT_Numero.Location = New System.Drawing.Point(59, 286)
        Me.TXT_Numero.Name = "TXT_Numero"
        Me.TXT_Numero.ReadOnly = True
        Me.TXT_Numero.Size = New System.Drawing.Size(118, 20)
        Me.TXT_Numero.TabIndex = 67
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 286)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Numero:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_PulisciMaster
        '
        Me.BT_PulisciMaster.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_PulisciMaster.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_PulisciMaster.Location = New System.Drawing.Point(6, 335)
        Me.BT_PulisciMaster.Name = "BT_PulisciMaster"
        Me.BT_PulisciMaster.Size = New System.Drawing.Size(262, 31)
        Me.BT_PulisciMaster.TabIndex = 49
        Me.BT_PulisciMaster.Text = "Pulisci Lista"
        Me.BT_PulisciMaster.UseVisualStyleBackColor = True
        '
        'Label_Master
        '
        Me.Label_Master.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Master.Location = New System.Drawing.Point(6, 6)
        Me.Label_Master.Name = "Label_Master"
        Me.Label_Master.Size = New System.Drawing.Size(262, 54)
        Me.Label_Master.TabIndex = 48
        Me.Label_Master.Text = "Lista dei numeri Master attivi all'interno del sistema di telecontrollo. Su quest" & _
            "i numeri è consentita l'accesso completo al sistema inclusa la funzione Apricanc" & _
            "ello sulla prima uscita."
        Me.Label_Master.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Apricancello
        '
        Me.Tab_Apricancello.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_Apricancello.Controls.Add(Me.BT_AnnullaApricancello)
        Me.Tab_Apricancello.Controls.Add(Me.BT_SalvaApricancello)
        Me.Tab_Apricancello.Controls.Add(Me.TXT_NomeApricancello)
        Me.Tab_Apricancello.Controls.Add(Me.Label3)
        Me.Tab_Apricancello.Controls.Add(Me.TXT_NumeroApricancello)
        Me.Tab_Apricancello.Controls.Add(Me.Label6)
        Me.Tab_Apricancello.Controls.Add(Me.BT_PulisciApricancello)
        Me.Tab_Apricancello.Controls.Add(Me.Label_Apricancello)
        Me.Tab_Apricancello.Controls.Add(Me.List_Apricancello)
        Me.Tab_Apricancello.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Apricancello.Name = "Tab_Apricancello"
        Me.Tab_Apricancello.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Apricancello.Size = New System.Drawing.Size(275, 372)
        Me.Tab_Apricancello.TabIndex = 1
        Me.Tab_Apricancello.Text = "Numeri Apricancello"
        '
    End Sub

End Class
