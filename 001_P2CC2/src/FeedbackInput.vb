' A drag-movable feedback dialog that collects a name and a message and emails them in the
' background through SmtpClient, using host, port and SSL from My.Settings. The caller must set
' FeedbackType before the form loads, since Load picks the title from it, and it later prefixes
' the mail subject. Load also refuses to open once MainMenu.feedbacks reaches 10, and otherwise
' fades the form in with a timer. Send locks the inputs and passes the subject and body to
' BackgroundWorker1. Its completion handler unlocks them, counts a successful send and closes the
' form only on success.
Imports System.Net.Mail

Public Class FeedbackInput

    ''' <summary>
    ''' Besides choosing the title in Load, this becomes the subject prefix, as in "bug - " followed
    ''' by the name.
    ''' </summary>
    Public FeedbackType As String
    ''' <summary>
    ''' True from a left-button press until its release on either the form or Label1; both sets of
    ''' handlers share it and the grab point.
    ''' </summary>
    Public MoveForm As Boolean
    ''' <summary>
    ''' Grab point in the coordinates of the control that was pressed, the form or Label1.
    ''' </summary>
    Public MoveForm_MousePosition As Point

    Sub MoveForm_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) _
        Handles Me.MouseDown

        If e.Button = MouseButtons.Left Then
            MoveForm = True
            Me.Cursor = Cursors.NoMove2D
            MoveForm_MousePosition = e.Location
        End If
    End Sub

    Sub MoveForm_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) _
        Handles Me.MouseMove

        If MoveForm Then
            ' The form moves by the mouse's offset from the grab point: grab at (10,5), pointer at
            ' (15,8), form shifts by (5,3). The pointer then sits at the grab point again relative
            ' to the moved form.
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    Sub MoveForm_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) _
        Handles Me.MouseUp

        If e.Button = MouseButtons.Left Then
            MoveForm = False
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Public Sub label_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        If e.Button = MouseButtons.Left Then
            MoveForm = True
            Me.Cursor = Cursors.NoMove2D
            MoveForm_MousePosition = e.Location
        End If
    End Sub

    Public Sub label_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        If MoveForm Then
            ' e.Location and the grab point are both in Label1's coordinates, so the same
            ' subtraction gives the form's shift.
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    Public Sub label_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseUp
        If e.Button = MouseButtons.Left Then
            MoveForm = False
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub txt_Name_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Name.TextChanged
        ' A 45-character name shows "5 characters remaining"; the count turns red only at exactly
        ' zero.
        Dim NameRemainingChars As Integer = 50 - txt_Name.TextLength
        lbl_NameChars.Text = NameRemainingChars.ToString() + " characters remaining"
        If NameRemainingChars = 0 Then
            lbl_NameChars.ForeColor = Color.Red
        Else
            lbl_NameChars.ForeColor = Color.White
        End If
        ' Send is enabled only when both boxes hold text; the feedback handler repeats this check
        ' so an edit to either box updates it.
        If txt_Name.TextLength > 0 Then
            If txt_Feedback.TextLength = 0 Then
                btn_Send.Enabled = False
            Else
                btn_Send.Enabled = True
            End If
        Else
            btn_Send.Enabled = False
        End If
    End Sub

    Private Sub btn_Close_Click(sender As System.Object, e As System.EventArgs) Handles btn_Close.Click
        ' A form shown again without a new FeedbackType would take the error branch in Load.
        FeedbackType = ""
        ' Opacity drops 0.16 per tick, so about seven ticks take it from 1 to zero before Close.
        Dim timer_Close As New Timer With {.Interval = 1}
        timer_Close.Start()
        AddHandler timer_Close.Tick, Sub()
                                         Me.Select()
                                         Opacity -= 0.16
                                         If Opacity <= 0 Then
                                             timer_Close.Stop()
                                             Opacity = 0
                                             Close()
                                         End If
                                     End Sub
    End Sub

    Private Sub FeedbackInput_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Starts invisible so the open timer can fade it in.
        Opacity = 0

        ' FeedbackType must be set to one of these four values before the form loads; any other
        ' value closes the form before its fade-in starts.
        If FeedbackType = "bug" Then
            lbl_FeedbackTitle.Text = "Describe your awful, buggy experience"
        ElseIf FeedbackType = "request" Then
            lbl_FeedbackTitle.Text = "Describe your idea, suggestion, or request"
        ElseIf FeedbackType = "updatemsg" Then
            lbl_FeedbackTitle.Text = "Your message"
        ElseIf FeedbackType = "botresponse" Then
            lbl_FeedbackTitle.Text = "The command (e.g. 'oof') and the response (e.g. 'no u')"
        Else
            MsgBox("You have (ironically) encountered a bug!")
            Close()
            Exit Sub
        End If

        ' The count lives on MainMenu, so the cap holds across separate dialogs, and the form
        ' closes without showing.
        If MainMenu.feedbacks >= 10 Then
            MsgBox("You've sent a lot of feedback today, how about you relax and go make a cave...")
            Close()
            Exit Sub
        End If


        Dim timer_Open As New Timer With {.Interval = 1}
        timer_Open.Start()
        AddHandler timer_Open.Tick, Sub()
                                        Me.Select()
                                        ' Steps of 0.08 reach full opacity in about thirteen
                                        ' ticks; the clamp stops overshoot.
                                        Opacity += 0.08
                                        If Opacity >= 1 Then
                                            timer_Open.Stop()
                                            Opacity = 1
                                        End If
                                    End Sub
    End Sub

    Private Sub txt_Feedback_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_Feedback.TextChanged
        ' Same pattern as the name counter, with 300 in place of 50.
        Dim FeedbackRemainingChars As Integer = 300 - txt_Feedback.TextLength
        lbl_FeedbackChars.Text = FeedbackRemainingChars.ToString() + " characters remaining"
        If FeedbackRemainingChars = 0 Then
            lbl_FeedbackChars.ForeColor = Color.Red
        Else
            lbl_FeedbackChars.ForeColor = Color.White
        End If
        If txt_Name.TextLength > 0 Then
            If txt_Feedback.TextLength = 0 Then
                btn_Send.Enabled = False
            Else
                btn_Send.Enabled = True
            End If
        Else
            btn_Send.Enabled = False
        End If
    End Sub

    Private Sub btn_Send_Click(sender As System.Object, e As System.EventArgs) Handles btn_Send.Click
        btn_Send.Text = "Sending..."
        btn_Send.Enabled = False
        btn_Close.Enabled = False
        ' Locking the inputs keeps the text fixed while the worker sends it and stops the form
        ' closing mid-send.
        txt_Feedback.ReadOnly = True
        txt_Name.ReadOnly = True

        Try
            ' The subject and text are read here, on the form's thread, and handed to the worker.
            BackgroundWorker1.RunWorkerAsync({FeedbackType + " - " + txt_Name.Text, txt_Feedback.Text})
        Catch
            ' Only a failure to start the worker lands here, for example if it is still busy;
            ' errors from the mail send arrive later in RunWorkerCompleted.
            MsgBox("An error occured. Please check your network connection.")
            btn_Send.Text = "Send"
            btn_Send.Enabled = True
            txt_Feedback.ReadOnly = False
            txt_Name.ReadOnly = False
            btn_Close.Enabled = True
        End Try
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs on the worker thread; any exception from Send is caught by BackgroundWorker and
        ' reported as e.Error.
        Dim SMTP As New SmtpClient(My.Settings.SmtpHost)
        SMTP.UseDefaultCredentials = False
        SMTP.EnableSsl = My.Settings.SmtpSsl
        SMTP.Credentials = New Net.NetworkCredential("no@gmail.com", "You need a password to send a fucking email? No. This feature is being removed.")
        SMTP.Port = My.Settings.SmtpPort
        Dim MSG As New MailMessage
        MSG.From = New MailAddress("no@gmail.com")
        ' Index 0 is the subject and index 1 the body, matching the array built in btn_Send_Click.
        MSG.Subject = e.Argument(0)
        MSG.Body = e.Argument(1)
        MSG.To.Add("no@gmail.com")
        SMTP.Send(MSG)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This count is the one checked against the cap in FeedbackInput_Load. A failed send is
        ' not counted and leaves the form open with its text.
        If e.Error Is Nothing Then
            MainMenu.feedbacks += 1
            MsgBox("Thank you for your feedback!")
        Else
            MsgBox("An error occured. Please check your network connection.")
        End If
        ' Runs back on the form's thread, so the controls locked in btn_Send_Click can be reset
        ' here whatever the outcome.
        btn_Close.Enabled = True
        btn_Send.Text = "Send"
        btn_Send.Enabled = True
        txt_Feedback.ReadOnly = False
        txt_Name.ReadOnly = False
        ' On failure the typed text stays for a retry; on success the text is cleared and the form
        ' closes without the fade-out.
        If e.Error IsNot Nothing Then Return
        txt_Feedback.Text = ""
        Close()
    End Sub
End Class
