Public NotInheritable Class Frm_About

    Private Sub Frm_About_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Impostazione del titolo del form
        Dim applicationTitle As String
        ' If the assembly title is empty, the file name of the assembly without its extension is
        ' used instead.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Inizializza i testi sulla finestra di dialogo
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Dim textDescrizione As String
        ' Each CrLf pair ends a paragraph, and the extra one adds a blank line in the multiline
        ' text box.
        textDescrizione = "Software di configurazione per le unità di telecontrollo GSM (versione 2G e 4G)." & ControlChars.CrLf
        textDescrizione &= ControlChars.CrLf
        textDescrizione &= "Il software viene fornito gratuitamente da Produttore Esempio e non necessita di alcun tipo di attivazione. Ne è vietata la divulgazione ad uso commerciale." & ControlChars.CrLf
        textDescrizione &= ControlChars.CrLf
        textDescrizione &= "Per qualsiasi informazione tecnica o richiesta di assistenza contattare telefonicamente il produttore al numero  (+39) 000-0000000 nei giorni di lunedì - mercoledì dalle ore 14.00 alle ore 17.00, oppure via mail all'indirizzo supporto@produttore.example"
        Me.TextBoxDescription.Text = textDescrizione
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LogoPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.Click
        Dim Frm_agg As New Frm_Aggiornamenti
        Frm_agg.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' disposed explicitly here.
        Frm_agg.Dispose()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim url As String = "https://produttore.example"
        System.Diagnostics.Process.Start(url)
    End Sub

End Class
