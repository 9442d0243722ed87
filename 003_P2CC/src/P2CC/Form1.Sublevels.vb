Imports System.Windows.Forms.LinkLabel

Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Public Sub AddNewSub() ' GENERIC FUNCTIONAL SUB - Handles what happens when you add a new sublevel
        ' Drop treasures from enemies and placed treasures are summed, so 2 drops plus 3 placed
        ' gives 5.
        TreasureCountTotal = DropTreasureCount + TreasureCount 'Define the treasure count variable
        'Gates and enemies are already counted for in their subs (Gate and Enemies), so no action needed to define their variables

        'The next chunk is a validation. Longer caves whose number exceeds 999 may cause problems
        If SublevelCounter = 999 Then
            ' At 999 nothing is added and no counters change.
            MessageBox.Show("Do you really 1000+ sublevels? (The answer Is no.)", "P2CC - Sublevel Maximum Reached", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        Else
            txtCave.Text = txtCave.Text + vbCrLf 'Creates a new line, this makes sure that if a "\n" is typed into
            'lst_Enemies or lst_Gates nothing breaks
            If chk_customEnemyCount.Checked = True Then
                ' The custom count overrides the counted total only for this sublevel's text.
                enemyCountFinal = num_enemycountTotal.Value
            End If
            If chk_customEnemyCount.Checked = False Then
                enemyCountFinal = enemyCountTotal
            End If
            ' The Replace order matters because some placeholders are prefixes of others.
            ' "varMusicName" must come before "varMusic", "varTreasureCountTotal" before
            ' "varTreasureCount", and "varGateCount" before "varGate". Otherwise the shorter name
            ' would match first and leave "Name", "Total" or "Count" behind in the text. Each
            ' later Replace also scans text inserted by earlier ones. varCurrentSub is zero-based
            ' and varSubCount is one-based, so the third sublevel gets 2 and 3.
            Dim NewSublevel As String = Sublevel.Replace("varMusicName", CStr(SublevelProperties.cmb_music.SelectedItem)).Replace("varCurrentSub", SublevelCounter).Replace("varEnemyCount", enemyCountFinal).Replace("varTypeEnemyCount", enemyCountType).Replace("varGeyser", GeyserCheck).Replace("varMusic", MusicCheck).Replace("varUnit", txt_unitfile.Text).Replace("varLight", txt_lightfile.Text).Replace("varSkybox", SkyboxCheck).Replace("varEnemy", Enemy).Replace("varDEenemy", DEenemy).Replace("varDEcount", DEcount).Replace("varRoomCount", SublevelProperties.num_roomcount.Value).Replace("varRatio", SublevelProperties.num_ratio.Value).Replace("varClogged", CloggedCheck).Replace("varSolidPlane", SolidPCheck).Replace("varDeadEnds", SublevelProperties.num_deadends.Value).Replace("varWraithTimer", SublevelProperties.num_wraithtimer.Value).Replace("varTreasureCountTotal", TreasureCountTotal).Replace("varTreasureCount", TreasureCount).Replace("varGateCount", GateCount).Replace("varSeesaw", SeesawCheck).Replace("varGate", Gate).Replace("varTreasure", Treasure).Replace("varODE", "").Replace("varCountODE", "").Replace("varSubCount", SublevelCounter + 1)
            'This block of code replaces any placeholder words with that value
            '(This allows you to changes dimensions and such in "front-end" without having to recopile the program)
            Dim NewCave As String = Main.Replace("varSubCount", RealSublevelCounter + 1)
            ' lst_Songs gets exactly one entry per sublevel at the same index as lst_sublevels;
            ' selection and removal both assume the two lists stay aligned.
            lst_Songs.Items.Add(CaveMusicName)
            txtCaveMain.Text = NewCave '(except for the Sublevel counter in the Main and this, as the sublevel variable was
            lst_sublevels.Items.Add(NewSublevel) 'already replaced with the top code if the sublevel was created
            txtCave.Text = txtCave.Text + NewSublevel 'mutliple times)
            ' Shows the number the next sublevel will take; it is computed before the counter is
            ' incremented.
            txt_subcounted.Text = "{" + vbCrLf + vbTab + CStr(SublevelCounter + 1)
            txt_FullCave.Text = txtCaveMain.Text + vbCrLf + txtCave.Text
            SublevelCounter = SublevelCounter + 1 'Adds 1 to the current sublevel counter
            RealSublevelCounter = RealSublevelCounter + 1
            lbl_SublevelCount.Text = SublevelCounter 'Makes the label match
            ' The last item is the sublevel just added.
            Dim SelectedNewSub = lst_sublevels.Items.Count - 1 'This count starts with the initial sublevel being 0
            lst_sublevels.SelectedIndex = SelectedNewSub 'Auto selects the new sublevel
            ' The button label is one-based while the list index is zero-based.
            btn_RemoveSelSub.Text = "Remove Sublevel " + CStr(lst_sublevels.SelectedIndex + 1) 'This will need to be changed any time a sublevel is selected
            lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex

            ' Only treasures are cleared per sublevel. Enemies and gates stay unless the clear-all
            ' box is checked.
            While lst_treasures.Items.Count > 0
                lst_treasures.SelectedIndex = 0
                lst_treasures.Items.Remove(lst_treasures.SelectedItem)
            End While
            TreasureCount = 0
            lbl_treasurecount.Text = "0 Total"
            Treasure = "" 'Clears the treasure variable to avoid them being copied in subsequent sublevels
            'END HANDLING COMPLETED SUBLEVEL
        End If

        '2nd handling cycle, remove widgets
        If chk_clearAllWidgets.Checked = True Then
            ' This runs even when the sublevel limit blocked the add.
            ClearEverything()
        End If
    End Sub


    Private Sub btn_RemoveSelSub_Click(sender As Object, e As EventArgs) Handles btn_RemoveSelSub.Click
        ' With nothing selected, no list or counter is touched.
        If lst_sublevels.SelectedIndex < 0 Then Exit Sub
        'Codeblock Synopsis:
        'This creates a variable (itemAmount) that is the amount of sublevels when you click the remove sublevel button
        'Subsequently, the selected sublevel is removed
        '
        'Booleans are then used for different remove conditions:
        'If there is only 1 sublevel (no Index 0)
        'If there are 2 or more sublevels
        '
        'After, the first (and last, generally) remove function Is called, with the new main having the new amount of mudds Added
        'This Is due to the Main code beginning with "{f000} varSubCount" and "{f001} varSubCount", meaning mudds 0 and 1 are covered
        If lst_sublevels.Items.Count = 1 Then
            ' With one sublevel left there is nothing to renumber, so the cave text is simply
            ' emptied.
            lst_sublevels.Items.Remove(lst_sublevels.SelectedItem)
            lst_Songs.Items.Remove(lst_Songs.SelectedItem)
            lst_Songs.SelectedIndex = -1
            lst_sublevels.SelectedIndex = -1
            txtCave.Text = ""
            txt_selectedSub.Text = ""
            btn_RemoveSelSub.Text = "Nothing to Remove"
        Else
            txtCave.Text = ""
            Dim SublevelText As String
            ' The count is taken before the removal, so the loop runs itemAmount - 1 times, once
            ' per remaining sublevel.
            Dim itemAmount As Integer = lst_sublevels.Items.Count
            Dim OriginalSelected As Integer = lst_sublevels.SelectedIndex
            lst_sublevels.Items.Remove(lst_sublevels.SelectedItem)
            lst_Songs.Items.RemoveAt(OriginalSelected)
            lst_Songs.SelectedIndex = -1
            lst_sublevels.SelectedIndex = -1
            Dim SelectionCounter As Integer = 0
            Dim SublevelEdit As String
            Do While SelectionCounter <> itemAmount - 1
                lst_sublevels.SelectedIndex = SelectionCounter
                SublevelText = lst_sublevels.SelectedItem 'Entire sublevel
                ' Everything before "{f002}" is treated as the sublevel header and rebuilt with
                ' the new index. Every stored sublevel must contain "{f002}", or IndexOf returns
                ' -1 and Substring throws.
                SublevelEdit = SublevelText.Substring(0, SublevelText.IndexOf("{f002}"))
                ' Only the text copied into txtCave is renumbered; the list items keep their old
                ' headers, so each rebuild renumbers from scratch. Removing sublevel 2 of 3 gives
                ' the remaining ones f000/f001 values 0 and 1.
                SublevelText = SublevelText.Replace(SublevelEdit, "{" + vbCrLf + vbTab + "{f000} 4 " + CStr(SelectionCounter) + vbCrLf + vbTab + "{f001} 4 " + CStr(SelectionCounter) + vbCrLf + vbTab)
                txtCave.Text = txtCave.Text + vbCrLf + SublevelText
                SelectionCounter = SelectionCounter + 1
            Loop
            ' Selection moves to the sublevel before the removed one, or stays at the first.
            ' Removing index 2 selects index 1 and the button reads "Remove Sublevel 2".
            If OriginalSelected = 0 Then
                btn_RemoveSelSub.Text = "Remove Sublevel 1"
                lst_sublevels.SelectedIndex = 0
                lst_Songs.SelectedIndex = 0
            Else
                btn_RemoveSelSub.Text = "Remove Sublevel " + CStr(OriginalSelected)
                lst_sublevels.SelectedIndex = OriginalSelected - 1
                lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex
            End If

        End If

        ' The main block's sublevel count comes from the remaining list items. It does not come
        ' from the counters.
        Dim NewCave As String = Main.Replace("varSubCount", lst_sublevels.Items.Count)
        txtCaveMain.Text = NewCave
        txt_FullCave.Text = txtCaveMain.Text + vbCrLf + txtCave.Text
        ' Computed before the decrement so it shows the same value SublevelCounter holds
        ' afterwards. Both counters drop by one in either branch, which keeps them equal to the
        ' list count.
        txt_subcounted.Text = "{" + vbCrLf + vbTab + CStr(SublevelCounter - 1)
        SublevelCounter = SublevelCounter - 1 'Subtracts 1 to the current sublevel counter
        RealSublevelCounter = RealSublevelCounter - 1
        lbl_SublevelCount.Text = SublevelCounter 'Makes the label match
    End Sub

    Private Sub btn_AddSublevel_Click(sender As Object, e As EventArgs) Handles btn_AddSublevel.Click
        AddNewSub()
    End Sub

    ''' <summary>
    ''' Property flags are stored as 1 or 0 because they are written straight into the template
    ''' text.
    ''' </summary>
    Private Sub chk_geyser_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.chk_geyser.Checked = True Then
            GeyserCheck = 1
        Else
            GeyserCheck = 0
        End If
    End Sub

    ''' <summary>
    ''' The three music handlers share one body and read all three options. Whichever one fires,
    ''' MusicCheck ends up the same: normal 0, none 1, rest 2. Only normal music enables the song
    ''' list.
    ''' </summary>
    Friend Sub opt_musicnormal_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.opt_musicnormal.Checked = True Then
            MusicCheck = 0
            SublevelProperties.cmb_music.Enabled = True
        ElseIf SublevelProperties.opt_musicrest.Checked = True Then
            MusicCheck = 2
            SublevelProperties.cmb_music.Enabled = False
        ElseIf SublevelProperties.opt_musicnone.Checked = True Then
            MusicCheck = 1
            SublevelProperties.cmb_music.Enabled = False
        End If

    End Sub

    Friend Sub opt_musicrest_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.opt_musicnormal.Checked = True Then
            MusicCheck = 0
            SublevelProperties.cmb_music.Enabled = True
        ElseIf SublevelProperties.opt_musicrest.Checked = True Then
            MusicCheck = 2
            SublevelProperties.cmb_music.Enabled = False
        ElseIf SublevelProperties.opt_musicnone.Checked = True Then
            MusicCheck = 1
            SublevelProperties.cmb_music.Enabled = False
        End If
    End Sub

    Friend Sub opt_musicnone_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.opt_musicnormal.Checked = True Then
            MusicCheck = 0
            SublevelProperties.cmb_music.Enabled = True
        ElseIf SublevelProperties.opt_musicrest.Checked = True Then
            MusicCheck = 2
            SublevelProperties.cmb_music.Enabled = False
        ElseIf SublevelProperties.opt_musicnone.Checked = True Then
            MusicCheck = 1
            SublevelProperties.cmb_music.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enemy state lives both here and on AddEnemy, so both copies are cleared together to keep
    ''' counts and labels in step.
    ''' </summary>
    Private Sub btn_EnemyClear_Click(sender As Object, e As EventArgs) Handles btn_EnemyClear.Click
        lst_Enemies.Items.Clear()
        lst_DEenemies.Items.Clear()
        lst_enemyCount.Items.Clear()
        lst_DEenemyCount.Items.Clear()
        ' DropTreasureCount is reset with the enemies because it feeds TreasureCountTotal when the
        ' next sublevel is added.
        DropTreasureCount = 0
        AddEnemy.lst_Enemies.Items.Clear()
        AddEnemy.lst_DEenemies.Items.Clear()
        enemyCountType = 0
        enemyCountTotal = 0
        lbl_enemycounts.Text = CStr(enemyCountType) + " Types"
        lbl_enemytotal.Text = CStr(enemyCountTotal) + " Total"
        btn_RemoveEnemy.Enabled = False 'This button allows for individual deletion of enemies in the lst boxes,
        'Since they were removed, the button is disabled
        Enemy = ""
        AddEnemy.NewEnemy = ""
        AddEnemy.EnemyCode = ""
        AddEnemy.DeadEndCode = ""
        DEenemy = ""
        DEcount = 0
        AddEnemy.countType = 0
        AddEnemy.lbl_enemycounts.Text = lbl_enemycounts.Text
    End Sub

    Private Sub chk_cloggedhole_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.chk_cloggedhole.Checked = True Then
            CloggedCheck = 1
        Else
            CloggedCheck = 0
        End If
    End Sub

    Private Sub chk_solidplane_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.chk_solidplane.Checked = True Then
            SolidPCheck = 1
        Else
            SolidPCheck = 0
        End If
    End Sub

    Private Sub chk_seesaw_CheckedChanged(sender As Object, e As EventArgs)
        If SublevelProperties.chk_seesaw.Checked = True Then
            SeesawCheck = 1
        Else
            SeesawCheck = 0
        End If
    End Sub

    Private Sub btn_gateHelp_Click(sender As Object, e As EventArgs)
        MessageBox.Show("For reference: the first vanilla gate has 16,000 HP. With 47 flowered Red Pikmin, this takes about 47 seconds. By dividing, this means that one flowered Red Pikmin does approximately 7 damage every second.", "P2CC - Gate HP Help", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
    End Sub

    Private Sub btn_AddGate_Click(sender As Object, e As EventArgs) Handles btn_AddGate.Click
        Dim gateHP As String = 0 'The player-entered HP of the gate
        ' Every gate added here is written with weight 0.
        Dim gateWeight As String = 0 'The weight of every gate (vanilla uses 1)
        Dim UserChoice As String 'A variable for the input box
        Do
            UserChoice = InputBox("How much health do you want your gate to have?", "P2CC - Your Gate's Health")
            'Open a new input box, allow the user to enter a value for the gate health, then check if it's a number
            gateHP = UserChoice
            ' InputBox returns an empty string both for Cancel and for OK with no text, and both
            ' end the prompt.
            If UserChoice = "" Then 'If the user presses cancel, then stop running the rest of the program
                Exit Do
            ElseIf IsNumeric(UserChoice) Then
                Exit Do
            Else
                MsgBox("Please enter a number!")
                Continue Do
            End If
        Loop
        If UserChoice = "" Then Exit Sub 'Stop running the below code
        GateCount = GateCount + 1
        lbl_gatecount.Text = CStr(GateCount) + " Total"
        ' Each gate entry is the word "gate" and the HP on one line, then the weight on the next.
        GateCode = "gate " + gateHP + vbCrLf + gateWeight
        ' Gate and GateCount grow together, and the clear button resets both.
        Gate = Gate + GateCode + vbCrLf
        lst_Gates.Items.Add("Gate with " + gateHP + " HP and a weight of " + gateWeight)
    End Sub

    Private Sub btn_GateClear_Click(sender As Object, e As EventArgs) Handles btn_GateClear.Click
        lst_Gates.Items.Clear()
        GateCount = 0
        lbl_gatecount.Text = CStr(GateCount) + " Total"
        Gate = "" 'Re-defines the gate variable so all added gates are removed
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs)
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' WriteAllText overwrites any existing file and writes UTF-8 without a byte order
            ' mark.
            System.IO.File.WriteAllText(SaveFileDialog1.FileName, txt_FullCave.Text)
        End If
    End Sub

    Private Sub btn_GeyserHelp_Click(sender As Object, e As EventArgs)
        MessageBox.Show("You do not need to check this box if this is your last sublevel. Checking this box on the last sublevel will not add a second geyser, nor will the last sublevel contain a hole.", "P2CC - Geyser Help", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
    End Sub

    Private Sub btn_SubProperties_Click(sender As Object, e As EventArgs) Handles btn_SubProperties.Click
        'This is an attempt at making a smooth transition when Sublevel Properties is opened
        Dim fadeIn As New SublevelFadeIn()
        fadeIn.ParentForm = Me
        Cursor = Cursors.AppStarting
        ' The window is made transparent before it is shown so it can fade in instead of appearing
        ' at full opacity.
        SublevelProperties.Opacity = 0
        SublevelProperties.Visible = 1
        ' The position is recorded only on the first open. Every later open restores that same
        ' location.
        If FirstTimeCheckSP = 0 Then
            'Record the location of the window (for user set positions)
            SPtop = SublevelProperties.Location.Y
            SPleft = SublevelProperties.Location.X
            FirstTimeCheckSP = 1
        End If
        If FirstTimeCheckSP = 1 Then 'This activates
            SublevelProperties.Top = SPtop
            SublevelProperties.Left = SPleft
        End If
        ' These buttons are disabled while the properties window is open.
        btn_AddEnemy.Enabled = False
        btn_SubProperties.Enabled = False
        ' A new timer is created on every open. Attaching the Tick handler after Start still works
        ' because a Windows Forms timer ticks on the UI thread, which is busy until this method
        ' returns.
        fadeIn.FadeTimer = New Timer
        fadeIn.FadeTimer.Interval = 1

        fadeIn.FadeTimer.Start()
        'Start animating
        AddHandler fadeIn.FadeTimer.Tick, AddressOf fadeIn.HandleTick
    End Sub

    Private Sub btn_gateHelp_Click_1(sender As Object, e As EventArgs) Handles btn_gateHelp.Click
        MessageBox.Show("Every time they hit a gate, Red Pikmin deal 15 damage points, Purple Pikmin deal 20 damge points and the rest deal 10 damge points. As an in-game reference; the very first vanilla gate has 16,000 health points and takes about 47 seconds to take down with flowered Red Pikmin - meaning they attack faster than leaf Pikmin.", "P2CC - Gate HP Help", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
    End Sub
End Class
End Namespace
