''' <summary>
''' A log window whose text box the user can clear, keep in front of other windows, or close.
''' Loading sets the captions and empties the log. Closing sets LOG_Esteso to False and re-enables
''' Frm_Menu.BT_LOG_esteso.
''' </summary>
Public Class Frm_LOG

    ''' <summary>
    ''' Once the text passes 32000 characters, the whole log is dropped, not only the oldest lines.
    ''' Emptying it raises TextChanged again, but the length is then 0, so the handler stops there.
    ''' </summary>
    Private Sub TXT_LOG_TextChanged(sender As Object, e As System.EventArgs) Handles TXT_LOG.TextChanged

        ' NON deve superare la 32KB perchè allora è già ed abbondantemente ingestibile.
        If (TXT_LOG.Text.Length > 32000) Then TXT_LOG.Text = ""

    End Sub

    Private Sub BT_PulisciMaster_Click(sender As System.Object, e As System.EventArgs) Handles BT_PulisciMaster.Click

        TXT_LOG.Text = ""

    End Sub

    Private Sub BT_Esci_Click(sender As System.Object, e As System.EventArgs) Handles BT_Esci.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' This runs on every kind of close, whether through BT_Esci or the window frame, so the menu
    ''' button is always re-enabled.
    ''' </summary>
    Private Sub Frm_LOG_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        LOG_Esteso = False
        Frm_Menu.BT_LOG_esteso.Enabled = True


    End Sub

    Private Sub Frm_LOG_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Aggiorna_Lingua()

        TXT_LOG.Text = "" ' Lo reset ad ogni chiamata di LOG Esteso

    End Sub

    Private Sub CHK_PrimoPiano_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CHK_PrimoPiano.CheckedChanged

        If CHK_PrimoPiano.Checked Then
            ' CHECK 
            Me.TopMost = True
        Else
            ' UNCHECK
            Me.TopMost = False
        End If

    End Sub

    ' AGGIORNAMENTO LINGUA DEL PROGRAMMA-------
    Private Sub Aggiorna_Lingua()

        ' Captions are re-read from these variables on each load, so they match whatever values
        ' they hold at that moment.
        Me.CHK_PrimoPiano.Text = CHK_PRIMOP
        Me.BT_Esci.Text = BT_SCHEDA_ESCI
        Me.BT_PulisciMaster.Text = BT_LOG_PULISCI


    End Sub

End Class
