' Lets the user edit one sublevel's settings in a secondary form. Each change handler copies the
' new value straight into Form1's fields and text boxes, so the Done button saves nothing and only
' swaps which form is shown. Load runs the other way, reading Form1's stored values back into the
' controls. Setting a control in code raises its change handler, so each restore also writes the
' same value back to Form1. The light, skybox and music lists are restored by the stored index, so
' that index text must match each list's item order.
Namespace P2CC
Public Class SublevelProperties

    ''' <summary>
    ''' Hides this form by fading it out while Form1 fades back in, driven by two timers that run
    ''' side by side. Settings were already mirrored into Form1 by the change handlers, so nothing
    ''' is copied here.
    ''' </summary>
    Private Sub btn_Done_Click(sender As Object, e As EventArgs) Handles btn_Done.Click
        ' Form1 is made visible at zero opacity, so it appears only through the fade-in below.
        Form1.Opacity = 0
        Form1.Visible = True
        Dim i As Integer
        ' The counter starts at 1, so the first 20 ms tick brings it to 0 and begins the fade-in
        ' phase. This gives one tick of delay before Form1 starts to show.
        Dim texttimer As New Timer
        i = 1
        texttimer.Interval = 20
        texttimer.Start()
        ' The lambdas capture texttimer and i, so the same timer instance drives both the delay
        ' and the fade-in.
        AddHandler texttimer.Tick, Sub ()
                                       i -= 1
                                       If i = 0 Then
                                           texttimer.Stop()
                                           texttimer.Interval = 20
                                           texttimer.Start()
                                           ' This second Tick handler is added to the same timer.
                                           ' From here on, each tick runs both handlers.
                                           AddHandler texttimer.Tick, Sub ()
                                                                          ' Ten steps of 0.1 take Form1 from 0 to 1.
                                                                          Form1.Opacity += 0.1
                                                                          ' This form is hidden on the first fade-in step. Its
                                                                          ' own opacity timer keeps running on the hidden
                                                                          ' form.
                                                                          Me.Visible = False
                                                                          ' The fade-in only ends, and Form1's two buttons are
                                                                          ' only re-enabled, once this check sees an opacity
                                                                          ' of 1.
                                                                          If Form1.Opacity = 1 Then
                                                                              texttimer.Stop()
                                                                              ' Re-enabling these Form1 buttons is the last step
                                                                              ' of the hand-back to the main form.
                                                                              Form1.btn_SubProperties.Enabled = True
                                                                              Form1.btn_AddEnemy.Enabled = True
                                                                          End If
                                                                      End Sub
                                       End If
                                   End Sub
        ' Disabling Done stops a second click from starting another pair of timers while the fades
        ' run.
        btn_Done.Enabled = False

        ' Opacity is reset to 1 first, so the fade-out always starts from fully opaque.
        Me.Opacity = 1
        Dim opacitytimer As New Timer
        opacitytimer.Interval = 1
        opacitytimer.Start()
        AddHandler opacitytimer.Tick, Sub ()
                                          ' From 1, steps of 0.028 need 36 ticks to reach zero or
                                          ' below (36 × 0.028 = 1.008).
                                          Me.Opacity -= 0.028
                                          If Me.Opacity <= 0 Then
                                              opacitytimer.Stop()
                                              ' The last step can go slightly below zero, so
                                              ' opacity is set to exactly 0 before the timer
                                              ' stops.
                                              Me.Opacity = 0
                                          End If
                                      End Sub
    End Sub

    Private Sub btn_GeyserHelp_Click(sender As Object, e As EventArgs) Handles btn_GeyserHelp.Click
        MessageBox.Show("Regardless of if this is checked or not, the final sublevel will always have a geyser. This is only for things like rest sublevels where there is both a continuation hole and an escape geyser.", "P2CC - Geyser Help", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
    End Sub

    Private Sub btn_Waterwraith_Click(sender As Object, e As EventArgs) Handles btn_Waterwraith.Click
        MessageBox.Show("This timer will not do anything unless a waterwraith is set to spawn.", "P2CC - Waterwraith Note", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
    End Sub

    ''' <summary>
    ''' Maps the skybox list position to the name stored in Form1.SkyboxCheck. It also copies that
    ''' name and the position into Form1's text boxes, and Load later selects the same position
    ''' again.
    ''' </summary>
    Private Sub cmb_skybox_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cmb_skybox.SelectedIndexChanged
        ' Only positions 0 to 6 set a name. Any other index, such as -1 when nothing is selected,
        ' leaves SkyboxCheck as it was, but that old value and the new index are still written
        ' below.
        If cmb_skybox.SelectedIndex = 0 Then
            Form1.SkyboxCheck = "none"
        ElseIf cmb_skybox.SelectedIndex = 1 Then
            Form1.SkyboxCheck = "build"
        ElseIf cmb_skybox.SelectedIndex = 2 Then
            Form1.SkyboxCheck = "flooring"
        ElseIf cmb_skybox.SelectedIndex = 3 Then
            Form1.SkyboxCheck = "hiroba"
        ElseIf cmb_skybox.SelectedIndex = 4 Then
            Form1.SkyboxCheck = "ice"
        ElseIf cmb_skybox.SelectedIndex = 5 Then
            Form1.SkyboxCheck = "tatami"
        ElseIf cmb_skybox.SelectedIndex = 6 Then
            Form1.SkyboxCheck = "test"
        End If
        Form1.txt_skybox.Text = Form1.SkyboxCheck
        ' The integer index is stored as text. Load turns it back into an integer when it assigns
        ' SelectedIndex.
        Form1.txt_skyboxindex.Text = cmb_skybox.SelectedIndex
    End Sub

    ''' <summary>
    ''' Each feature checkbox is stored in Form1 as a 1/0 flag rather than a Boolean. Load reads the
    ''' flags back by comparing them with 1.
    ''' </summary>
    Private Sub chk_solidplane_CheckedChanged(sender As Object, e As EventArgs) Handles chk_solidplane.CheckedChanged
        If chk_solidplane.Checked = True Then
            Form1.SolidPCheck = 1
        Else
            Form1.SolidPCheck = 0
        End If
    End Sub

    Private Sub chk_cloggedhole_CheckedChanged(sender As Object, e As EventArgs) Handles chk_cloggedhole.CheckedChanged
        If chk_cloggedhole.Checked = True Then
            Form1.CloggedCheck = 1
        Else
            Form1.CloggedCheck = 0
        End If
    End Sub

    Private Sub chk_seesaw_CheckedChanged(sender As Object, e As EventArgs) Handles chk_seesaw.CheckedChanged
        If chk_seesaw.Checked = True Then
            Form1.SeesawCheck = 1
        Else
            Form1.SeesawCheck = 0
        End If
    End Sub

    ''' <summary>
    ''' The geyser flag is stored whatever the final sublevel does; the help text says this flag
    ''' matters only for sublevels other than the last.
    ''' </summary>
    Private Sub chk_geyser_CheckedChanged(sender As Object, e As EventArgs) Handles chk_geyser.CheckedChanged
        If chk_geyser.Checked = True Then
            Form1.GeyserCheck = 1
        Else
            Form1.GeyserCheck = 0
        End If
    End Sub

    ''' <summary>
    ''' This form is hidden by making it fully transparent, not by setting Visible. It stays loaded
    ''' and is disabled so it takes no input while UnitDesigner is shown.
    ''' </summary>
    Private Sub btn_OpenUnitDesigner_Click(sender As Object, e As EventArgs) Handles btn_OpenUnitDesigner.Click
        Me.Opacity = 0
        Me.Enabled = False
        UnitDesigner.Visible = True
    End Sub

    ''' <summary>
    ''' The label acts like a link: light blue on hover, blue while pressed, and white on leave or
    ''' release.
    ''' </summary>
    Private Sub lbl_WhySeperate_MouseEnter(sender As Object, e As EventArgs) Handles lbl_WhySeperate.MouseEnter
        lbl_WhySeperate.ForeColor = Color.LightBlue
    End Sub

    Private Sub lbl_WhySeperate_MouseLeave(sender As Object, e As EventArgs) Handles lbl_WhySeperate.MouseLeave
        lbl_WhySeperate.ForeColor = Color.White
    End Sub

    Private Sub lbl_WhySeperate_MouseDown(sender As Object, e As MouseEventArgs) Handles lbl_WhySeperate.MouseDown
        lbl_WhySeperate.ForeColor = Color.Blue
    End Sub

    Private Sub lbl_WhySeperate_MouseUp(sender As Object, e As MouseEventArgs) Handles lbl_WhySeperate.MouseUp
        lbl_WhySeperate.ForeColor = Color.White
    End Sub

    Private Sub lbl_WhySeperate_Click(sender As Object, e As EventArgs) Handles lbl_WhySeperate.Click
        MsgBox("The unit determines the actual landscapes that spawn in the sublevel, so this is probably the most important part. Each unit file lists particular rooms that it wants to contain, and the theme of these rooms is determinable by looking at what's in the name of the unit file. Something with 'tsuchi' in it would be Dirt, if it were 'renga' it would be the infrequent snowy bricks theme. At the start of each unit file is a number, and it goes from 1 all the way to 7. This is the total amount of unique rooms that will spawn with that unit file. The 'maximum rooms' setting decides how many will spawn, but if I were to select a unit file with 3 at the start and maximum rooms to 4, I would most likely get all three of the unique rooms plus another one randomly chosen from those three rooms. Basically, if you want more RNG in your sublevel, make maximum rooms higher than the first number in your unit file. High maximum room limits such as 6 or more will take longer than usual to load." & vbCrLf & vbCrLf & "NOTE: Not all of these have been tested and so some may be subject to crash! If your cave crashes on any particular sublevel, change this first. Check the Pikmin TKB for a list of all working unit files. For a tutorial on how to change the unit file manually, check Talteren's second Cave Creator Preview video.")
    End Sub

    Private Sub btn_RatioHelp_Click(sender As Object, e As EventArgs) Handles btn_RatioHelp.Click
        MsgBox("0 being only rooms and 1 being absurdly long corridors and perhaps crazy labyrinths (only if there is more than one room)." & vbCrLf & vbCrLf & "NOTE: If you see your room count decreasing then it means that you have a ratio too high. Try setting the ratio lower if you want more rooms. The most rooms you can have without the game crashing is 12 if this ratio is set to 0. The higher you set the ratio, the more corridor complexes will spawn and therefore, the less rooms should be allowed to spawn to keep the cave from crashing.")
    End Sub

    ''' <summary>
    ''' Sets the highest allowed room count from the corridor ratio, so that higher ratios allow
    ''' fewer rooms. If Maximum drops below the current room count, NumericUpDown lowers the count
    ''' to fit. That raises num_roomcount_ValueChanged, which copies the lower count to Form1.
    ''' </summary>
    Private Sub num_ratio_ValueChanged(sender As Object, e As EventArgs) Handles num_ratio.ValueChanged
        ' Each band includes its upper bound and excludes its lower bound. For example, 0.85 is in
        ' the (0.8, 0.9] band and gives a maximum of 4, and 0.2 is in the (0.1, 0.3] band and
        ' gives 10.
        If num_ratio.Value <= 1 And num_ratio.Value > 0.95 Then
            num_roomcount.Maximum = 2
        ElseIf num_ratio.Value <= 0.95 And num_ratio.Value > 0.9 Then
            num_roomcount.Maximum = 3
        ElseIf num_ratio.Value <= 0.9 And num_ratio.Value > 0.8 Then
            num_roomcount.Maximum = 4
        ElseIf num_ratio.Value <= 0.8 And num_ratio.Value > 0.7 Then
            num_roomcount.Maximum = 5
        ElseIf num_ratio.Value <= 0.7 And num_ratio.Value > 0.6 Then
            num_roomcount.Maximum = 6
        ElseIf num_ratio.Value <= 0.6 And num_ratio.Value > 0.5 Then
            num_roomcount.Maximum = 7
        ElseIf num_ratio.Value <= 0.5 And num_ratio.Value > 0.4 Then
            num_roomcount.Maximum = 8
        ElseIf num_ratio.Value <= 0.4 And num_ratio.Value > 0.3 Then
            num_roomcount.Maximum = 9
        ElseIf num_ratio.Value <= 0.3 And num_ratio.Value > 0.1 Then
            num_roomcount.Maximum = 10
        ElseIf num_ratio.Value <= 0.1 And num_ratio.Value > 0.09 Then
            num_roomcount.Maximum = 11
        ElseIf num_ratio.Value <= 0.09 Then
            ' A ratio of 0.09 or less, including 0, allows the largest count, 12. A ratio above 1
            ' matches no band and leaves Maximum unchanged.
            num_roomcount.Maximum = 12
        End If

        ' The ratio is copied to Form1 after the room limit is set, whichever band matched.
        Form1.txt_ratio.Value = num_ratio.Value
    End Sub

    ''' <summary>
    ''' Turns the selected label into a music file name through separate If tests on the label text.
    ''' A label not in the table leaves CaveMusicName unchanged, but the current name and index are
    ''' still written out at the end.
    ''' </summary>
    Private Sub cmb_music_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cmb_music.SelectedIndexChanged
        '' Concrete ''
        If cmb_music.SelectedItem = "Concrete 1.0" Then
            ' Some file names here end with a space, and they are stored exactly as written.
            Form1.CaveMusicName = "caveconc_00_0.cnd "
        End If
        If cmb_music.SelectedItem = "Concrete 1.1" Then
            Form1.CaveMusicName = "caveconc_00_1.cnd"
        End If
        If cmb_music.SelectedItem = "Electricity 1.0" Then
            Form1.CaveMusicName = "caveconc_05_0.cnd "
        End If
        If cmb_music.SelectedItem = "Electricity 1.1" Then
            Form1.CaveMusicName = "caveconc_05_1.cnd"
        End If
        If cmb_music.SelectedItem = "Concrete 2.0" Then
            Form1.CaveMusicName = "caveconc_10_0.cnd"
        End If
        If cmb_music.SelectedItem = "Concrete 2.1" Then
            Form1.CaveMusicName = "caveconc_10_1.cnd"
        End If
        '' Glass ''
        If cmb_music.SelectedItem = "Yard 1.0" Then
            Form1.CaveMusicName = "caveglass_00_0.cnd "
        End If
        If cmb_music.SelectedItem = "Yard 1.1" Then
            Form1.CaveMusicName = "caveglass_10_0.cnd "
        End If
        '' Metal ''
        If cmb_music.SelectedItem = "Metal 1.0" Then
            Form1.CaveMusicName = "cavemetal_00_0.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 1.1" Then
            Form1.CaveMusicName = "cavemetal_00_1.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 1.2" Then
            Form1.CaveMusicName = "cavemetal_00_2.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 1.3" Then
            Form1.CaveMusicName = "cavemetal_00_3.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 1.4" Then
            Form1.CaveMusicName = "cavemetal_00_4.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 2.1" Then
            Form1.CaveMusicName = "cavemetal_05_0.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 2.2" Then
            Form1.CaveMusicName = "cavemetal_05_1.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 2.3" Then
            Form1.CaveMusicName = "cavemetal_05_2.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 2.4" Then
            Form1.CaveMusicName = "cavemetal_05_3.cnd"
        End If
        ' The mapping is per label, not derived from the label's numbers: "Metal 2.0" maps to the
        ' _05_4 file, while "Metal 2.1" maps to _05_0.
        If cmb_music.SelectedItem = "Metal 2.0" Then
            Form1.CaveMusicName = "cavemetal_05_4.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 3.0" Then
            Form1.CaveMusicName = "cavemetal_10_0.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 3.2" Then
            Form1.CaveMusicName = "cavemetal_10_1.cnd "
        End If
        If cmb_music.SelectedItem = "Metal 3.3" Then
            Form1.CaveMusicName = "cavemetal_10_2.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 3.4" Then
            Form1.CaveMusicName = "cavemetal_10_3.cnd"
        End If
        If cmb_music.SelectedItem = "Metal 3.1" Then
            Form1.CaveMusicName = "cavemetal_10_4.cnd"
        End If
        '' Rest ''
        If cmb_music.SelectedItem = "Rest" Then
            Form1.CaveMusicName = "caverelax.cnd "
        End If
        '' Soil ''
        If cmb_music.SelectedItem = "Soil 1.0" Then
            Form1.CaveMusicName = "cavesoil_00_0.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 1.1" Then
            Form1.CaveMusicName = "cavesoil_00_1.cnd"
        End If
        If cmb_music.SelectedItem = "Soil 1.2" Then
            Form1.CaveMusicName = "cavesoil_00_2.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 1.3" Then
            Form1.CaveMusicName = "cavesoil_00_3.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 1.4" Then
            Form1.CaveMusicName = "cavesoil_00_4.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 2.0" Then
            Form1.CaveMusicName = "cavesoil_05_0.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 2.1" Then
            Form1.CaveMusicName = "cavesoil_05_1.cnd"
        End If
        If cmb_music.SelectedItem = "Soil 2.2" Then
            Form1.CaveMusicName = "cavesoil_05_2.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 2.3" Then
            Form1.CaveMusicName = "cavesoil_05_3.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 2.4" Then
            Form1.CaveMusicName = "cavesoil_05_4.cnd "
        End If
        If cmb_music.SelectedItem = "Soil 3.1" Then
            Form1.CaveMusicName = "cavesoil_10_0.cnd"
        End If
        If cmb_music.SelectedItem = "Soil 3.2" Then
            Form1.CaveMusicName = "cavesoil_10_1.cnd"
        End If
        If cmb_music.SelectedItem = "Soil 3.3" Then
            Form1.CaveMusicName = "cavesoil_10_2.cnd"
        End If
        If cmb_music.SelectedItem = "Soil 3.0" Then
            Form1.CaveMusicName = "cavesoil_10_3.cnd"
        End If
        If cmb_music.SelectedItem = "Soil 3.4" Then
            Form1.CaveMusicName = "cavesoil_10_4.cnd"
        End If
        '' Tile ''
        If cmb_music.SelectedItem = "Tile 1.0" Then
            Form1.CaveMusicName = "cavetile_00_0.cnd"
        End If
        '' Toybox ''
        If cmb_music.SelectedItem = "Toybox 1.0" Then
            Form1.CaveMusicName = "cavetsumiki_00_0.cnd "
        End If
        '' New ''
        If cmb_music.SelectedItem = "Snow 1.0" Then
            Form1.CaveMusicName = "new_00_0.cnd "
        End If
        If cmb_music.SelectedItem = "Snow 2.0" Then
            Form1.CaveMusicName = "new_00_1.cnd "
        End If
        If cmb_music.SelectedItem = "Hole of Heroes" Then
            Form1.CaveMusicName = "new_01_0.cnd "
        End If
        If cmb_music.SelectedItem = "Tile 2.0" Then
            Form1.CaveMusicName = "new_02_0.cnd "
        End If
        If cmb_music.SelectedItem = "Giant Breadbug" Then
            Form1.CaveMusicName = "new_03_0.cnd "
        End If
        If cmb_music.SelectedItem = "Fire" Then
            Form1.CaveMusicName = "new_04_0.cnd "
        End If
        If cmb_music.SelectedItem = "Bulblax Kingdom" Then
            Form1.CaveMusicName = "new_05_0.cnd "
        End If
        If cmb_music.SelectedItem = "Snow 3.0" Then
            Form1.CaveMusicName = "new_06_0.cnd "
        End If
        If cmb_music.SelectedItem = "Snagret Hole" Then
            Form1.CaveMusicName = "new_07_0.cnd "
        End If
        If cmb_music.SelectedItem = "Toybox 2.0" Then
            Form1.CaveMusicName = "new_08_0.cnd "
        End If
        If cmb_music.SelectedItem = "Toybox 2.1" Then
            Form1.CaveMusicName = "new_08_1.cnd "
        End If


        Form1.txt_musicname.Text = Form1.CaveMusicName
        ' Load restores the music by this index, not by the file name, so the list order must stay
        ' stable.
        Form1.txt_musicindex.Text = cmb_music.SelectedIndex
    End Sub

    ''' <summary>
    ''' cmb_light is hidden and holds the lighting file names. This visible list shows descriptions
    ''' in the same order, but for light_blue.ini (file 20), which crashes the game and is not
    ''' offered, so descriptions from position 20 on name the next file.
    ''' </summary>
    Private Sub cmb_lightTranslated_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_lightTranslated.SelectedIndexChanged
        ' The hidden list has one more entry than this one. Positions 0 to 19 map one-to-one, and
        ' from 20 on the file index is one higher: position 20 gives file 21.
        Dim fileIndex As Integer = cmb_lightTranslated.SelectedIndex
        ' An index of -1 (no selection) stays -1, which clears the hidden list's selection too.
        If fileIndex >= 20 Then
            fileIndex += 1
        End If
        ' The hidden list must be selected before its Text is read below, or the old file name
        ' would be copied.
        cmb_light.SelectedIndex = fileIndex

        ' The file name goes to the cave text; the description's position is what Load selects
        ' again.
        Form1.txt_lightfile.Text = cmb_light.Text
        ' The description position is stored, not the file index. Restoring it in Load runs this
        ' handler again and redoes the shift.
        Form1.txt_lightindex.Text = cmb_lightTranslated.SelectedIndex

    End Sub

    ''' <summary>
    ''' Copies Form1's stored settings into this form's controls. Each assignment raises that
    ''' control's change handler, which writes the same value back to Form1.
    ''' </summary>
    Private Sub SublevelProperties_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Form1 turns the chosen music option into the sublevel's music code.
        AddHandler opt_musicnormal.CheckedChanged, AddressOf Form1.opt_musicnormal_CheckedChanged
        ' These Form1 handlers are added after the ones bound through Handles, so on each change
        ' Form1's handler runs after this form's own.
        AddHandler opt_musicrest.CheckedChanged, AddressOf Form1.opt_musicrest_CheckedChanged
        AddHandler opt_musicnone.CheckedChanged, AddressOf Form1.opt_musicnone_CheckedChanged
        ' The enemy total is copied whether or not the custom count is on, so the field shows
        ' Form1's value even while disabled.
        num_enemycountTotal.Value = Form1.num_enemycountTotal.Value
        ' Setting the checkbox raises chk_customEnemyCount_CheckedChanged, which enables or
        ' disables the total field and mirrors the state back to Form1.
        If Form1.chk_customEnemyCount.Checked = True Then
            chk_customEnemyCount.Checked = True
            num_enemycountTotal.Value = Form1.num_enemycountTotal.Value
        Else
            chk_customEnemyCount.Checked = False
        End If

        ' Flags other than 1 count as unchecked.
        If Form1.CloggedCheck = 1 Then
            chk_cloggedhole.Checked = True
        Else
            chk_cloggedhole.Checked = False
        End If

        If Form1.GeyserCheck = 1 Then
            chk_geyser.Checked = True
        Else
            chk_geyser.Checked = False
        End If

        If Form1.SeesawCheck = 1 Then
            chk_seesaw.Checked = True
        Else
            chk_seesaw.Checked = False
        End If

        If Form1.SolidPCheck = 1 Then
            chk_solidplane.Checked = True
        Else
            chk_solidplane.Checked = False
        End If

        '' Update elements to current values ''
        cmb_unit.SelectedItem = Form1.txt_unitfile.Text
        ' Assigning the description position makes the light handler select the matching hidden
        ' file entry and write both values back to Form1.
        cmb_lightTranslated.SelectedIndex = Form1.txt_lightindex.Text
        cmb_skybox.SelectedIndex = Form1.txt_skyboxindex.Text
        ' The room count is restored before the ratio. Setting the ratio next can lower the room
        ' limit and clamp this count, and the clamped value is then written back to Form1.
        num_roomcount.Value = Form1.txt_roomcount.Text
        num_ratio.Value = Form1.txt_ratio.Value
        num_deadends.Value = Form1.txt_deadendcount.Text
        ' These index assignments rely on implicit conversion from the stored text to Integer.
        cmb_music.SelectedIndex = Form1.txt_musicindex.Text
        ' Music type "0", "1" and "2" select normal, rest and none. Any other text leaves all
        ' three option buttons as they were.
        If Form1.txt_musictype.Text = "0" Then
            opt_musicnormal.Checked = True
        End If
        If Form1.txt_musictype.Text = "1" Then
            opt_musicrest.Checked = True
        End If
        If Form1.txt_musictype.Text = "2" Then
            opt_musicnone.Checked = True
        End If

        ' The waterwraith timer is restored last, and its change handler copies the value straight
        ' back.
        num_wraithtimer.Value = Form1.txt_waterwraithtimer.Value
    End Sub

    Private Sub btn_musicHelp_Click(sender As Object, e As EventArgs) Handles btn_musicHelp.Click
        MessageBox.Show("The following list of songs may seem confusing with the multitude of version (1.0, 1.1, 2.1, etc.). The songs with '.0' are, well obviously version 1 but also, they are the ones used in the vanilla game. There are some variants such as Toybox 2.1 that are also used in the vanilla game but are significantly more infrequent. Most of the variants are actually unused so you can make some pretty neat original dungeons with experimentation." _
                        & vbCrLf & vbCrLf &
                        "To make sure your music plays in your dungeon follow these steps:" & vbCrLf &
                        "    1.  Click 'Export Music File' and save your text file somwhere convenient." & vbCrLf &
                        "    2.  Open your Pikmin 2 root, go to User > Totaka and find your corresponding BgmList." & vbCrLf &
                        "            -   The file you change depends on the area your cave will be. If it's a cave in the Awakening Wood (forest_1 - forest_4), then you open up 'BgmList_Forest'." & vbCrLf &
                        "    3.  Open up the music file you saved earlier and copy all the text inside it." & vbCrLf &
                        "    4.  In the BgmList file, you will see either 3 or 4 sets of {braces}. Find the one that matches the cave you're replacing." & vbCrLf &
                        "            -   If I was replacing the third cave from Perplexing Pool, I would want to find the third set of {braces}." & vbCrLf &
                        "    5.  Select the contents within that set of braces (including the braces), remove it, and then paste the copied text from before." & vbCrLf &
                        "    6.  Save the file and play!", "P2CC - Music Help", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
    End Sub

    ''' <summary>
    ''' Answering Yes opens two reference pages with the system's default handler for web addresses.
    ''' Any other answer does nothing.
    ''' </summary>
    Private Sub btn_EnemyCountHelp_Click(sender As Object, e As EventArgs) Handles btn_EnemyCountHelp.Click
        Dim result As DialogResult = MessageBox.Show("This is in the case that you want to use spawn distribution weight. Spawn distribution weight is for more advanced level editors as its purpose is random spawn amounts. It is quite complicated and it's recommended that you check the TKB to learn it thoroughly before using it." _
            & vbCrLf & vbCrLf & "Would you like to visit both explanation pages?", "P2CC - Cave Name Note", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If result = DialogResult.Yes Then
            System.Diagnostics.Process.Start("http://pikmintkb.shoutwiki.com/wiki/Cave_definition_file#Amount")
            System.Diagnostics.Process.Start("http://pikmintkb.shoutwiki.com/wiki/Cave_spawning#Weighted_distribution")
        End If
    End Sub

    ''' <summary>
    ''' The total field can be edited only while custom count is checked, and the checkbox state is
    ''' mirrored to Form1's own checkbox.
    ''' </summary>
    Private Sub chk_customEnemyCount_CheckedChanged(sender As Object, e As EventArgs) Handles chk_customEnemyCount.CheckedChanged
        If chk_customEnemyCount.Checked = True Then
            num_enemycountTotal.Enabled = True
        End If
        If chk_customEnemyCount.Checked = False Then
            num_enemycountTotal.Enabled = False
        End If

        If chk_customEnemyCount.Checked = True Then
            Form1.chk_customEnemyCount.Checked = True
        Else
            Form1.chk_customEnemyCount.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Every value change is pushed to Form1 right away, so Form1 always holds the current total.
    ''' </summary>
    Private Sub num_enemycountTotal_ValueChanged(sender As Object, e As EventArgs) Handles num_enemycountTotal.ValueChanged
        Form1.num_enemycountTotal.Value = num_enemycountTotal.Value
    End Sub

    ''' <summary>
    ''' The unit is stored by its text, and Load selects it again by matching that text as a list
    ''' item.
    ''' </summary>
    Private Sub cmb_unit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_unit.SelectedIndexChanged
        Form1.txt_unitfile.Text = cmb_unit.Text
    End Sub

    ''' <summary>
    ''' This also runs when num_ratio_ValueChanged lowers the maximum and the count is clamped, so
    ''' Form1 gets the clamped value.
    ''' </summary>
    Private Sub num_roomcount_ValueChanged(sender As Object, e As EventArgs) Handles num_roomcount.ValueChanged
        Form1.txt_roomcount.Text = num_roomcount.Value
    End Sub

    Private Sub num_deadends_ValueChanged(sender As Object, e As EventArgs) Handles num_deadends.ValueChanged
        Form1.txt_deadendcount.Text = num_deadends.Value
    End Sub

    ''' <summary>
    ''' Each option button writes its digit only when it becomes checked. The button being cleared
    ''' at the same time writes nothing, so Form1 keeps exactly one type code.
    ''' </summary>
    Private Sub opt_musicnormal_CheckedChanged(sender As Object, e As EventArgs) Handles opt_musicnormal.CheckedChanged
        If opt_musicnormal.Checked = True Then
            Form1.txt_musictype.Text = "0"
        End If
    End Sub

    Private Sub opt_musicrest_CheckedChanged(sender As Object, e As EventArgs) Handles opt_musicrest.CheckedChanged
        If opt_musicrest.Checked = True Then
            Form1.txt_musictype.Text = "1"
        End If
    End Sub

    Private Sub opt_musicnone_CheckedChanged(sender As Object, e As EventArgs) Handles opt_musicnone.CheckedChanged
        If opt_musicnone.Checked = True Then
            Form1.txt_musictype.Text = "2"
        End If
    End Sub

    ''' <summary>
    ''' Form1's timer field takes the value as it is; the waterwraith help notes it matters only
    ''' when a waterwraith is set to spawn.
    ''' </summary>
    Private Sub num_wraithtimer_ValueChanged(sender As Object, e As EventArgs) Handles num_wraithtimer.ValueChanged
        Form1.txt_waterwraithtimer.Value = num_wraithtimer.Value
    End Sub
End Class
End Namespace
