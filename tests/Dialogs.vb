''' <summary>
''' Answers the modal dialogs that a job opens, in their order, from a WinForms timer on the test's
''' thread, and keeps each one's caption. An answer is the text of the button to click; for the
''' password dialog it is the password to enter ("Cancel" cancels); for a file dialog, the path.
''' A dialog past the answers given is cancelled.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Private answered As Form

    Public Sub New(ByVal ParamArray answerList As String())
        answers = New Queue(Of String)(answerList)
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        If answered IsNot Nothing AndAlso answered.Visible Then Return
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        answered = dialog
        Captions.Add(dialog.Text)
        Dim reply = If(answers.Count > 0, answers.Dequeue(), "Cancel")
        Dim password = TryCast(dialog, frmSetPassWD)
        If password IsNot Nothing Then
            If reply = "Cancel" Then password.cmdCancel.PerformClick() : Return
            password.txtPassWD.Text = reply
            password.cmdOK.PerformClick()
            Return
        End If
        Dim buttons = dialog.Controls.OfType(Of Button)().ToList()
        Dim fileName = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
        If fileName IsNot Nothing AndAlso reply <> "Cancel" Then
            fileName.Text = reply
            reply = If(buttons.Any(Function(b) b.Text = "Save"), "Save", "Open")
        End If
        Dim button = If(buttons.FirstOrDefault(Function(b) b.Text = reply), buttons.FirstOrDefault(Function(b) b.Text = "OK"))
        If button Is Nothing Then dialog.Close() Else button.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
