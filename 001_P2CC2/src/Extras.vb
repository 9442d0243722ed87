''' <summary>
''' Shows a form that fades in on load and fades out before closing, and that can be dragged by its
''' body or by Label1. Each suggestion button opens the FeedbackInput dialog modally with its own
''' category string. Both sets of drag handlers share the MoveForm flag and the grab point. Each
''' fade runs on a WinForms Timer whose Tick lambda steps Opacity until it reaches a bound and then
''' stops that timer.
''' </summary>
Public Class Extras

    Public MoveForm As Boolean
    Public MoveForm_MousePosition As Point

    Public Sub MoveForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button <> MouseButtons.Left Then Return
        MoveForm = True
        Cursor = Cursors.NoMove2D
        MoveForm_MousePosition = e.Location
    End Sub

    Public Sub MoveForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If MoveForm Then
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    Public Sub MoveForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If e.Button <> MouseButtons.Left Then Return
        MoveForm = False
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Label1 reports mouse positions relative to the label, not the form. The grab point and later
    ''' positions use the same coordinates, and the label moves with the form, so the offset still
    ''' moves the form correctly.
    ''' </summary>
    Public Sub label_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        If e.Button <> MouseButtons.Left Then Exit Sub
        MoveForm = True
        Me.Cursor = Cursors.NoMove2D
        MoveForm_MousePosition = e.Location
    End Sub

    Public Sub label_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        If MoveForm Then
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    Public Sub label_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseUp
        If e.Button <> MouseButtons.Left Then Exit Sub
        MoveForm = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btn_Close_Click(sender As System.Object, e As System.EventArgs) Handles btn_Close.Click

        ' Interval 1 asks for the fastest rate, but the system timer resolution limits how often
        ' ticks actually arrive. Starting the timer before AddHandler does no harm, because Tick
        ' is raised through the message loop, which cannot run until this handler returns.
        Dim fadeOutTimer As New Timer
        fadeOutTimer.Interval = 1
        fadeOutTimer.Start()

        AddHandler fadeOutTimer.Tick, Sub()
                                                      Me.Select()
                                                      ' From full opacity the steps go 0.84, 0.68, 0.52,
                                                      ' 0.36, 0.20, 0.04 and then below zero, so the form
                                                      ' closes on the seventh tick.
                                                      Me.Opacity -= 0.16
                                                      If Me.Opacity <= 0.00 Then
                                                          fadeOutTimer.Stop()
                                                          Me.Opacity = 0.00
                                                          Me.Close()
                                                      End If
                                                  End Sub
    End Sub

    Private Sub btn_suggestUpdateMsg_Click(sender As System.Object, e As System.EventArgs) Handles btn_suggestUpdateMsg.Click
        ' FeedbackType is set before ShowDialog so the dialog has the category when it opens;
        ' ShowDialog blocks this form until the dialog closes.
        FeedbackInput.FeedbackType = "updatemsg"
        FeedbackInput.ShowDialog()
    End Sub

    Private Sub btn_suggestBelbeToBotResponse_Click(sender As System.Object, e As System.EventArgs) Handles btn_suggestBelbeToBotResponse.Click
        FeedbackInput.FeedbackType = "botresponse"
        FeedbackInput.ShowDialog()
    End Sub

    Private Sub btn_bug_Click(sender As System.Object, e As System.EventArgs) Handles btn_bug.Click
        FeedbackInput.FeedbackType = "bug"
        FeedbackInput.ShowDialog()
    End Sub

    Private Sub btn_request_Click(sender As System.Object, e As System.EventArgs) Handles btn_request.Click
        FeedbackInput.FeedbackType = "request"
        FeedbackInput.ShowDialog()
    End Sub

    Private Sub Extras_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'I'm using this for my fade in animation
        Me.Opacity = 0.00

        Dim fadeInTimer As New Timer
        fadeInTimer.Interval = 1
        fadeInTimer.Start()

        AddHandler fadeInTimer.Tick, Sub()
                                         Me.Select()

                                         ' In steps of 0.08, opacity reaches about 0.96 after 12
                                         ' ticks and reaches or passes 1.00 on the 13th, where the
                                         ' check stops the timer and pins opacity at full.
                                         Me.Opacity += 0.08
                                         If Me.Opacity >= 1.00 Then
                                             fadeInTimer.Stop()
                                             Me.Opacity = 1.00
                                         End If
                                     End Sub
    End Sub
End Class
