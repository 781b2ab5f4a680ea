''' <summary>
''' Answers the program's modal message boxes while a test runs: each box's text is logged and the
''' button with the given result is clicked. Mono shows a box as a form of its own, MessageBoxForm.
''' Other modal dialogs are closed with that result, their title logged; an input box first gets
''' the next of Inputs typed into it.
''' </summary>
Public Class MsgBoxAnswer
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult
    Public ReadOnly Inputs As New Queue(Of String)
    Private WithEvents Tmr As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal answer As DialogResult = DialogResult.OK)
        Me.Answer = answer
        Tmr.Start()
    End Sub

    Private Sub Tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tmr.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Dim field = Function(name As String) box.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
            Texts.Add(CStr(field("msgbox_text")))
            Dim button = CType(field("buttons"), Button()).FirstOrDefault(Function(b) b IsNot Nothing AndAlso (b.DialogResult = Answer OrElse b.Text.Replace("&", "") = Answer.ToString()))
            If button IsNot Nothing Then button.PerformClick() Else box.Close()
        Next
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.GetType().Name <> "MessageBoxForm").ToList()
            Texts.Add(dialog.Text)
            Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
            If box IsNot Nothing AndAlso Inputs.Count > 0 Then box.Text = Inputs.Dequeue()
            dialog.DialogResult = Answer
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tmr.Dispose()
    End Sub
End Class
