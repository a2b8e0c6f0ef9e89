Namespace My
    Partial Friend Class MyApplication
        ' An exception nothing else catches ends on the crash screen, which shows its message.
        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            My.Settings.exception = e.Exception.Message
            WinSimv2BSOD.ShowDialog()
        End Sub
    End Class
End Namespace
