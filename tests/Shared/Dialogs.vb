''' <summary>
''' Answers the next modal window the code under test opens (file dialog, message box or input
''' box): fills its text field when a text is given, then clicks the named button.
''' </summary>
Public Module Dialogs
    Public ReadOnly Seen As New List(Of String)

    Public Sub AnswerNext(button As String, Optional text As String = Nothing)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                Dim dialog As Form = Nothing
                For Each f As Form In Application.OpenForms
                    If f.Modal Then dialog = f
                Next
                If dialog Is Nothing Then Return
                t.Stop()
                Seen.Add(dialog.Text & ": " & String.Join(" ", AllControls(dialog).OfType(Of Label)().Select(Function(l) l.Text)))
                If text IsNot Nothing Then
                    Dim field As Control = AllControls(dialog).FirstOrDefault(Function(c) TypeOf c Is TextBox OrElse (c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
                    field.Text = text
                End If
                AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
            End Sub
        t.Start()
    End Sub

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each c As Control In parent.Controls
            found.Add(c)
            found.AddRange(AllControls(c))
        Next
        Return found
    End Function
End Module
