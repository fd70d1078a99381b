Namespace My

    Partial Friend Class MyApplication

        ' As Windows Forms' own dialog does when no handler is set, an error in an event handler is
        ' shown and the program keeps running; Mono's application framework would end the program.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
