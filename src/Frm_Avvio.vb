' Splash form that fills its labels from the assembly information on load. On the first Timer1
' tick it stops the timer and opens Frm_Menu as a modal dialog.
Imports System.Reflection
Imports System.IO

Partial Public NotInheritable Class Frm_Avvio

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When the assembly title is empty, the file name of the assembly, without its extension,
        ' is used instead.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Version.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)

        Nome.Text = My.Application.Info.CompanyName
        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is turned off before ShowDialog, because further ticks during the modal dialog
        ' would try to open the menu again.
        Timer1.Enabled = False
        Frm_Menu.ShowDialog()
    End Sub
End Class
