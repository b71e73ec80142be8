Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DataStopp.PasswordChangeForm
        End Sub
    End Class
End Namespace
