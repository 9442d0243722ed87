' Event handlers for the form's editing controls: the treasure picker, sublevel navigation and
' removal, the music-list and full-cave exports, the enemy, gate, treasure and sublevel-property
' reset, and project saving. Treasures, enemies and gates are kept both as list-box items and as
' accumulated text fields (Treasure, Enemy, Gate) with counters. lst_sublevels and lst_Songs are
' parallel lists, so handlers that change one sublevel selection set the matching song index.
' Sublevel changes rebuild txtCave, then refresh txtCaveMain from the Main template and join both
' into txt_FullCave, which is what the export writes.
Imports System.Math
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub btn_AddTreasure_Click(sender As Object, e As EventArgs) Handles btn_AddTreasure.Click


        ' TreasureDetermination runs before the duplicate check; the treasurename it leaves is
        ' what gets appended to Treasure below.
        TreasureDetermination()

        ' The same item can appear twice only if the user re-selects it, because added items stay
        ' in the combo until only one is left.
        If lst_treasures.Items.Contains(cmb_treasurelist.SelectedItem) Then
            MsgBox("It appears you've already added this treasure! Duplicates of treasures won't work (unless you're the Titan Dweevil).")
        Else
            lst_treasures.Items.Add(cmb_treasurelist.SelectedItem)
            ' The combo is emptied and locked only when its last item is added; otherwise it keeps
            ' its items and the selection moves on, so repeated clicks add items in order.
            If cmb_treasurelist.Items.Count = 1 Then
                cmb_treasurelist.Items.Clear()
                cmb_treasurelist.Enabled = False
                btn_AddTreasure.Enabled = False
            Else
                ' On the last index there is no next item, so the selection stays where it is.
                If cmb_treasurelist.SelectedIndex = cmb_treasurelist.Items.Count - 1 Then

                Else
                    cmb_treasurelist.SelectedIndex += 1
                End If
            End If

            ' TreasureCount is raised before the branch below, and each add appends a new line
            ' "name 10" to the Treasure text.
            TreasureCount = TreasureCount + 1
            lbl_treasurecount.Text = TreasureCount & " Total"
            If TreasureCount > 0 Then
                Treasure = Treasure & vbNewLine & treasurename & " 10"
            Else
                Treasure = treasurename & " 10"
            End If


        End If
    End Sub

    Private Sub btn_treasureHelp_Click(sender As Object, e As EventArgs) Handles btn_treasureHelp.Click
        MessageBox.Show("Don't add multiple of the same treasure or your cave may crash! The same applies to enemy drop treasures, so make sure there are no duplicates.", "P2CC - Cave Name Note", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
    End Sub

    Private Sub btn_TreasureClear_Click(sender As Object, e As EventArgs) Handles btn_TreasureClear.Click
        cmb_treasurelist.Enabled = True
        btn_AddTreasure.Enabled = True
        ' Selects index 0 before each removal, so the list empties from the top. A treasure the
        ' combo no longer holds goes back into it, so index 0 exists when it is selected below.
        While lst_treasures.Items.Count > 0
            lst_treasures.SelectedIndex = 0
            If Not cmb_treasurelist.Items.Contains(lst_treasures.SelectedItem) Then cmb_treasurelist.Items.Add(lst_treasures.SelectedItem)
            lst_treasures.Items.Remove(lst_treasures.SelectedItem)

        End While
        cmb_treasurelist.SelectedIndex = 0
        TreasureCount = 0
        lbl_treasurecount.Text = "0 Total"
        Treasure = ""
    End Sub
    ''' <summary>
    ''' Mirrors the chosen sublevel's cave text into the single-sublevel view.
    ''' </summary>
    Private Sub lst_sublevels_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_sublevels.SelectedIndexChanged


        txt_selectedSub.Text = lst_sublevels.SelectedItem

    End Sub

    Private Sub chk_customEnemyCount_CheckedChanged(sender As Object, e As EventArgs) Handles chk_customEnemyCount.CheckedChanged

        ' Enables the total-count box only while the box is checked, and copies the checked state
        ' to the same checkbox on the SublevelProperties form so both stay in step.
        If chk_customEnemyCount.Checked Then
            num_enemycountTotal.Enabled = True
        End If

        If chk_customEnemyCount.Checked = False Then
            num_enemycountTotal.Enabled = False
        End If

        If chk_customEnemyCount.Checked Then
            SublevelProperties.chk_customEnemyCount.Checked = True
        Else
            SublevelProperties.chk_customEnemyCount.Checked = False
        End If
    End Sub


    Private Sub btn_prevSub_Click(sender As Object, e As EventArgs) Handles btn_prevSub.Click

        ' Index 0 or -1 means there is no earlier sublevel, so nothing changes.
        If lst_sublevels.SelectedIndex > 0 Then
            lst_sublevels.SelectedIndex = lst_sublevels.SelectedIndex - 1
            ' lst_Songs holds one song per sublevel at the same index, so it follows the sublevel
            ' selection.
            lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex
            ' The button label is 1-based: index 2 reads "Remove Sublevel 3".
            btn_RemoveSelSub.Text = "Remove Sublevel " & lst_sublevels.SelectedIndex + 1
        Else

        End If
    End Sub

    Private Sub btn_nextSub_Click(sender As Object, e As EventArgs) Handles btn_nextSub.Click
        ' With an empty list the index is -1 and the count minus one is also -1, so nothing
        ' happens; with items but no selection, the index moves from -1 to 0.
        If lst_sublevels.SelectedIndex = lst_sublevels.Items.Count - 1 Then

        Else
            lst_sublevels.SelectedIndex = lst_sublevels.SelectedIndex + 1
            lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex
            btn_RemoveSelSub.Text = "Remove Sublevel " & lst_sublevels.SelectedIndex + 1
        End If
    End Sub

    Private Sub opt_fullcaveOption_CheckedChanged(sender As Object, e As EventArgs) Handles opt_fullcaveOption.CheckedChanged
        ' Both option handlers decide only from opt_fullcaveOption, so whichever radio raises the
        ' event, the full-cave box shows when it is checked and the single-sublevel box shows when
        ' it is not.
        If opt_fullcaveOption.Checked Then
            txt_selectedSub.Visible = False
            txt_FullCave.Visible = True
        Else
            txt_selectedSub.Visible = True
            txt_FullCave.Visible = False
        End If

    End Sub

    Private Sub opt_selSubOption_CheckedChanged(sender As Object, e As EventArgs) Handles opt_selSubOption.CheckedChanged
        If opt_fullcaveOption.Checked = False Then
            txt_selectedSub.Visible = True
            txt_FullCave.Visible = False
        Else
            txt_selectedSub.Visible = False
            txt_FullCave.Visible = True
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://youtube.com/examplechannel")
    End Sub
    Private Sub btn_exportTotaka_Click(sender As Object, e As EventArgs)

        ' Builds a braced block: the sublevel count on the first tabbed line, then one tabbed line
        ' per song, then the closing brace.
        txt_totaka.Text = "{" & vbNewLine & vbTab & SublevelCounter & vbNewLine
        If lst_Songs.Items.Count > 0 Then lst_Songs.SelectedIndex = 0
        ' Walks the list by moving SelectedIndex, so every item but the last is written here and
        ' the last one is added together with the brace.
        While lst_Songs.SelectedIndex < lst_Songs.Items.Count - 1
            txt_totaka.Text = txt_totaka.Text & vbTab & lst_Songs.SelectedItem & vbNewLine
            lst_Songs.SelectedIndex += 1
        End While
        ' With an empty list the index stays -1, equal to the count minus one, so this still
        ' closes the block with an empty line and the brace.
        If lst_Songs.SelectedIndex = lst_Songs.Items.Count - 1 Then
            txt_totaka.Text = txt_totaka.Text & vbTab & lst_Songs.SelectedItem & vbNewLine & "}"

        End If
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            IO.File.WriteAllText(SaveFileDialog1.FileName, txt_totaka.Text)
        End If
        ' The walk above moved the song selection, so it is put back to match the selected
        ' sublevel.
        lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex
    End Sub
    Private Sub lst_DEenemies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_DEenemies.SelectedIndexChanged
        ' Picking a dead-end enemy clears the normal enemy and count selections, so only one list
        ' holds a selection for the remove button.
        If lst_DEenemies.SelectedItem IsNot Nothing Then
            btn_RemoveEnemy.Enabled = True
            lst_Enemies.SelectedIndex = -1
            lst_enemyCount.SelectedIndex = -1
        End If


    End Sub

    Private Sub btn_createSettings_Click(sender As Object, e As EventArgs)
        ' Writes SettingsFile to settings.txt in the application's base folder, replacing any
        ' existing file.
        File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "settings.txt", SettingsFile)
    End Sub

    Private Sub lbl_WhySeperate_Click(sender As Object, e As EventArgs) Handles lbl_WhySeperate.Click
        MsgBox("The reason normal objects are separated from objects specifically spawning in dead ends is because the cave's generation file actually divides these into different sections. Not only that but enemies spawning in dead ends also don't use the same format as others, therefore they do not add to the object count {f002}.")
    End Sub

    Private Sub lbl_WhySeperate_MouseEnter(sender As Object, e As EventArgs) Handles lbl_WhySeperate.MouseEnter
        lbl_WhySeperate.ForeColor = Color.LightBlue
    End Sub

    Private Sub lbl_WhySeperate_MouseLeave(sender As Object, e As EventArgs) Handles lbl_WhySeperate.MouseLeave
        lbl_WhySeperate.ForeColor = Color.White
    End Sub

    Private Sub lbl_WhySeperate_MouseDown(sender As Object, e As EventArgs) Handles lbl_WhySeperate.MouseDown
        lbl_WhySeperate.ForeColor = Color.Blue
    End Sub

    Private Sub lbl_WhySeperate_MouseUp(sender As Object, e As EventArgs) Handles lbl_WhySeperate.MouseUp
        lbl_WhySeperate.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Resets enemies, gates, sublevel properties and treasures, including the copies held on the
    ''' AddEnemy form, so the next sublevel starts from defaults.
    ''' </summary>
    Private Sub btn_ClearAllWidgets_Click(sender As Object, e As EventArgs)
        lst_Enemies.Items.Clear()
        lst_DEenemies.Items.Clear()
        lst_enemyCount.Items.Clear()
        lst_DEenemyCount.Items.Clear()

        DropTreasureCount = 0
        AddEnemy.lst_Enemies.Items.Clear()
        AddEnemy.lst_DEenemies.Items.Clear()


        enemyCountType = 0
        enemyCountTotal = 0
        lbl_enemycounts.Text = enemyCountType & " Types"
        lbl_enemytotal.Text = enemyCountTotal & " Total"
        btn_RemoveEnemy.Enabled = False

        Enemy = ""
        AddEnemy.NewEnemy = ""
        AddEnemy.EnemyCode = ""
        AddEnemy.DeadEndCode = ""
        DEenemy = ""
        DEcount = 0
        AddEnemy.countType = 0
        ' Copies the main form's "0 Types" label so the AddEnemy form shows the same count.
        AddEnemy.lbl_enemycounts.Text = Me.lbl_enemycounts.Text


        lst_Gates.Items.Clear()
        GateCount = 0
        lbl_gatecount.Text = GateCount & " Total"
        Gate = ""


        SublevelProperties.cmb_unit.SelectedIndex = 0
        SublevelProperties.cmb_light.SelectedIndex = 0
        SublevelProperties.cmb_skybox.SelectedIndex = 0
        SublevelProperties.num_roomcount.Value = 1
        SublevelProperties.num_ratio.Value = 0
        ' Dead ends reset to 50, while room count resets to 1 and the other numbers to 0.
        SublevelProperties.num_deadends.Value = 50
        SublevelProperties.num_wraithtimer.Value = 0
        SublevelProperties.chk_cloggedhole.Checked = False
        SublevelProperties.chk_geyser.Checked = False
        SublevelProperties.chk_seesaw.Checked = False
        SublevelProperties.chk_solidplane.Checked = False

        ' Moves each chosen treasure the combo no longer holds back into it before clearing, so
        ' index 0 exists when it is selected below.
        While lst_treasures.Items.Count > 0
            lst_treasures.SelectedIndex = 0
            If Not cmb_treasurelist.Items.Contains(lst_treasures.SelectedItem) Then cmb_treasurelist.Items.Add(lst_treasures.SelectedItem)
            lst_treasures.Items.Remove(lst_treasures.SelectedItem)

        End While
        ' Index 0 is valid because at least one treasure was moved back into the combo before this
        ' line.
        cmb_treasurelist.SelectedIndex = 0
        lst_treasures.Items.Clear()
        TreasureCount = 0
        lbl_treasurecount.Text = "0 Total"
        Treasure = ""

    End Sub

    Private Sub btn_removeAllSubs_Click(sender As Object, e As EventArgs)

        ' Only acts while a sublevel is selected; with items but no selection, nothing is cleared.
        If lst_sublevels.SelectedIndex >= 0 Then
            lst_sublevels.Items.Clear()
            lst_sublevels.SelectedIndex = -1
            txtCave.Text = ""
            txt_selectedSub.Text = ""
            btn_RemoveSelSub.Text = "Nothing to Remove"
            lst_Songs.Items.Clear()

            ' The Main template's varSubCount placeholder receives the now-empty list count,
            ' written as "0".
            Dim sCaveAmend As String = Main.Replace("varSubCount", lst_sublevels.Items.Count)
            txtCaveMain.Text = sCaveAmend

            txt_FullCave.Text = txtCaveMain.Text & vbNewLine & txtCave.Text


            ' The sublevel-count block restarts at 0, matching the counters reset below.
            txt_subcounted.Text = "{" & vbNewLine & vbTab & 0
            SublevelCounter = 0
            RealSublevelCounter = 0

            lbl_SublevelCount.Text = SublevelCounter
        End If
    End Sub

    Private Sub ExportToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExportToolStripMenuItem1.Click
        ' No export happens while SublevelCounter is below 1, even if txt_FullCave holds text.
        If SublevelCounter < 1 Then
            MsgBox("There are no sublevels.")
        Else
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                IO.File.WriteAllText(SaveFileDialog1.FileName, txt_FullCave.Text)
            End If
        End If
    End Sub

    Private Sub AddToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddToolStripMenuItem.Click
        Call AddNewSub()
    End Sub

    Private Sub RemoveSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveSelectedToolStripMenuItem.Click
        ' Needs a selected sublevel; with only one sublevel left, removing it leaves both lists
        ' and the cave text empty with nothing selected.
        If lst_sublevels.SelectedIndex >= 0 Then
            If lst_sublevels.Items.Count = 1 Then
                lst_sublevels.Items.Remove(lst_sublevels.SelectedItem)
                lst_Songs.Items.Remove(lst_Songs.SelectedItem)
                lst_Songs.SelectedIndex = -1
                lst_sublevels.SelectedIndex = -1
                txtCave.Text = ""
                txt_selectedSub.Text = ""
                btn_RemoveSelSub.Text = "Nothing to Remove"
            Else
                txtCave.Text = ""

                Dim sLine As String
                ' sCount is the count before removal; the loop below stops at sCount - 1, which is
                ' the count after removal, so every remaining sublevel is visited once.
                Dim sCount As Integer = lst_sublevels.Items.Count
                Dim iCount As Integer = lst_sublevels.SelectedIndex

                lst_sublevels.Items.Remove(lst_sublevels.SelectedItem)
                ' The song is removed by the saved index rather than the selected item, so the
                ' parallel list loses the entry at the same position.
                lst_Songs.Items.RemoveAt(iCount)
                lst_Songs.SelectedIndex = -1
                lst_sublevels.SelectedIndex = -1

                Dim ix As Integer = 0
                Do


                    lst_sublevels.SelectedIndex = ix
                    sLine = lst_sublevels.SelectedItem
                    ' Each stored sublevel must contain "{f002}"; the text before it is the
                    ' header, and without the marker IndexOf gives -1 and Substring throws.
                    Dim oldHeader As String = sLine.Substring(0, sLine.IndexOf("{f002}"))
                    ' Renumbers the header to the sublevel's new position: with three sublevels
                    ' and the first removed, the former second gets {f000} 4 0 and {f001} 4 0, the
                    ' former third 4 1.
                    sLine = sLine.Replace(oldHeader, "{" & vbNewLine & vbTab & "{f000} 4 " & ix & vbNewLine & vbTab & "{f001} 4 " & ix & vbNewLine & vbTab)
                    txtCave.Text = txtCave.Text & vbNewLine & sLine

                    ix += 1
                Loop Until ix = sCount - 1

                ' Removing the first sublevel selects the new first one; otherwise the one before
                ' the removed slot is selected, and its 1-based label equals iCount, so removing
                ' index 2 selects index 1 labelled "Remove Sublevel 2".
                If iCount = 0 Then
                    btn_RemoveSelSub.Text = "Remove Sublevel 1"
                    lst_sublevels.SelectedIndex = 0
                    lst_Songs.SelectedIndex = 0

                Else
                    btn_RemoveSelSub.Text = "Remove Sublevel " & iCount
                    lst_sublevels.SelectedIndex = iCount - 1
                    lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex
                End If


            End If

            Dim sCaveAmend As String = Main.Replace("varSubCount", lst_sublevels.Items.Count)
            txtCaveMain.Text = sCaveAmend

            txt_FullCave.Text = txtCaveMain.Text & vbNewLine & txtCave.Text

            ' SublevelCounter - 1 is computed before the decrement, so the counted block shows the
            ' new total.
            txt_subcounted.Text = "{" & vbNewLine & vbTab & SublevelCounter - 1
            SublevelCounter = SublevelCounter - 1
            RealSublevelCounter = RealSublevelCounter - 1
            lbl_SublevelCount.Text = SublevelCounter
        End If
    End Sub

    Private Sub ClearAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearAllToolStripMenuItem.Click
        ' Same reset as the clear-all button: only with a selection, and the template count
        ' becomes 0.
        If lst_sublevels.SelectedIndex >= 0 Then
            lst_sublevels.Items.Clear()
            lst_sublevels.SelectedIndex = -1
            txtCave.Text = ""
            txt_selectedSub.Text = ""
            btn_RemoveSelSub.Text = "Nothing to Remove"
            lst_Songs.Items.Clear()

            Dim sCaveAmend As String = Main.Replace("varSubCount", lst_sublevels.Items.Count)
            txtCaveMain.Text = sCaveAmend

            txt_FullCave.Text = txtCaveMain.Text & vbNewLine & txtCave.Text


            txt_subcounted.Text = "{" & vbNewLine & vbTab & 0
            SublevelCounter = 0
            RealSublevelCounter = 0

            lbl_SublevelCount.Text = SublevelCounter
        End If
    End Sub

    'SAVE TO VALUES
    Public Sub SaveVariablesToValue()
        ' Each value is stored as a String under its field name; numbers and flags are converted
        ' implicitly, and versionCount, EnemyCode and DeadEndCode come from the AddEnemy form.
        Dim projectData As New Dictionary(Of String, String) From {
            {"FirstTimeCheck", FirstTimeCheck},
            {"UnlimitedMsgBox", UnlimitedMsgBox},
            {"FirstTimeCheckSP", FirstTimeCheckSP},
            {"SPtop", SPtop},
            {"SPleft", SPleft},
            {"enemyCountType", enemyCountType},
            {"enemyCountTotal", enemyCountTotal},
            {"enemyCountFinal", enemyCountFinal},
            {"DropTreasureCount", DropTreasureCount},
            {"TreasureCount", TreasureCount},
            {"TreasureCountTotal", TreasureCountTotal},
            {"GateCount", GateCount},
            {"ODEcount", ODEcount},
            {"searchString", searchString},
            {"SublevelCounter", SublevelCounter},
            {"RealSublevelCounter", RealSublevelCounter},
            {"FirstTimeTest", FirstTimeTest},
            {"FirstTimeEditTest", FirstTimeEditTest},
            {"FirstTimeWraithTest", FirstTimeWraithTest},
            {"GeyserCheck", GeyserCheck},
            {"MusicCheck", MusicCheck},
            {"SkyboxCheck", SkyboxCheck},
            {"CloggedCheck", CloggedCheck},
            {"SolidPCheck", SolidPCheck},
            {"SeesawCheck", SeesawCheck},
            {"Enemy", Enemy},
            {"DEenemy", DEenemy},
            {"DEcount", DEcount},
            {"Gate", Gate},
            {"Treasure", Treasure},
            {"GateCode", GateCode},
            {"NewGate", NewGate},
            {"treasurename", treasurename},
            {"CaveMusicName", CaveMusicName},
            {"SaveAsCheck", SaveAsCheck},
            {"Totaka", Totaka},
            {"versionCount", AddEnemy.versionCount},
            {"EnemyCode", AddEnemy.EnemyCode},
            {"DeadEndCode", AddEnemy.DeadEndCode}
            }
        ' The path comes from SaveFileDialog2, so a file name must already be chosen there before
        ' this is called.
        Call FileSaveTools.SaveAllSettings(SaveFileDialog2.FileName, Me, projectData)
    End Sub


    'SAVE AS SETTINGS
    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' Saving and SaveAsCheck = 1 happen only after the dialog returns OK; a cancelled dialog
        ' leaves SaveAsCheck unchanged.
        If SaveFileDialog2.ShowDialog() = DialogResult.OK Then
            Call SaveVariablesToValue()

            SaveAsCheck = 1
        Else
            Exit Sub
        End If

    End Sub

End Class
End Namespace
