Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' Only the exception's message is shown, not its type or stack trace.
            MsgBox(e.Exception.Message)
            ' Setting ExitApplication to False keeps the application running after the message
            ' instead of letting it close.
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
