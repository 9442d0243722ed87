''' <summary>
''' Answers the modal windows the code under test opens (file dialog, message box or input box),
''' in the order they come: fills the text field when a text is given, then clicks the named button.
''' </summary>
Public Module Dialogs
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly Answers As New Queue(Of String())
    Private Watcher As Timer
    Private LastAnswered As Form

    Public Sub AnswerNext(button As String, Optional text As String = Nothing)
        Answers.Enqueue({button, text})
        ' A new timer each time: its ticks come on the thread that runs the test.
        If Watcher Is Nothing OrElse Not Watcher.Enabled Then
            LastAnswered = Nothing
            Watcher = New Timer With {.Interval = 100}
            AddHandler Watcher.Tick, AddressOf Watcher_Tick
            Watcher.Start()
        End If
    End Sub

    Private Sub Watcher_Tick(sender As Object, e As EventArgs)
        Dim dialog As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then dialog = f
        Next
        ' A file dialog keeps its window between uses: it is new again once it has been closed.
        If dialog Is Nothing Then LastAnswered = Nothing
        If dialog Is Nothing OrElse dialog Is LastAnswered OrElse Answers.Count = 0 Then Return
        Dim answer() As String = Answers.Dequeue()
        If Answers.Count = 0 Then Watcher.Stop()
        LastAnswered = dialog
        Dim field As Control = AllControls(dialog).FirstOrDefault(Function(c) TypeOf c Is TextBox OrElse (c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
        Seen.Add(dialog.Text & "|" & If(field Is Nothing, "", field.Text))
        If answer(1) IsNot Nothing Then field.Text = answer(1)
        AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = answer(0)).PerformClick()
    End Sub

    Public Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function
End Module
