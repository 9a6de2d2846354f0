<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Aggiornamenti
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
        Me.TXT_Info = New System.Windows.Forms.TextBox()
        Me.BT_Ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TXT_Info
        '
        Me.TXT_Info.BackColor = System.Drawing.Color.Ivory
        Me.TXT_Info.Location = New System.Drawing.Point(12, 12)
        Me.TXT_Info.Multiline = True
        Me.TXT_Info.Name = "TXT_Info"
        Me.TXT_Info.ReadOnly = True
        Me.TXT_Info.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TXT_Info.Size = New System.Drawing.Size(530, 302)
        Me.TXT_Info.TabIndex = 0
        '
        'BT_Ok
        '
        Me.BT_Ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_Ok.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_Ok.Location = New System.Drawing.Point(467, 322)
        Me.BT_Ok.Name = "BT_Ok"
        Me.BT_Ok.Size = New System.Drawing.Size(75, 23)
        Me.BT_Ok.TabIndex = 1
        Me.BT_Ok.Text = "&Annulla"
        '
        'Frm_Aggiornamenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 351)
        Me.Controls.Add(Me.BT_Ok)
        Me.Controls.Add(Me.TXT_Info)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Frm_Aggiornamenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informazioni Release"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TXT_Info As System.Windows.Forms.TextBox
    Friend WithEvents BT_Ok As System.Windows.Forms.Button
End Class
