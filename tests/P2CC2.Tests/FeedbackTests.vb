Imports P2CC2

Public Class FeedbackTests
    Private Shared Function Opens(type As String) As Boolean
        Dim input As FeedbackInput = Global.P2CC2.My.MyProject.Forms.FeedbackInput
        input.FeedbackType = type
        Try
            input.Show()
            For i = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Next
        Catch ex As ObjectDisposedException ' its Load closed it
        End Try
        Dim open As Boolean = Not input.IsDisposed AndAlso input.Visible
        If open Then input.Close()
        Return open
    End Function

    <Fact>
    Public Sub FeedbackWindowTakesTheFourTypesUntilTheLimit()
        Global.P2CC2.My.MyProject.Forms.MainMenu.feedbacks = 0
        For Each type In {"bug", "request", "updatemsg", "botresponse"}
            Assert.True(Opens(type), type)
        Next
        Dialogs.AnswerNext("OK")
        Assert.False(Opens("other"))

        Global.P2CC2.My.MyProject.Forms.MainMenu.feedbacks = 10
        Dialogs.AnswerNext("OK")
        Assert.False(Opens("bug"))
    End Sub
End Class
