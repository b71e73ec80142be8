Imports System.Reflection

' Answers each message box that the code under test raises, and records its text.
Friend Class Boxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answer As DialogResult
    Private WithEvents timer As New Timer

    ' Each box is answered within wait milliseconds.
    Public Sub New(ByVal answer As DialogResult, Optional ByVal wait As Integer = 100)
        Me.answer = answer
        timer.Interval = wait
        timer.Start()
    End Sub

    Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each box As Form In Application.OpenForms
            Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing AndAlso box.DialogResult = DialogResult.None Then
                Texts.Add(CStr(text.GetValue(box)))
                box.DialogResult = answer
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
