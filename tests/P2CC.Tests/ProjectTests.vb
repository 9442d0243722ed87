Imports P2CC

Public Class ProjectTests
    Private Shared Sub MakeProject(form As Form1)
        ' Calls the AddEnemy default instance's Add handler directly, so an enemy is added without
        ' showing the window or waiting for its fade.
        Global.My.MyProject.Forms.AddEnemy.btn_Add_Click(Nothing, EventArgs.Empty)
        form.btn_AddTreasure.PerformClick()
        ' The answer gives a gate with 800 HP, so the project holds one enemy, one treasure and
        ' one gate.
        Dialogs.AnswerNext("OK", "800")
        form.btn_AddGate.PerformClick()
        form.btn_SubProperties.PerformClick()
        Dim window As SublevelProperties = Global.My.MyProject.Forms.SublevelProperties
        Assert.True(WaitUntil(Function() window.btn_Done.Enabled))
        ' Light index 64 and a wraith timer of 500 are the values the reopened properties window
        ' is later expected to show.
        window.cmb_lightTranslated.SelectedIndex = 64
        window.num_wraithtimer.Value = 500
        window.btn_Done.PerformClick()
        ' Pumping lets the properties window finish closing before the sublevel is added.
        Pump()
        form.btn_AddSublevel.PerformClick()
    End Sub

    <Fact>
    Public Sub SaveAsThenOpenBringsTheProjectBack()
        Dim form = Editor.Start()
        MakeProject(form)
        ' A cave name holding "=" checks that the saved project, written as lines such as
        ' "EnemyCode=...", gives the name back whole on opening.
        form.txt_cavename.Text = "Deep=Dark"
        Assert.Equal(1, form.lst_Enemies.Items.Count)
        Dim cave As String = form.txt_FullCave.Text
        Dim file As String = Path.GetFullPath("cave.p2ccp")
        Dialogs.AnswerNext("Save", file)
        form.SaveAsToolStripMenuItem.PerformClick()
        Dim saved As String = IO.File.ReadAllText(file)
        Assert.Contains("EnemyCode=", saved)
        Assert.DoesNotContain("<n>=<n>", saved)
        Assert.False(saved.EndsWith("=<n>"))

        ' New clears the sublevel list, so the single sublevel seen after opening can only come
        ' from the file.
        form.NewToolStripMenuItem.PerformClick()
        Assert.Equal(0, form.lst_sublevels.Items.Count)
        Dialogs.AnswerNext("Open", file)
        Press(form, Keys.Control Or Keys.O)
        ' Opening is awaited until the form is enabled with one sublevel. The cave text, lists,
        ' wraith timer and name must then equal what was saved.
        Assert.True(WaitUntil(Function() form.Enabled AndAlso form.lst_sublevels.Items.Count = 1))
        Assert.Equal(cave, form.txt_FullCave.Text)
        Assert.Equal(1, form.lst_Enemies.Items.Count)
        Assert.Equal(1, form.lst_Gates.Items.Count)
        Assert.Equal(500D, form.txt_waterwraithtimer.Value)
        Assert.Equal("Deep=Dark", form.txt_cavename.Text)

        ' The loaded enemies stay when another is added, and Remove Selected works on them.
        Dim loaded As String = form.Enemy
        form.btn_AddEnemy.PerformClick()
        Dim window As AddEnemy = Global.My.MyProject.Forms.AddEnemy
        Assert.True(WaitUntil(Function() window.btn_Done.Enabled))
        window.btn_Add.PerformClick()
        window.btn_Done.PerformClick()
        Assert.True(WaitUntil(Function() form.btn_AddEnemy.Enabled))
        Assert.Equal(2, form.lst_Enemies.Items.Count)
        Assert.StartsWith(loaded, form.Enemy)
        Assert.True(form.Enemy.Length > loaded.Length)
        form.lst_Enemies.SelectedIndex = 0
        form.btn_RemoveEnemy.PerformClick()
        Assert.Equal(1, form.lst_Enemies.Items.Count)

        ' Reopening Sublevel Properties must show the loaded index 64 and timer 500, with Form1's
        ' light file matching index 64.
        form.btn_SubProperties.PerformClick()
        Dim properties As SublevelProperties = Global.My.MyProject.Forms.SublevelProperties
        Assert.True(WaitUntil(Function() properties.btn_Done.Enabled))
        Assert.Equal(64, properties.cmb_lightTranslated.SelectedIndex)
        Assert.Equal("yakushima_3_16x17r_light.ini", form.txt_lightfile.Text)
        Assert.Equal(500D, properties.num_wraithtimer.Value)

        ' Ctrl+S writes to the opened file without asking.
        Dim before As Date = IO.File.GetLastWriteTime(file)
        ' Waiting over a second lets the new write time compare later than the one taken before.
        Threading.Thread.Sleep(1100)
        ' The emptied name is the change the reopen below looks for, proving that Ctrl+S wrote the
        ' current state.
        form.txt_cavename.Text = ""
        Press(form, Keys.Control Or Keys.S)
        Assert.True(IO.File.GetLastWriteTime(file) > before)
        Dialogs.AnswerNext("Open", file)
        Press(form, Keys.Control Or Keys.O)
        Assert.True(WaitUntil(Function() form.Enabled AndAlso form.lst_sublevels.Items.Count = 1))
        Assert.Equal("", form.txt_cavename.Text)
    End Sub

    <Fact>
    Public Sub NewByShortcutMakesTheNextSaveAskForAFile()
        Dim form = Editor.Start()
        form.btn_AddSublevel.PerformClick()
        Dim first As String = Path.GetFullPath("first.p2ccp")
        Dialogs.AnswerNext("Save", first)
        ' Ctrl+Shift+S saves to the first file, and its text is kept to compare after the next
        ' save.
        Press(form, Keys.Control Or Keys.Shift Or Keys.S)
        Dim saved As String = IO.File.ReadAllText(first)

        ' After Ctrl+N, the plain Save is expected to ask for a file. So the first file must stay
        ' as it was and the second must exist.
        Press(form, Keys.Control Or Keys.N)
        Dim second As String = Path.GetFullPath("second.p2ccp")
        Dialogs.AnswerNext("Save", second)
        form.SaveToolStripMenuItem.PerformClick()
        Assert.Equal(saved, IO.File.ReadAllText(first))
        Assert.True(IO.File.Exists(second))
    End Sub

    <Fact>
    Public Sub ExportCaveAndMusicGoToTheirOwnFiles()
        Dim form = Editor.Start()
        ' With no sublevels, Ctrl+M brings up a dialog, answered "OK", and writes no music file.
        Dialogs.AnswerNext("OK")
        Press(form, Keys.Control Or Keys.M)
        Assert.False(IO.File.Exists("music.txt"))

        ' Two sublevels give the music file a count of 2 and two song lines.
        form.btn_AddSublevel.PerformClick()
        form.btn_AddSublevel.PerformClick()
        Dim cave As String = Path.GetFullPath("cave.txt")
        Dialogs.AnswerNext("Save", cave)
        Press(form, Keys.Control Or Keys.E)
        Assert.Equal(form.txt_FullCave.Text, IO.File.ReadAllText(cave))

        Dim music As String = Path.GetFullPath("music.txt")
        Dialogs.AnswerNext("Save", music)
        Press(form, Keys.Control Or Keys.M)
        ' The last dialog seen must not name cave.txt.
        Assert.DoesNotContain("cave.txt", Dialogs.Seen.Last())
        Dim song As String = form.lst_Songs.Items(0).ToString()
        ' The expected file has braces around tab-indented lines: the count 2, then one song per
        ' sublevel, both being the first song item.
        Assert.Equal("{" & vbCrLf & vbTab & "2" & vbCrLf & vbTab & song & vbCrLf & vbTab & song & vbCrLf & "}", IO.File.ReadAllText(music))
        ' The music export must leave the cave file unchanged.
        Assert.Equal(form.txt_FullCave.Text, IO.File.ReadAllText(cave))
    End Sub
End Class
