<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lingua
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
        Me.BT_Esci = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.CMB_Lingua = New System.Windows.Forms.ComboBox()
        Me.BT_Applica = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BT_Esci
        '
        Me.BT_Esci.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BT_Esci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Esci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Esci.Location = New System.Drawing.Point(174, 116)
        Me.BT_Esci.Name = "BT_Esci"
        Me.BT_Esci.Size = New System.Drawing.Size(103, 31)
        Me.BT_Esci.TabIndex = 52
        Me.BT_Esci.Text = "Esci"
        Me.BT_Esci.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(12, 9)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(265, 43)
        Me.Label72.TabIndex = 53
        Me.Label72.Text = "Selezionare dal menu a tendina la Lingua desiderata per il software. Attenzione, t" & _
            "utto il software verrà aggiornato con la lingua desiderata."
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CMB_Lingua
        '
        Me.CMB_Lingua.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_Lingua.FormattingEnabled = True
        Me.CMB_Lingua.Location = New System.Drawing.Point(15, 66)
        Me.CMB_Lingua.Name = "CMB_Lingua"
        Me.CMB_Lingua.Size = New System.Drawing.Size(262, 21)
        Me.CMB_Lingua.Sorted = True
        Me.CMB_Lingua.TabIndex = 54
        '
        'BT_Applica
        '
        Me.BT_Applica.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Applica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Applica.Location = New System.Drawing.Point(65, 116)
        Me.BT_Applica.Name = "BT_Applica"
        Me.BT_Applica.Size = New System.Drawing.Size(103, 31)
        Me.BT_Applica.TabIndex = 55
        Me.BT_Applica.Text = "Applica"
        Me.BT_Applica.UseVisualStyleBackColor = True
        '
        'Frm_Lingua
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BT_Esci
        Me.ClientSize = New System.Drawing.Size(289, 159)
        Me.Controls.Add(Me.BT_Applica)
        Me.Controls.Add(Me.CMB_Lingua)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.BT_Esci)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Frm_Lingua"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lingua"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT_Esci As System.Windows.Forms.Button
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents CMB_Lingua As System.Windows.Forms.ComboBox
    Friend WithEvents BT_Applica As System.Windows.Forms.Button
End Class
