' Stand-in for the host programs that Helper starts and closes (MS Teams, New MS Teams, Skype,
' Zoom) and for the browser (xdg-open). Bundled by mkbundle into a native program at each path
' Helper computes (so that its process has that program's name), it writes "start <name>" to its
' log and stays running until it is closed; with --open, as stubs/browser/xdg-open,
' it writes "open <address>" and ends. The log is LANVEVIO_HOST_LOG, default lanvevio-host.log in
' the temporary folder.
Module HostApp
    Sub Main(args As String())
        Dim log As String = If(Environment.GetEnvironmentVariable("LANVEVIO_HOST_LOG"), Path.Combine(Path.GetTempPath(), "lanvevio-host.log"))
        If args.Length > 0 AndAlso args(0) = "--open" Then
            File.AppendAllText(log, "open " & String.Join(" ", args.Skip(1)) & vbLf)
            Return
        End If
        File.AppendAllText(log, "start " & Path.GetFileNameWithoutExtension(Process.GetCurrentProcess().ProcessName) & vbLf)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
