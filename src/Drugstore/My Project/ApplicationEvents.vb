Namespace My

    Partial Friend Class MyApplication

        ' Mono ends the program on an error in an event handler; show it instead, as Windows Forms does.
        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            MessageBox.Show(e.Exception.Message)
            e.ExitApplication = False
        End Sub

    End Class

End Namespace
