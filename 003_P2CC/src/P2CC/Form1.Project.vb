' Runs the project-level menu actions of the main cave editor form: opening, saving and starting
' projects, clearing every entity widget, switching the display mode, exporting music, and opening
' the child forms with fades. Opening reads the chosen file, checks it for the "EnemyCode" marker,
' and then LoadProjectFile resets the form, restores each field from the dictionary that
' FileSaveTools.LoadAllSettings returns, and copies the enemy lists into the AddEnemy form.
' SaveAsCheck is shared state: New sets it to 0, so the next Save asks for a path, while a load
' sets it to 1, so Save writes without asking. New and load both go through ClearEverything.
Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects OpenFileDialog1.FileName to already hold the chosen project path; only the Open
    ''' handler calls it, after the dialog returns OK.
    ''' </summary>
    Private Sub LoadProjectFile()
        Cursor = Cursors.WaitCursor
        Me.Panel5.Visible = False
        ' Keeps the title panel's place so it can sit in the middle of the form while loading and
        ' be put back at the end of this method.
        Dim titleLeft As Integer = pnl_Title.Left
        Dim titleTop As Integer = pnl_Title.Top
        ' Integer division centres the panel; for example, a form 800 wide and a panel 300 wide
        ' give a left edge of 250.
        pnl_Title.Location = New Point((Me.Width - pnl_Title.Width) \ 2, (Me.Height - pnl_Title.Height) \ 2)
        txt_selectedSub.Visible = False
        txt_FullCave.Visible = False
        btn_RemoveSelSub.Visible = False
        btn_nextSub.Visible = False
        btn_prevSub.Visible = False
        ' Disabling the whole form blocks input while its state is half reset; it is enabled again
        ' once the settings are applied.
        Me.Enabled = False
        AddEnemy.Close()
        SublevelProperties.Close()

        ' The sublevel reset runs only when a sublevel is selected; with no selection the Then
        ' branch is empty and the sublevel list and text boxes are left as they are.
        If lst_sublevels.SelectedIndex < 0 Then
        Else
            'Reset the sublevel Counters
            lst_sublevels.Items.Clear()
            lst_sublevels.SelectedIndex = -1
            txtCave.Text = ""
            txt_selectedSub.Text = ""
            btn_RemoveSelSub.Text = "Nothing to Remove"
            ' The list was just cleared, so Count is 0 and the "varSubCount" placeholder in the
            ' template is replaced with "0".
            Dim varA As String = Main.Replace("varSubCount", lst_sublevels.Items.Count)
            txtCaveMain.Text = varA
            ' The full cave text is the header followed by the sublevel text, which is now empty.
            txt_FullCave.Text = txtCaveMain.Text & vbCrLf & txtCave.Text
            txt_subcounted.Text = "{" & vbCrLf & vbTab & CStr(0)
            SublevelCounter = 0
            RealSublevelCounter = 0
            lbl_SublevelCount.Text = CStr(SublevelCounter)
        End If
        ClearEverything()
        lst_Songs.Items.Clear()

        ' Marks the project as tied to a file, so a later Save writes straight away instead of
        ' asking for a path.
        SaveAsCheck = 1

        Dim myProjectSettings As Dictionary(Of String, String) = FileSaveTools.LoadAllSettings(OpenFileDialog1.FileName, Me)


        ' Each key is read in its own Try so that a missing key, which makes the Dictionary
        ' indexer throw KeyNotFoundException, or a value CInt cannot convert, leaves only that one
        ' field at its earlier value while the rest still load.
        Try
            UnlimitedMsgBox = myProjectSettings("UnlimitedMsgBox")
        Catch ex As System.Exception
        End Try
        Try
            SPtop = CInt(myProjectSettings("SPtop"))
        Catch ex As Exception
        End Try
        Try
            SPleft = CInt(myProjectSettings("SPleft"))
        Catch ex As Exception
        End Try
        Try
            enemyCountType = CInt(myProjectSettings("enemyCountType"))
        Catch ex As Exception
        End Try
        Try
            enemyCountTotal = CInt(myProjectSettings("enemyCountTotal"))
        Catch ex As Exception
        End Try
        Try
            enemyCountFinal = CInt(myProjectSettings("enemyCountFinal"))
        Catch ex As Exception
        End Try
        Try
            DropTreasureCount = CInt(myProjectSettings("DropTreasureCount"))
        Catch ex As Exception
        End Try
        Try
            TreasureCount = CInt(myProjectSettings("TreasureCount"))
        Catch ex As Exception
        End Try
        Try
            TreasureCountTotal = CInt(myProjectSettings("TreasureCountTotal"))
        Catch ex As Exception
        End Try
        Try
            GateCount = CInt(myProjectSettings("GateCount"))
        Catch ex As Exception
        End Try
        Try
            ODEcount = CInt(myProjectSettings("ODEcount"))
        Catch ex As Exception
        End Try
        Try
            SublevelCounter = CInt(myProjectSettings("SublevelCounter"))
        Catch ex As Exception
        End Try
        Try
            RealSublevelCounter = CInt(myProjectSettings("RealSublevelCounter"))
        Catch ex As Exception
        End Try
        Try
            FirstTimeTest = CInt(myProjectSettings("FirstTimeTest"))
        Catch ex As Exception
        End Try
        Try
            FirstTimeEditTest = CInt(myProjectSettings("FirstTimeEditTest"))
        Catch ex As Exception
        End Try
        Try
            FirstTimeWraithTest = CInt(myProjectSettings("FirstTimeWraithTest"))
        Catch ex As Exception
        End Try
        Try
            GeyserCheck = CInt(myProjectSettings("GeyserCheck"))
        Catch ex As Exception
        End Try
        Try
            MusicCheck = CInt(myProjectSettings("MusicCheck"))
        Catch ex As Exception
        End Try
        Try
            CloggedCheck = CInt(myProjectSettings("CloggedCheck"))
        Catch ex As Exception
        End Try
        Try
            SolidPCheck = CInt(myProjectSettings("SolidPCheck"))
        Catch ex As Exception
        End Try
        Try
            SeesawCheck = CInt(myProjectSettings("SeesawCheck"))
        Catch ex As Exception
        End Try
        Try
            DEcount = CInt(myProjectSettings("DEcount"))
        Catch ex As Exception
        End Try
        Try
            ' This value is stored on the AddEnemy form, not on this form, so it survives there
            ' for that form's own use.
            AddEnemy.versionCount = CInt(myProjectSettings("versionCount"))
        Catch ex As Exception
        End Try
        Try
            DEenemy = myProjectSettings("DEenemy")
        Catch ex As Exception
        End Try
        Try
            Gate = myProjectSettings("Gate")
        Catch ex As Exception
        End Try
        Try
            Treasure = myProjectSettings("Treasure")
        Catch ex As Exception
        End Try
        Try
            GateCode = myProjectSettings("GateCode")
        Catch ex As Exception
        End Try
        Try
            NewGate = myProjectSettings("NewGate")
        Catch ex As Exception
        End Try
        Try
            treasurename = myProjectSettings("treasurename")
        Catch ex As Exception
        End Try
        Try
            CaveMusicName = myProjectSettings("CaveMusicName")
        Catch ex As Exception
        End Try
        Try
            SkyboxCheck = myProjectSettings("SkyboxCheck")
        Catch ex As Exception
        End Try
        Try
            searchString = myProjectSettings("searchString")
        Catch ex As Exception
        End Try
        Try
            FirstTimeCheckSP = CInt(myProjectSettings("FirstTimeCheckSP"))
        Catch ex As Exception
        End Try
        Try
            Enemy = myProjectSettings("Enemy")
        Catch ex As Exception
        End Try
        Try
            AddEnemy.EnemyCode = myProjectSettings("EnemyCode")
        Catch ex As Exception
        End Try
        Try
            AddEnemy.DeadEndCode = myProjectSettings("DeadEndCode")
        Catch ex As Exception
        End Try

        ' With a positive restored counter, the last sublevel and the song at the same index are
        ' selected; for example, 3 sublevels give index 2 and a button reading "Remove Sublevel
        ' 3".
        If SublevelCounter > 0 Then
            lst_sublevels.SelectedIndex = lst_sublevels.Items.Count - 1
            lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex
            btn_RemoveSelSub.Text = "Remove Sublevel " & lst_sublevels.SelectedIndex + 1
        End If

        lst_Enemies.SelectedIndex = -1
        ' Showing and then hiding SublevelProperties makes it run its first-show loading without
        ' leaving it on screen.
        SublevelProperties.Show()
        SublevelProperties.Hide()
        Hide()

        Show()
        ' OpeningFadeChecker stays 1 while the form is re-enabled and the lists are rebuilt, and
        ' it is set back to 0 further down.
        OpeningFadeChecker = 1
        Me.Enabled = True


        ' The AddEnemy lists are rebuilt from this form's lists by stepping the selection. The
        ' loop adds indices 0 to Count-2 and the If adds the last one; for example, 3 items are
        ' added as 0 and 1 in the loop, then 2. A single item skips the loop and is added by the
        ' If. The selection is left on the last item.
        AddEnemy.lst_DEenemies.Items.Clear()
        AddEnemy.lst_Enemies.Items.Clear()
        If lst_Enemies.Items.Count > 0 Then
            lst_Enemies.SelectedIndex = 0
            While lst_Enemies.SelectedIndex < lst_Enemies.Items.Count - 1
                AddEnemy.lst_Enemies.Items.Add(lst_Enemies.SelectedItem)
                lst_Enemies.SelectedIndex += 1
            End While
            If lst_Enemies.SelectedIndex = lst_Enemies.Items.Count - 1 Then
                AddEnemy.lst_Enemies.Items.Add(lst_Enemies.SelectedItem)
            End If
        End If
        If lst_DEenemies.Items.Count > 0 Then
            lst_DEenemies.SelectedIndex = 0
            While lst_DEenemies.SelectedIndex < lst_DEenemies.Items.Count - 1
                AddEnemy.lst_DEenemies.Items.Add(lst_DEenemies.SelectedItem)
                lst_DEenemies.SelectedIndex += 1
            End While
            If lst_DEenemies.SelectedIndex = lst_DEenemies.Items.Count - 1 Then
                AddEnemy.lst_DEenemies.Items.Add(lst_DEenemies.SelectedItem)
            End If
        End If
        ' Clears the selection that the copy loop left on the dead-end list; the main enemy list
        ' keeps its last item selected.
        lst_DEenemies.SelectedIndex = -1
        AddEnemy.lbl_enemycounts.Text = lbl_enemycounts.Text
        Me.Opacity = 1
        Me.Cursor = Cursors.Default
        OpeningFadeChecker = 0
        AddEnemy.btn_Done.Enabled = False
        Me.Panel5.Visible = True


        ' Each branch first sets the opposite mode and then clicks a menu item. The click handler
        ' sees the mode it expects and switches back, so the mode that was checked before loading
        ' is applied again, with its menu and option controls in step.
        If opt_fullcaveOption.Checked Then
            FullCaveToolStripMenuItem.Checked = False
            DisplayToolStripMenuItem.Checked = True

            opt_fullcaveOption.Checked = False
            opt_selSubOption.Checked = True
            FullCaveToolStripMenuItem.PerformClick()
        ElseIf opt_selSubOption.Checked Then
            FullCaveToolStripMenuItem.Checked = True
            DisplayToolStripMenuItem.Checked = False

            opt_fullcaveOption.Checked = True
            opt_selSubOption.Checked = False
            DisplayToolStripMenuItem.PerformClick()
        End If

        btn_RemoveSelSub.Visible = True
        btn_nextSub.Visible = True
        btn_prevSub.Visible = True
        pnl_Title.Left = titleLeft
        pnl_Title.Top = titleTop
        ' The opened path becomes the default name in the save dialog.
        SaveFileDialog2.FileName = OpenFileDialog1.FileName
    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click
        ' Any result but OK, including Cancel, aborts the open.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        ' The whole file is read as text only to test it for the marker; LoadAllSettings reads it
        ' again afterwards.
        Dim projectText As String = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        ' A file without the text "EnemyCode" is treated as the older format. The user must
        ' confirm, and No is the default button.
        If projectText.Contains("EnemyCode") = True Then
            LoadProjectFile()
        Else
            Dim answer As Integer = MessageBox.Show("This project file is from an older version of Cave Creator. For it to load, the entities lists must be cleared. Your sublevels will be completely unaffected." & vbCrLf & vbCrLf & "Continue?", "P2CC - Outdated Project File", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If answer = DialogResult.Yes Then
                LoadProjectFile()
                ' The clear runs after the load, so the entity lists that were just loaded are
                ' dropped while the sublevel state is kept.
                btn_EnemyClear.PerformClick()
            End If
        End If

    End Sub

    ''' <summary>
    ''' With SaveAsCheck at 0 the user is asked for a path first, and cancelling aborts the save;
    ''' the values 1 and 2 write through SaveVariablesToValue without a prompt, and any other value
    ''' does nothing.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveAsCheck = 0 Then
            If SaveFileDialog2.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            Else
                SaveVariablesToValue()
                SaveAsCheck = 1
            End If
        End If
        If SaveAsCheck = 1 Then
            SaveVariablesToValue()
        End If
        If SaveAsCheck = 2 Then
            SaveVariablesToValue()
        End If

    End Sub

    ''' <summary>
    ''' Does the same reset as the start of LoadProjectFile, then sets SaveAsCheck to 0 so the next
    ''' Save asks for a path.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click

        If lst_sublevels.SelectedIndex < 0 Then
        Else
            'Reset the sublevel Counters
            lst_sublevels.Items.Clear()
            lst_sublevels.SelectedIndex = -1
            txtCave.Text = ""
            txt_selectedSub.Text = ""
            btn_RemoveSelSub.Text = "Nothing to Remove"
            Dim varA As String = Main.Replace("varSubCount", lst_sublevels.Items.Count)
            txtCaveMain.Text = varA
            txt_FullCave.Text = txtCaveMain.Text & vbCrLf & txtCave.Text
            txt_subcounted.Text = "{" & vbCrLf & vbTab & CStr(0)
            SublevelCounter = 0
            RealSublevelCounter = 0
            lbl_SublevelCount.Text = CStr(SublevelCounter)
        End If
        ClearEverything()
        lst_Songs.Items.Clear()

        SaveAsCheck = 0
    End Sub

    Private Sub AskAtOurDiscordServerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AskAtOurDiscordServerToolStripMenuItem.Click
        ' Process.Start with a web address passes it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("https://discord.gg/example")
    End Sub

    Private Sub CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://pikmintkb.shoutwiki.com/wiki/Main_Page")
    End Sub

    Private Sub CreditsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CreditsToolStripMenuItem1.Click
        MsgBox("       Designed and written by Sam Sample." & vbCrLf & vbCrLf & vbCrLf &
               "                      Beta Testers:" & vbCrLf & vbCrLf &
              "-   Tester A" & vbCrLf &
               "-   Tester B" & vbCrLf &
               "-   Tester C" & vbCrLf &
               "-   Tester D" & vbCrLf &
               "-   Tester E" & vbCrLf &
               "-   Tester F")
    End Sub

    ''' <summary>
    ''' Writes the SettingsFile text to a path the user picks; the message first warns that the file
    ''' is only read when it sits next to the program.
    ''' </summary>
    Private Sub CreateFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateFileToolStripMenuItem.Click
        MsgBox("This file must be in the same location as Cave Creator to be read.")
        If SaveFileDialog3.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        ' WriteAllText creates the file or overwrites an existing one with the same name.
        System.IO.File.WriteAllText(SaveFileDialog3.FileName, SettingsFile)
    End Sub

    ''' <summary>
    ''' Toggles the menu item and mirrors the new state into chk_clearAllWidgets, so the menu and
    ''' the checkbox always agree.
    ''' </summary>
    Private Sub ResetAllWidgetsUponAddingASublevelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Click
        If Not ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked Then
            ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked = True
            chk_clearAllWidgets.Checked = True
        ElseIf ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked Then
            ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked = False
            chk_clearAllWidgets.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the display mode is checked, so this item and DisplayToolStripMenuItem behave
    ''' as a pair of radio choices; clicking the mode that is already checked does nothing.
    ''' </summary>
    Private Sub FullCaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullCaveToolStripMenuItem.Click
        If Me.DisplayToolStripMenuItem.Checked Then
            DisplayToolStripMenuItem.Checked = False
            FullCaveToolStripMenuItem.Checked = True

            opt_selSubOption.Checked = False
            opt_fullcaveOption.Checked = True
        ElseIf Not DisplayToolStripMenuItem.Checked Then

        End If
    End Sub

    Private Sub DisplayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisplayToolStripMenuItem.Click
        ' Mirrors the full cave handler: the Then branch is empty, so clicking the mode that is
        ' already checked changes nothing.
        If DisplayToolStripMenuItem.Checked Then
        ElseIf Not DisplayToolStripMenuItem.Checked Then
            DisplayToolStripMenuItem.Checked = True
            FullCaveToolStripMenuItem.Checked = False

            opt_selSubOption.Checked = True
            opt_fullcaveOption.Checked = False
        End If
    End Sub

    Private Sub ExportMusicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportMusicToolStripMenuItem.Click
        ' Builds a braced block: first the sublevel counter, not the song count, then one
        ' tab-indented line per song, then a closing brace. For example, a counter of 2 and two
        ' songs give five lines between and including the braces.
        txt_totaka.Text = "{" & vbCrLf & vbTab & CStr(SublevelCounter) & vbCrLf
        If lst_Songs.Items.Count > 0 Then
            lst_Songs.SelectedIndex = 0
            ' Same stepping as the enemy copy: the loop adds every song but the last, and the If
            ' adds the last one together with the closing brace.
            While lst_Songs.SelectedIndex < lst_Songs.Items.Count - 1
                txt_totaka.Text = txt_totaka.Text & vbTab & lst_Songs.SelectedItem & vbCrLf
                lst_Songs.SelectedIndex += 1
            End While
            If lst_Songs.SelectedIndex = lst_Songs.Items.Count - 1 Then
                txt_totaka.Text = txt_totaka.Text & vbTab & lst_Songs.SelectedItem & vbCrLf & "}"
            End If
            ' DialogResult.OK has the value 1, so any other dialog result ends the method before
            ' the file is written.
            If SaveFileDialog4.ShowDialog() <> 1 Then Exit Sub
            System.IO.File.WriteAllText(SaveFileDialog4.FileName, txt_totaka.Text)
        Else
            ' With an empty song list nothing is built into a file and no dialog opens.
            MsgBox("There are no sublevels. Therefore, there is no music. ;(")
        End If
    End Sub

    ''' <summary>
    ''' AddEnemy is made visible at opacity 0, and a 20 ms timer drives fader.HandleTick to fade it
    ''' in, while this form is hidden and its add button disabled.
    ''' </summary>
    Private Sub AddNewEnemyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewEnemyToolStripMenuItem.Click
        Dim fader As New AddEnemyFadeAnimator()
        fader.ParentForm = Me
        AddEnemy.Opacity = 0
        AddEnemy.Visible = True
        fader.CountdownTimer = New System.Windows.Forms.Timer()
        fader.RemainingTicks = 0
        fader.RemainingTicks = 1
        fader.CountdownTimer.Interval = 20
        fader.CountdownTimer.Start()
        ' The handler is attached after Start, but a Windows Forms timer raises Tick through this
        ' form's message loop, so no tick can arrive before this method returns.
        AddHandler fader.CountdownTimer.Tick, AddressOf fader.HandleTick
        Me.Visible = False
        btn_AddEnemy.Enabled = False
    End Sub

    ''' <summary>
    ''' SublevelProperties is shown at opacity 0, and two 1 ms timers drive the fader's fade and
    ''' reveal handlers, each on its own timer.
    ''' </summary>
    Private Sub SublevelPropertiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SublevelPropertiesToolStripMenuItem.Click
        Dim fader As New FadeOutToSublevel()
        fader.ParentForm = Me
        Me.Cursor = Cursors.AppStarting
        SublevelProperties.Opacity = 0
        SublevelProperties.Visible = True
        btn_AddEnemy.Enabled = False
        btn_SubProperties.Enabled = False
        Me.Opacity = 1

        fader.FadeOutTimer = New System.Windows.Forms.Timer()
        fader.FadeOutTimer.Interval = 1
        fader.FadeOutTimer.Start()
        AddHandler fader.FadeOutTimer.Tick, AddressOf fader.HandleFadeTick

        fader.RevealTimer = New System.Windows.Forms.Timer()
        fader.RevealTimer.Interval = 1
        fader.RevealTimer.Start()
        AddHandler fader.RevealTimer.Tick, AddressOf fader.HandleRevealTick

    End Sub

    Private Sub ClearAllWidgetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearAllWidgetsToolStripMenuItem.Click
        ClearEverything()
    End Sub

    ''' <summary>
    ''' Public so other code can call it; New, LoadProjectFile and the Clear All Widgets menu item
    ''' call it here. It zeroes the enemy, gate and treasure counters and lists on both forms and
    ''' resets the SublevelProperties controls to their starting values.
    ''' </summary>
    Public Sub ClearEverything()
        lst_Enemies.Items.Clear()
        lst_DEenemies.Items.Clear()
        lst_enemyCount.Items.Clear()
        lst_DEenemyCount.Items.Clear()
        DropTreasureCount = 0
        AddEnemy.lst_Enemies.Items.Clear()
        AddEnemy.lst_DEenemies.Items.Clear()
        enemyCountType = 0
        enemyCountTotal = 0
        lbl_enemycounts.Text = CStr(enemyCountType) & " Types"
        lbl_enemytotal.Text = CStr(enemyCountTotal) & " Total"
        btn_RemoveEnemy.Enabled = False

        Enemy = ""

        AddEnemy.NewEnemy = ""
        AddEnemy.EnemyCode = ""
        AddEnemy.DeadEndCode = ""

        DEenemy = ""
        DEcount = 0
        AddEnemy.countType = 0
        ' Copies the freshly reset "0 Types" label text to the AddEnemy form through the default
        ' Form1 instance.
        AddEnemy.lbl_enemycounts.Text = My.Forms.Form1.lbl_enemycounts.Text
        lst_Gates.Items.Clear()
        GateCount = 0
        lbl_gatecount.Text = CStr(GateCount) & " Total"
        Gate = ""
        ' Setting SelectedIndex to 0 needs each combo to hold at least one item; an empty combo
        ' would throw ArgumentOutOfRangeException.
        SublevelProperties.cmb_unit.SelectedIndex = 0
        SublevelProperties.cmb_lightTranslated.SelectedIndex = 0
        SublevelProperties.cmb_skybox.SelectedIndex = 0
        SublevelProperties.num_roomcount.Value = 1
        SublevelProperties.num_ratio.Value = 0
        SublevelProperties.num_deadends.Value = 50
        SublevelProperties.num_wraithtimer.Value = 0
        SublevelProperties.chk_cloggedhole.Checked = False
        SublevelProperties.chk_geyser.Checked = False
        SublevelProperties.chk_seesaw.Checked = False
        SublevelProperties.chk_solidplane.Checked = False
        SublevelProperties.cmb_music.SelectedIndex = 0
        SublevelProperties.opt_musicnormal.Checked = True

        ' Moves each chosen treasure the combo no longer holds back into it, so it can be picked
        ' again. Items are taken from index 0 until the list is empty.
        While lst_treasures.Items.Count > 0
            lst_treasures.SelectedIndex = 0
            If Not cmb_treasurelist.Items.Contains(lst_treasures.SelectedItem) Then cmb_treasurelist.Items.Add(lst_treasures.SelectedItem)
            lst_treasures.Items.Remove(lst_treasures.SelectedItem)
        End While
        ' As above, the treasure combo must not be empty here.
        cmb_treasurelist.SelectedIndex = 0
        lst_treasures.Items.Clear()
        TreasureCount = 0
        lbl_treasurecount.Text = "0 Total"
        Treasure = ""
        ' Both child forms are closed at the end of the reset, and SublevelProperties is also left
        ' hidden at opacity 0.
        SublevelProperties.Close()
        AddEnemy.Close()
        SublevelProperties.Opacity = 0
        SublevelProperties.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps the SublevelProperties total spinner equal to this form's spinner on every change.
    ''' </summary>
    Private Sub num_enemycountTotal_ValueChanged(sender As Object, e As EventArgs) Handles num_enemycountTotal.ValueChanged
        SublevelProperties.num_enemycountTotal.Value = num_enemycountTotal.Value
    End Sub

End Class
End Namespace
