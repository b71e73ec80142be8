Module Paths
    ' The password file that the installer creates (Form3 writes it with the first password).
    Public Const PWFile As String = "\ProgramFiles\PC\pass.dll"
End Module
