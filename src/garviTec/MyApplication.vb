Option Strict On
Option Explicit On

Namespace My

    ' garviTec's own start: its main form is garviTec.startup (talvovio's MyApplication lives in src/My).
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.garviTec.startup
        End Sub

        ' As Windows Forms' own dialog does when no handler is set, an error in an event handler (for
        ' instance a web page Process.Start cannot open here) is shown and the program keeps running;
        ' Mono's application framework would end the program instead.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MsgBox(e.Exception.Message)
            e.ExitApplication = False
        End Sub
    End Class
End Namespace
