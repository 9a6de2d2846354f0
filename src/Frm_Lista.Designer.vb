<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Lista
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
        Me.List_Numeri = New System.Windows.Forms.ListView()
        Me.List_MasterPos = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List_MasterNumero = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List_MasterNome = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip()
        Me.Tool_Modifica = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Elimina = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tool_Inserisci = New System.Windows.Forms.ToolStripMenuItem()
        Me.BT_Pulisci = New System.Windows.Forms.Button()
        Me.BT_Esci = New System.Windows.Forms.Button()
        Me.BT_Aggiorna = New System.Windows.Forms.Button()
        Me.TXT_Nome = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TXT_Numero = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BT_Salva = New System.Windows.Forms.Button()
        Me.BT_Annulla = New System.Windows.Forms.Button()
        Me.Timer_Aggiorna = New System.Windows.Forms.Timer()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'List_Numeri
        '
        Me.List_Numeri.BackColor = System.Drawing.Color.Ivory
        Me.List_Numeri.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.List_MasterPos, Me.List_MasterNome, Me.List_MasterNumero})
        Me.List_Numeri.ContextMenuStrip = Me.ContextMenuStrip1
        Me.List_Numeri.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List_Numeri.FullRowSelect = True
        Me.List_Numeri.GridLines = True
        Me.List_Numeri.Location = New System.Drawing.Point(12, 12)
        Me.List_Numeri.MultiSelect = False
        Me.List_Numeri.Name = "List_Numeri"
        Me.List_Numeri.Size = New System.Drawing.Size(262, 266)
        Me.List_Numeri.TabIndex = 46
        Me.List_Numeri.UseCompatibleStateImageBehavior = False
        Me.List_Numeri.View = System.Windows.Forms.View.Details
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tool_Modifica, Me.Tool_Elimina, Me.Tool_Inserisci})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(122, 70)
        '
        'Tool_Modifica
        '
        Me.Tool_Modifica.Enabled = False
        Me.Tool_Modifica.Name = "Tool_Modifica"
        Me.Tool_Modifica.Size = New System.Drawing.Size(121, 22)
        Me.Tool_Modifica.Text = "Modifica"
        '
        'Tool_Elimina
        '
        Me.Tool_Elimina.Enabled = False
        Me.Tool_Elimina.Name = "Tool_Elimina"
        Me.Tool_Elimina.Size = New System.Drawing.Size(121, 22)
        Me.Tool_Elimina.Text = "Elimina"
        '
        'Tool_Inserisci
        '
        Me.Tool_Inserisci.Name = "Tool_Inserisci"
        Me.Tool_Inserisci.Size = New System.Drawing.Size(121, 22)
        Me.Tool_Inserisci.Text = "Inserisci"
        '
        'BT_Pulisci
        '
        Me.BT_Pulisci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Pulisci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Pulisci.Location = New System.Drawing.Point(12, 284)
        Me.BT_Pulisci.Name = "BT_Pulisci"
        Me.BT_Pulisci.Size = New System.Drawing.Size(130, 31)
        Me.BT_Pulisci.TabIndex = 50
        Me.BT_Pulisci.Text = "Pulisci Lista"
        Me.BT_Pulisci.UseVisualStyleBackColor = True
        '
        'BT_Esci
        '
        Me.BT_Esci.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Esci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Esci.Location = New System.Drawing.Point(369, 284)
        Me.BT_Esci.Name = "BT_Esci"
        Me.BT_Esci.Size = New System.Drawing.Size(103, 31)
        Me.BT_Esci.TabIndex = 51
        Me.BT_Esci.Text = "Esci"
        Me.BT_Esci.UseVisualStyleBackColor = True
        '
        'BT_Aggiorna
        '
        Me.BT_Aggiorna.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Aggiorna.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Aggiorna.Location = New System.Drawing.Point(144, 284)
        Me.BT_Aggiorna.Name = "BT_Aggiorna"
        Me.BT_Aggiorna.Size = New System.Drawing.Size(130, 31)
        Me.BT_Aggiorna.TabIndex = 52
        Me.BT_Aggiorna.Text = "Aggiorna Lista"
        Me.BT_Aggiorna.UseVisualStyleBackColor = True
        '
        'TXT_Nome
        '
        Me.TXT_Nome.Enabled = False
        Me.TXT_Nome.Location = New System.Drawing.Point(336, 36)
        Me.TXT_Nome.Name = "TXT_Nome"
        Me.TXT_Nome.Size = New System.Drawing.Size(136, 20)
        Me.TXT_Nome.TabIndex = 63
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(283, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 20)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "Nome:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_Numero
        '
        Me.TXT_Numero.Enabled = False
        Me.TXT_Numero.Location = New System.Drawing.Point(336, 13)
        Me.TXT_Numero.Name = "TXT_Numero"
        Me.TXT_Numero.Size = New System.Drawing.Size(136, 20)
        Me.TXT_Numero.TabIndex = 61
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(283, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 20)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "Numero:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BT_Salva
        '
        Me.BT_Salva.Enabled = False
        Me.BT_Salva.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Salva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Salva.Location = New System.Drawing.Point(384, 62)
        Me.BT_Salva.Name = "BT_Salva"
        Me.BT_Salva.Size = New System.Drawing.Size(88, 31)
        Me.BT_Salva.TabIndex = 64
        Me.BT_Salva.Text = "Salva"
        Me.BT_Salva.UseVisualStyleBackColor = True
        '
        'BT_Annulla
        '
        Me.BT_Annulla.Enabled = False
        Me.BT_Annulla.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BT_Annulla.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BT_Annulla.Location = New System.Drawing.Point(286, 62)
        Me.BT_Annulla.Name = "BT_Annulla"
        Me.BT_Annulla.Size = New System.Drawing.Size(88, 31)
        Me.BT_Annulla.TabIndex = 65
        Me.BT_Annulla.Text = "Annulla"
        Me.BT_Annulla.UseVisualStyleBackColor = True
        '
        'Timer_Aggiorna
        '
        Me.Timer_Aggiorna.Interval = 500
        '
        'Frm_Lista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 324)
        Me.Controls.Add(Me.BT_Annulla)
        Me.Controls.Add(Me.BT_Salva)
        Me.Controls.Add(Me.TXT_Nome)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TXT_Numero)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.BT_Aggiorna)
        Me.Controls.Add(Me.BT_Esci)
        Me.Controls.Add(Me.BT_Pulisci)
        Me.Controls.Add(Me.List_Numeri)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Frm_Lista"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rubrica"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents List_Numeri As System.Windows.Forms.ListView
    Friend WithEvents List_MasterPos As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_MasterNumero As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_MasterNome As System.Windows.Forms.ColumnHeader
    Friend WithEvents BT_Pulisci As System.Windows.Forms.Button
    Friend WithEvents BT_Esci As System.Windows.Forms.Button
    Friend WithEvents BT_Aggiorna As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Tool_Modifica As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Elimina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tool_Inserisci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TXT_Nome As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TXT_Numero As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents BT_Salva As System.Windows.Forms.Button
    Friend WithEvents BT_Annulla As System.Windows.Forms.Button
    Friend WithEvents Timer_Aggiorna As System.Windows.Forms.Timer
End Class
