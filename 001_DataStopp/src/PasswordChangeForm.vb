''' <summary>
''' Form that replaces the password kept in the file PWFile: the current entry must equal the whole
''' file text and both new entries must agree before the file is overwritten and hidden again.
''' </summary>
Public Class PasswordChangeForm

    Private Sub PasswordChangeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

  Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
    Try
      ' The entire file content is compared, so any trailing newline stored in the file would also
      ' have to be typed.
      If Me.CurrentPasswordBox.Text = My.Computer.FileSystem.ReadAllText(PWFile) Then
        If Me.NewPasswordBox.Text = Me.ConfirmPasswordBox.Text Then
          Try
            ' The hidden attribute is cleared first because overwriting a hidden file can be
            ' refused; errors here are ignored so the write is still attempted.
            SetAttr(PWFile, vbNormal)
          Catch ex As Exception

          End Try
          ' False overwrites the file rather than appending to it.
          My.Computer.FileSystem.WriteAllText(PWFile, Me.NewPasswordBox.Text, False)
          Try
            SetAttr(PWFile, vbHidden)
          Catch ex As Exception

          End Try


          MsgBox("Passwort erfolgreich geändert!", MsgBoxStyle.Information)
          Me.Close()
        Else
          MsgBox("Die neuen Passwörter stimmen nicht überein!")
        End If
      Else
        MsgBox("Das alte Passwort ist falsch!")
      End If
    Catch ex As Exception
      ' ErrorToString() without an argument gives the message of the most recent error.
      MsgBox("Es ist folgender Fehler beim Speichern aufgetreten:" & ErrorToString(), MsgBoxStyle.Critical)
    End Try
  End Sub

  Private Sub CancelChangeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelChangeButton.Click
    Me.Close()
  End Sub
End Class
