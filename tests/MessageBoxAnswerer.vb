''' <summary>
''' Answers the message boxes that the code under test shows, in turn, from a Windows Forms Timer,
''' and keeps the question each one asked. A box beyond the given answers is answered No.
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Questions As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As DialogResult)
        Me.answers = New Queue(Of DialogResult)(answers)
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each box As Form In Application.OpenForms
            ' Mono's message box is a Form that keeps its question in this field.
            Dim question = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If question IsNot Nothing AndAlso Not answered.Contains(box) Then
                answered.Add(box)
                Questions.Add(CStr(question.GetValue(box)))
                box.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.No)
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

End Class
