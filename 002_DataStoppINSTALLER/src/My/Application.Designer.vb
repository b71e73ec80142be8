Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            ' Form2 shows Form3 and then closes, so the installer runs on until its last window closes.
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DataStopp_INSTALLER.Form2
        End Sub
    End Class
End Namespace
