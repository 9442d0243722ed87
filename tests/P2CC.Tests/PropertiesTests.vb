Imports P2CC

Public Class PropertiesTests
    ''' <summary>
    ''' Clicks the properties button and waits for Done, which SublevelFadeIn enables only once the
    ''' opacity reaches 1.
    ''' </summary>
    Private Shared Function OpenProperties(form As Form1) As SublevelProperties
        form.btn_SubProperties.PerformClick()
        Dim window As SublevelProperties = Global.My.MyProject.Forms.SublevelProperties
        Assert.True(WaitUntil(Function() window.btn_Done.Enabled))
        Return window
    End Function

    <Fact>
    Public Sub ChosenPropertiesReachTheSublevelText()
        Dim form = Editor.Start()
        Dim window = OpenProperties(form)
        ' Each value set here is looked for after its tag below. Room count 3 is expected under
        ' f005, dead ends 20 under f014, wraith timer 500 under f016, geyser and clogged hole as 1
        ' under f007 and f010, and rest music as 2 under f012.
        window.cmb_unit.SelectedIndex = 1
        window.cmb_lightTranslated.SelectedIndex = 21 ' "Darker Surroundings"
        window.num_roomcount.Value = 3
        window.num_deadends.Value = 20
        window.num_wraithtimer.Value = 500
        window.chk_geyser.Checked = True
        window.chk_cloggedhole.Checked = True
        window.opt_musicrest.Checked = True
        window.btn_Done.PerformClick()
        form.btn_AddSublevel.PerformClick()

        Dim text As String = form.txt_FullCave.Text
        Assert.Contains("{f008} -1 " & window.cmb_unit.Items(1).ToString(), text)
        ' Index 21 is expected to give metal_light_lv0.ini.
        Assert.Contains("{f009} -1 metal_light_lv0.ini", text)
        Assert.Contains("{f005} 4 3", text)
        Assert.Contains("{f014} 4 20", text)
        Assert.Contains("{f016} 4 500", text)
        Assert.Contains("{f007} 4 1", text)
        Assert.Contains("{f010} 4 1", text)
        Assert.Contains("{f012} 4 2", text)
    End Sub

    <Fact>
    Public Sub LightingFollowsTheDescriptionsPosition()
        Dim form = Editor.Start()
        Dim window = OpenProperties(form)
        ' Selecting a description in the properties window writes straight into Form1's
        ' txt_lightfile, with no Done needed.
        window.cmb_lightTranslated.SelectedIndex = 19
        Assert.Equal("light.ini", form.txt_lightfile.Text)
        ' The file is found by list position, so a repeated description still gives exactly one
        ' file.
        window.cmb_lightTranslated.SelectedIndex = 17 ' one of the repeated "Very Bright"
        Assert.Equal("kusachi_light_cha.ini", form.txt_lightfile.Text)
        window.cmb_lightTranslated.SelectedIndex = window.cmb_lightTranslated.Items.Count - 1
        Assert.Equal("yakushima_3_16x17r_light.ini", form.txt_lightfile.Text)
        ' The light index box holds the selected position as text, here Count - 1.
        Assert.Equal(CStr(window.cmb_lightTranslated.Items.Count - 1), form.txt_lightindex.Text)
    End Sub

    <Fact>
    Public Sub UnitDesignerBackButtonKeepsItsSize()
        Editor.Start()
        ' Shown as Sublevel Properties shows it; its button there stays disabled (WIP).
        Dim designer As UnitDesigner = Global.My.MyProject.Forms.UnitDesigner
        designer.Visible = True
        ' Calls the protected On handler of the named mouse event through reflection, raising it
        ' without a real pointer.
        Dim mouse = Sub(control As Control, name As String) GetType(Control).GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Const rest As Integer = 150 ' the size the button shrinks back to
        ' Runs a full hover-and-click sequence, after which the back picture must settle at height
        ' 150 within three seconds.
        For Each name In {"MouseEnter", "MouseDown", "MouseUp", "MouseLeave"}
            mouse(designer.pic_back, name)
        Next
        Assert.True(WaitUntil(Function() designer.pic_back.Height = rest, 3), "back shrinks after the click")

        designer.Visible = True
        ' A press on another picture must leave the back picture's height at 150 after a second of
        ' events.
        mouse(designer.pic_Concrete, "MouseDown")
        Pump(1000)
        Assert.Equal(rest, designer.pic_back.Height)
    End Sub
End Class
