''' <summary>
''' The program's main window: it starts Cave Net, Extras and the cave window.
''' </summary>
Public Class MainMenu
    Inherits Form

    ''' <summary>How many feedback messages were sent in this session (FeedbackInput).</summary>
    Public feedbacks As Integer

    Friend WithEvents btn_CaveNet As New Button With {.Text = "Cave Net", .Size = New Size(200, 50), .Location = New Point(40, 30)}
    Friend WithEvents btn_Extras As New Button With {.Text = "Extras", .Size = New Size(200, 50), .Location = New Point(40, 90)}
    Friend WithEvents btn_CaveWindow As New Button With {.Text = "Cave Window", .Size = New Size(200, 50), .Location = New Point(40, 150)}

    Public Sub New()
        Text = "P2CC2"
        ClientSize = New Size(280, 230)
        StartPosition = FormStartPosition.CenterScreen
        Controls.AddRange({btn_CaveNet, btn_Extras, btn_CaveWindow})
    End Sub

    Private Sub btn_CaveNet_Click(sender As Object, e As EventArgs) Handles btn_CaveNet.Click
        CaveNet_MainMenu.Show()
        Hide()
    End Sub

    Private Sub btn_Extras_Click(sender As Object, e As EventArgs) Handles btn_Extras.Click
        Extras.Show()
    End Sub

    Private Sub btn_CaveWindow_Click(sender As Object, e As EventArgs) Handles btn_CaveWindow.Click
        Form1.Show()
        Hide()
    End Sub
End Class
