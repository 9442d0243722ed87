' Serves as the hub screen of the online cave browser. On first showing it downloads a version
' sheet and compares the required version with the running one. It shows any new notice once, and
' only then enables the buttons that were hidden on load. Each category button sets the filter
' checkboxes and heading on the cave list form, reloads it, copies this window's bounds to the
' linked forms through SetAllSizes, and hides this form. The applicationExit flag links the Closed
' handler to the paths that return to the main menu. Shared helpers draw rounded outlines and copy
' a small JPEG to the clipboard as Base64.
Imports System.IO
Imports System.Net
Public Class CaveNet_MainMenu
    ''' <summary>
    ''' Text that the two notification-dismiss handlers write into the status file in the
    ''' application folder.
    ''' </summary>
    Dim OnlineCode As String
    ''' <summary>
    ''' Read by the Closed handler, where True ends the whole application. The paths that only
    ''' return to the main menu clear it just before Close and set it again afterwards.
    ''' </summary>
    Public applicationExit As Boolean = True
    Private Sub btn_Close_Click(sender As Object, e As EventArgs)
        MainMenu.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts all the category explanations into a single message box, with each heading separated
    ''' from the next by a blank line.
    ''' </summary>
    Private Sub btn_FeaturedHelp_Click(sender As Object, e As EventArgs) Handles btn_FeaturedHelp.Click
        MessageBox.Show("WEEKLY:" & vbNewLine & "Cave Net moderators will choose a few of the new caves for you to play every week!" & vbNewLine & vbNewLine & "FEATURED:" & vbNewLine & "Full list of caves that have been verified to work!" & vbNewLine & vbNewLine & "HALL OF FAME:" & vbNewLine & "The best of the best caves; the caves with highest quality and game-breaking creativity!" & vbNewLine & vbNewLine & "FLOWERS:" & vbNewLine & "The Cave Net way of telling other players that you liked a cave - the more flowers a cave has, the more people liked it!" & vbNewLine & vbNewLine & "COMMENTS:" & vbNewLine & "Most inappropriate language is blocked out; if you make a disrespectful comment, it may not appear!" & vbNewLine & vbNewLine & "HOW TO GET FEATURED:" & vbNewLine & "Make sure your cave has been tested well and is enjoyable to play, and when a Cave Net moderator sees it, they may verify it and possibly even put it in Hall of Fame or Weekly!", "Cave Net Help")
    End Sub

    Private Sub btn_HallOfFameHelp_Click(sender As Object, e As EventArgs)
        MsgBox("Caves that appear under the Hall of Fame have been individually selected upon verification based on their (subjective) quality (really good caves).")
    End Sub
    ''' <summary>
    ''' Gives this form and four linked forms the same window state, so switching between them looks
    ''' like one window. Size and location are copied only when the state is Normal; in any other
    ''' state only the state itself is passed on.
    ''' </summary>
    Public Sub SetAllSizes(theSize As Size, maximised As FormWindowState, locationpoint As Point)
        Me.WindowState = maximised
        MainMenu.WindowState = maximised
        CaveNet_Caves.WindowState = maximised
        CaveNet_CaveInfo.WindowState = maximised
        CaveNet_CaveInfo_Details2.WindowState = maximised
        If maximised = FormWindowState.Normal Then
            Me.Size = theSize
            MainMenu.Size = theSize
            CaveNet_Caves.Size = theSize
            CaveNet_CaveInfo.Size = theSize
            CaveNet_CaveInfo_Details2.Size = theSize

            Me.Location = locationpoint
            MainMenu.Location = locationpoint
            CaveNet_Caves.Location = locationpoint
            CaveNet_CaveInfo.Location = locationpoint
            CaveNet_CaveInfo_Details2.Location = locationpoint
        End If
        ' Growing the cave panel by 3 pixels, running ResizeStuff, and then shrinking it back
        ' leaves the panel at its first size. For example, 600x400 becomes 603x403 and then
        ' 600x400 again. The panel still changes size twice, so its resize handling runs even when
        ' the form's size did not change.
        CaveNet_Caves.pnl_CAVES.Size = New Size(CaveNet_Caves.pnl_CAVES.Width + 3, CaveNet_Caves.pnl_CAVES.Height + 3)
        CaveNet_Caves.ResizeStuff()
        CaveNet_Caves.pnl_CAVES.Size = New Size(CaveNet_Caves.pnl_CAVES.Width - 3, CaveNet_Caves.pnl_CAVES.Height - 3)
    End Sub

    ''' <summary>
    ''' Sets the application-wide default thread culture to US English. The five category buttons
    ''' stay hidden behind the loading spinner until the Shown handler accepts the version.
    ''' </summary>
    Private Sub CaveNet_MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
        pic_loading.Visible = True
        PictureBox1.Visible = False
        PictureBox3.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
    End Sub

    ''' <summary>
    ''' Clearing applicationExit before Close stops the Closed handler from calling
    ''' Application.Exit, so only this form goes away. The flag is restored afterwards.
    ''' </summary>
    Private Sub btn_MainMenu_Click(sender As Object, e As EventArgs) Handles btn_MainMenu.Click
        applicationExit = False
        Me.Close()
        MainMenu.Show()
        applicationExit = True
    End Sub

    ''' <summary>
    ''' Presets the list for favourites: the Verified, Featured and THISMONTH boxes are cleared, and
    ''' Favourites and both mode boxes are checked.
    ''' </summary>
    Private Sub btn_Favourites_Click(sender As Object, e As EventArgs)
        CaveNet_Caves.firstTimeLoad = True
        CaveNet_Caves.lbl_ViewType.Text = "Your Favourites"
        CaveNet_Caves.chk_Verified.Checked = False
        CaveNet_Caves.chk_Featured.Checked = False
        CaveNet_Caves.chk_ChallengeMode.Checked = True
        CaveNet_Caves.chk_StoryMode.Checked = True
        CaveNet_Caves.chk_THISMONTH.Checked = False
        CaveNet_Caves.chk_Favourites.Checked = True
        ' Centres the heading across the list form and keeps its Y position. For example, a form
        ' width of 800 and a label width of 120 give X = 400 - 60 = 340.
        CaveNet_Caves.lbl_ViewType.Location = New Point(CaveNet_Caves.Width / 2 - CaveNet_Caves.lbl_ViewType.Width / 2, CaveNet_Caves.lbl_ViewType.Location.Y)
        CaveNet_Caves.Enabled = True
        CaveNet_Caves.Reload()
        CaveNet_Caves.Show()
        CaveNet_Caves.Opacity = 1
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Saves OnlineCode to the status file before hiding the red new-weekly panel. The Weekly
    ''' button repeats these same two steps.
    ''' </summary>
    Private Sub btn_HideNotification_Click(sender As Object, e As EventArgs) Handles btn_HideNotification.Click
        IO.File.WriteAllText(System.AppDomain.CurrentDomain.BaseDirectory & "\CaveNet_Status.data", OnlineCode)
        pnl_NewWeekly.Visible = False
    End Sub

    ''' <summary>
    ''' The check runs in Shown rather than Load, so the window and its spinner are already on
    ''' screen while the version sheet downloads in the background. The lambda runs once the
    ''' transfer finishes. WebClient raises that event on the UI thread's synchronization context,
    ''' so the handler can touch controls directly.
    ''' </summary>
    Private Sub CaveNet_MainMenu_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Dim Client As New WebClient
        Try
            Client.DownloadFileAsync(New Uri(My.Settings.VersionSheetAddress), System.AppDomain.CurrentDomain.BaseDirectory & "\CaveNet_Validate.dat")
            AddHandler Client.DownloadFileCompleted, Sub(s As Object, args As System.ComponentModel.AsyncCompletedEventArgs)
                                                         ' A failed download yields an empty array instead of
                                                         ' reading a file that may be missing or partial, so
                                                         ' the length check below sends it to the same
                                                         ' failure message.
                                                         Dim validate As String() = If(args.Error Is Nothing, File.ReadAllLines(System.AppDomain.CurrentDomain.BaseDirectory & "\CaveNet_Validate.dat"), New String() {})
                                                         If validate.Length < 2 OrElse Not validate(1).Contains(vbTab) Then
                                                             ' Any download error, or a file without a second
                                                             ' line holding a tab, ends in the same message and
                                                             ' close as a failure to start.
                                                             MsgBox("Couldn't connect to Cave Net. Make sure you have an internet connection, then try again.")
                                                             ' Return stops the handler before it indexes into a
                                                             ' result that is too short.
                                                             Me.Close()
                                                             Return
                                                         End If
                                                         ' Only the second line of the downloaded TSV is
                                                         ' read. Its first tab-separated field is the
                                                         ' required version and its second is the notice
                                                         ' text.
                                                         Dim lines As New List(Of String)(validate(1).Split(vbTab).ToList())
                                                         If lines(0) = Application.ProductVersion Then
                                                             Dim readText As String = ""
                                                             ' A missing status file counts as empty text, so any
                                                             ' non-empty notice is shown on the first run.
                                                             If File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "CaveNet_Status.dat") Then
                                                                 readText = File.ReadAllText(System.AppDomain.CurrentDomain.BaseDirectory & "CaveNet_Status.dat")
                                                             End If
                                                             ' The notice appears only when it differs from the
                                                             ' saved text, and is saved right after, so each
                                                             ' distinct notice is shown once. An unchanged sheet
                                                             ' stays silent.
                                                             If readText <> lines(1) Then
                                                                 MessageBox.Show(lines(1), "Notice")
                                                                 File.WriteAllText(System.AppDomain.CurrentDomain.BaseDirectory & "CaveNet_Status.dat", lines(1))
                                                             End If

                                                             ' The label is emptied first, so its current width
                                                             ' is used to centre it before it is made visible.
                                                             lbl_weeklyin.Text = ""
                                                             lbl_weeklyin.Left = ClientSize.Width / 2 - lbl_weeklyin.Width / 2
                                                             lbl_weeklyin.Visible = True
                                                             ' Enabling the upload and thumbnail buttons and
                                                             ' revealing the category buttons only here keeps all
                                                             ' of them unusable until the version matches.
                                                             btn_Upload.Enabled = True
                                                             btn_64.Enabled = True
                                                             lbl_Connecting.Visible = False
                                                             pic_loading.Visible = False
                                                             btn_FeaturedHelp.Enabled = True

                                                             PictureBox1.Visible = True
                                                             PictureBox3.Visible = True
                                                             PictureBox5.Visible = True
                                                             PictureBox6.Visible = True
                                                             PictureBox7.Visible = True


                                                         Else
                                                             ' Shows the version named in the sheet, then returns
                                                             ' to the main menu with the same flag toggle as
                                                             ' btn_MainMenu_Click, so the application keeps
                                                             ' running.
                                                             MsgBox("Cave Net requires the latest version of Cave Creator. Please update to Version " & lines(0))
                                                             applicationExit = False
                                                             Me.Close()
                                                             MainMenu.Show()
                                                             applicationExit = True
                                                         End If
                                                     End Sub
        Catch ex As Exception
            ' Catches only exceptions thrown while the download is being started, such as a
            ' malformed address setting in the Uri constructor. Errors during the transfer arrive
            ' through args.Error instead.
            MsgBox("Couldn't connect to Cave Net. Make sure you have an internet connection, then try again.")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Weekly view: first dismisses the notification in the same way as the hide button. It then
    ''' checks Verified and THISMONTH and clears Featured and Favourites.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        IO.File.WriteAllText(System.AppDomain.CurrentDomain.BaseDirectory & "\CaveNet_Status.data", OnlineCode)
        pnl_NewWeekly.Visible = False
        CaveNet_Caves.firstTimeLoad = True
        CaveNet_Caves.SearchMode = False
        CaveNet_Caves.lbl_ViewType.Text = "Weekly Caves"
        CaveNet_Caves.chk_Verified.Checked = True
        CaveNet_Caves.chk_Featured.Checked = False
        CaveNet_Caves.chk_ChallengeMode.Checked = True
        CaveNet_Caves.chk_StoryMode.Checked = True
        CaveNet_Caves.chk_THISMONTH.Checked = True
        CaveNet_Caves.chk_Favourites.Checked = False
        CaveNet_Caves.Enabled = True
        CaveNet_Caves.lbl_ViewType.Location = New Point(CaveNet_Caves.Width / 2 - CaveNet_Caves.lbl_ViewType.Width / 2, CaveNet_Caves.lbl_ViewType.Location.Y)
        CaveNet_Caves.Reload()
        ' SetAllSizes runs after Reload and before Show, so the list form appears with this
        ' window's size, state and position.
        SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        CaveNet_Caves.Show()
        CaveNet_Caves.Opacity = 1
        Me.Hide()
    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        ' sender is typed as Object, so .image is resolved late-bound at run time. This compiles
        ' only with Option Strict off.
        sender.image = My.Resources.btn_cavenet_weekly_hover
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        sender.image = My.Resources.btn_cavenet_weekly_normal
    End Sub

    ''' <summary>
    ''' Draws a 1-pixel rounded outline over the button image. With a height of 100 and a radius of
    ''' 50, the two arcs on each side meet, and both ends become full semicircles joined by straight
    ''' edges from x 50 to 103.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Dim path As Drawing2D.GraphicsPath = getRoundedRectangle(0, 0, 153, 100, 50)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        e.Graphics.DrawPath(New Pen(Color.FromArgb(63, 219, 229), 1), path)
    End Sub

    ''' <summary>
    ''' Hall of Fame view: Verified and Featured are checked, and THISMONTH and Favourites are
    ''' cleared.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        CaveNet_Caves.firstTimeLoad = True
        CaveNet_Caves.SearchMode = False
        CaveNet_Caves.lbl_ViewType.Text = "Hall of Fame"
        CaveNet_Caves.chk_Verified.Checked = True
        CaveNet_Caves.chk_Featured.Checked = True
        CaveNet_Caves.chk_ChallengeMode.Checked = True
        CaveNet_Caves.chk_StoryMode.Checked = True
        CaveNet_Caves.chk_THISMONTH.Checked = False
        CaveNet_Caves.chk_Favourites.Checked = False
        CaveNet_Caves.lbl_ViewType.Location = New Point(CaveNet_Caves.Width / 2 - CaveNet_Caves.lbl_ViewType.Width / 2, CaveNet_Caves.lbl_ViewType.Location.Y)
        CaveNet_Caves.Enabled = True
        CaveNet_Caves.Reload()
        SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        CaveNet_Caves.Show()
        CaveNet_Caves.Opacity = 1
        Me.Hide()
    End Sub

    Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox3.MouseEnter
        sender.image = My.Resources.btn_cavenet_halloffame_hover
    End Sub

    Private Sub PictureBox3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox3.MouseLeave
        sender.image = My.Resources.btn_cavenet_halloffame_normal
    End Sub

    Private Sub PictureBox3_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox3.Paint

    End Sub

    ''' <summary>
    ''' Latest view: all four filter boxes are cleared, leaving only the two mode boxes checked.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        CaveNet_Caves.firstTimeLoad = True
        CaveNet_Caves.SearchMode = False
        CaveNet_Caves.lbl_ViewType.Text = "Latest Caves"
        CaveNet_Caves.chk_Verified.Checked = False
        CaveNet_Caves.chk_Featured.Checked = False
        CaveNet_Caves.chk_ChallengeMode.Checked = True
        CaveNet_Caves.chk_StoryMode.Checked = True
        CaveNet_Caves.chk_THISMONTH.Checked = False
        CaveNet_Caves.chk_Favourites.Checked = False
        CaveNet_Caves.lbl_ViewType.Location = New Point(CaveNet_Caves.Width / 2 - CaveNet_Caves.lbl_ViewType.Width / 2, CaveNet_Caves.lbl_ViewType.Location.Y)
        CaveNet_Caves.Enabled = True
        CaveNet_Caves.Reload()
        SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        CaveNet_Caves.Show()
        CaveNet_Caves.Opacity = 1
        Me.Hide()
    End Sub

    Private Sub PictureBox5_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox5.MouseEnter
        sender.image = My.Resources.btn_cavenet_latest_hover
    End Sub

    Private Sub PictureBox5_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox5.MouseLeave
        sender.image = My.Resources.btn_cavenet_latest_normal
    End Sub

    Private Sub PictureBox5_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox5.Paint

    End Sub

    ''' <summary>
    ''' Verified view: Verified is the only filter box checked, together with both mode boxes.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        CaveNet_Caves.firstTimeLoad = True
        CaveNet_Caves.SearchMode = False
        CaveNet_Caves.lbl_ViewType.Text = "Verified Caves"
        CaveNet_Caves.chk_Verified.Checked = True
        CaveNet_Caves.chk_Featured.Checked = False
        CaveNet_Caves.chk_ChallengeMode.Checked = True
        CaveNet_Caves.chk_StoryMode.Checked = True
        CaveNet_Caves.chk_THISMONTH.Checked = False
        CaveNet_Caves.chk_Favourites.Checked = False
        CaveNet_Caves.lbl_ViewType.Location = New Point(CaveNet_Caves.Width / 2 - CaveNet_Caves.lbl_ViewType.Width / 2, CaveNet_Caves.lbl_ViewType.Location.Y)
        CaveNet_Caves.Enabled = True
        CaveNet_Caves.Reload()
        SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        CaveNet_Caves.Show()
        CaveNet_Caves.Opacity = 1
        Me.Hide()
    End Sub

    Private Sub PictureBox6_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox6.MouseEnter
        sender.image = My.Resources.btn_cavenet_verified_hover
    End Sub

    Private Sub PictureBox6_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox6.MouseLeave
        sender.image = My.Resources.btn_cavenet_verified_normal
    End Sub

    Private Sub PictureBox6_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox6.Paint

    End Sub

    ''' <summary>
    ''' Search opens as a modal dialog, so this form stays visible behind it instead of being
    ''' hidden. The linked forms still get this window's bounds first.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        CaveNet_SearchMenu.ShowDialog()
    End Sub

    Private Sub PictureBox7_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox7.MouseEnter
        sender.image = My.Resources.btn_cavenet_search_hover
    End Sub

    Private Sub PictureBox7_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox7.MouseLeave
        sender.image = My.Resources.btn_cavenet_search_normal
    End Sub

    Private Sub PictureBox7_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox7.Paint

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox4_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Builds one closed figure from four quarter arcs, one per corner, each inside a square of
    ''' side 2 * radius. CloseAllFigures joins their ends with straight edges. For (0,0,153,100,50)
    ''' the corner squares are 100x100 at x 0 and x 53. Radius should not exceed half of the width
    ''' or the height, or the arcs cross each other.
    ''' </summary>
    Public Function getRoundedRectangle(x As Integer, y As Integer, width As Integer, height As Integer, radius As Integer) As Drawing2D.GraphicsPath

        Dim rect As Rectangle = New Rectangle(x, y, width, height)
        Dim path As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath()
        path.FillMode = Drawing2D.FillMode.Alternate
        path.AddArc(rect.Left, rect.Top, radius * 2, radius * 2, 180, 90)
        path.AddArc(rect.Right - radius * 2, rect.Top, radius * 2, radius * 2, 270, 90)
        path.AddArc(rect.Right - radius * 2, rect.Bottom - radius * 2, radius * 2, radius * 2, 0, 90)
        path.AddArc(rect.Left, rect.Bottom - radius * 2, radius * 2, radius * 2, 90, 90)
        path.CloseAllFigures()
        Return path

    End Function

    ''' <summary>
    ''' Opens the upload form in the default browser through the shell.
    ''' </summary>
    Private Sub btn_Upload_Click(sender As Object, e As EventArgs) Handles btn_Upload.Click
        Process.Start("https://docs.google.com/forms/d/e/FORM_ID/viewform")
    End Sub

    Private Sub CaveNet_MainMenu_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Ends the whole application when this form closes, unless a caller has cleared
        ' applicationExit for a return to the main menu.
        If applicationExit Then
            Application.Exit()
        End If
    End Sub

    Private Sub pnl_NewWeekly_Paint(sender As Object, e As PaintEventArgs) Handles pnl_NewWeekly.Paint
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        ' Takes the panel's own width and height late-bound from sender, so the red fill with
        ' 5-pixel corners follows any change in the panel's size.
        Dim path As Drawing2D.GraphicsPath = getRoundedRectangle(0, 0, sender.width, sender.height, 5)
        e.Graphics.FillPath(New SolidBrush(Color.FromArgb(250, 0, 0)), path)
    End Sub

    Private Sub pic_loading_Click(sender As Object, e As EventArgs) Handles pic_loading.Click

    End Sub

    Private Sub pic_loading_Paint(sender As Object, e As PaintEventArgs) Handles pic_loading.Paint
        Dim path As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath
        path.AddEllipse(2, 2, 35, 35)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        ' Draws the spinner as a 4-pixel ring in a 34x34 box at (3,3) around a 22x22 dot at (9,9).
        ' Both are centred on (20,20), because 3 + 17 and 9 + 11 both equal 20.
        e.Graphics.DrawEllipse(New Pen(Color.FromArgb(63, 219, 229), 4), 3, 3, 34, 34)
        e.Graphics.FillEllipse(New SolidBrush(Color.FromArgb(63, 219, 229)), 9, 9, 22, 22)
    End Sub

    Private Sub btn_64_Click(sender As Object, e As EventArgs) Handles btn_64.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        ' Converts a chosen JPEG into Base64 text for the thumbnail field of the upload form.
        OpenFileDialog1.Filter = "JPEG Images|*.jpg;*.jpeg"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim thumbFilePath As String = OpenFileDialog1.FileName
            ' Stops the read from running on a path that no longer exists.
            If Not System.IO.File.Exists(thumbFilePath) Then
                MsgBox("File does not exist!")
            Else
                Dim bytes = New FileInfo(thumbFilePath).Length
                ' Checks the raw size before encoding. Base64 output is four-thirds of the input,
                ' so the largest accepted file of 15000 bytes becomes 20000 characters on the
                ' clipboard.
                If bytes > 15000 Then
                    MsgBox("File is bigger than 15KB, please make the file smaller (the resolution only needs to be about 128x96).")
                Else
                    Dim thumbFileString As String = Convert.ToBase64String(File.ReadAllBytes(thumbFilePath))
                    Clipboard.SetText(thumbFileString)
                    MsgBox("Base64 Encoded copied to clipboard! Paste this in your Cave Net thumbnail response.")
                End If
            End If
        End If


    End Sub

    Private Sub CaveNet_MainMenu_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
        Dim brush As New SolidBrush(Color.FromArgb(63, 219, 229))
        Dim Message As String = "Cave Net"
        Dim MessageFont As New Font("Trebuchet MS", 20, FontStyle.Bold)
        ' Centres each line of text using its measured width. For example, a client width of 800
        ' and a text width of 180 give X = 310. The title is drawn at y 20 and the subtitle at y
        ' 50.
        Dim stringwidth As Single = e.Graphics.MeasureString(Message, MessageFont).Width
        e.Graphics.DrawString(Message, MessageFont, brush, New PointF((ClientSize.Width / 2 - stringwidth / 2), 20))

        Dim Message2 As String = "The easiest way to play and share caves"
        Dim Message2Font As New Font("Trebuchet MS", 12)
        Dim stringwidth2 As Single = e.Graphics.MeasureString(Message2, Message2Font).Width
        e.Graphics.DrawString(Message2, Message2Font, brush, New PointF((ClientSize.Width / 2 - stringwidth2 / 2), 50))

    End Sub

    Private Sub CaveNet_MainMenu_Layout(sender As Object, e As LayoutEventArgs) Handles Me.Layout
        ' A layout change forces an immediate repaint, so the centred title and subtitle are
        ' redrawn for the new width and no old pixels are left behind.
        Me.Refresh()
    End Sub
End Class
