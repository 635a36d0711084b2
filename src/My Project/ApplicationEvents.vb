Namespace My

    Partial Friend Class MyApplication

        ' Under Mono an exception that a form leaves unhandled would end the program; show it and go on, as Windows Forms does.
        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            System.Windows.Forms.MessageBox.Show(e.Exception.Message)
            e.ExitApplication = False
        End Sub

    End Class

End Namespace
