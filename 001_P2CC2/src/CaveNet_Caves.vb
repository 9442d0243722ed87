' Lists online caves in a paged, filterable form and opens a chosen one in the cave info form. A
' refresh runs Reload, which hides and clears the list, then DownloadTheCaves, which fetches the
' sheet at My.Settings.CavesSheetAddress into a data file beside the program. When that download
' completes, NewCavesDownloaded calls LoadThoseNewCaves, which parses, filters, sorts and pages
' the rows, builds a card for each shown cave, deletes the file and stores the rows in the Public
' arrays. Clicking a card makes DownloadSelectedCave read those arrays by the card's position and
' page. The filter, sort, page and per-page controls each start a new download, but only while the
' list panel is visible, so changes made during a load are ignored; updatingCount and
' firstTimeLoad keep the page boxes from starting reloads while code sets them.
Imports System.ComponentModel
Imports System.ComponentModel.BackgroundWorker
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Text

Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

Public Class CaveNet_Caves
    ''' <summary>
    ''' Parallel columns of the rows currently shown, in display order, copied from
    ''' LoadThoseNewCaves' local lists at the end of each load; DownloadSelectedCave reads them all
    ''' by the same index.
    ''' </summary>
    Private PublicDownloadLink() As String
    Private PublicCaveName() As String
    Private PublicTimestamp() As String
    Private PublicUploaderName() As String
    Private PublicGameMode() As String
    Private PublicVerified() As String
    Private PublicFeatured() As String
    Private PublicFlowersList As New List(Of Integer)
    Private PublicCustomContent() As String
    Private PublicTHISMONTH() As String
    Private PublicDescription() As String
    Private PublicThumbnail() As String
    Private PublicVideo() As String
    Private PublicBonusChallenge() As String

    ''' <summary>
    ''' Rows per page; starts at 10 and is replaced from cmb_cpp's selected item.
    ''' </summary>
    Private CavesPerPage As Integer = 10
    ''' <summary>
    ''' Replaced by DownloadTheCaves on every load; closing the form cancels whichever one is
    ''' current.
    ''' </summary>
    Private wc As WebClient = New WebClient
    ''' <summary>
    ''' Order the caves listed alphabetically or newest to oldest (true = newest first)
    ''' </summary>
    ''' <remarks></remarks>
    Private NewestToOldest As Boolean = False
    Private StoryModeChecked As Boolean = True
    Private ChallengeModeChecked As Boolean = True
    ''' <summary>
    ''' When True, LoadThoseNewCaves also filters by the search text and field on
    ''' CaveNet_SearchMenu.
    ''' </summary>
    Public SearchMode As Boolean = False
    ''' <summary>
    ''' While True, cmb_cpp's handler only sets the page size, and LoadThoseNewCaves resets both
    ''' page boxes to their first items and then clears it.
    ''' </summary>
    Public firstTimeLoad As Boolean
    ''' <summary>
    ''' Left True, closing this form ends the program; btn_MainMenu_Click clears it for a close that
    ''' must not.
    ''' </summary>
    Private forceClose As Boolean = True
    ''' <summary>
    ''' Set while code changes the page box, so its change handler does not start a reload.
    ''' </summary>
    Private updatingCount As Boolean = False
    ''' <summary>
    ''' Adds one extended window style bit to the parameters the base form builds, leaving the other
    ''' bits as they are.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or 33554432
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Turns on owner-drawn, double-buffered painting and centres the view label across the form,
    ''' so an 800-wide form and a 200-wide label put it at x 300. Picking the first sort option sets
    ''' NewestToOldest to True through ComboBox1's handler, which reloads only if the list panel is
    ''' already visible.
    ''' </summary>
    Private Sub CaveNet_Caves_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        lbl_ViewType.Location = New Point(Me.Width / 2 - (lbl_ViewType.Width / 2), lbl_ViewType.Location.Y)
        ComboBox1.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Builds the visible list from the downloaded data file, so it must run only after that file
    ''' exists, as it does when called from NewCavesDownloaded. The twelve local lists are parallel
    ''' columns: index i in each belongs to the same cave, so every removal and reversal below
    ''' touches all twelve.
    ''' </summary>
    Sub LoadThoseNewCaves()
        Dim Timestamp As New List(Of String)
        Dim UploaderName As New List(Of String)
        Dim CaveName As New List(Of String)
        Dim DownloadLink As New List(Of String)
        Dim GameMode As New List(Of String)
        Dim Verified As New List(Of String)
        Dim Featured As New List(Of String)
        Dim CustomContent As New List(Of String)
        Dim THISMONTH As New List(Of String)
        Dim Description As New List(Of String)
        Dim Thumbnail As New List(Of String)
        Dim BonusChallenge As New List(Of String)
        ' Each line is split on tabs, and the header line, which starts with "Timestamp", is
        ' skipped. Columns 4 and 6 are not read, and a line with fewer than 14 fields makes the
        ' index lookups throw.
        For Each line As String In IO.File.ReadAllLines(System.AppDomain.CurrentDomain.BaseDirectory & "\" & "CCP_NewOnlineCaves.data")
            If line.StartsWith("Timestamp") = False Then
                Dim row As New List(Of String)(line.Split(vbTab).ToList)
                Timestamp.Add(row(0))
                GameMode.Add(row(1))
                UploaderName.Add(row(2))
                CaveName.Add(row(3))
                DownloadLink.Add(row(5))
                CustomContent.Add(row(7))
                Verified.Add(row(8))
                Featured.Add(row(9))
                THISMONTH.Add(row(10))
                Description.Add(row(11))
                BonusChallenge.Add(row(12))
                Thumbnail.Add(row(13))
            End If
        Next

        ' Keeps only caves whose Verified column is non-empty. After a RemoveAt the next row
        ' slides into index inum, so inum is stepped back once and the shared increment lands on
        ' that same index again. With rows A, blank, B at 0 to 2, the blank at 1 is removed and B,
        ' now at 1, is checked next.
        If chk_Verified.Checked Then
            Dim inum As Integer = 0
            Do While inum < Verified.Count
                If Verified(inum) = "" Then
                    Timestamp.RemoveAt(inum)
                    UploaderName.RemoveAt(inum)
                    CaveName.RemoveAt(inum)
                    DownloadLink.RemoveAt(inum)
                    GameMode.RemoveAt(inum)
                    Verified.RemoveAt(inum)
                    Featured.RemoveAt(inum)
                    CustomContent.RemoveAt(inum)
                    THISMONTH.RemoveAt(inum)
                    Description.RemoveAt(inum)
                    BonusChallenge.RemoveAt(inum)
                    Thumbnail.RemoveAt(inum)
                    inum -= 1
                End If
                inum += 1
            Loop
        End If
        ' Uses the same removal walk on the Featured column: when the box is checked, only rows
        ' with a non-empty value survive.
        If chk_Featured.Checked Then
            Dim inum As Integer = 0
            Do While inum < Featured.Count
                If Featured(inum) = "" Then
                    Timestamp.RemoveAt(inum)
                    UploaderName.RemoveAt(inum)
                    CaveName.RemoveAt(inum)
                    DownloadLink.RemoveAt(inum)
                    GameMode.RemoveAt(inum)
                    Verified.RemoveAt(inum)
                    Featured.RemoveAt(inum)
                    CustomContent.RemoveAt(inum)
                    THISMONTH.RemoveAt(inum)
                    Description.RemoveAt(inum)
                    BonusChallenge.RemoveAt(inum)
                    Thumbnail.RemoveAt(inum)
                    inum -= 1
                End If
                inum += 1
            Loop
        End If
        ' Uses the same walk on the month column. The filters stack, so with all three boxes
        ' checked a row must be non-empty in all three columns.
        If chk_THISMONTH.Checked Then
            Dim inum As Integer = 0
            Do While inum < THISMONTH.Count
                If THISMONTH(inum) = "" Then

                    Timestamp.RemoveAt(inum)
                    UploaderName.RemoveAt(inum)
                    CaveName.RemoveAt(inum)
                    DownloadLink.RemoveAt(inum)
                    GameMode.RemoveAt(inum)
                    Verified.RemoveAt(inum)
                    Featured.RemoveAt(inum)
                    CustomContent.RemoveAt(inum)
                    THISMONTH.RemoveAt(inum)
                    Description.RemoveAt(inum)
                    BonusChallenge.RemoveAt(inum)
                    Thumbnail.RemoveAt(inum)
                    inum -= 1
                End If
                inum += 1
            Loop
        End If
        ' In search mode the text and the field come from CaveNet_SearchMenu. Name and author
        ' match case-insensitively anywhere in the value, so an empty search text keeps every row.
        If SearchMode Then
            Select Case CaveNet_SearchMenu.cmb_SearchBy.SelectedIndex
                Case 0 'Cave Name
                    Dim inum As Integer = 0
                    Do While inum < CaveName.Count
                        If CaveName(inum).ToLower.Contains(CaveNet_SearchMenu.txt_Search.Text.ToLower) = False Then

                            Timestamp.RemoveAt(inum)
                            UploaderName.RemoveAt(inum)
                            CaveName.RemoveAt(inum)
                            DownloadLink.RemoveAt(inum)
                            GameMode.RemoveAt(inum)
                            Verified.RemoveAt(inum)
                            Featured.RemoveAt(inum)
                            CustomContent.RemoveAt(inum)
                            THISMONTH.RemoveAt(inum)
                            Description.RemoveAt(inum)
                            BonusChallenge.RemoveAt(inum)
                            Thumbnail.RemoveAt(inum)
                            inum -= 1
                        End If
                        inum += 1
                    Loop
                Case 1 'Author
                    Dim inum As Integer = 0
                    Do While inum < UploaderName.Count
                        If UploaderName(inum).ToLower.Contains(CaveNet_SearchMenu.txt_Search.Text.ToLower) = False Then

                            Timestamp.RemoveAt(inum)
                            UploaderName.RemoveAt(inum)
                            CaveName.RemoveAt(inum)
                            DownloadLink.RemoveAt(inum)
                            GameMode.RemoveAt(inum)
                            Verified.RemoveAt(inum)
                            Featured.RemoveAt(inum)
                            CustomContent.RemoveAt(inum)
                            THISMONTH.RemoveAt(inum)
                            Description.RemoveAt(inum)
                            BonusChallenge.RemoveAt(inum)
                            Thumbnail.RemoveAt(inum)
                            inum -= 1
                        End If
                        inum += 1
                    Loop
                ' An ID search must exactly match the text after "id=" in the download link, case
                ' included, so a link ending in "id=AB12" is kept only for the search AB12.
                Case 2 'ID
                    Dim inum As Integer = 0
                    Do While inum < DownloadLink.Count
                        If DownloadLink(inum).Substring(DownloadLink(inum).IndexOf("id=") + 3, DownloadLink(inum).Length - (DownloadLink(inum).IndexOf("id=") + 3)) = CaveNet_SearchMenu.txt_Search.Text Then
                        Else
                            Timestamp.RemoveAt(inum)
                            UploaderName.RemoveAt(inum)
                            CaveName.RemoveAt(inum)
                            DownloadLink.RemoveAt(inum)
                            GameMode.RemoveAt(inum)
                            Verified.RemoveAt(inum)
                            Featured.RemoveAt(inum)
                            CustomContent.RemoveAt(inum)
                            THISMONTH.RemoveAt(inum)
                            Description.RemoveAt(inum)
                            BonusChallenge.RemoveAt(inum)
                            Thumbnail.RemoveAt(inum)
                            inum -= 1
                        End If
                        inum += 1
                    Loop
            End Select
        End If
        ' While updatingCount is True the page box's change handler exits at once, so clearing and
        ' refilling its items here cannot start another reload.
        updatingCount = True
        ' The first load shows 10 per page, so the pages are counted with that.
        If firstTimeLoad = True Then cmb_cpp.SelectedIndex = 0
        ' Remembered before Clear so the same page can be reselected after the page list is
        ' rebuilt.
        Dim current = cmb_Page.SelectedIndex
        cmb_Page.Items.Clear()
        If DownloadLink.Count = 0 Then
            ' no caves - do nothing
            cmb_Page.Items.Add("1")
        Else
            ' number of caves found - do stuff
            cmb_Page.Items.Add(1 & "")
            ' Rounded up so a partial last page still gets an entry: 25 caves at 10 per page give
            ' Ceiling(2.5) = 3 pages, listed as 1, 2 and 3.
            Dim totalnum As Integer = Math.Ceiling(DownloadLink.Count / CavesPerPage)
            For i As Integer = 2 To totalnum
                cmb_Page.Items.Add(i & "")
            Next
        End If
        ' On the first load, the page box starts at its first item. The per-page handler, set
        ' above, returns early while firstTimeLoad is True.
        If firstTimeLoad = True Then
            cmb_Page.SelectedIndex = 0
            firstTimeLoad = False
        ElseIf current > -1 Then
            ' A page past the new count gives way to the last one.
            cmb_Page.SelectedIndex = Math.Min(current, cmb_Page.Items.Count - 1)
        End If
        updatingCount = False


        ' The order is flipped only after filtering and counting, which do not depend on order,
        ' and before the cards are built. Page 1 then shows the last rows of the file first.
        If NewestToOldest = True Then
            Timestamp.Reverse()
            UploaderName.Reverse()
            CaveName.Reverse()
            DownloadLink.Reverse()
            GameMode.Reverse()
            Verified.Reverse()
            Featured.Reverse()
            CustomContent.Reverse()
            THISMONTH.Reverse()
            Description.Reverse()
            BonusChallenge.Reverse()
            Thumbnail.Reverse()
        End If
        ' Builds cards for the selected page only. Indexes run from CavesPerPage × page to
        ' CavesPerPage × (page + 1) - 1, so with 10 per page and page index 2 that is 20 to 29.
        If DownloadLink.Count > 0 Then
            Dim caveIndex As Integer = CavesPerPage * cmb_Page.SelectedIndex
            Do While caveIndex <= CavesPerPage + ((CavesPerPage * (cmb_Page.SelectedIndex))) - 1
                ' The last card on a full page gets no margin; every other card has 20 pixels
                ' below it to separate it from the next one.
                Dim cave As New FlowLayoutPanel With
                 {.BackColor = Color.FromArgb(24, 24, 24), .Size = New Size(pnl_CAVES.Width - 30, 400),
                 .Margin = If(caveIndex = CavesPerPage + ((CavesPerPage * (cmb_Page.SelectedIndex))) - 1, New Padding(0),
                         New Padding(0, 0, 0, 20)), .AutoSize = True, .Cursor = Cursors.Hand}

                ' Paints square corners in the lighter colour, then fills a rounded rectangle of
                ' radius 4 in the card's current back colour over them, so only the corner pixels
                ' outside the curve keep the lighter colour. Because it reads cave.BackColor here,
                ' the hover and press colours set below are also drawn rounded.
                AddHandler cave.Paint, Sub(s, e2)
                                           e2.Graphics.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality
                                           e2.Graphics.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.Bicubic
                                           e2.Graphics.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighQuality
                                           e2.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), 0, 0, 4, 4)
                                           e2.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), cave.Width - 4, 0, 4, 4)
                                           e2.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), 0, cave.Height - 4, 4, 4)
                                           e2.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(42, 42, 42)), cave.Width - 4, cave.Height - 4, 4, 4)
                                           e2.Graphics.FillPath(New SolidBrush(cave.BackColor), CaveNet_MainMenu.getRoundedRectangle(0, 0, cave.Width, cave.Height, 4))
                                       End Sub
                ' Hovering darkens the card, pressing darkens it further, and releasing or leaving
                ' restores the base colour 24, 24, 24.
                AddHandler cave.MouseEnter, Sub() cave.BackColor = Color.FromArgb(20, 20, 20)
                AddHandler cave.MouseDown, Sub() cave.BackColor = Color.FromArgb(16, 16, 16)
                AddHandler cave.MouseUp, Sub(s, e2) cave.BackColor = Color.FromArgb(24, 24, 24)
                AddHandler cave.MouseLeave, Sub() cave.BackColor = Color.FromArgb(24, 24, 24)

                Dim VerifiedCheck As New PictureBox With {
                             .Image = My.Resources.win10_white_Checkmark_64px,
                             .SizeMode = PictureBoxSizeMode.Zoom,
                             .Size = New Size(10, 10)}
                ' The check mark's tooltip shows the Verified column's own text.
                ToolTip1.SetToolTip(VerifiedCheck, Verified(caveIndex))

                Dim RightSideLayoutPanel As New FlowLayoutPanel With
                {.AutoSize = False, .Size = New Size(cave.Width - 110, 80), .Enabled = False}

                Dim caveImage As New PictureBox With
                {.SizeMode = PictureBoxSizeMode.CenterImage,
                 .BorderStyle = BorderStyle.FixedSingle,
                 .Image = My.Resources.loading_gif4,
                 .Size = New Size(0, 0), .Enabled = False}
                ' The base64 data sits after the first comma of the thumbnail text. Spaces are
                ' turned back into + signs; because Replace keeps the length, the comma position
                ' found in the original text is still right for the replaced text. A decode or
                ' image error, like an empty value, leaves the picture box at zero size with no
                ' image and Tag 1, and such a box is never added to the card.
                If Thumbnail(caveIndex) <> "" Then
                    Try
                        Dim base64 As String = Thumbnail(caveIndex).Replace(" ", "+").Substring(Thumbnail(caveIndex).IndexOf(",") + 1)
                        Dim bytes As Byte() = Convert.FromBase64String(base64)
                        Dim ms As New IO.MemoryStream(bytes)
                        Dim image As Image = System.Drawing.Image.FromStream(ms)
                        caveImage.Image = image
                        caveImage.SizeMode = PictureBoxSizeMode.StretchImage
                        caveImage.Enabled = False
                        caveImage.Size = New Size(100, 80)
                    Catch ex As Exception
                        caveImage.Size = New Size(0, 0)
                        caveImage.Image = Nothing
                        caveImage.Tag = 1
                    End Try
                Else
                    caveImage.Size = New Size(0, 0)
                    caveImage.Image = Nothing
                    caveImage.Tag = 1
                End If

                Dim caveNameLabel As New disabledLabel With
                {.DisabledColour = Color.White, .AutoSize = True, .Size = New Size(180, 50),
                 .Text = CaveName(caveIndex), .ForeColor = Color.White, .Font = lbl_ViewType.Font}
                Dim caveAuthorLabel As New disabledLabel With
                {.DisabledColour = Color.White, .AutoSize = True, .Text = "by " & UploaderName(caveIndex),
                 .Size = New Size(180, 47), .ForeColor = Color.White,
                 .Font = New Font(FontFamily.GenericSansSerif, 10)
                }


                RightSideLayoutPanel.Controls.Add(caveNameLabel)

                ' A 10-pixel-high spacer placed after the check mark. Its width is the space left
                ' on the line after the image, a margin of 20 with an image or 14 without, and the
                ' name label, minus 16 here and minus 40 once the layout handler below runs.
                Dim rightPanel As New Panel With {.Size = New Size((((cave.Width - caveImage.Width) - (If(Not caveImage.Image Is Nothing, 20, 14))) - caveNameLabel.Width) - 16, 10)}
                ' A non-empty Verified column marks the cave as verified. The check mark and the
                ' spacer are added only then, and the card's Tag records the result for the layout
                ' handler.
                If Verified(caveIndex).Length > 0 Then
                    RightSideLayoutPanel.Controls.AddRange(New Control() {VerifiedCheck, rightPanel})
                    cave.Tag = "verified"
                Else
                    cave.Tag = "unverified"
                End If
                RightSideLayoutPanel.Controls.Add(caveAuthorLabel)
                ' Runs on each layout of the card. With a 600-wide card, a 100-wide image and a
                ' 200-wide name label, a verified card's spacer is 600 - 100 - 20 - 200 - 40 = 240
                ' wide, and a spacer of zero or less is hidden. An unverified card instead fixes
                ' both labels to the 480-pixel line width, which puts the author on its own line.
                ' The inner panel's height follows the two labels plus 16.
                AddHandler cave.Layout, Sub()
                                            Dim labelSize As New Size((cave.Width - caveImage.Width) - If(Not caveImage.Image Is Nothing, 20, 14), 0)
                                            If cave.Tag = "verified" Then
                                                rightPanel.Size = New Size((((cave.Width - caveImage.Width) - If(Not caveImage.Image Is Nothing, 20, 14)) - caveNameLabel.Width) - 40, 10)
                                                If rightPanel.Width > 0 Then
                                                    rightPanel.Visible = True
                                                Else
                                                    rightPanel.Visible = False
                                                End If
                                            Else
                                                caveNameLabel.MinimumSize = labelSize
                                                caveNameLabel.MaximumSize = labelSize
                                                caveAuthorLabel.MaximumSize = labelSize
                                                caveAuthorLabel.MinimumSize = labelSize
                                            End If
                                            RightSideLayoutPanel.Size = New Size(labelSize.Width, caveNameLabel.Height + caveAuthorLabel.Height + 16)
                                        End Sub
                If Not caveImage.Image Is Nothing Then
                    cave.Controls.Add(caveImage)
                End If
                cave.Controls.Add(RightSideLayoutPanel) 'DESC
                pnl_CAVES.Controls.Add(cave)

                ' The card and the check mark both open the cave; DownloadSelectedCave finds the
                ' row from the clicked control's position in pnl_CAVES.
                AddHandler cave.Click, AddressOf DownloadSelectedCave
                AddHandler VerifiedCheck.Click, AddressOf DownloadSelectedCave

                ' On the last cave of a short page the index is pushed past the loop bound so the
                ' loop ends there; with 25 caves, page 3 stops after index 24.
                If caveIndex = DownloadLink.Count - 1 Then
                    caveIndex = 999999999
                End If
                caveIndex += 1
            Loop
        End If

        ' The data file is deleted once it has been read, so each load works from a fresh
        ' download; a failed delete is ignored.
        If IO.File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "\" & "CCP_NewOnlineCaves.data") Then
            Try
                IO.File.Delete(System.AppDomain.CurrentDomain.BaseDirectory & "\" & "CCP_NewOnlineCaves.data")
            Catch
            End Try
        End If
        ' The arrays keep the filtered and sorted order of the shown cards, which
        ' DownloadSelectedCave relies on to turn a card's place on the page back into a row.
        PublicDownloadLink = DownloadLink.ToArray
        PublicCaveName = CaveName.ToArray
        PublicTimestamp = Timestamp.ToArray
        PublicVerified = Verified.ToArray
        PublicGameMode = GameMode.ToArray
        PublicUploaderName = UploaderName.ToArray
        PublicCustomContent = CustomContent.ToArray
        PublicTHISMONTH = THISMONTH.ToArray
        PublicDescription = Description.ToArray
        PublicThumbnail = Thumbnail.ToArray
        PublicBonusChallenge = BonusChallenge.ToArray
        ' Undoes what Reload set up: hides the loading text, shows the list again and re-enables
        ' the page, per-page and sort boxes. The per-page box was also disabled by its own
        ' handler.
        lbl_Loading.Visible = False
        pnl_CAVES.Visible = True
        cmb_Page.Enabled = True
        cmb_cpp.Enabled = True
        ComboBox1.Enabled = True
        btn_Refresh.Image = Nothing
        btn_Refresh.BackgroundImage = My.Resources.win10_WHITE_Refresh_64px
        ResizeStuff()

        ' When the page has no cards, the loading label is reused as the empty-list message.
        If pnl_CAVES.Controls.Count = 0 Then
            lbl_Loading.Text = "No caves :("
            lbl_Loading.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Returns the first of name, "name (1)", "name (2)" and so on for which name plus Ext does not
    ''' exist, without the extension. If "a.txt" and "a (1).txt" exist, "a" and ".txt" give "a (2)".
    ''' </summary>
    Function GetUniqueFilename(OriginalFilename, Ext)
        Dim i As Integer = 1
        Dim attemptFilename As String = OriginalFilename
        While IO.File.Exists(attemptFilename & Ext)
            attemptFilename = OriginalFilename & " (" & i & ")"
            i = i + 1
        End While
        ' Now you have the new filename which you could move the file to.
        Return attemptFilename
    End Function

    ''' <summary>
    ''' All bytes are read into memory and the file stream is closed when the Using blocks end, so
    ''' the returned clone no longer needs the file.
    ''' </summary>
    Function GetImageFile(ByVal fn As String) As Image
        ' To discard the image from memory 
        ' and release the resource image file, 
        ' so that there is no sharing violation 
        ' when you save another in the PictureBox1 
        ' then cloning is required
        Using fs As New IO.FileStream(fn, IO.FileMode.Open, IO.FileAccess.Read)
            Using br As New IO.BinaryReader(fs)
                Dim bytes() As Byte = br.ReadBytes(fs.Length)
                Dim ms As New IO.MemoryStream(bytes)
                Dim bm As New Bitmap(ms)
                Return bm.Clone
            End Using
        End Using
    End Function

    Private Sub NewCavesDownloaded(sender As Object, e As AsyncCompletedEventArgs)
        ' A cancelled download (Back) loads nothing; a failed one says so.
        If e.Cancelled Then Return
        If e.Error IsNot Nothing Then
            MsgBox("An error occured while trying to download caves.")
            Return
        End If
        ' Only a finished, error-free download reaches parsing, so the file LoadThoseNewCaves
        ' reads has just been written.
        LoadThoseNewCaves()
    End Sub

    ''' <summary>
    ''' Maps the clicked card to its row and fills CaveNet_CaveInfo from the Public arrays before
    ''' showing it. The card's index in pnl_CAVES is offset by the page, and the -1 here cancels the
    ''' +1 on every lookup, so the third card on page index 2 at 10 per page is row 2 + 20 = 22. For
    ''' a PictureBox sender, its parent is looked up instead.
    ''' </summary>
    Sub DownloadSelectedCave(sender As Object, e As EventArgs)
        Dim INDEXER As Integer = 0
        If TypeOf sender Is PictureBox Then
            INDEXER = pnl_CAVES.Controls.IndexOf(sender.parent)
        Else
            INDEXER = pnl_CAVES.Controls.IndexOf(sender)
        End If
        INDEXER -= 1
        INDEXER += (CavesPerPage * cmb_Page.SelectedIndex)

        CaveNet_CaveInfo.DownloadURL = PublicDownloadLink(INDEXER + 1)
        ' A cave's ID is the link's text after "id=", as the ID search reads it.
        CaveNet_CaveInfo.CaveID = PublicDownloadLink(INDEXER + 1).Substring(PublicDownloadLink(INDEXER + 1).IndexOf("id=") + 3)
        CaveNet_CaveInfo.lbl_CaveName.Text = PublicCaveName(INDEXER + 1)
        CaveNet_CaveInfo.lbl_CaveAuthor.Text = "by " & PublicUploaderName(INDEXER + 1)
        CaveNet_CaveInfo.lbl_CaveMode.Text = "Made for: " & PublicGameMode(INDEXER + 1)
        CaveNet_CaveInfo.CaveDescription = PublicDescription(INDEXER + 1)
        CaveNet_CaveInfo.CaveBonusChallenge = PublicBonusChallenge(INDEXER + 1)
        ' Decodes the thumbnail the same way as the card list; an empty or undecodable value shows
        ' the no-thumbnail label instead.
        If PublicThumbnail(INDEXER + 1).Length > 0 Then
            Try
                Dim base64 As String = PublicThumbnail(INDEXER + 1).Replace(" ", "+").Substring(PublicThumbnail(INDEXER + 1).IndexOf(",") + 1)
                Dim bytes As Byte() = Convert.FromBase64String(base64)
                Dim ms As New IO.MemoryStream(bytes)
                Dim image As Image = System.Drawing.Image.FromStream(ms)
                CaveNet_CaveInfo.pic_Thumbnail.Image = image
                CaveNet_CaveInfo.lbl_NoThumb.Visible = False
            Catch ex As Exception
                CaveNet_CaveInfo.pic_Thumbnail.Image = Nothing
                CaveNet_CaveInfo.lbl_NoThumb.Visible = True
            End Try
        Else
            CaveNet_CaveInfo.pic_Thumbnail.Image = Nothing
            CaveNet_CaveInfo.lbl_NoThumb.Visible = True
        End If

        Dim underneathFontsize = 12
        CaveNet_CaveInfo.lbl_CaveName.Font = New Font("Trebuchet MS", underneathFontsize, FontStyle.Bold Or FontStyle.Underline)
        CaveNet_CaveInfo.lbl_CaveName.Location =
            New Point(CaveNet_CaveInfo.lbl_CaveName.Location.X,
                      (CaveNet_CaveInfo.btn_Back.Location.Y +
                     (CaveNet_CaveInfo.btn_Back.Height / 2)) - CaveNet_CaveInfo.lbl_CaveName.Height / 2)
        ' Comparing with > "" is true for any non-empty value. The text after "id=" in the
        ' custom-content link becomes the id of a direct download address.
        If PublicCustomContent(INDEXER + 1) > "" Then
            CaveNet_CaveInfo.CustomContentDownloadURL =
                "https://drive.google.com/uc?export=download&id=" & PublicCustomContent(INDEXER + 1).Substring(PublicCustomContent(INDEXER + 1).IndexOf("id=") + 3,
                                PublicCustomContent(INDEXER + 1).Length - (PublicCustomContent(INDEXER + 1).IndexOf("id=") + 3))
            CaveNet_CaveInfo.CustomContent = True
        Else
            CaveNet_CaveInfo.CustomContent = False
        End If
        ' The timestamp is read as month/day/year followed by a space and the time. Using the
        ' first and second slash positions from Form1.GetNthIndex, the month comes before the
        ' first slash, the day lies between the two slashes, and the year runs from the second
        ' slash to the first space. A value without two slashes and a space makes these Substring
        ' calls throw.
        Dim timestamp = PublicTimestamp(INDEXER + 1)
        Dim month = timestamp.Substring(0, Form1.GetNthIndex(timestamp, "/"c, 1))
        Dim day = timestamp.Substring(Form1.GetNthIndex(timestamp, "/"c, 1) + 1,
                                                 Form1.GetNthIndex(timestamp, "/"c, 2) -
                                                 (Form1.GetNthIndex(timestamp, "/"c, 1) + 1))
        Dim year = timestamp.Substring(Form1.GetNthIndex(timestamp, "/"c, 2) + 1,
                                                timestamp.IndexOf(" ") - (Form1.GetNthIndex(timestamp, "/"c, 2) + 1))
        Dim monthname As String = "Jan"
        ' month is text compared with numbers, so "3" matches Case 3; anything outside 2 to 12
        ' keeps the default Jan.
        Select Case month
            Case 2
                monthname = "Feb"
            Case 3
                monthname = "Mar"
            Case 4
                monthname = "Apr"
            Case 5
                monthname = "May"
            Case 6
                monthname = "Jun"
            Case 7
                monthname = "Jul"
            Case 8
                monthname = "Aug"
            Case 9
                monthname = "Sep"
            Case 10
                monthname = "Oct"
            Case 11
                monthname = "Nov"
            Case 12
                monthname = "Dec"
        End Select
        ' Picks the ordinal suffix. Days 10 to 19 give th through day \ 10 = 1; otherwise the last
        ' digit picks st, nd or rd for 1, 2 and 3 and th for the rest, so 11 gives 11th, 21 gives
        ' 21st and 22 gives 22nd.
        CaveNet_CaveInfo.lbl_UploadDate.Text = "Uploaded: " & monthname & " " & day & If(Int32.Parse(day) \ 10 = 1, "th ", If(Int32.Parse(day) Mod 10 = 1, "st ", If(Int32.Parse(day) Mod 10 = 2, "nd ", If(Int32.Parse(day) Mod 10 = 3, "rd ", "th ")))) & year
        ' Shows the Verified column's text as it is, or Unverified when it is empty.
        CaveNet_CaveInfo.lbl_verifier.Text = If(PublicVerified(INDEXER + 1).Length > 0,
                                            PublicVerified(INDEXER + 1), "Unverified")

        ' This form is made invisible and removed from the taskbar rather than closed, so its
        ' arrays and page state are kept. Its size, state and position are passed to
        ' CaveNet_MainMenu.SetAllSizes.
        CaveNet_CaveInfo.Show()
        CaveNet_CaveInfo.ShowFormEvents()
        Me.ShowInTaskbar = False
        Me.Opacity = 0
        CaveNet_MainMenu.SetAllSizes(Me.Size, Me.WindowState, Me.Location)
    End Sub

    Private Sub btn_Upload_Click(sender As Object, e As EventArgs) Handles btn_Upload.Click
        ' Opens the upload form in the default browser through the shell.
        Process.Start("https://docs.google.com/forms/d/e/FORM_ID_PLACEHOLDER/viewform")
    End Sub

    ''' <summary>
    ''' Cancels any download in progress, which NewCavesDownloaded then ignores, and hides this form
    ''' in favour of the main menu, passing it this form's size, state and position. Search mode is
    ''' cleared so the next opening lists all caves.
    ''' </summary>
    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        wc.CancelAsync()
        Enabled = False
        CaveNet_MainMenu.Show()
        CaveNet_MainMenu.SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        Hide()
        If SearchMode = True Then SearchMode = False
    End Sub

    ''' <summary>
    ''' Does nothing while a load is under way, because the list is hidden then. Errors thrown while
    ''' starting the reload close this form and both other Cave Net forms.
    ''' </summary>
    Private Sub btn_Refresh_Click(sender As Object, e As EventArgs) Handles btn_Refresh.Click
        If Not pnl_CAVES.Visible Then Exit Sub
        Try
            Reload()
        Catch ex As Exception
            MsgBox("An error occured. Closing Cave Net.")
            Me.Close()
            CaveNet_SearchMenu.Close()
            CaveNet_MainMenu.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each load uses a new WebClient stored in wc, so btn_Close cancels the current one. The file
    ''' is written beside the program, and NewCavesDownloaded runs when the download completes. Only
    ''' errors raised while starting the download are caught here; errors during it arrive in the
    ''' completion handler.
    ''' </summary>
    Private Sub DownloadTheCaves()
        Try
            wc = New WebClient
            wc.DownloadFileAsync(
                New Uri(My.Settings.CavesSheetAddress),
                System.AppDomain.CurrentDomain.BaseDirectory & "\" & "CCP_NewOnlineCaves.data")
            AddHandler wc.DownloadFileCompleted, New System.ComponentModel.AsyncCompletedEventHandler(AddressOf NewCavesDownloaded)
        Catch ex As Exception
            MsgBox("An error occured while trying to download caves.")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 shows newest first by reversing the row order; index 1 keeps the file's order.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Select Case ComboBox1.SelectedIndex
            Case 0
                NewestToOldest = True
            Case 1
                NewestToOldest = False
        End Select
        If Not pnl_CAVES.Visible Then Exit Sub
        Reload()
    End Sub

    ''' <summary>
    ''' Like the other filter boxes, reloads only while the list is shown, so a change made during a
    ''' load takes effect with the next reload.
    ''' </summary>
    Private Sub chk_StoryMode_CheckedChanged(sender As Object, e As EventArgs) Handles chk_StoryMode.CheckedChanged
        If Not pnl_CAVES.Visible Then Exit Sub
        Reload()
    End Sub

    Private Sub chk_ChallengeMode_CheckedChanged(sender As Object, e As EventArgs) Handles chk_ChallengeMode.CheckedChanged
        If Not pnl_CAVES.Visible Then Exit Sub
        Reload()
    End Sub

    ''' <summary>
    ''' Puts the form into its loading state and starts a download. The list stays hidden, the boxes
    ''' stay disabled and the old cards are gone until LoadThoseNewCaves finishes. Hiding pnl_CAVES
    ''' is also what makes the change handlers ignore input until then.
    ''' </summary>
    Sub Reload()
        btn_Refresh.BackgroundImage = Nothing
        btn_Refresh.Image = My.Resources.win10_white_refresh_animated_small
        pnl_CAVES.Visible = False

        cmb_Page.Enabled = False
        cmb_cpp.Enabled = False
        ComboBox1.Enabled = False
        lbl_Loading.Visible = True
        lbl_Loading.Text = "...Loading..."

        pnl_CAVES.Controls.Clear()
        DownloadTheCaves()
    End Sub

    Private Sub chk_Verified_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Verified.CheckedChanged
        If Not pnl_CAVES.Visible Then Exit Sub
        Reload()
    End Sub

    Private Sub lnk_VerifiedHelp_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnk_VerifiedHelp.LinkClicked
        MsgBox("Caves that have been ""verified"" are guarenteed to be functioning (and are also good). This is done manually by Talteren and other Cave Net moderators." & vbNewLine & vbNewLine & "If this is unchecked, the purple caves are verified, while the grey caves are all unverified.")
    End Sub

    Private Sub chk_Featured_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Featured.CheckedChanged
        If Not pnl_CAVES.Visible Then Exit Sub
        Reload()
    End Sub

    ''' <summary>
    ''' Closing this form by any route brings the main menu back.
    ''' </summary>
    Private Sub CaveNet_Caves_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        CaveNet_MainMenu.Show()
    End Sub

    ''' <summary>
    ''' forceClose is cleared so the Closed handler skips End and the program keeps running with
    ''' MainMenu shown. applicationExit on CaveNet_MainMenu is False only around this form's Close
    ''' call and is set back to True after it.
    ''' </summary>
    Private Sub btn_MainMenu_Click(sender As Object, e As EventArgs)
        forceClose = False
        MainMenu.Show()
        CaveNet_MainMenu.Close()
        CaveNet_MainMenu.SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        CaveNet_MainMenu.applicationExit = False
        Me.Close()
        CaveNet_MainMenu.applicationExit = True
    End Sub

    ''' <summary>
    ''' Re-centres the view label once the form has its final width.
    ''' </summary>
    Private Sub CaveNet_Caves_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lbl_ViewType.Location = New Point(Me.Width / 2 - (lbl_ViewType.Width / 2), lbl_ViewType.Location.Y)
    End Sub

    ''' <summary>
    ''' Ignores changes made while code rebuilds the page items or while a load is running. Any
    ''' other page choice downloads the data again and rebuilds the list for that page.
    ''' </summary>
    Private Sub cmb_Page_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Page.SelectedIndexChanged
        If updatingCount = True Then Exit Sub
        If Not pnl_CAVES.Visible Then Exit Sub
        Try
            Reload()
        Catch ex As Exception
            MsgBox("An error occured. Closing Cave Net.")
            Me.Close()
            CaveNet_SearchMenu.Close()
            CaveNet_MainMenu.Close()
        End Try
    End Sub

    Sub ResizeStuff()

    End Sub

    ''' <summary>
    ''' Scales to the given width and keeps the aspect ratio, so 400 by 300 at width 200 gives 200
    ''' by 150.
    ''' </summary>
    Function ResizeImg(img As Size, maxwidth As Integer)
        Return New Size(maxwidth, maxwidth * (img.Height / img.Width))
    End Function

    ''' <summary>
    ''' Scales to the given height and keeps the aspect ratio, so 400 by 300 at height 150 gives 200
    ''' by 150.
    ''' </summary>
    Function ResizeImgWithHeight(img As Size, maxheight As Integer)
        Return New Size(maxheight * (img.Width / img.Height), maxheight)
    End Function

    Private Sub CaveNet_Caves_Layout(sender As Object, e As LayoutEventArgs) Handles Me.Layout
    End Sub

    Private Sub CaveNet_Caves_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
    End Sub

    Private Sub CaveNet_Caves_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ResizeStuff()
    End Sub

    Private Sub btn_FeaturedHelp_Click(sender As Object, e As EventArgs) Handles btn_FeaturedHelp.Click
        MsgBox("If the cave list looks wrong (has a horizontal scroll bar, stuff is all over the place), then just refresh (the button above this question mark button).")
    End Sub
    ''' <summary>
    ''' Ends the whole program when this form closes, unless forceClose was cleared first, as
    ''' btn_MainMenu_Click does; in that case it only resets forceClose to True for the next close.
    ''' </summary>
    Private Sub CaveNet_Caves_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        If forceClose = False Then
            forceClose = True
            Exit Sub
        End If
        End
    End Sub

    Private Sub lbl_Loading_Click(sender As Object, e As EventArgs) Handles lbl_Loading.Click

    End Sub

    Private Sub pnl_CAVES_Paint(sender As Object, e As PaintEventArgs) Handles pnl_CAVES.Paint

    End Sub

    ''' <summary>
    ''' Keeps each card as wide as the list minus the width of a vertical scroll bar.
    ''' </summary>
    Private Sub pnl_CAVES_Layout(sender As Object, e As LayoutEventArgs) Handles pnl_CAVES.Layout
        For Each child As FlowLayoutPanel In sender.controls
            child.Width = pnl_CAVES.Width - SystemInformation.VerticalScrollBarWidth
        Next
    End Sub

    ''' <summary>
    ''' Takes the page size from the chosen item's text and disables itself until the load finishes.
    ''' During the first load it only sets CavesPerPage. Otherwise, choices past the third show a
    ''' warning first. Then the page box is set to -1 with its handler blocked and to 0 with the
    ''' handler active, so the change to page 1 fires even if page 1 was already selected, and it
    ''' reloads when the list is shown.
    ''' </summary>
    Private Sub cmb_cpp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_cpp.SelectedIndexChanged
        cmb_cpp.Enabled = False
        CavesPerPage = Integer.Parse(cmb_cpp.SelectedItem)
        If firstTimeLoad = True Then Exit Sub
        If cmb_cpp.SelectedIndex > 2 Then
            MsgBox("Warning! This could take a REALLY long time to load...")
        End If
        updatingCount = True
        cmb_Page.SelectedIndex = -1
        updatingCount = False
        cmb_Page.SelectedIndex = 0
    End Sub


End Class
