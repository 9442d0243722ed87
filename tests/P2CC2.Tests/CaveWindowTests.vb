Imports System.IO.Compression
Imports P2CC2

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests the cave window, the main menu and a custom label; some use a new Form1 and others the
''' shared default one.
''' </summary>
Public Class CaveWindowTests
    ''' <summary>
    ''' GZip-compresses the UTF-8 text and returns it as Base64. The zip stream is disposed before
    ''' ToArray so that its last block is flushed into the output.
    ''' </summary>
    Private Shared Function Compress(text As String) As String
        Using output As New MemoryStream()
            Using zip As New GZipStream(output, CompressionMode.Compress)
                Dim bytes = System.Text.Encoding.UTF8.GetBytes(text)
                zip.Write(bytes, 0, bytes.Length)
            End Using
            Return Convert.ToBase64String(output.ToArray())
        End Using
    End Function

    ''' <summary>A project file as Cave Net's Open writes it: decompressed, then encrypted.</summary>
    Private Shared Function ProjectFile(records As String) As String
        ' The Base64 GZip text goes in as Compressed, and its UnCompressed value is what gets
        ' encrypted into the file.
        Dim compressed As New clsCompressedString(System.Text.Encoding.UTF8) With {.Compressed = Compress(records)}
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".p2ncc")
        IO.File.WriteAllText(file, New Simple3Des("ENCRYPTION_KEY_PLACEHOLDER").EncryptData(compressed.UnCompressed))
        Return file
    End Function

    <Fact>
    Public Sub ProjectFileOpensInTheCaveWindow()
        Dim window As New Form1()
        ' Records are a control name, "=" and a value, each ending in <n>. txt_FullCave shows in
        ' story mode and txt_ChallengeModeCave in challenge mode.
        window.LoadDialog.FileName = ProjectFile("txt_FullCave=story cave<n>txt_ChallengeModeCave=challenge cave<n>")
        window.DragDroppedData()
        ' A challenge mode record makes the label read Saved; without one it reads Not Saved, as
        ' checked below.
        Assert.Equal("Saved", window.lbl_CMsaved.Text)
        Assert.Equal("story cave", window.txt_Cave.Text)
        window.opt_ChallengeMode.Checked = True
        Assert.Equal("challenge cave", window.txt_Cave.Text)

        window.LoadDialog.FileName = ProjectFile("txt_FullCave=story only<n>")
        window.DragDroppedData()
        Assert.Equal("Not Saved", window.lbl_CMsaved.Text)
    End Sub

    <Fact>
    Public Sub ImportWritesTheChosenCaveOverTheGameFile()
        Dim root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        ' A game root with two caveinfo files; index 1 of the replace list leads to tutorial_1.txt
        ' being written.
        Directory.CreateDirectory(Path.Combine(root, "user", "Mukki", "mapunits", "caveinfo"))
        Dim target As String = Path.Combine(root, "user", "Mukki", "mapunits", "caveinfo", "tutorial_1.txt")
        IO.File.WriteAllText(Path.Combine(root, "user", "Mukki", "mapunits", "caveinfo", "forest_1.txt"), "old")
        IO.File.WriteAllText(target, "old")
        Dim window As Form1 = Global.P2CC2.My.MyProject.Forms.Form1
        window.RootDirectory = root
        window.LoadDialog.FileName = ProjectFile("txt_FullCave=story cave<n>")
        window.DragDroppedData()
        Assert.Equal(2, window.cmb_ReplaceWith.Items.Count)
        window.cmb_ReplaceWith.SelectedIndex = 1
        ' The import writes the story cave over the chosen file and shows ExportCaveProcess at
        ' 100%; OK there brings the cave window back.
        window.ClickedImportCave()
        Assert.Equal("story cave", IO.File.ReadAllText(target))
        Dim progress As ExportCaveProcess = Global.P2CC2.My.MyProject.Forms.ExportCaveProcess
        Assert.Equal("100%", progress.lbl_Percentage.Text)
        progress.btn_OK.PerformClick()
        Assert.True(window.Visible)
    End Sub

    <Fact>
    Public Sub GetNthIndexFindsTheNthOccurrence()
        Dim window As New Form1()
        ' Positions count from 0 and n from 1: in "2018/3/14 10:00" the first slash is at 4, the
        ' second at 6, and a third is missing, which gives -1.
        Assert.Equal(4, window.GetNthIndex("2018/3/14 10:00", "/"c, 1))
        Assert.Equal(6, window.GetNthIndex("2018/3/14 10:00", "/"c, 2))
        Assert.Equal(-1, window.GetNthIndex("2018/3/14 10:00", "/"c, 3))
    End Sub

    <Fact>
    Public Sub DisabledLabelKeepsItsColour()
        ' The disabled parent disables the label too; the label is drawn and searched for a pixel
        ' of exactly DisabledColour.
        Dim panel As New Panel With {.Enabled = False, .Size = New Size(100, 40), .BackColor = Color.Black}
        ' Full-block characters at 20 points fill much of the area with solid colour.
        Dim label As New disabledLabel With {.Text = "██████", .DisabledColour = Color.Red, .Size = New Size(100, 40), .Font = New Font(FontFamily.GenericSansSerif, 20)}
        panel.Controls.Add(label)
        Dim picture As New Bitmap(100, 40)
        ' DrawToBitmap renders the label without any window on screen.
        label.DrawToBitmap(picture, New Rectangle(0, 0, 100, 40))
        Dim red As Boolean = False
        For x = 0 To 99
            For y = 0 To 39
                If picture.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then red = True
            Next
        Next
        Assert.True(red)
    End Sub

    <Fact>
    Public Sub MainMenuButtonsOpenTheirWindows()
        Dim menu As MainMenu = Global.P2CC2.My.MyProject.Forms.MainMenu
        ' Shown and pumped first so that the clicks act on a live menu.
        menu.Show()
        Application.DoEvents()
        menu.btn_Extras.PerformClick()
        Assert.True(Global.P2CC2.My.MyProject.Forms.Extras.Visible)
        menu.btn_CaveWindow.PerformClick()
        Assert.True(Global.P2CC2.My.MyProject.Forms.Form1.Visible)
        ' Cave Net reads the stand-in's version sheet, whose notice was already seen.
        Dim sheet As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/www/cavenet/version.tsv"))
        Global.P2CC2.My.MySettings.Default.Item("VersionSheetAddress") = New Uri(sheet).AbsoluteUri
        ' Stores the sheet's notice, column 1 of its second line, as already seen, so no notice
        ' dialog is expected.
        File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "CaveNet_Status.dat", File.ReadAllLines(sheet)(1).Split(vbTab)(1))
        menu.Show()
        Application.DoEvents()
        menu.btn_CaveNet.PerformClick()
        Assert.True(Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu.Visible)
        ' btn_Upload turns enabled once the version check has passed.
        Assert.True(CaveNetTests.WaitUntil(Function() Global.P2CC2.My.MyProject.Forms.CaveNet_MainMenu.btn_Upload.Enabled))
    End Sub
End Class

''' <summary>
''' Works on CaveCreatorUnits in the output directory, which the sublevel properties window lists as
''' units.
''' </summary>
Public Class UnitViewerTests
    <Fact>
    Public Sub RoomsOfTheChosenUnitAreShown()
        ' Each subfolder is a unit and its PNG files are its rooms.
        Dim units As String = AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits"
        Directory.CreateDirectory(Path.Combine(units, "1_metal"))
        Directory.CreateDirectory(Path.Combine(units, "2_forest"))
        For Each room In {"1_metal/room_a.png", "1_metal/room_b.png", "2_forest/way.png"}
            ' Blank 8x8 bitmaps are enough, since only the names are checked.
            Using picture As New Bitmap(8, 8)
                picture.Save(Path.Combine(units, room))
            End Using
        Next
        Try
            Dim properties As SublevelProperties = Global.P2CC2.My.MyProject.Forms.SublevelProperties
            properties.Show()
            Application.DoEvents()
            Assert.Equal({"1_metal", "2_forest"}, properties.cmb_unit.Items.Cast(Of String)().ToArray())
            properties.cmb_unit.SelectedIndex = 1
            properties.Button1.PerformClick()
            Dim viewer As Form4 = Global.P2CC2.My.MyProject.Forms.Form4
            Assert.True(viewer.Visible)
            ' Only 2_forest's room shows, named by its file name without .png.
            Assert.Equal({"way"}, viewer.pnl_units.Controls.Cast(Of Control)().Select(Function(c) c.Name).ToArray())
        Finally
            ' Deleted even on failure, so the next test starts without the folder.
            Directory.Delete(units, True)
        End Try
    End Sub

    <Fact>
    Public Sub FailedUnitsDownloadSaysSoAndShowsNoRooms()
        ' A temp file that was never written, so the download fails.
        Global.P2CC2.My.MySettings.Default.Item("UnitsArchiveAddress") = New Uri(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".zip")).AbsoluteUri
        Dim properties As SublevelProperties = Global.P2CC2.My.MyProject.Forms.SublevelProperties
        properties.Show()
        Application.DoEvents()
        Dim seen As Integer = Dialogs.Seen.Count
        Dialogs.AnswerNext("OK")
        properties.Button1.PerformClick()
        Assert.True(CaveNetTests.WaitUntil(Function() Dialogs.Seen.Count > seen))
        ' After the failure no Form3 stays open and no units folder is left behind.
        Assert.True(CaveNetTests.WaitUntil(Function() Not Application.OpenForms.OfType(Of Form3)().Any()))
        Assert.False(Directory.Exists(AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits"))
    End Sub
End Class
