' Stand-in for System.Diagnostics.Process.Start(String), compiled into the program only off
' Windows: Mono 6.8 from Debian finds xdg-open for an address and then returns "Cannot find the
' specified file" without running it. This hands the address to xdg-open, the desktop's opener,
' through the runtime's own Process class. Only the member the program calls is here.
Namespace Global.System.Diagnostics

    Friend NotInheritable Class Process

        Public Shared Sub Start(ByVal fileName As String)
            Dim processo = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Dim avvio As New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False}
            processo.GetMethod("Start", {GetType(ProcessStartInfo)}).Invoke(Nothing, {avvio})
        End Sub

    End Class

End Namespace
