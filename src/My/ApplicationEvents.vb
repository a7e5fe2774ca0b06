Namespace My

    Partial Friend Class MyApplication

        ' The main window is made only after a password of My.Settings has been given.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            e.Cancel = Login.ShowDialog() <> DialogResult.OK
        End Sub

    End Class

End Namespace
