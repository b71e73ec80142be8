Imports System.IO
Imports DataStopp

Public Class PasswordChangeTests
    Implements IDisposable

    ' Where the installer writes the password file.
    Private Const PassFile As String = "/ProgramFiles/PC/pass.dll"

    Public Sub New()
        Directory.CreateDirectory("/ProgramFiles/PC")
        File.WriteAllText(PassFile, "datastopp")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete("/ProgramFiles", True)
    End Sub

    Private Function Change(ByVal form As PasswordChangeForm, ByVal old As String, ByVal first As String, ByVal second As String) As List(Of String)
        form.Show()
        form.CurrentPasswordBox.Text = old
        form.NewPasswordBox.Text = first
        form.ConfirmPasswordBox.Text = second
        Using boxes As New Boxes(DialogResult.OK)
            form.SaveButton.PerformClick()
            Return boxes.Texts
        End Using
    End Function

    <Fact>
    Public Sub ChangesThePassword()
        Using form As New PasswordChangeForm()
            Assert.Equal({"Passwort erfolgreich geändert!"}, Change(form, "datastopp", "neu1", "neu1"))
            Assert.True(form.IsDisposed)
        End Using
        Assert.Equal("neu1", File.ReadAllText(PassFile))
    End Sub

    <Fact>
    Public Sub RefusesAWrongOldPasswordAndDifferingNewOnes()
        Using form As New PasswordChangeForm()
            Assert.Equal({"Das alte Passwort ist falsch!"}, Change(form, "falsch", "neu1", "neu1"))
            Assert.Equal({"Die neuen Passwörter stimmen nicht überein!"}, Change(form, "datastopp", "neu1", "neu2"))
            Assert.True(form.Visible)
        End Using
        Assert.Equal("datastopp", File.ReadAllText(PassFile))
    End Sub
End Class
