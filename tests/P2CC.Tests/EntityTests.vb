Imports P2CC

Public Class EntityTests
    ''' <summary>
    ''' Runs the given way of opening AddEnemy, then takes the My.Forms default instance so the
    ''' caller gets the window the form showed. It waits until that window is visible with Done
    ''' enabled, which is how the end of its fade shows.
    ''' </summary>
    Private Shared Function OpenAddEnemy(form As Form1, open As Action) As AddEnemy
        open()
        Dim window As AddEnemy = Global.My.MyProject.Forms.AddEnemy
        Assert.True(WaitUntil(Function() window.Visible AndAlso window.btn_Done.Enabled), "AddEnemy is shown and usable")
        Return window
    End Function

    <Fact>
    Public Sub AddRemoveAndClearEntitiesThroughTheAddEnemyWindow()
        Dim form = Editor.Start()
        Pump(2000) ' past the opening fade
        Dim window = OpenAddEnemy(form, Sub() form.btn_AddEnemy.PerformClick())
        ' The first enemy has treasure drop checked and is expected in lst_Enemies. The second is
        ' marked as a dead end and is expected in lst_DEenemies, giving one entry in each list and
        ' "1 Types".
        window.chk_treasuredrop.Checked = True
        window.btn_Add.PerformClick()
        window.chk_treasuredrop.Checked = False
        window.chk_deadEnd.Checked = True
        window.btn_Add.PerformClick()
        window.btn_Done.PerformClick()
        ' Done hands control back to Form1. Waiting for btn_AddEnemy to be enabled keeps the count
        ' checks from running before the form is usable again.
        Assert.True(WaitUntil(Function() form.Visible AndAlso form.btn_AddEnemy.Enabled))
        Assert.Equal(1, form.lst_Enemies.Items.Count)
        Assert.Equal(1, form.lst_DEenemies.Items.Count)
        Assert.Equal("1 Types", form.lbl_enemycounts.Text)
        ' The carried treasure counts with the placed one.
        form.btn_AddTreasure.PerformClick()
        ' The enemy's treasure drop and one placed treasure give 1 + 1 = 2, expected in the full
        ' cave text as "{f003} 4 2".
        form.btn_AddSublevel.PerformClick()
        Assert.Contains("{f003} 4 2", form.txt_FullCave.Text)

        form.lst_Enemies.SelectedIndex = 0
        form.btn_RemoveEnemy.PerformClick()
        Assert.Equal(0, form.lst_Enemies.Items.Count)

        form.btn_EnemyClear.PerformClick()
        Assert.Equal(0, form.lst_DEenemies.Items.Count)
    End Sub

    <Fact>
    Public Sub EveryWayInOpensAUsableWindow()
        Dim form = Editor.Start()
        ' Ctrl+Alt+A and then the menu item must each give a shown AddEnemy whose Done returns to
        ' a usable Form1.
        Dim window = OpenAddEnemy(form, Sub() Press(form, Keys.Control Or Keys.Alt Or Keys.A))
        window.btn_Done.PerformClick()
        Assert.True(WaitUntil(Function() form.Visible AndAlso form.btn_AddEnemy.Enabled))
        OpenAddEnemy(form, Sub() form.AddNewEnemyToolStripMenuItem.PerformClick()).btn_Done.PerformClick()
        Assert.True(WaitUntil(Function() form.Visible AndAlso form.btn_AddEnemy.Enabled))

        ' SublevelFadeIn raises the opacity by 0.01 per tick, so about 100 ticks pass before Done
        ' is enabled. At that point Form1's cursor is set back to Default, which the assertion
        ' below checks.
        Press(form, Keys.Control Or Keys.Alt Or Keys.S)
        Dim properties As SublevelProperties = Global.My.MyProject.Forms.SublevelProperties
        Assert.True(WaitUntil(Function() properties.btn_Done.Enabled))
        Assert.Equal(Cursors.Default, form.Cursor)
        properties.btn_Done.PerformClick()
        Assert.True(WaitUntil(Function() form.btn_SubProperties.Enabled))
    End Sub

    <Fact>
    Public Sub TreasuresAndGates()
        Dim form = Editor.Start()
        ' The choice count is kept to show that Clear All empties the treasure and gate lists but
        ' leaves the treasure choices as they were.
        Dim choices As Integer = form.cmb_treasurelist.Items.Count
        form.btn_AddTreasure.PerformClick()
        form.btn_AddTreasure.PerformClick()
        Assert.Equal(2, form.lst_treasures.Items.Count)
        Assert.Equal("2 Total", form.lbl_treasurecount.Text)

        ' The answer "1500" becomes the gate's HP, and the entry is expected with a weight of 0.
        Dialogs.AnswerNext("OK", "1500")
        form.btn_AddGate.PerformClick()
        Assert.Equal("Gate with 1500 HP and a weight of 0", form.lst_Gates.Items(0))

        form.ClearAllWidgetsToolStripMenuItem.PerformClick()
        Assert.Equal(0, form.lst_treasures.Items.Count)
        Assert.Equal(0, form.lst_Gates.Items.Count)
        Assert.Equal(choices, form.cmb_treasurelist.Items.Count)

        form.btn_AddTreasure.PerformClick()
        form.btn_TreasureClear.PerformClick()
        Assert.Equal(0, form.lst_treasures.Items.Count)

        ' A treasure picked by its displayed name must reach the sublevel text as "donutswhite
        ' 10".
        form.cmb_treasurelist.SelectedItem = "Cosmic Archive"
        form.btn_AddTreasure.PerformClick()
        form.btn_AddSublevel.PerformClick()
        Assert.Contains("donutswhite 10", form.txt_FullCave.Text)
    End Sub
End Class
