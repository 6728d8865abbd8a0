' Stand-in for System.Diagnostics.Process.Start(address), compiled in only off Windows. Mono's own
' Process.Start throws for an address instead of handing it to xdg-open, so this class, which
' the handlers in Form1.vb bind to by its full name, runs xdg-open with the address itself.
Namespace Global.System.Diagnostics

    Friend Class Process

        Public Shared Sub Start(ByVal fileName As String)
            Dim info As New ProcessStartInfo("xdg-open", """" + fileName + """")
            info.UseShellExecute = False
            ' The framework's Process is hidden by this class's name inside the project.
            Dim framework As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
            Dim opener As Object = framework.GetMethod("Start", New Type() {GetType(ProcessStartInfo)}).Invoke(Nothing, New Object() {info})
            opener.WaitForExit()
        End Sub

    End Class

End Namespace
