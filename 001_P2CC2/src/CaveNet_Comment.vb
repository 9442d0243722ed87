''' <summary>
''' Shows the comments for the cave that CaveNet_CaveInfo currently displays, loading them from an
''' online sheet into FlowLayoutPanel1 as one small panel per comment. When the form loads it
''' selects sort index 0, which raises SelectedIndexChanged and calls RefreshComments.
''' RefreshComments starts an asynchronous download, and CommentsDownloaded parses the result,
''' filters it and builds the panels. cmb_Sort stays disabled from the start of a download until it
''' finishes or fails, and sortingvalue carries the chosen order across to the completion handler.
''' Each later showing of the form reloads the list, and the close button hands control back to
''' CaveNet_CaveInfo.
''' </summary>
Public Class CaveNet_Comment
    ''' <summary>
    ''' Comments whose text contains any of these entries are not shown. String.Contains is
    ''' case-sensitive and matches substrings, so an entry also matches inside a longer word.
    ''' </summary>
    Dim Profanity As New List(Of String)("anal,anus,arse,ass,ballsack,balls,bitch,biatch,blowjob,blow job,boner,boob,buttplug,clitoris,cock,coon,cunt,dick,dildo,dyke,fag,feck,fellate,fellatio,felching,fuck,f u c k,flange,homo,jerk,jizz,knobend,knob end,labia,muff,nigger,nigga,prick,pube,pussy,queer,scrotum,sex,shit,s hit,sh1t,slut,smegma,spunk,tit,tosser,turd,twat,vagina,wank,whore".Split(",").ToList)
    Private Sub btn_Post_Click(sender As Object, e As EventArgs) Handles btn_Post.Click

        ' Opens a web form in the default browser with the current cave ID filled into a query
        ' value, so the comment is submitted there rather than from this form.
        System.Diagnostics.Process.Start("https://docs.google.com/forms/d/e/YOUR_FORM_ID/viewform?usp=pp_url&entry.566928092=" & P2CC2.CaveNet_CaveInfo.CaveID)
    End Sub

    Private Sub CaveNet_Comment_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Changing the index here raises SelectedIndexChanged, which starts the first download.
        cmb_Sort.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The client is kept in a field so that a later call can check IsBusy.
    ''' </summary>
    Dim wc As Net.WebClient
    ''' <summary>
    ''' Stays False until the first VisibleChanged event and is True after it.
    ''' </summary>
    Dim firsttime As Boolean = False
    Public Sub RefreshComments(ByVal sorting As Integer)
        sortingvalue = sorting
        ' A download still running fills the list itself, with this sorting.
        If wc IsNot Nothing AndAlso wc.IsBusy Then Return
        ' btn_Refresh_Click checks this flag, so no second refresh can start until
        ' CommentsDownloaded enables the box again.
        cmb_Sort.Enabled = False
        Try
            FlowLayoutPanel1.Controls.Clear()
            btn_Refresh.Image = My.Resources.win10_white_refresh_animated
            wc = New Net.WebClient
            ' The sheet is saved to a temporary file next to the executable, and
            ' CommentsDownloaded reads it and then deletes it.
            wc.DownloadFileAsync(New Uri(My.Settings.CommentsSheetAddress), AppDomain.CurrentDomain.BaseDirectory & "\DELETE_ME_CC_NewOnlineCaveComments.data")
            AddHandler wc.DownloadFileCompleted, AddressOf CommentsDownloaded
        Catch ex As Exception
            MsgBox("An error occured while trying to obtain the latest comments.")
            ' This catch handles only errors thrown while starting the download; errors during the
            ' transfer arrive later in e.Error.
            cmb_Sort.Enabled = True
        End Try
    End Sub
    Private Sub btn_Refresh_Click(sender As Object, e As EventArgs) Handles btn_Refresh.Click
        If cmb_Sort.Enabled Then
            RefreshComments(cmb_Sort.SelectedIndex)
        End If
    End Sub
    Public count As Integer = 0
    ''' <summary>
    ''' Holds -1 until the first refresh; a value of 0 reverses the row order.
    ''' </summary>
    Private sortingvalue As Integer = -1
    Public Sub CommentsDownloaded(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Error IsNot Nothing Then
            MsgBox("An error occured while trying to obtain the latest comments.")
            btn_Refresh.Image = My.Resources.win10_WHITE_Refresh_64px
            cmb_Sort.Enabled = True
            Return
        End If
        Dim lines As New List(Of String)(IO.File.ReadAllLines(AppDomain.CurrentDomain.BaseDirectory & "\DELETE_ME_CC_NewOnlineCaveComments.data").ToList)
        IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory & "\DELETE_ME_CC_NewOnlineCaveComments.data")
        ' The first line of the file is the header row, so it is dropped.
        lines.RemoveAt(0)
        If sortingvalue = 0 Then lines.Reverse()
        For Each line In lines
            ' Commas split the fields (0 timestamp, 2 cave ID, 3 name, 4 text), except inside a
            ' field the export quotes, whose quotes are then taken off.
            Dim fields As List(Of String) = System.Text.RegularExpressions.Regex.Split(line, ",(?=(?:[^""]*""[^""]*"")*[^""]*$)").Select(Function(f) If(f.StartsWith(""""), f.Substring(1, f.Length - 2).Replace("""""", """"), f)).ToList
            ' Only rows whose cave ID equals the cave currently shown are kept.
            If fields(2) = CaveNet_CaveInfo.CaveID Then
                Dim profane As Boolean = False
                For Each word In Profanity
                    If fields(4).Contains(word) Then profane = True
                Next
                ' Used as the wrap width for the comment text and as the width of the date label.
                Dim userwidth As Integer = FlowLayoutPanel1.Width - 23
                If profane = False Then
                    Dim CommenterName As New Label
                    CommenterName.AutoSize = True
                    CommenterName.Font = New Font(FontFamily.GenericSansSerif, 12, FontStyle.Bold)
                    CommenterName.ForeColor = Color.White
                    CommenterName.Text = fields(3)
                    CommenterName.BackColor = Color.Transparent
                    Dim CommentText As New Label
                    CommentText.Text = fields(4)
                    CommentText.AutoSize = True
                    CommentText.MaximumSize = New Size(userwidth, 0)
                    CommentText.Font = New Font(FontFamily.GenericSansSerif, 10)
                    CommentText.ForeColor = Color.White
                    CommentText.BackColor = Color.Transparent
                    ' The label is added to the form while hidden so that AutoSize, limited by
                    ' MaximumSize, works out the wrapped height. That height is read and the label
                    ' is removed before it is placed in its panel.
                    CommentText.Visible = False
                    Controls.Add(CommentText)
                    Dim CommentTextHeight As Integer = Controls(Controls.Count - 1).Size.Height
                    Controls.RemoveAt(Controls.Count - 1)
                    CommentText.Visible = True
                    CommentText.AutoSize = True
                    CommentText.Size = New Size(userwidth, CommentTextHeight)
                    Dim CommentDate As New Label

                    ' The date part keeps its trailing space, because Substring runs up to and
                    ' including the first space.
                    Dim datePart As String = fields(0).Substring(0, fields(0).IndexOf(" ") + 1)
                    Dim timePart As String = fields(0).Substring(fields(0).IndexOf(" ") + 1)
                    Dim timeParts As New List(Of String)(timePart.Split(":").ToList)
                    ' After reversing, index 2 holds the hour of an h:m:s time. For 14:05:09 the
                    ' hour is 14, and (14+11) Mod 12 + 1 = 2, giving 2:05 PM. Hour 0 gives 12 AM
                    ' and hour 12 gives 12 PM.
                    timeParts.Reverse()
                    If Integer.Parse(timeParts(2)) > 11 Then
                        timePart = ((Integer.Parse(timeParts(2)) + 11) Mod 12 + 1).ToString & ":" & timeParts(1) & " PM"
                    Else
                        timePart = ((Integer.Parse(timeParts(2)) + 11) Mod 12 + 1).ToString & ":" & timeParts(1) & " AM"
                    End If
                    CommentDate.Text = datePart & " at " & timePart & " (Eastern Time)"
                    CommentDate.Width = userwidth
                    CommentDate.Font = New Font(FontFamily.GenericSansSerif, 8, FontStyle.Underline)
                    CommentDate.ForeColor = Color.White
                    CommentDate.BackColor = Color.Transparent
                    Dim commentPanel As New FlowLayoutPanel
                    commentPanel.AutoSize = True
                    commentPanel.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    ' This height is a starting value only, since AutoSize with GrowAndShrink then
                    ' fits the panel to its children.
                    commentPanel.Height = CommenterName.Height + CommentTextHeight + CommentDate.Height + 11
                    commentPanel.BackColor = Color.FromArgb(64, 64, 64)
                    ' The empty label adds a gap below each comment.
                    Dim spacer As New Label
                    spacer.Text = ""
                    spacer.AutoSize = True
                    spacer.Font = New Font(FontFamily.GenericSansSerif, 8)
                    FlowLayoutPanel1.Controls.Add(commentPanel)
                    ' The child order is name, date, text, spacer; the Resize handler relies on
                    ' the text label being at index 2.
                    commentPanel.Controls.Add(CommenterName)
                    commentPanel.Controls.Add(CommentDate)
                    commentPanel.Controls.Add(CommentText)
                    commentPanel.Controls.Add(spacer)
                End If
            End If
        Next
        ' Puts back the still refresh icon and enables sorting again once every row has been
        ' handled.
        btn_Refresh.Image = My.Resources.win10_WHITE_Refresh_64px
        cmb_Sort.Enabled = True
    End Sub

    Private Sub cmb_Sort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Sort.SelectedIndexChanged
        ' This guard skips the -1 that VisibleChanged sets just before it sets 0.
        If cmb_Sort.SelectedIndex > -1 Then
            RefreshComments(cmb_Sort.SelectedIndex)
        End If

    End Sub

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        ' Passes this form's size, window state and location to the main menu before switching
        ' forms.
        CaveNet_MainMenu.SetAllSizes(Me.Size, Me.WindowState, Me.Location)

        CaveNet_CaveInfo.ShowInTaskbar = True
        CaveNet_CaveInfo.Show()
        CaveNet_CaveInfo.Select()
        Me.Hide()
    End Sub

    Private Sub CaveNet_Comment_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' Keeps the info form at the same place, so returning to it does not make the window jump.
        CaveNet_CaveInfo.Location = Me.Location
    End Sub

    Private Sub CaveNet_Comment_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub CaveNet_Comment_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Shown is raised only the first time, so each showing is taken here. The first is skipped
        ' because Load has already triggered a load by selecting index 0; hiding loads nothing.
        If firsttime AndAlso Visible Then
            ' Makes the list stretch from its top edge to 10 pixels above the bottom of the client
            ' area.
            FlowLayoutPanel1.Height = Me.ClientSize.Height - (FlowLayoutPanel1.Location.Y + 10)
            ' Setting -1 and then 0 raises SelectedIndexChanged even when 0 was already selected,
            ' which forces a reload.
            cmb_Sort.SelectedIndex = -1
            cmb_Sort.SelectedIndex = 0
        Else
            firsttime = True
        End If

    End Sub

    ''' <summary>
    ''' Closing this form ends the whole application through End.
    ''' </summary>
    Private Sub CaveNet_Comment_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        End
    End Sub

    Private Sub CaveNet_Comment_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The controls are accessed late-bound, and each child is treated as a comment panel.
        ' Setting both the minimum and maximum size of controls(2) fixes the width at which the
        ' comment text wraps.
        For Each commentPanel In FlowLayoutPanel1.Controls
            commentPanel.width = Me.FlowLayoutPanel1.Width - 24
            commentPanel.controls(2).minimumsize = New Size(FlowLayoutPanel1.Width - 50, 0)
            commentPanel.controls(2).maximumsize = New Size(FlowLayoutPanel1.Width - 50, 0)
        Next
    End Sub

    Private Sub FlowLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles FlowLayoutPanel1.Paint

    End Sub

End Class
