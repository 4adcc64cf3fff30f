''' <summary>
''' Answers the modal dialogs that Form1 opens, as a user would: each queued answer is typed into the
''' next dialog's text field (the InputBox text, or a file dialog's file name), then the dialog's
''' accept button is clicked. An answer of Nothing, or a dialog past the last answer, is cancelled.
''' </summary>
Friend Class DialogAnswers
    Implements IDisposable

    Private ReadOnly answers As New Queue(Of String)
    Private ReadOnly answered As New List(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    ''' <summary>What each answered dialog said first: a message box's message, a file dialog's file type, else its title.</summary>
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(ParamArray typed As String())
        For Each answer In typed
            answers.Enqueue(answer)
        Next
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f)).ToList()
            answered.Add(dialog)
            Dim fields = AllControls(dialog)
            Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim fileType = fields.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDownList)
            Seen.Add(If(message IsNot Nothing, CStr(message.GetValue(dialog)), If(fileType IsNot Nothing, fileType.Text, dialog.Text)))
            Dim answer = If(answers.Count > 0, answers.Dequeue(), Nothing)
            Dim field = fields.FirstOrDefault(Function(c) TypeOf c Is TextBox OrElse (TypeOf c Is ComboBox AndAlso c IsNot fileType))
            If answer IsNot Nothing AndAlso field IsNot Nothing Then field.Text = answer
            ' A file dialog shows the same form each time, so it is answerable again once this answer is given.
            dialog.BeginInvoke(Sub()
                                   If answer Is Nothing Then dialog.DialogResult = DialogResult.Cancel Else dialog.AcceptButton.PerformClick()
                                   answered.Remove(dialog)
                               End Sub)
        Next
    End Sub

    Private Shared Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub

End Class
