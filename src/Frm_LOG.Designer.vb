<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_LOG
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TXT_LOG = New System.Windows.Forms.TextBox()
        Me.BT_PulisciMaster = New System.Windows.Forms.Button()
        Me.BT_Esci = New System.Windows.Forms.Button()
        Me.CHK_PrimoPiano = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'TXT_LOG
        '
        Me.TXT_LOG.BackColor = System.Drawing.Color.Ivory
        Me.TXT_LOG.Location = New System.Drawing.Point(12, 27)
        Me.TXT_LOG.Multiline = True
        Me.TXT_LOG.Name = "TXT_LOG"
        Me.TXT_LOG.ReadOnly = True
        Me.TXT_LOG.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_LOG.Size = New System.Drawing.Size(445, 653)
        Me.TXT_LOG.TabIndex = 32
        '
        'BT_PulisciMaster
        '
        Me.BT_PulisciMaster.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_PulisciMaster.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_PulisciMaster.Location = New System.Drawing.Point(12, 686)
        Me.BT_PulisciMaster.Name = "BT_PulisciMaster"
        Me.BT_PulisciMaster.Size = New System.Drawing.Size(213, 31)
        Me.BT_PulisciMaster.TabIndex = 50
        Me.BT_PulisciMaster.Text = "Pulisci Log"
        Me.BT_PulisciMaster.UseVisualStyleBackColor = True
        '
        'BT_Esci
        '
        Me.BT_Esci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Esci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Esci.Location = New System.Drawing.Point(244, 686)
        Me.BT_Esci.Name = "BT_Esci"
        Me.BT_Esci.Size = New System.Drawing.Size(213, 31)
        Me.BT_Esci.TabIndex = 51
        Me.BT_Esci.Text = "Esci"
        Me.BT_Esci.UseVisualStyleBackColor = True
        '
        'CHK_PrimoPiano
        '
        Me.CHK_PrimoPiano.AutoSize = True
        Me.CHK_PrimoPiano.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CHK_PrimoPiano.Location = New System.Drawing.Point(12, 4)
        Me.CHK_PrimoPiano.Name = "CHK_PrimoPiano"
        Me.CHK_PrimoPiano.Size = New System.Drawing.Size(169, 18)
        Me.CHK_PrimoPiano.TabIndex = 52
        Me.CHK_PrimoPiano.Text = "Mostra sempre in primo piano"
        Me.CHK_PrimoPiano.UseVisualStyleBackColor = True
        '
        'Frm_LOG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(469, 729)
        Me.Controls.Add(Me.CHK_PrimoPiano)
        Me.Controls.Add(Me.BT_Esci)
        Me.Controls.Add(Me.BT_PulisciMaster)
        Me.Controls.Add(Me.TXT_LOG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Frm_LOG"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LOG Esteso Unità di Telecontrollo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TXT_LOG As System.Windows.Forms.TextBox
    Friend WithEvents BT_PulisciMaster As System.Windows.Forms.Button
    Friend WithEvents BT_Esci As System.Windows.Forms.Button
    Friend WithEvents CHK_PrimoPiano As System.Windows.Forms.CheckBox
End Class
