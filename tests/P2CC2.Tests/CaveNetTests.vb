Imports P2CC2

''' <summary>
''' Drives the Cave Net windows against sheet files on disk by pointing the app's address settings
''' at file URIs. The windows are the app's default form instances, so filters, the open cave ID and
''' the main cave window carry over from test to test, and some tests restore state at their end.
''' Results and dialog answers arrive through the message loop, so waits go through WaitUntil.
''' </summary>
Public Class CaveNetTests
    ''' <summary>
    ''' Five levels up from the test output directory; it holds caves.tsv and comments.csv, so the
    ''' result depends on the build output layout.
    ''' </summary>
    Private Shared ReadOnly Stand As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/www/cavenet"))

    ''' <summary>Loads the stand-in's caves sheet into the list window, as its download does.</summary>
    Private Shared Function LoadList(Optional setUp As Action(Of CaveNet_Caves) = Nothing) As CaveNet_Caves
        ' The default instance, so checkboxes and page settings from earlier calls persist unless
        ' setUp changes them.
        Dim list As CaveNet_Caves = Global.P2CC2.My.MyProject.Forms.CaveNet_Caves
        ' setUp runs first so its filter changes are in place for the load. Any cards a change
        ' adds meanwhile are wiped by the Clear that follows.
        If setUp IsNot Nothing Then setUp(list)
        list.pnl_CAVES.Controls.Clear() ' as before each download
        ' Replaces the file in the output directory that the list reads its cave rows from; True
        ' allows overwriting the previous copy.
        File.Copy(Path.Combine(Stand, "caves.tsv"), AppDomain.CurrentDomain.BaseDirectory & "\CCP_NewOnlineCaves.data", True)
        list.firstTimeLoad = True
        list.LoadThoseNewCaves()
        Return list
    End Function

    <Fact>
    Public Sub ListShowsPagesOfCavesAndFilters()
        ' With Verified unchecked every row counts, which gives two pages at 20 per page.
        Dim list = LoadList(Sub(l) l.chk_Verified.Checked = False)
        Assert.Equal(2, list.cmb_Page.Items.Count)
        ' 20 per page, then the list opened again at 10 per page.
        list = LoadList(Sub(l) l.cmb_cpp.SelectedIndex = 1)
        Assert.Equal(2, list.cmb_Page.Items.Count)

        ' Only verified rows remain, and they fit on one page.
        list = LoadList(Sub(l) l.chk_Verified.Checked = True)
        Assert.Equal(1, list.cmb_Page.Items.Count)

        ' Cards show their decoded thumbnails.
        Dim thumbnails = list.pnl_CAVES.Controls.OfType(Of Panel)().SelectMany(Function(c) Dialogs.AllControls(c).OfType(Of PictureBox)()).Where(Function(p) p.Width = 100).ToList()
        Assert.NotEmpty(thumbnails)
        Assert.All(thumbnails, Sub(p) Assert.Equal(100, p.Image.Width))

        ' On page 2, a filter that leaves one page shows that page.
        list = LoadList(Sub(l) l.chk_Verified.Checked = False)
        list.pnl_CAVES.Visible = False ' as Reload does, so the change below loads nothing
        ' Page 2 is chosen while there are two pages, and then the verified filter leaves only
        ' one. The load must still produce a single page, even though index 1 was selected before.
        list.cmb_Page.SelectedIndex = 1
        list.chk_Verified.Checked = True
        ' Copied afresh before calling the load directly, just as LoadList does.
        File.Copy(Path.Combine(Stand, "caves.tsv"), AppDomain.CurrentDomain.BaseDirectory & "\CCP_NewOnlineCaves.data", True)
        list.LoadThoseNewCaves()
        Assert.Equal(1, list.cmb_Page.Items.Count)

        ' A failed download says so.
        Global.P2CC2.My.MySettings.Default.Item("CavesSheetAddress") = New Uri(Path.Combine(Stand, "missing.tsv")).AbsoluteUri
        ' The count taken beforehand lets the wait succeed only once a new dialog has been
        ' answered by the queued OK.
        Dim seen As Integer = Dialogs.Seen.Count
        Dialogs.AnswerNext("OK")
        list.Reload()
        Assert.True(WaitUntil(Function() Dialogs.Seen.Count > seen))
    End Sub

    <Fact>
    Public Sub OpeningACardShowsTheCave()
        Dim list = LoadList(Sub(l) l.chk_Verified.Checked = False)
        ' Takes the fourth card, and its sheet row is found by cave name in column 3.
        Dim card = list.pnl_CAVES.Controls.OfType(Of Panel)().ElementAt(3)
        list.DownloadSelectedCave(card, EventArgs.Empty)
        Dim view As CaveNet_CaveInfo = Global.P2CC2.My.MyProject.Forms.CaveNet_CaveInfo
        ' Sheet columns used: 1 mode, 3 name, 5 ID with a two-character prefix that CaveID drops,
        ' 8 verifier (empty shown as Unverified), 13 thumbnail, present or empty.
        Dim row = File.ReadAllLines(Path.Combine(Stand, "caves.tsv")).Select(Function(l) l.Split(vbTab)).First(Function(r) r(3) = view.lbl_CaveName.Text)
        Assert.Equal("Uploaded: Dec 14th 2019", view.lbl_UploadDate.Text) ' 12/14/2019, as the sheet writes it
        Assert.Equal(If(row(8) = "", "Unverified", row(8)), view.lbl_verifier.Text)
        Assert.Equal("Made for: " & row(1), view.lbl_CaveMode.Text)
        Assert.Equal(row(13) <> "", view.pic_Thumbnail.Image IsNot Nothing)
        Assert.Equal(row(5).Substring(2), view.CaveID)
    End Sub

    <Fact>
    Public Sub OpenShowsTheCaveInTheCaveWindow()
        Dim list = LoadList(Sub(l) l.chk_Verified.Checked = False)
        ' Finds the card by any text in its control tree.
        Dim card = list.pnl_CAVES.Controls.OfType(Of Panel)().First(Function(c) AllTexts(c).Contains("Three Halls"))
        list.DownloadSelectedCave(card, EventArgs.Empty)
        Dim view As CaveNet_CaveInfo = Global.P2CC2.My.MyProject.Forms.CaveNet_CaveInfo
        Assert.True(view.CaveID.Length > 255) ' longer than a file name may be
        ' The overlong ID does not stop the cave text from reaching the cave window.
        view.btn_Download.PerformClick()
        Assert.Contains("{c000} 4 3", Global.P2CC2.My.MyProject.Forms.Form1.txt_Cave.Text)
    End Sub

    <Fact>
    Public Sub CommentsOfTheOpenCaveShowWithoutTheProfaneOne()
        ' Rows are comma-separated with the cave ID in column 2; rows 1 and 3 belong to different
        ' caves.
        Dim comments = File.ReadAllLines(Path.Combine(Stand, "comments.csv"))
        Global.P2CC2.My.MyProject.Forms.CaveNet_CaveInfo.CaveID = comments(1).Split(","c)(2)
        Global.P2CC2.My.MySettings.Default.Item("CommentsSheetAddress") = New Uri(Path.Combine(Stand, "comments.csv")).AbsoluteUri
        Dim window As CaveNet_Comment = Global.P2CC2.My.MyProject.Forms.CaveNet_Comment
        ' The load finishes out of step with the call, and the wait takes cmb_Sort turning enabled
        ' as its end.
        window.RefreshComments(0)
        Assert.True(WaitUntil(Function() window.cmb_Sort.Enabled))
        ' Every text in the comment panel is joined with | so that one Contains searches all the
        ' cards.
        Dim shown = String.Join("|", AllTexts(window.FlowLayoutPanel1))
        Assert.Contains("Great cave", shown)
        Assert.Contains("Too hard for me", shown)
        Assert.DoesNotContain("Loved the music", shown) ' another cave's
        Assert.DoesNotContain("shit", shown)
        ' The expected stamps have two spaces before "at" and end in Eastern Time.
        Assert.Contains("5/1/2019  at 12:30 PM (Eastern Time)", shown)
        Assert.Contains("5/2/2019  at 12:10 AM (Eastern Time)", shown)
        Assert.Contains("Loved it, and again", shown) ' a quoted text with a comma

        ' A failed download says so and leaves the sorting usable.
        Global.P2CC2.My.MySettings.Default.Item("CommentsSheetAddress") = New Uri(Path.Combine(Stand, "missing.csv")).AbsoluteUri
        Dialogs.AnswerNext("OK")
        window.RefreshComments(0)
        Assert.True(WaitUntil(Function() window.cmb_Sort.Enabled))

        ' Shown again from another cave's view after Back, the window lists that cave's comments only.
        Global.P2CC2.My.MySettings.Default.Item("CommentsSheetAddress") = New Uri(Path.Combine(Stand, "comments.csv")).AbsoluteUri
        Dim view As CaveNet_CaveInfo = Global.P2CC2.My.MyProject.Forms.CaveNet_CaveInfo
        ' OnClick is protected, so it is called by reflection to raise the control's Click.
        Dim click = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        click.Invoke(view.btn_Comment, {EventArgs.Empty})
        Assert.True(WaitUntil(Function() AllTexts(window.FlowLayoutPanel1).Contains("Great cave")))
        ' The window is closed and CaveID changed before the second click, so the reopened window
        ' must drop the first cave's comments.
        window.btn_Close.PerformClick()
        view.CaveID = comments(3).Split(","c)(2)
        click.Invoke(view.btn_Comment, {EventArgs.Empty})
        Assert.True(WaitUntil(Function() window.cmb_Sort.Enabled AndAlso AllTexts(window.FlowLayoutPanel1).Contains("Loved the music")))
        Assert.DoesNotContain("Great cave", AllTexts(window.FlowLayoutPanel1))
        ' Hidden so later tests do not find it showing.
        window.Hide()
    End Sub

    <Fact>
    Public Sub PlayImportsTheCaveAndStartsTheGame()
        ' A fresh temp folder holds a game files tree and a shell script that is set as the
        ' emulator and writes its arguments to started.txt.
        Dim root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        ' The import target starts out as "old", so a write to it is visible.
        Dim target As String = Path.Combine(root, "files", "user", "Mukki", "mapunits", "caveinfo", "forest_1.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        File.WriteAllText(target, "old")
        Dim emulator As String = Path.Combine(root, "emulator.sh")
        File.WriteAllText(emulator, "#!/bin/sh" & vbLf & "echo ""$@"" > " & Path.Combine(root, "started.txt") & vbLf)
        ' chmod makes the script runnable, so this needs a Unix-like host with /bin/sh.
        Diagnostics.Process.Start("chmod", "+x " & emulator).WaitForExit()
        Global.P2CC2.My.MySettings.Default.Item("GameFilesFolder") = Path.Combine(root, "files")
        Global.P2CC2.My.MySettings.Default.Item("EmulatorPath") = emulator
        Global.P2CC2.My.MySettings.Default.Item("GameExecutable") = Path.Combine(root, "sys", "main.dol")
        Dim list = LoadList(Sub(l) l.chk_Verified.Checked = False)
        Dim view As CaveNet_CaveInfo = Global.P2CC2.My.MyProject.Forms.CaveNet_CaveInfo
        Dim window As Form1 = Global.P2CC2.My.MyProject.Forms.Form1
        ' play opens the card with the given name, then clicks Button1 in the cave view, which
        ' imports the cave and starts the emulator.
        Dim play = Sub(name As String)
                       list.DownloadSelectedCave(list.pnl_CAVES.Controls.OfType(Of Panel)().First(Function(c) AllTexts(c).Contains(name)), EventArgs.Empty)
                       GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(view.Button1, {EventArgs.Empty})
                   End Sub

        play("Toy Chest") ' its challenge mode is saved
        Assert.Equal(window.txt_Cave.Text, File.ReadAllText(target))
        Assert.True(WaitUntil(Function() File.Exists(Path.Combine(root, "started.txt"))))
        ' The script echoes its arguments, so the emulator was given --exec= followed by the
        ' configured executable.
        Assert.Equal("--exec=" & Path.Combine(root, "sys", "main.dol"), File.ReadAllText(Path.Combine(root, "started.txt")).Trim())
        ' After the launch, the cave window is left shown and fully opaque.
        Assert.True(window.Visible AndAlso window.Opacity = 1)

        ' Without challenge mode the player is asked; No imports nothing and hides the cave window.
        File.WriteAllText(target, "old")
        ' The queued No answers the challenge mode question.
        Dialogs.AnswerNext("No")
        play("Frosty Depths")
        Assert.Equal("old", File.ReadAllText(target))
        Assert.False(window.Visible)
        Assert.Equal(1.0, window.Opacity)
        window.opt_StoryMode.Checked = True ' as the other tests find the cave window
        ' Restores the flag on the shared window for later tests.
        window.ProcessCaveMessage = True
    End Sub

    <Fact>
    Public Sub SearchFindsCavesByNameMakerAndID()
        Dim search As CaveNet_SearchMenu = Global.P2CC2.My.MyProject.Forms.CaveNet_SearchMenu
        ' The header row is skipped; column 2 is the maker and column 5 the ID with a
        ' two-character prefix.
        Dim rows = File.ReadAllLines(Path.Combine(Stand, "caves.tsv")).Skip(1).Select(Function(l) l.Split(vbTab)).ToList()
        ' found sets the search field (0 name, 1 maker, 2 ID) and the text, loads in search mode
        ' and counts the FlowLayoutPanel results. The lower-case texts below still match, so the
        ' search ignores case.
        Dim found As Func(Of Integer, String, Integer) =
            Function(field, text)
                search.cmb_SearchBy.SelectedIndex = field
                search.txt_Search.Text = text
                Dim list = LoadList(Sub(l)
                                        l.SearchMode = True
                                        l.chk_Verified.Checked = False
                                    End Sub)
                Return list.pnl_CAVES.Controls.OfType(Of FlowLayoutPanel)().Count()
            End Function
        Assert.Equal(1, found(0, "toy chest"))
        Assert.Equal(rows.Where(Function(r) r(2) = "PebbleFan").Count(), found(1, "pebblefan"))
        ' rows(3) is the fourth data row, and its ID without the prefix matches exactly one cave.
        Assert.Equal(1, found(2, rows(3)(5).Substring(2)))
        Assert.Equal(0, found(2, "nothing"))

        ' Latest from the Cave Net menu, after the search, lists every cave.
        Global.P2CC2.My.MySettings.Default.Item("CavesSheetAddress") = New Uri(Path.Combine(Stand, "caves.tsv")).AbsoluteUri
        Dim latest = Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu.PictureBox5
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(latest, {EventArgs.Empty})
        Dim caves As CaveNet_Caves = Global.P2CC2.My.MyProject.Forms.CaveNet_Caves
        ' Reload hides the panel while it loads, so the panel turning visible marks the end of the
        ' load.
        Assert.True(WaitUntil(Function() caves.pnl_CAVES.Visible))
        Assert.Equal(10, caves.pnl_CAVES.Controls.Count)
        caves.Hide()
    End Sub

    <Fact>
    Public Sub VersionCheckOpensCaveNetOrSendsBackToUpdate()
        ' A version sheet with a random temp name, passed as a file URI.
        Dim sheet As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".tsv")
        Global.P2CC2.My.MySettings.Default.Item("VersionSheetAddress") = New Uri(sheet).AbsoluteUri
        ' With no stored notice, the sheet's notice is new, so a dialog appears and the queued OK
        ' closes it.
        File.Delete(AppDomain.CurrentDomain.BaseDirectory & "CaveNet_Status.dat")
        ' The version column holds the running assembly's product version, so the check passes.
        File.WriteAllText(sheet, "Version" & vbTab & "Notice" & vbLf & Diagnostics.FileVersionInfo.GetVersionInfo(GetType(CaveNet_MainMenu).Assembly.Location).ProductVersion & vbTab & "A new notice")
        Dialogs.AnswerNext("OK")
        Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu.applicationExit = False
        Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu = Nothing ' a new window checks again
        Dim caveNet As CaveNet_MainMenu = Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu
        caveNet.Show()
        ' btn_Upload turning enabled marks a passed check, and the shown notice is saved to
        ' CaveNet_Status.dat.
        Assert.True(WaitUntil(Function() caveNet.btn_Upload.Enabled))
        Assert.True(caveNet.PictureBox1.Visible) ' Weekly, with the other tiles
        Assert.Equal("A new notice", File.ReadAllText(AppDomain.CurrentDomain.BaseDirectory & "CaveNet_Status.dat"))
        caveNet.applicationExit = False
        caveNet.Close()

        ' A version other than the running one makes the menu close itself and shows MainMenu
        ' again.
        File.WriteAllText(sheet, "Version" & vbTab & "Notice" & vbLf & "0.1" & vbTab & "A new notice")
        Dialogs.AnswerNext("OK")
        caveNet = Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu
        caveNet.Show()
        Assert.True(WaitUntil(Function() caveNet.IsDisposed))
        Assert.False(caveNet.btn_Upload.Enabled)
        Assert.True(Global.P2CC2.My.MyProject.Forms.MainMenu.Visible)

        ' A sheet without its version line is taken as no connection.
        File.WriteAllText(sheet, "Version" & vbTab & "Notice")
        Dialogs.AnswerNext("OK")
        caveNet = Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu
        caveNet.applicationExit = False
        caveNet.Show()
        Assert.True(WaitUntil(Function() caveNet.IsDisposed))
        Assert.False(caveNet.btn_Upload.Enabled)
    End Sub

    ''' <summary>
    ''' Polls done up to 300 times, 10 ms apart, pumping the message loop in between, so it waits
    ''' about three seconds plus processing time. It returns False on timeout instead of throwing,
    ''' so callers assert on the result.
    ''' </summary>
    Friend Shared Function WaitUntil(done As Func(Of Boolean)) As Boolean
        For i = 1 To 300
            If done() Then Return True
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Return False
    End Function

    ''' <summary>
    ''' Depth first, each child's Text and then its descendants' texts; the parent's own Text is
    ''' left out.
    ''' </summary>
    Private Shared Function AllTexts(parent As Control) As List(Of String)
        Dim texts As New List(Of String)
        For Each c As Control In parent.Controls
            texts.Add(c.Text)
            texts.AddRange(AllTexts(c))
        Next
        Return texts
    End Function
End Class
