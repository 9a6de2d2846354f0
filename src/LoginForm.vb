''' <summary>
''' Lets the user confirm or change the shared password. Load shows a message quoting the current
''' password and prefills the box. OK accepts exactly five digits, stores them and, when CMD_Login
''' is 23, rebuilds the pending command; invalid input shows an error and keeps the form open, while
''' Cancel closes without changes.
''' </summary>
Public Class LoginForm



    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click


        ' Set True only when the input fails validation; it decides between showing the error box
        ' and closing the form.
        Dim password_inserita As Boolean = False

        Dim pwd_string As String = PasswordTextBox.Text

        If pwd_string.Length = 5 Then

            ' Each # matches one digit, so 12a45 fails here even though its length is five.
            If pwd_string Like "#####" Then


                password = pwd_string


                If CMD_Login = 23 Then
                    comando = "*/" + password + "-VER/*"
                    richiesto_nome = False
                End If

            Else
                password_inserita = True
            End If
        Else
            password_inserita = True

        End If


        If password_inserita = True Then
            MsgBox("La password inserita non contiene valori validi." + Chr(13) + _
                   "La password deve essere composta da 5 caratteri numerici.", MsgBoxStyle.Information, "Errore...")
        Else
            Me.Close()
        End If



    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LBL_Messaggio.Text = "Unità di telecontrollo non disponibile." + Chr(13) + "Verificare che sia collegata e in funzione. L'unità potrebbe anche essere occupata in altre operazione, quindi riprovare tra qualche secondo." + Chr(13) + Chr(13) + "Il problema di accesso potrebbe anche essere dovuta alla password di sistema errata. La password di controllo attualmente impostata è '" + password + "', nel caso sia stata impostata una password differente sul telecontrollo, cambiarla nell'apposito campo qui sotto presente, in alternativa non cambiare quanto riportato."

        PasswordTextBox.Text = password

    End Sub

End Class
