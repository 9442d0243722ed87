' Shows one cave's details and lets the user open it in Form1, import it, play it in an emulator,
' or leave feedback through web forms. The cave data comes in through the public fields, and
' ShowFormEvents reads them to lay the form out, so they must be set before it runs. Opening and
' playing both write the cave to one fixed project file in the application folder. They hand that
' path to Form1 through LoadDialog.FileName and DragDroppedData, and playing then imports through
' Form1 and starts the emulator named in My.Settings. Hovering a button shows a caption in
' pnl_BonusChallenge, which MoveMouseMessage keeps near the cursor and inside the client area;
' ForceClose decides whether closing this form ends the application.
Imports System.IO
Imports System.Drawing.Drawing2D
Public Class CaveNet_CaveInfo
    Public DownloadURL As String
    Public CaveID As String
    Public CustomContent As Boolean = False
    Public CustomContentDownloadURL As String
    Public ThumbnailURL As String
    Public CaveDescription As String
    Public CaveBonusChallenge As String
    Public Flowers As Integer

    Private tClient As New Net.WebClient

    ''' <summary>
    ''' Defaults to True, so any close of this form ends the program unless a path clears the flag
    ''' first, as btn_Download_Click does just before its Close.
    ''' </summary>
    Public ForceClose As Boolean = True
    ''' <summary>
    ''' Returns a copy of the image at fn, or Nothing: a missing file shows a message box first,
    ''' while any other exception returns Nothing silently.
    ''' </summary>
    Public Function GetImageFile(fn As String) As Image
        Dim bmp As Bitmap
        Try
            If File.Exists(fn) Then
                ' The bitmap loaded from the file is disposed at End Using, which releases the
                ' file; the copy made from it stays independent of that file.
                Using bmp_temp As New Bitmap(fn)
                    bmp = New Bitmap(bmp_temp)
                End Using
                Return bmp
            Else
                MessageBox.Show("FILE DIRECTORY DOES NOT EXIST:" + vbNewLine + vbNewLine + fn)
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub CaveNet_CaveInfo_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub btn_Download_Click(sender As Object, e As EventArgs) Handles btn_Download.Click
        btn_Download.Text = "..."
        btn_Download.Enabled = False
        btn_IMPORT.Enabled = False
        Button1.Enabled = False
        btn_Close.Enabled = False

        ' Decompresses DownloadURL as UTF-8 text and passes it to crypto.EncryptData; the result
        ' is what gets written to the project file.
        Dim cave As New clsCompressedString(System.Text.Encoding.UTF8)
        cave.Compressed = DownloadURL

        Dim crypto As New Simple3Des("ENCRYPTION_KEY_PLACEHOLDER")
        Dim encryptedProject As String = crypto.EncryptData(cave.UnCompressed)

        ' The fixed name of the other cave download, the same one given to Form1.LoadDialog below,
        ' so the two must change together. An earlier file is overwritten.
        File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory + "\CCPcavenetdonotusethisname.p2ncc", encryptedProject)

        btn_Download.Text = "Open"
        ' Must be cleared before the Close at the end of this handler, or the Closed handler would
        ' end the application right after opening the cave.
        ForceClose = False
        Form1.Show()
        Form1.Select()
        Form1.btn_ReturnToMainMenu.Enabled = True
        Hide()
        ' The file name is set before DragDroppedData is called, so that call sees this path.
        Form1.LoadDialog.FileName = AppDomain.CurrentDomain.BaseDirectory + "\CCPcavenetdonotusethisname.p2ncc"
        Form1.DragDroppedData()
        Form1.Show()

        ' Only Download and Close are re-enabled here; IMPORT and Button1 stay disabled on this
        ' form after the cave is opened.
        btn_Download.Enabled = True
        btn_Close.Enabled = True
        Close()
    End Sub

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Close()
    End Sub

    Private Sub btn_Report_Click(sender As Object, e As EventArgs) Handles btn_Report.Click
        Process.Start("https://docs.google.com/forms/d/e/REPORT_FORM_ID_PLACEHOLDER/viewform")
    End Sub

    Private Sub btn_CopyCaveID_Click(sender As Object, e As EventArgs) Handles btn_CopyCaveID.Click
        Clipboard.SetText(CaveID)
        MsgBox("This cave's ID has been copied to your clipboard.")
    End Sub

    Private Sub lnk_DownloadCustomContent_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_DownloadCustomContent.LinkClicked
        Dim contentUri As Uri = Nothing
        If Uri.TryCreate(CustomContentDownloadURL, UriKind.Absolute, contentUri) AndAlso (contentUri.Scheme = Uri.UriSchemeHttp OrElse contentUri.Scheme = Uri.UriSchemeHttps) Then
            Process.Start(contentUri.AbsoluteUri)
        End If
    End Sub

    Private Sub btn_Comment_Click(sender As Object, e As EventArgs) Handles btn_Comment.Click
        ' Records this form's size, window state and location through
        ' CaveNet_MainMenu.SetAllSizes, then places the comment form over this one at the same
        ' size.
        CaveNet_MainMenu.SetAllSizes(Size, WindowState, Location)
        ShowInTaskbar = False
        CaveNet_Comment.lbl_CaveName.Text = lbl_CaveName.Text
        CaveNet_Comment.lbl_CaveName.Font = lbl_CaveName.Font
        ' Keeps the comment form's own X but takes this label's Y less 2 pixels.
        CaveNet_Comment.lbl_CaveName.Location = New Point(CaveNet_Comment.lbl_CaveName.Location.X, lbl_CaveName.Location.Y - 2)
        CaveNet_Comment.Size = Size
        CaveNet_Comment.Location = Location
        Hide()
        CaveNet_Comment.Show()
    End Sub

    Private Sub btn_Back_Click(sender As Object, e As EventArgs) Handles btn_Back.Click
        ' Back does nothing while the download button reads "Please wait...".
        If btn_Download.Text <> "Please wait..." Then
            Hide()
            tClient.CancelAsync()
            CaveNet_Caves.ShowInTaskbar = True
            CaveNet_Caves.Opacity = 1
            CaveNet_MainMenu.SetAllSizes(Size, WindowState, Location)
        End If
    End Sub

    Private Sub btn_BonusChallenge_MouseEnter(sender As Object, e As EventArgs) Handles btn_BonusChallenge.MouseEnter
        ' Integer.Parse throws unless CaveBonusChallenge is integer text. "N0" adds group
        ' separators and no decimals, e.g. 12345 shows as "12,345" under a culture that groups
        ' with commas.
        lbl_BonusChallenge.Text = Integer.Parse(CaveBonusChallenge).ToString("N0") + " Total Score"
        ' The caption panel is sized to the label plus 6 pixels, and every hover handler below
        ' repeats this pattern with its own text.
        pnl_BonusChallenge.Width = lbl_BonusChallenge.Width + 6
        pnl_BonusChallenge.Visible = True
    End Sub

    Private Sub btn_BonusChallenge_MouseMove(sender As Object, e As MouseEventArgs) Handles btn_BonusChallenge.MouseMove
        MoveMouseMessage(-30)
    End Sub

    Private Sub btn_BonusChallenge_MouseLeave(sender As Object, e As EventArgs) Handles btn_BonusChallenge.MouseLeave
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub btn_Download_MouseEnter(sender As Object, e As EventArgs) Handles btn_Download.MouseEnter
        lbl_BonusChallenge.Text = "Load into Cave Creator"
        pnl_BonusChallenge.Width = lbl_BonusChallenge.Width + 6
        pnl_BonusChallenge.Visible = True
    End Sub

    Private Sub btn_Download_MouseMove(sender As Object, e As MouseEventArgs) Handles btn_Download.MouseMove
        MoveMouseMessage(-30)
    End Sub

    Private Sub btn_Download_MouseLeave(sender As Object, e As EventArgs) Handles btn_Download.MouseLeave
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub btn_RateDifficulty_Click(sender As Object, e As EventArgs) Handles btn_RateDifficulty.Click
        Process.Start("https://docs.google.com/forms/d/e/DIFFICULTY_FORM_ID_PLACEHOLDER/viewform?usp=pp_url&entry.1481308726=" + CaveID)
    End Sub

    Private Sub btn_Flower_Click(sender As Object, e As EventArgs) Handles btn_Flower.Click
        Process.Start("https://docs.google.com/forms/d/e/FLOWER_FORM_ID_PLACEHOLDER/viewform?usp=pp_url&entry.506986580=" + CaveID)
    End Sub

    ''' <summary>
    ''' Places the caption centred on the cursor, clamped 12 pixels inside both sides of the client
    ''' area. yoffset lifts it (-30) or drops it (20) relative to the cursor, and xoffset shifts it
    ''' sideways.
    ''' </summary>
    Public Sub MoveMouseMessage(yoffset As Integer, Optional xoffset As Integer = 0)
        ' Width / 2 gives a Double, so the tests run in floating point. For example, with client
        ' width 400 and panel width 100, a cursor at X 380 gives 430 >= 388, so the panel's X is
        ' clamped to 400 - 12 - 100 = 288.
        If Me.PointToClient(Control.MousePosition).X - (pnl_BonusChallenge.Width / 2) + pnl_BonusChallenge.Width >= Me.ClientSize.Width - 12 Then
            pnl_BonusChallenge.Location = New Point(Me.ClientSize.Width - 12 - pnl_BonusChallenge.Width + xoffset, Me.PointToClient(Control.MousePosition).Y + yoffset)
        ElseIf Me.PointToClient(Control.MousePosition).X - (pnl_BonusChallenge.Width / 2) <= 12 Then
            pnl_BonusChallenge.Location = New Point(12 + xoffset, Me.PointToClient(Control.MousePosition).Y + yoffset)
        Else
            ' In the middle case CInt rounds half to even: a cursor at X 200 with a panel 101 wide
            ' gives 149.5, which becomes 150.
            pnl_BonusChallenge.Location = New Point(CInt(Me.PointToClient(Control.MousePosition).X - (pnl_BonusChallenge.Width / 2) + xoffset), Me.PointToClient(Control.MousePosition).Y + yoffset)
        End If
    End Sub

    Private Sub btn_MoreInfo_Click(sender As Object, e As EventArgs) Handles btn_MoreInfo.Click
        ShowInTaskbar = False
        ' Each Ø in the description is shown as a comma here, and ShowFormEvents does the same for
        ' txt_Description.
        CaveNet_CaveInfo_Details2.lbl_Description.Text = CaveDescription.Replace("Ø", ",")
        CaveNet_CaveInfo_Details2.lbl_Mode.Text = lbl_CaveMode.Text
        CaveNet_CaveInfo_Details2.lbl_Upload.Text = lbl_UploadDate.Text
        CaveNet_CaveInfo_Details2.Location = Location
        Hide()
        CaveNet_CaveInfo_Details2.Show()

        CaveNet_MainMenu.SetAllSizes(Size, WindowState, Location)
    End Sub

    Private Sub btn_MoreInfo_MouseEnter(sender As Object, e As EventArgs) Handles btn_MoreInfo.MouseEnter
        lbl_BonusChallenge.Text = "Description and More"
        pnl_BonusChallenge.Width = lbl_BonusChallenge.Width + 6
        pnl_BonusChallenge.Visible = True
    End Sub

    Private Sub btn_MoreInfo_MouseMove(sender As Object, e As MouseEventArgs) Handles btn_MoreInfo.MouseMove
        MoveMouseMessage(20)
    End Sub

    Private Sub btn_MoreInfo_MouseLeave(sender As Object, e As EventArgs) Handles btn_MoreInfo.MouseLeave
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub btn_IMPORT_Click(sender As Object, e As EventArgs) Handles btn_IMPORT.Click
        ' Shown modally, so this form waits until the importer closes.
        CaveNet_IMPORTER.ShowDialog()
    End Sub

    Private Sub btn_IMPORT_MouseEnter(sender As Object, e As EventArgs) Handles btn_IMPORT.MouseEnter
        lbl_BonusChallenge.Text = "Import this cave into your Pikmin 2 root"
        pnl_BonusChallenge.Width = lbl_BonusChallenge.Width + 6
        pnl_BonusChallenge.Visible = True
    End Sub

    Private Sub btn_IMPORT_MouseMove(sender As Object, e As MouseEventArgs) Handles btn_IMPORT.MouseMove
        MoveMouseMessage(-30)
    End Sub

    Private Sub btn_IMPORT_MouseLeave(sender As Object, e As EventArgs) Handles btn_IMPORT.MouseLeave
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub btn_RateCave_Click(sender As Object, e As EventArgs) Handles btn_RateCave.Click
        ' Rating the cave opens the same difficulty form as btn_RateDifficulty.
        btn_RateDifficulty_Click(sender, e)
    End Sub

    Private Sub btn_RateCave_MouseEnter(sender As Object, e As EventArgs) Handles btn_RateCave.MouseEnter
        lbl_BonusChallenge.Text = "Rate this cave's difficulty"
        pnl_BonusChallenge.Width = lbl_BonusChallenge.Width + 6
        pnl_BonusChallenge.Visible = True
    End Sub

    Private Sub btn_RateCave_MouseMove(sender As Object, e As MouseEventArgs) Handles btn_RateCave.MouseMove
        MoveMouseMessage(20)
    End Sub

    Private Sub btn_RateCave_MouseLeave(sender As Object, e As EventArgs) Handles btn_RateCave.MouseLeave
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub CaveNet_CaveInfo_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
    End Sub

    Private Sub CaveNet_CaveInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Fills the description and sizes the split area by CustomContent: when it is True, Panel1 is
    ''' shown and SplitContainer1 gets 60 fewer pixels. For example, a client height of 600 gives
    ''' 414 instead of 474.
    ''' </summary>
    Sub ShowFormEvents()
        txt_Description.Text = CaveDescription.Replace("Ø", ",")
        pnl_BonusChallenge.BackgroundImage = My.Resources.customcontentbackground1
        If CustomContent Then
            Panel1.Visible = True
            SplitContainer1.Height = Me.ClientSize.Height - 186
        Else
            Panel1.Visible = False
            SplitContainer1.Height = Me.ClientSize.Height - 126
        End If
    End Sub

    Private Sub CaveNet_CaveInfo_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' With ForceClose False the close only resets the flag; otherwise End stops the whole
        ' application.
        If Not ForceClose Then
            ForceClose = True
        Else
            End
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Button1.Text = "Downloading..."
        Button1.Enabled = False
        btn_IMPORT.Enabled = False
        btn_Download.Enabled = False

        ''''DOWNLOAD CAVE'''
        Try
            ' DownloadURL holds the compressed cave, not an address: every Play writes it as the
            ' project file under one fixed name, which CaveDownloadComplete2 reads back.
            CaveNet_IMPORTER.WriteProjectFile()
            ' Any exception thrown by the write or by the import chain lands in the Catch below,
            ' which restores the buttons and the Play text.
            CaveDownloadComplete2()
        Catch ex As Exception
            MsgBox("There was an error playing this cave.")
            Button1.Enabled = True
            btn_IMPORT.Enabled = True
            btn_Download.Enabled = True
            Button1.Text = "Play Now!"
        End Try
    End Sub

    ''' <summary>
    ''' Loads the fixed project file into Form1 while Form1 is invisible, checks that challenge-mode
    ''' properties were saved, and then either imports and starts the emulator or hides Form1 again.
    ''' The buttons are restored at the end on both paths.
    ''' </summary>
    Public Sub CaveDownloadComplete2()
        Button1.Text = "Importing..."

        Form1.RootDirectory = My.Settings.GameFilesFolder
        Form1.Opacity = 0
        Form1.Show()
        Form1.LoadDialog.FileName = AppDomain.CurrentDomain.BaseDirectory + "\CCPcavenetdonotusethisname.p2ncc"
        ' Challenge mode is selected after the load, and lbl_CMsaved is read only after that.
        Form1.DragDroppedData()

        ' Starts as No. Comparing it with the MessageBox result works because DialogResult.Yes and
        ' vbYes share the value 6.
        Dim result As Integer = vbNo
        Form1.opt_ChallengeMode.Checked = True
        If Form1.lbl_CMsaved.Text = "Saved" Then
            result = vbYes
        Else
            result = MessageBox.Show("Error! This cave does not have challenge mode properties saved! Please report this cave (from the 'Description and More' menu) so it can be reasssessed." + vbNewLine + vbNewLine + "Continue with cave import?", "Cave Import Error", MessageBoxButtons.YesNo)
        End If

        If result = vbYes Then
            '# CAVE BASE
            Form1.cmb_ReplaceWith.SelectedIndex = 0
            ' ProcessCaveMessage and the replace choice are set before ClickedImportCave runs, so
            ' the import reads them.
            Form1.ProcessCaveMessage = False
            Form1.ClickedImportCave()
            ' Form1 was hidden with opacity 0 during the load and import and is only shown again
            ' on this path; otherwise it is hidden.
            Form1.Opacity = 1

            Dim process As New Process
            process.StartInfo.FileName = My.Settings.EmulatorPath
            ' The game executable path is wrapped in double quotes, so a path containing spaces
            ' reaches the emulator as one --exec value.
            process.StartInfo.Arguments = "--exec=""" & My.Settings.GameExecutable & """"
            process.Start()
        Else
            Form1.Hide()
            Form1.Opacity = 1
        End If

        Button1.Text = "Play Now!"
        Button1.Enabled = True
        btn_IMPORT.Enabled = True
        btn_Download.Enabled = True
    End Sub

    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        lbl_BonusChallenge.Text = "Immediately begin playing this cave!"
        pnl_BonusChallenge.Width = lbl_BonusChallenge.Width + 6
        pnl_BonusChallenge.Visible = True
    End Sub

    Private Sub Button1_MouseMove(sender As Object, e As MouseEventArgs) Handles Button1.MouseMove
        MoveMouseMessage(-30)
    End Sub

    Private Sub Button1_MouseLeave(sender As Object, e As EventArgs) Handles Button1.MouseLeave
        pnl_BonusChallenge.Visible = False
    End Sub

    Private Sub CaveNet_CaveInfo_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
    End Sub

    Private Sub CaveNet_CaveInfo_Layout(sender As Object, e As LayoutEventArgs) Handles MyBase.Layout
    End Sub

    Private Sub pnl_Description_Paint(sender As Object, e As PaintEventArgs) Handles pnl_Description.Paint
        e.Graphics.SmoothingMode = SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

        ' The four 4x4 squares paint the corners in the surrounding dark grey, and then the path
        ' in the panel's own back colour covers the rest. This leaves rounded corners showing;
        ' Panel1_Paint draws the same way.
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), 0, 0, 4, 4)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), pnl_Description.Width - 4, 0, 4, 4)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), 0, pnl_Description.Height - 4, 4, 4)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), pnl_Description.Width - 4, pnl_Description.Height - 4, 4, 4)
        e.Graphics.FillPath(New SolidBrush(pnl_Description.BackColor), CaveNet_MainMenu.getRoundedRectangle(0, 0, pnl_Description.Width, pnl_Description.Height, 4))
    End Sub

    Private Sub pnl_Description_Layout(sender As Object, e As LayoutEventArgs) Handles pnl_Description.Layout
        ' Minimum and maximum are set to the same width so the text box fills the panel less 4
        ' pixels and a vertical scroll bar. With a 300-pixel panel and a 17-pixel scroll bar, that
        ' is 279; height 0 leaves the height free.
        txt_Description.MaximumSize = New Size(pnl_Description.Width - 4 - SystemInformation.VerticalScrollBarWidth, 0)
        txt_Description.MinimumSize = New Size(pnl_Description.Width - 4 - SystemInformation.VerticalScrollBarWidth, 0)
    End Sub

    Private Sub SplitContainer1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles SplitContainer1.SplitterMoved

    End Sub

    Private Sub SplitContainer1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Paint
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), e.ClipRectangle)
        ' Draws a 20-pixel grip centred in the repainted area, from X at half its width minus 10.
        e.Graphics.FillPath(New SolidBrush(Color.FromArgb(32, 32, 32)), CaveNet_MainMenu.getRoundedRectangle(CInt(e.ClipRectangle.Width / 2 - 10), 0, 20, e.ClipRectangle.Height, 2))
    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Panel1.Paint
        '''''TOP PANEL
    End Sub

    Private Sub SplitContainer1_MouseDown(sender As Object, e As MouseEventArgs) Handles SplitContainer1.MouseDown
        Dim SplitContainer As SplitContainer = sender
        ' Fixing the splitter turns off the built-in drag, so MouseMove below moves the splitter
        ' itself while the button is down; MouseUp releases it.
        SplitContainer.IsSplitterFixed = True
    End Sub

    Private Sub SplitContainer1_MouseUp(sender As Object, e As MouseEventArgs) Handles SplitContainer1.MouseUp
        Dim SplitContainer As SplitContainer = sender
        SplitContainer.IsSplitterFixed = False
    End Sub

    Private Sub SplitContainer1_MouseMove(sender As Object, e As MouseEventArgs) Handles SplitContainer1.MouseMove
        Dim SplitContainer As SplitContainer = sender
        If SplitContainer.IsSplitterFixed Then
            If e.Button.Equals(MouseButtons.Left) Then
                If SplitContainer.Orientation.Equals(Orientation.Horizontal) Then
                    ' Only positions strictly inside the container are taken. For example, with
                    ' Height 300, e.Y 150 sets the splitter to 150, while 0 or 300 are ignored.
                    If (e.Y > 0 AndAlso e.Y < SplitContainer.Height) Then
                        SplitContainer.SplitterDistance = e.Y
                        SplitContainer.Refresh()
                    End If
                Else
                    If (e.X > 0 AndAlso e.X < SplitContainer.Width) Then
                        SplitContainer.SplitterDistance = e.X
                        SplitContainer.Refresh()
                    End If
                End If
            Else
                ' Moving with the left button up clears the fixed state, in case the button was
                ' released without a MouseUp reaching this control.
                SplitContainer.IsSplitterFixed = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Wired to the container's own Paint like the handler above, so both draw on the same surface.
    ''' </summary>
    Private Sub SplitContainer1_Panel2_Paint(sender As Object, e As PaintEventArgs) Handles SplitContainer1.Paint

        e.Graphics.SmoothingMode = SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

        Dim diamond_width As Integer = 120
        e.Graphics.FillRectangle(New SolidBrush(sender.backcolor), e.ClipRectangle)

        ' Centres a 120-pixel bar at the splitter. With a clip width of 500, it starts at X 250 -
        ' 60 = 190 and Y SplitterDistance.
        e.Graphics.FillPath(New SolidBrush(Color.FromArgb(24, 24, 24)), CaveNet_MainMenu.getRoundedRectangle(CInt(Math.Round(e.ClipRectangle.Width / 2) - (diamond_width / 2)), SplitContainer1.SplitterDistance, diamond_width, e.ClipRectangle.Height, 2))
    End Sub

    Private Sub SplitContainer1_MouseLeave(sender As Object, e As EventArgs) Handles SplitContainer1.MouseLeave
        SplitContainer1.Cursor = Cursors.Default
    End Sub

    Private Sub SplitContainer1_MouseEnter(sender As Object, e As EventArgs) Handles SplitContainer1.MouseEnter
        SplitContainer1.Cursor = Cursors.SizeNS
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint
        e.Graphics.SmoothingMode = SmoothingMode.HighQuality
        e.Graphics.InterpolationMode = InterpolationMode.Bicubic
        e.Graphics.PixelOffsetMode = PixelOffsetMode.HighQuality

        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), 0, 0, 4, 4)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), Panel1.Width - 4, 0, 4, 4)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), 0, Panel1.Height - 4, 4, 4)
        e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), Panel1.Width - 4, Panel1.Height - 4, 4, 4)
        e.Graphics.FillPath(New SolidBrush(Panel1.BackColor), CaveNet_MainMenu.getRoundedRectangle(0, 0, Panel1.Width, Panel1.Height, 4))
    End Sub

    Private Sub SplitContainer1_Layout(sender As Object, e As LayoutEventArgs) Handles SplitContainer1.Layout
        ' Forces a repaint after each layout pass, so the custom splitter drawing follows size and
        ' splitter changes.
        SplitContainer1.Invalidate()
    End Sub
End Class
