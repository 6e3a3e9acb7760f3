' Stand-in for Windows' shell opening an address: there Process.Start("http://...") or ("mailto:...") opens the browser
' or the mail client. Mono 6.8 looks up xdg-open for such an address but never runs it (the call throws "Cannot find the
' specified file"), so this hands the address to xdg-open itself. The other members of Process are not called.
Namespace Global.System.Diagnostics
    Friend Class Process
        Public Shared Sub Start(ByVal Direccion As String)
            Dim Proceso As Object = Activator.CreateInstance(GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process"))
            Proceso.StartInfo = New ProcessStartInfo("xdg-open", "'" & Direccion.Replace("'", "'\''") & "'") With {.UseShellExecute = False}
            Proceso.Start()
        End Sub
    End Class
End Namespace
