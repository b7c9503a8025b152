' Stand-in for Process.Start(address) on Mono, whose shell start never reaches xdg-open (Mono 6.8
' gives up after finding it): starts xdg-open, found on PATH, with the address.
Namespace Global.System.Diagnostics

    Public NotInheritable Class Process

        Public Shared Sub Start(ByVal fileName As String)
            Dim Info As New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False}
            GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process").GetMethod("Start", New Type() {GetType(ProcessStartInfo)}).Invoke(Nothing, New Object() {Info})
        End Sub

    End Class

End Namespace
