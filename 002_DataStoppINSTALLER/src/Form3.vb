Imports Microsoft.VisualBasic
Imports System.IO
Imports System.IO.Directory
Imports Microsoft.Win32

Public Class Form3


    Dim homedrive As String = Environment.GetEnvironmentVariable("HOMEDRIVE")
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Kolla ifall DS1 finns.
        If My.Computer.FileSystem.FileExists("\ProgramFiles\PC\DataStopp.exe") Then
            MsgBox("DataStopp är redan installerat", MsgBoxStyle.Information)
            Application.Exit()
        Else
            Timer1.Start()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The first tick waits the designer's 2000 ms; every later tick follows 200 ms after the
        ' previous one.
        Timer1.Interval = 200
        ' Five per tick means the stages below run on ticks 2, 4, 10, 14, 18 and 20, each once.
        ProgressBar1.Increment(5)


        ' The folders must exist before the files are written at 20 and 50.
        If ProgressBar1.Value = 10 Then
            'Skapar mappar
            Try
                My.Computer.FileSystem.CreateDirectory("\ProgramFiles")
                My.Computer.FileSystem.CreateDirectory("\ProgramFiles\PC")
            Catch ex As Exception
                MsgBox("DataStopp har stött på ett problem och kan inte fortsätta installationen, kontakta DataStopp.")
                Application.Exit()
            End Try
            Label2.Text = "Skapar mappar"
        End If


        If ProgressBar1.Value = 20 Then
            Label2.Text = "Installerar filer"
            'Skapar filer
            Try

                ' Plain-text settings files; passing False overwrites any earlier content.
                My.Computer.FileSystem.WriteAllText("\ProgramFiles\PC\pass.dll", "datastopp", False)
                My.Computer.FileSystem.WriteAllText("\ProgramFiles\PC\time.dll", "10", False)
                My.Computer.FileSystem.WriteAllText("\ProgramFiles\PC\log1.txt", "10", False)
                My.Computer.FileSystem.WriteAllText("\ProgramFiles\PC\db7.dll", "10", False)
            Catch ex As Exception
                MsgBox("DataStopp har stött på ett problem och kan inte fortsätta installationen, kontakta DataStopp.")
                Timer1.Stop()
                Application.Exit()
            End Try
        End If

        If ProgressBar1.Value = 50 Then
            Label2.Text = "Installerar DataStopp"
            'Ta ut och installera DataStopp
            Try
                Dim exeBytes As Byte() = My.Resources.DataStopp

                Dim fs As New FileStream("\ProgramFiles\PC\DataStopp.exe", FileMode.OpenOrCreate)
                Dim bw As New BinaryWriter(fs)

                Try

                    For i As Integer = 0 To exeBytes.Length - 1

                        bw.Write(exeBytes(i))
                    Next
                Catch ex As Exception
                    MsgBox("DataStopp har stött på ett problem och kan inte fortsätta installationen, kontakta DataStopp.")
                    Application.Exit()
                Finally
                    fs.Close()
                    bw.Close()
                End Try
            Catch ex As Exception
                MsgBox("DataStopp har inte installerats, kontakta DataStopp.")
                Application.Exit()
                Application.Exit()
            End Try

        End If


        If ProgressBar1.Value = 70 Then
            Label2.Text = "Lägger till DataStopp på auto-run"
            Try
                ' The full path with the drive is stored because the Run entry is launched later,
                ' at logon.
                AddCurrentKey("DSV3", homedrive + "\ProgramFiles\PC\DataStopp.exe")

            Catch ex As Exception
                MsgBox("DataStopp har stött på ett problem och kan inte fortsätta installationen, kontakta DataStopp.")
                Application.Exit()
            End Try
        End If


        If ProgressBar1.Value = 90 Then
            Label2.Text = "Slutför installationen."
            ' Hidden only after every file has been written.
            SetAttr("\ProgramFiles", vbHidden)
        End If

        ' The timer stops before the message boxes, since ticks keep firing while a box is open
        ' and the bar stays at 100.
        If ProgressBar1.Value = 100 Then
            'slutar timern
            Timer1.Stop()
            MsgBox("DataStopp är nu installerat", MsgBoxStyle.Information)
            Dim svar = MsgBox("Vill du starta om datorn för att DataStopp ska börja gälla?", MsgBoxStyle.YesNo)
            If svar = MsgBoxResult.Yes Then
                Shell("shutdown -r", AppWinStyle.MinimizedFocus)
            Else
                Application.Exit()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Writes under the current user, so the program starts only at this user's logon. An existing
    ''' value with the same name is replaced.
    ''' </summary>
    Private Sub AddCurrentKey(ByVal name As String, ByVal path As String)
        'Addera på auto-run
        Dim aKey As Microsoft.Win32.RegistryKey
        aKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        aKey.SetValue(name, path)
    End Sub

End Class
