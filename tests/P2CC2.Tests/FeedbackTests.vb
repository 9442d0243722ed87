Imports P2CC2

Public Class FeedbackTests
    ''' <summary>
    ''' Shows the shared FeedbackInput for a type and reports whether it is still visible after
    ''' fading in, closing it if so.
    ''' </summary>
    Private Shared Function Opens(type As String) As Boolean
        Dim input As FeedbackInput = Global.P2CC2.My.MyProject.Forms.FeedbackInput
        input.FeedbackType = type
        Try
            input.Show()
            CaveNetTests.WaitUntil(Function() input.IsDisposed OrElse input.Opacity = 1) ' faded in
        Catch ex As ObjectDisposedException ' its Load closed it
        End Try
        Dim open As Boolean = Not input.IsDisposed AndAlso input.Visible
        If open Then input.Close()
        Return open
    End Function

    <Fact>
    Public Sub FeedbackWindowTakesTheFourTypesUntilTheLimit()
        ' With the counter at 0 all four types open. An unknown type, or a counter of 10, is
        ' turned away with a dialog that the queued OK closes.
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

    <Fact>
    Public Sub FeedbackThatCannotBeSentIsNotCounted()
        ' SMTP settings point at the local host, so sending fails.
        Global.P2CC2.My.MySettings.Default.Item("SmtpHost") = "127.0.0.1"
        Global.P2CC2.My.MySettings.Default.Item("SmtpPort") = 9 ' nothing listens there
        Global.P2CC2.My.MySettings.Default.Item("SmtpSsl") = False
        Global.P2CC2.My.MyProject.Forms.MainMenu.feedbacks = 0
        Dim input As FeedbackInput = Global.P2CC2.My.MyProject.Forms.FeedbackInput
        input.FeedbackType = "bug"
        input.Show()
        Assert.True(CaveNetTests.WaitUntil(Function() input.Opacity = 1)) ' faded in
        input.txt_Name.Text = "Tester#0001"
        input.txt_Feedback.Text = "It broke"
        Dialogs.AnswerNext("OK")
        input.btn_Send.PerformClick()
        ' Send is enabled again once the attempt ends; the counter stays at 0 and the window keeps
        ' the text for another try.
        Assert.True(CaveNetTests.WaitUntil(Function() input.btn_Send.Enabled))
        Assert.Equal(0, Global.P2CC2.My.MyProject.Forms.MainMenu.feedbacks)
        Assert.True(input.Visible)
        Assert.Equal("It broke", input.txt_Feedback.Text)
        input.Close()
    End Sub
End Class
