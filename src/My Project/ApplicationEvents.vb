Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' An error that no handler caught is logged, and the program keeps running. Under Mono 6.8,
        ''' opening a web address with Process.Start is one: it reports a failure even when xdg-open is
        ''' there.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Global.Lanvevio.Helper.LogError("Unhandled error: " & e.Exception.Message, "Ap2Ue9Xr4", e.Exception.GetType().Name)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
