Imports System.IO
Imports Microsoft.Win32
Imports DataStopp_INSTALLER

Public Class InstallerTests
    Implements IDisposable

    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    Public Sub New()
        ' Windows always has the Run key; Mono's registry gets it as the start command gives it.
        Registry.CurrentUser.CreateSubKey(RunKey).Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Under Mono, Application.Exit leaves the closed installer's windows in OpenForms.
        For Each window In Application.OpenForms.Cast(Of Form).ToList()
            window.Dispose()
        Next
        If Directory.Exists("/ProgramFiles") Then Directory.Delete("/ProgramFiles", True)
        Registry.CurrentUser.OpenSubKey(RunKey, True).DeleteValue("DSV3", False)
    End Sub

    ' Shows the licence screen as the program starts it, ticks the box and accepts.
    Private Function Accept() As Form2
        Dim licence As New Form2()
        licence.Show()
        licence.CheckBox1.Checked = True
        licence.Button1.PerformClick()
        Return licence
    End Function

    ' Runs the installer's message loop until the installer ends it, for at most 20 seconds.
    Private Shared Function Ended() As Boolean
        Dim wait = Stopwatch.StartNew()
        Using guard As New Timer With {.Interval = 20000}
            AddHandler guard.Tick, Sub() Application.ExitThread()
            guard.Start()
            Application.Run()
        End Using
        Return wait.ElapsedMilliseconds < 20000
    End Function

    <Fact>
    Public Sub AcceptIsEnabledOnlyWhileTheBoxIsTicked()
        Using licence As New Form2()
            licence.Show()
            Assert.False(licence.Button1.Enabled)
            licence.CheckBox1.Checked = True
            Assert.True(licence.Button1.Enabled)
            licence.CheckBox1.Checked = False
            Assert.False(licence.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DecliningEndsTheInstaller()
        Dim licence As New Form2()
        licence.Show()
        licence.Button2.PerformClick()
        Assert.True(licence.IsDisposed)
        Assert.Empty(Application.OpenForms)
        Assert.False(Directory.Exists("/ProgramFiles"))
    End Sub

    <Fact>
    Public Sub InstallsDataStopp()
        Using boxes As New Boxes(DialogResult.No)
            Assert.True(Accept().IsDisposed)
            Assert.True(Ended())
            Assert.Equal({"DataStopp är nu installerat", "Vill du starta om datorn för att DataStopp ska börja gälla?"}, boxes.Texts)
        End Using
        Assert.Equal("datastopp", File.ReadAllText("/ProgramFiles/PC/pass.dll"))
        For Each name In {"time.dll", "log1.txt", "db7.dll"}
            Assert.Equal("10", File.ReadAllText("/ProgramFiles/PC/" & name))
        Next
        Dim built = File.ReadAllBytes(GetType(DataStopp.PasswordChangeForm).Assembly.Location)
        Assert.Equal(built, File.ReadAllBytes("/ProgramFiles/PC/DataStopp.exe"))
        Assert.Equal("\ProgramFiles\PC\DataStopp.exe", Registry.CurrentUser.OpenSubKey(RunKey).GetValue("DSV3"))
    End Sub

    <Fact>
    Public Sub EndsWhenDataStoppIsAlreadyInstalled()
        Directory.CreateDirectory("/ProgramFiles/PC")
        File.WriteAllText("/ProgramFiles/PC/DataStopp.exe", "")
        ' The box stays open long enough for the install's first stages, were they to run.
        Using boxes As New Boxes(DialogResult.OK, 4000)
            Accept()
            Assert.True(Ended())
            Assert.Equal({"DataStopp är redan installerat"}, boxes.Texts)
        End Using
        Assert.False(File.Exists("/ProgramFiles/PC/pass.dll"))
    End Sub
End Class
