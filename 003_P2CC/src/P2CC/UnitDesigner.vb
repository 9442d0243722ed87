Namespace P2CC
Public Class UnitDesigner
    ''' <summary>
    ''' Both fields are declared without a type, so they are Object and every member access on them
    ''' is late-bound. PicClick holds the tile selected last and PicNum holds the hidden label that
    ''' carries that tile's hover state. The two are always reassigned together, when a click
    ''' starts its restore animation.
    ''' </summary>
    Dim PicClick, PicNum

    Private Sub UnitDesigner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The hidden pic_test and lbl_pictest are used as the starting pair, so the very first
        ' click has a previous tile to restore. pic_test is 18 high, so that first restore runs 29
        ' ticks of +2 (18 to 76).
        PicClick = pic_test
        PicNum = lbl_pictest
    End Sub

    '----------------------
    Private Sub pic_Concrete_MouseEnter(sender As Object, e As EventArgs) Handles pic_Concrete.MouseEnter
        ' The hidden LabelCheck1 text is the state of this tile, and the strings must match
        ' exactly in every handler. "mouse enter" means idle at rest size, "mouse leave" means
        ' grown by hover, and "mouse click" means selected. Growth only happens from idle, so
        ' entering again while grown, shrinking or selected changes nothing.
        If LabelCheck1.Text = "mouse enter" Then
            ' The tile grows by 6 and moves 3 up and left so it stays centred on the same spot.
            pic_Concrete.Height = pic_Concrete.Height + 6
            pic_Concrete.Width = pic_Concrete.Width + 6
            pic_Concrete.Left = pic_Concrete.Left - 3
            pic_Concrete.Top = pic_Concrete.Top - 3
            lbl_themeName.Text = "Concrete"
            ' The test uses >= 80, so any start of 74 or more flips the state in a single entry.
            ' From the rest size of 75 one step gives 81.
            If pic_Concrete.Height >= 80 Then
                LabelCheck1.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_Concrete_MouseLeave(sender As Object, e As EventArgs) Handles pic_Concrete.MouseLeave
        ' Only a tile grown by hover shrinks. A selected tile stays in "mouse click", so leaving
        ' it keeps its pressed size.
        If LabelCheck1.Text = "mouse leave" Then
            Dim WaitTime60 As Integer = 0
            ' This is a Windows Forms timer, so its ticks run on the UI thread and the lambdas can
            ' change the controls directly.
            Dim TimerX60 As New Timer()
            ' The name is cleared at once, while the size only starts to shrink after the pause
            ' below.
            lbl_themeName.Text = ""
            Dim anon60 As EventHandler = Sub(sender60 As Object, e60 As EventArgs)
                                             WaitTime60 += 1
                                             ' This is a pause of 3 ticks before shrinking.
                                             ' Interval 1 only asks for the fastest rate the timer
                                             ' allows, so the real pause is set by the timer's
                                             ' resolution, not 3 ms.
                                             If WaitTime60 = 3 Then
                                                 TimerX60.Stop()

                                                 ' This is checked again after the pause. If the tile
                                                 ' was clicked in the meantime, its state is "mouse
                                                 ' click" and the press animation owns its size, so
                                                 ' no shrink is started.
                                                 If LabelCheck1.Text = "mouse leave" Then
                                                     Dim WaitTime61 As Integer = 0
                                                     Dim TimerX61 As New Timer()
                                                     Dim anon61 As EventHandler = Sub(sender61 As Object, e61 As EventArgs)
                                                                                      ' Each tick shrinks the tile by 2 and moves it 1
                                                                                      ' down and right, undoing the hover step in 3 ticks:
                                                                                      ' 81, 79, 77, 75.
                                                                                      pic_Concrete.Height = pic_Concrete.Height - 2
                                                                                      pic_Concrete.Width = pic_Concrete.Width - 2
                                                                                      pic_Concrete.Left = pic_Concrete.Left + 1
                                                                                      pic_Concrete.Top = pic_Concrete.Top + 1
                                                                                      WaitTime61 += 1
                                                                                      ' The tile returns to idle only at rest size. A
                                                                                      ' re-entry during the shrink therefore finds "mouse
                                                                                      ' leave" and is ignored, instead of growing the tile
                                                                                      ' from a midpoint.
                                                                                      If pic_Concrete.Height <= 75 Then
                                                                                          TimerX61.Stop()
                                                                                          LabelCheck1.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     TimerX61.Interval = 1
                                                     ' Start comes before the handler is attached. That
                                                     ' works because ticks are only delivered through the
                                                     ' message loop, after the current tick handler has
                                                     ' returned.
                                                     TimerX61.Start()
                                                     AddHandler TimerX61.Tick, anon61
                                                 End If
                                             End If
                                         End Sub
            TimerX60.Interval = 1
            ' The same ordering holds here: no tick can be raised before this method returns and
            ' AddHandler has run.
            TimerX60.Start()
            AddHandler TimerX60.Tick, anon60
        End If
    End Sub

    ''' <summary>
    ''' Selecting a tile runs two animations at once. One puts the previously selected tile back to
    ''' rest size and re-arms its hover. The other presses this tile in and locks it as the
    ''' selection.
    ''' </summary>
    Private Sub pic_Concrete_MouseDown(sender As Object, e As EventArgs) Handles pic_Concrete.MouseDown
        ' The previous selection is taken and this click recorded at once, so clicks in quick
        ' succession each restore the tile selected before them.
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Concrete
        PicNum = LabelCheck1
        Dim WaitTime63 As Integer = 0
        Dim TimerX63 As New Timer()
        Dim anon63 As EventHandler = Sub(sender63 As Object, e63 As EventArgs)
                                         ' OldClick is the tile that was selected before this
                                         ' click, not the one being clicked now.
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                             WaitTime63 += 1
                                             ' A pressed tile sits at 65, so it comes back in 5
                                             ' ticks: 65, 67, 69, 71, 73, 75. It also moves back 5
                                             ' up and left. With the 3 from hover and the 8 from
                                             ' the press, that puts it exactly where the designer
                                             ' placed it.
                                             If OldClick.Height >= 75 Then
                                                 TimerX63.Stop()
                                                 ' The old tile was disabled while it was the
                                                 ' selection, so it must be enabled again here or it
                                                 ' could never be chosen again.
                                                 OldClick.Enabled = True
                                                 ' This puts the old tile's state label back to idle
                                                 ' so hovering it grows it again.
                                                 OldNum.text = "mouse enter"
                                             End If

                                     End Sub
        TimerX63.Interval = 1
        TimerX63.Start()
        AddHandler TimerX63.Tick, anon63

        ' This is set before any tick can run, because ticks only arrive after this handler
        ' returns. From now on the hover handlers and the delayed shrink in MouseLeave all skip
        ' this tile while it stays selected.
        LabelCheck1.Text = "mouse click"
        lbl_themeSel.Text = "Concrete Selected"
        ' A disabled control raises no mouse events, so the selected tile cannot be hovered or
        ' clicked again. It is re-enabled only when a later click finishes restoring it.
        pic_Concrete.Enabled = False

        Dim WaitTime67 As Integer = 0
        Dim TimerX67 As New Timer()
        Dim anon67 As EventHandler = Sub(sender67 As Object, e67 As EventArgs)
                                         pic_Concrete.Height -= 4
                                         pic_Concrete.Width -= 4
                                         pic_Concrete.Left += 2
                                         pic_Concrete.Top += 2
                                         WaitTime67 += 1
                                         ' This takes exactly 4 steps of 4, from the hovered 81
                                         ' down to 65, moving 8 right and down so it shrinks about
                                         ' its centre.
                                         If WaitTime67 = 4 Then
                                             TimerX67.Stop()
                                         End If
                                     End Sub
        TimerX67.Interval = 1
        TimerX67.Start()
        AddHandler TimerX67.Tick, anon67

    End Sub

    '--------------------
    Private Sub pic_dirt_MouseEnter(sender As Object, e As EventArgs) Handles pic_Dirt.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck2 as this tile's
        ' state label.
        If LabelCheck2.Text = "mouse enter" Then
            pic_Dirt.Height = pic_Dirt.Height + 6
            pic_Dirt.Width = pic_Dirt.Width + 6
            pic_Dirt.Left = pic_Dirt.Left - 3
            pic_Dirt.Top = pic_Dirt.Top - 3
            lbl_themeName.Text = "Dirt"
            If pic_Dirt.Height >= 80 Then
                LabelCheck2.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_dirt_MouseLeave(sender As Object, e As EventArgs) Handles pic_Dirt.MouseLeave
        If LabelCheck2.Text = "mouse leave" Then
            Dim WaitTime69 As Integer = 0
            Dim TimerX69 As New Timer()
            lbl_themeName.Text = ""
            Dim anon69 As EventHandler = Sub(sender69 As Object, e69 As EventArgs)
                                             WaitTime69 += 1
                                             If WaitTime69 = 3 Then
                                                 TimerX69.Stop()

                                                 ' This is the same recheck as for Concrete: a click
                                                 ' during the pause leaves "mouse click" and skips
                                                 ' the shrink.
                                                 If LabelCheck2.Text = "mouse leave" Then
                                                     Dim WaitTime70 As Integer = 0
                                                     Dim TimerX70 As New Timer()
                                                     Dim anon70 As EventHandler = Sub(sender70 As Object, e70 As EventArgs)
                                                                                      pic_Dirt.Height = pic_Dirt.Height - 2
                                                                                      pic_Dirt.Width = pic_Dirt.Width - 2
                                                                                      pic_Dirt.Left = pic_Dirt.Left + 1
                                                                                      pic_Dirt.Top = pic_Dirt.Top + 1
                                                                                      WaitTime70 += 1
                                                                                      If pic_Dirt.Height <= 75 Then
                                                                                          TimerX70.Stop()
                                                                                          LabelCheck2.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     TimerX70.Interval = 1
                                                     TimerX70.Start()
                                                     AddHandler TimerX70.Tick, anon70
                                                 End If
                                             End If
                                         End Sub
            TimerX69.Interval = 1
            TimerX69.Start()
            AddHandler TimerX69.Tick, anon69
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile through PicClick, then press and lock
    ''' this one.
    ''' </summary>
    Private Sub pic_dirt_MouseDown(sender As Object, e As EventArgs) Handles pic_Dirt.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Dirt
        PicNum = LabelCheck2
        Dim WaitTime72 As Integer = 0
        Dim TimerX72 As New Timer()
        Dim anon72 As EventHandler = Sub(sender72 As Object, e72 As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         WaitTime72 += 1
                                         If OldClick.Height >= 75 Then
                                             TimerX72.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        TimerX72.Interval = 1
        TimerX72.Start()
        AddHandler TimerX72.Tick, anon72

        LabelCheck2.Text = "mouse click"
        lbl_themeSel.Text = "Dirt Selected"
        ' The Dirt tile stays disabled until another click restores it.
        pic_Dirt.Enabled = False

        Dim WaitTime76 As Integer = 0
        Dim TimerX76 As New Timer()
        Dim anon76 As EventHandler = Sub(sender76 As Object, e76 As EventArgs)
                                         pic_Dirt.Height -= 4
                                         pic_Dirt.Width -= 4
                                         pic_Dirt.Left += 2
                                         pic_Dirt.Top += 2
                                         WaitTime76 += 1
                                         If WaitTime76 = 4 Then
                                             TimerX76.Stop()
                                         End If
                                     End Sub
        TimerX76.Interval = 1
        TimerX76.Start()
        AddHandler TimerX76.Tick, anon76

    End Sub

    '----------------------
    Private Sub pic_metal_MouseEnter(sender As Object, e As EventArgs) Handles pic_Metal.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck3 as the state
        ' label.
        If LabelCheck3.Text = "mouse enter" Then
            pic_Metal.Height = pic_Metal.Height + 6
            pic_Metal.Width = pic_Metal.Width + 6
            pic_Metal.Left = pic_Metal.Left - 3
            pic_Metal.Top = pic_Metal.Top - 3
            lbl_themeName.Text = "Metal"
            If pic_Metal.Height >= 80 Then
                LabelCheck3.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_metal_MouseLeave(sender As Object, e As EventArgs) Handles pic_Metal.MouseLeave
        If LabelCheck3.Text = "mouse leave" Then
            Dim WaitTime78 As Integer = 0
            Dim TimerX78 As New Timer()
            lbl_themeName.Text = ""
            Dim anon78 As EventHandler = Sub(sender78 As Object, e78 As EventArgs)
                                             WaitTime78 += 1
                                             If WaitTime78 = 3 Then
                                                 TimerX78.Stop()

                                                 ' A click during the pause leaves "mouse click"
                                                 ' here, so the shrink is skipped.
                                                 If LabelCheck3.Text = "mouse leave" Then
                                                     Dim WaitTime79 As Integer = 0
                                                     Dim TimerX79 As New Timer()
                                                     Dim anon79 As EventHandler = Sub(sender79 As Object, e79 As EventArgs)
                                                                                      pic_Metal.Height = pic_Metal.Height - 2
                                                                                      pic_Metal.Width = pic_Metal.Width - 2
                                                                                      pic_Metal.Left = pic_Metal.Left + 1
                                                                                      pic_Metal.Top = pic_Metal.Top + 1
                                                                                      WaitTime79 += 1
                                                                                      If pic_Metal.Height <= 75 Then
                                                                                          TimerX79.Stop()
                                                                                          LabelCheck3.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     TimerX79.Interval = 1
                                                     TimerX79.Start()
                                                     AddHandler TimerX79.Tick, anon79
                                                 End If
                                             End If
                                         End Sub
            TimerX78.Interval = 1
            TimerX78.Start()
            AddHandler TimerX78.Tick, anon78
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile, then press and lock this one.
    ''' </summary>
    Private Sub pic_metal_MouseDown(sender As Object, e As EventArgs) Handles pic_Metal.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Metal
        PicNum = LabelCheck3
        Dim WaitTime81 As Integer = 0
        Dim TimerX81 As New Timer()
        Dim anon81 As EventHandler = Sub(sender81 As Object, e81 As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         WaitTime81 += 1
                                         If OldClick.Height >= 75 Then
                                             TimerX81.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        TimerX81.Interval = 1
        TimerX81.Start()
        AddHandler TimerX81.Tick, anon81

        LabelCheck3.Text = "mouse click"
        lbl_themeSel.Text = "Metal Selected"
        ' The Metal tile stays disabled until another click restores it.
        pic_Metal.Enabled = False

        Dim WaitTime85 As Integer = 0
        Dim TimerX85 As New Timer()
        Dim anon85 As EventHandler = Sub(sender85 As Object, e85 As EventArgs)
                                         pic_Metal.Height -= 4
                                         pic_Metal.Width -= 4
                                         pic_Metal.Left += 2
                                         pic_Metal.Top += 2
                                         WaitTime85 += 1
                                         If WaitTime85 = 4 Then
                                             TimerX85.Stop()
                                         End If
                                     End Sub
        TimerX85.Interval = 1
        TimerX85.Start()
        AddHandler TimerX85.Tick, anon85

    End Sub

    '----------------------
    Private Sub pic_snow_MouseEnter(sender As Object, e As EventArgs) Handles pic_Snow.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck4 as the state
        ' label.
        If LabelCheck4.Text = "mouse enter" Then
            pic_Snow.Height = pic_Snow.Height + 6
            pic_Snow.Width = pic_Snow.Width + 6
            pic_Snow.Left = pic_Snow.Left - 3
            pic_Snow.Top = pic_Snow.Top - 3
            lbl_themeName.Text = "Snow"
            If pic_Snow.Height >= 80 Then
                LabelCheck4.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_snow_MouseLeave(sender As Object, e As EventArgs) Handles pic_Snow.MouseLeave
        If LabelCheck4.Text = "mouse leave" Then
            Dim WaitTime87 As Integer = 0
            Dim TimerX87 As New Timer()
            lbl_themeName.Text = ""
            Dim anon87 As EventHandler = Sub(sender87 As Object, e87 As EventArgs)
                                             WaitTime87 += 1
                                             If WaitTime87 = 3 Then
                                                 TimerX87.Stop()

                                                 ' A click during the pause leaves "mouse click"
                                                 ' here, so the shrink is skipped.
                                                 If LabelCheck4.Text = "mouse leave" Then
                                                     Dim WaitTime88 As Integer = 0
                                                     Dim TimerX88 As New Timer()
                                                     Dim anon88 As EventHandler = Sub(sender88 As Object, e88 As EventArgs)
                                                                                      pic_Snow.Height = pic_Snow.Height - 2
                                                                                      pic_Snow.Width = pic_Snow.Width - 2
                                                                                      pic_Snow.Left = pic_Snow.Left + 1
                                                                                      pic_Snow.Top = pic_Snow.Top + 1
                                                                                      WaitTime88 += 1
                                                                                      If pic_Snow.Height <= 75 Then
                                                                                          TimerX88.Stop()
                                                                                          LabelCheck4.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     TimerX88.Interval = 1
                                                     TimerX88.Start()
                                                     AddHandler TimerX88.Tick, anon88
                                                 End If
                                             End If
                                         End Sub
            TimerX87.Interval = 1
            TimerX87.Start()
            AddHandler TimerX87.Tick, anon87
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile, then press and lock this one.
    ''' </summary>
    Private Sub pic_snow_MouseDown(sender As Object, e As EventArgs) Handles pic_Snow.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Snow
        PicNum = LabelCheck4
        Dim WaitTime90 As Integer = 0
        Dim TimerX90 As New Timer()
        Dim anon90 As EventHandler = Sub(sender90 As Object, e90 As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         WaitTime90 += 1
                                         If OldClick.Height >= 75 Then
                                             TimerX90.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        TimerX90.Interval = 1
        TimerX90.Start()
        AddHandler TimerX90.Tick, anon90

        LabelCheck4.Text = "mouse click"
        lbl_themeSel.Text = "Snow Selected"
        ' The Snow tile stays disabled until another click restores it.
        pic_Snow.Enabled = False

        Dim WaitTime94 As Integer = 0
        Dim TimerX94 As New Timer()
        Dim anon94 As EventHandler = Sub(sender94 As Object, e94 As EventArgs)
                                         pic_Snow.Height -= 4
                                         pic_Snow.Width -= 4
                                         pic_Snow.Left += 2
                                         pic_Snow.Top += 2
                                         WaitTime94 += 1
                                         If WaitTime94 = 4 Then
                                             TimerX94.Stop()
                                         End If
                                     End Sub
        TimerX94.Interval = 1
        TimerX94.Start()
        AddHandler TimerX94.Tick, anon94

    End Sub

    '----------------------
    Private Sub pic_brick_MouseEnter(sender As Object, e As EventArgs) Handles pic_Brick.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck5 as the state
        ' label.
        If LabelCheck5.Text = "mouse enter" Then
            pic_Brick.Height = pic_Brick.Height + 6
            pic_Brick.Width = pic_Brick.Width + 6
            pic_Brick.Left = pic_Brick.Left - 3
            pic_Brick.Top = pic_Brick.Top - 3
            lbl_themeName.Text = "Brick"
            If pic_Brick.Height >= 80 Then
                LabelCheck5.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_brick_MouseLeave(sender As Object, e As EventArgs) Handles pic_Brick.MouseLeave
        If LabelCheck5.Text = "mouse leave" Then
            Dim WaitTime96 As Integer = 0
            Dim TimerX96 As New Timer()
            lbl_themeName.Text = ""
            Dim anon96 As EventHandler = Sub(sender96 As Object, e96 As EventArgs)
                                             WaitTime96 += 1
                                             If WaitTime96 = 3 Then
                                                 TimerX96.Stop()

                                                 ' A click during the pause leaves "mouse click"
                                                 ' here, so the shrink is skipped.
                                                 If LabelCheck5.Text = "mouse leave" Then
                                                     Dim WaitTime97 As Integer = 0
                                                     Dim TimerX97 As New Timer()
                                                     Dim anon97 As EventHandler = Sub(sender97 As Object, e97 As EventArgs)
                                                                                      pic_Brick.Height = pic_Brick.Height - 2
                                                                                      pic_Brick.Width = pic_Brick.Width - 2
                                                                                      pic_Brick.Left = pic_Brick.Left + 1
                                                                                      pic_Brick.Top = pic_Brick.Top + 1
                                                                                      WaitTime97 += 1
                                                                                      If pic_Brick.Height <= 75 Then
                                                                                          TimerX97.Stop()
                                                                                          LabelCheck5.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     TimerX97.Interval = 1
                                                     TimerX97.Start()
                                                     AddHandler TimerX97.Tick, anon97
                                                 End If
                                             End If
                                         End Sub
            TimerX96.Interval = 1
            TimerX96.Start()
            AddHandler TimerX96.Tick, anon96
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile, then press and lock this one.
    ''' </summary>
    Private Sub pic_brick_MouseDown(sender As Object, e As EventArgs) Handles pic_Brick.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Brick
        PicNum = LabelCheck5
        Dim WaitTime99 As Integer = 0
        Dim TimerX99 As New Timer()
        Dim anon99 As EventHandler = Sub(sender99 As Object, e99 As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         WaitTime99 += 1
                                         If OldClick.Height >= 75 Then
                                             TimerX99.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        TimerX99.Interval = 1
        TimerX99.Start()
        AddHandler TimerX99.Tick, anon99

        LabelCheck5.Text = "mouse click"
        lbl_themeSel.Text = "Brick Selected"
        ' The Brick tile stays disabled until another click restores it.
        pic_Brick.Enabled = False

        Dim WaitTime103 As Integer = 0
        Dim TimerX103 As New Timer()
        Dim anon103 As EventHandler = Sub(sender103 As Object, e103 As EventArgs)
                                          pic_Brick.Height -= 4
                                          pic_Brick.Width -= 4
                                          pic_Brick.Left += 2
                                          pic_Brick.Top += 2
                                          WaitTime103 += 1
                                          If WaitTime103 = 4 Then
                                              TimerX103.Stop()
                                          End If
                                      End Sub
        TimerX103.Interval = 1
        TimerX103.Start()
        AddHandler TimerX103.Tick, anon103

    End Sub

    '----------------------
    Private Sub pic_Tile_MouseEnter(sender As Object, e As EventArgs) Handles pic_Tile.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck6 as the state
        ' label.
        If LabelCheck6.Text = "mouse enter" Then
            pic_Tile.Height = pic_Tile.Height + 6
            pic_Tile.Width = pic_Tile.Width + 6
            pic_Tile.Left = pic_Tile.Left - 3
            pic_Tile.Top = pic_Tile.Top - 3
            lbl_themeName.Text = "Tile"
            If pic_Tile.Height >= 80 Then
                LabelCheck6.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_Tile_MouseLeave(sender As Object, e As EventArgs) Handles pic_Tile.MouseLeave
        If LabelCheck6.Text = "mouse leave" Then
            Dim WaitTime105 As Integer = 0
            Dim TimerX105 As New Timer()
            lbl_themeName.Text = ""
            Dim anon105 As EventHandler = Sub(sender105 As Object, e105 As EventArgs)
                                              WaitTime105 += 1
                                              If WaitTime105 = 3 Then
                                                  TimerX105.Stop()

                                                  ' A click during the pause leaves "mouse click"
                                                  ' here, so the shrink is skipped.
                                                  If LabelCheck6.Text = "mouse leave" Then
                                                      Dim WaitTime106 As Integer = 0
                                                      Dim TimerX106 As New Timer()
                                                      Dim anon106 As EventHandler = Sub(sender106 As Object, e106 As EventArgs)
                                                                                        pic_Tile.Height = pic_Tile.Height - 2
                                                                                        pic_Tile.Width = pic_Tile.Width - 2
                                                                                        pic_Tile.Left = pic_Tile.Left + 1
                                                                                        pic_Tile.Top = pic_Tile.Top + 1
                                                                                        WaitTime106 += 1
                                                                                        If pic_Tile.Height <= 75 Then
                                                                                            TimerX106.Stop()
                                                                                            LabelCheck6.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      TimerX106.Interval = 1
                                                      TimerX106.Start()
                                                      AddHandler TimerX106.Tick, anon106
                                                  End If
                                              End If
                                          End Sub
            TimerX105.Interval = 1
            TimerX105.Start()
            AddHandler TimerX105.Tick, anon105
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile, then press and lock this one.
    ''' </summary>
    Private Sub pic_Tile_MouseDown(sender As Object, e As EventArgs) Handles pic_Tile.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Tile
        PicNum = LabelCheck6
        Dim WaitTime108 As Integer = 0
        Dim TimerX108 As New Timer()
        Dim anon108 As EventHandler = Sub(sender108 As Object, e108 As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          WaitTime108 += 1
                                          If OldClick.Height >= 75 Then
                                              TimerX108.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        TimerX108.Interval = 1
        TimerX108.Start()
        AddHandler TimerX108.Tick, anon108

        LabelCheck6.Text = "mouse click"
        lbl_themeSel.Text = "Tile Selected"
        ' The Tile tile stays disabled until another click restores it.
        pic_Tile.Enabled = False

        Dim WaitTime112 As Integer = 0
        Dim TimerX112 As New Timer()
        Dim anon112 As EventHandler = Sub(sender112 As Object, e112 As EventArgs)
                                          pic_Tile.Height -= 4
                                          pic_Tile.Width -= 4
                                          pic_Tile.Left += 2
                                          pic_Tile.Top += 2
                                          WaitTime112 += 1
                                          If WaitTime112 = 4 Then
                                              TimerX112.Stop()
                                          End If
                                      End Sub
        TimerX112.Interval = 1
        TimerX112.Start()
        AddHandler TimerX112.Tick, anon112

    End Sub

    '----------------------
    Private Sub pic_Garden_MouseEnter(sender As Object, e As EventArgs) Handles pic_Garden.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck7 as the state
        ' label.
        If LabelCheck7.Text = "mouse enter" Then
            pic_Garden.Height = pic_Garden.Height + 6
            pic_Garden.Width = pic_Garden.Width + 6
            pic_Garden.Left = pic_Garden.Left - 3
            pic_Garden.Top = pic_Garden.Top - 3
            lbl_themeName.Text = "Garden"
            If pic_Garden.Height >= 80 Then
                LabelCheck7.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_Garden_MouseLeave(sender As Object, e As EventArgs) Handles pic_Garden.MouseLeave
        If LabelCheck7.Text = "mouse leave" Then
            Dim WaitTime114 As Integer = 0
            Dim TimerX114 As New Timer()
            lbl_themeName.Text = ""
            Dim anon114 As EventHandler = Sub(sender114 As Object, e114 As EventArgs)
                                              WaitTime114 += 1
                                              If WaitTime114 = 3 Then
                                                  TimerX114.Stop()

                                                  ' A click during the pause leaves "mouse click"
                                                  ' here, so the shrink is skipped.
                                                  If LabelCheck7.Text = "mouse leave" Then
                                                      Dim WaitTime115 As Integer = 0
                                                      Dim TimerX115 As New Timer()
                                                      Dim anon115 As EventHandler = Sub(sender115 As Object, e115 As EventArgs)
                                                                                        pic_Garden.Height = pic_Garden.Height - 2
                                                                                        pic_Garden.Width = pic_Garden.Width - 2
                                                                                        pic_Garden.Left = pic_Garden.Left + 1
                                                                                        pic_Garden.Top = pic_Garden.Top + 1
                                                                                        WaitTime115 += 1
                                                                                        If pic_Garden.Height <= 75 Then
                                                                                            TimerX115.Stop()
                                                                                            LabelCheck7.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      TimerX115.Interval = 1
                                                      TimerX115.Start()
                                                      AddHandler TimerX115.Tick, anon115
                                                  End If
                                              End If
                                          End Sub
            TimerX114.Interval = 1
            TimerX114.Start()
            AddHandler TimerX114.Tick, anon114
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile, then press and lock this one.
    ''' </summary>
    Private Sub pic_Garden_MouseDown(sender As Object, e As EventArgs) Handles pic_Garden.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Garden
        PicNum = LabelCheck7
        Dim WaitTime117 As Integer = 0
        Dim TimerX117 As New Timer()
        Dim anon117 As EventHandler = Sub(sender117 As Object, e117 As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          WaitTime117 += 1
                                          If OldClick.Height >= 75 Then
                                              TimerX117.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        TimerX117.Interval = 1
        TimerX117.Start()
        AddHandler TimerX117.Tick, anon117

        LabelCheck7.Text = "mouse click"
        lbl_themeSel.Text = "Garden Selected"
        ' The Garden tile stays disabled until another click restores it.
        pic_Garden.Enabled = False

        Dim WaitTime121 As Integer = 0
        Dim TimerX121 As New Timer()
        Dim anon121 As EventHandler = Sub(sender121 As Object, e121 As EventArgs)
                                          pic_Garden.Height -= 4
                                          pic_Garden.Width -= 4
                                          pic_Garden.Left += 2
                                          pic_Garden.Top += 2
                                          WaitTime121 += 1
                                          If WaitTime121 = 4 Then
                                              TimerX121.Stop()
                                          End If
                                      End Sub
        TimerX121.Interval = 1
        TimerX121.Start()
        AddHandler TimerX121.Tick, anon121

    End Sub

    '----------------------
    Private Sub pic_Toy_MouseEnter(sender As Object, e As EventArgs) Handles pic_Toy.MouseEnter
        ' This follows the same state rules as the Concrete tile, with LabelCheck8 as the state
        ' label.
        If LabelCheck8.Text = "mouse enter" Then
            pic_Toy.Height = pic_Toy.Height + 6
            pic_Toy.Width = pic_Toy.Width + 6
            pic_Toy.Left = pic_Toy.Left - 3
            pic_Toy.Top = pic_Toy.Top - 3
            lbl_themeName.Text = "Toy"
            If pic_Toy.Height >= 80 Then
                LabelCheck8.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_Toy_MouseLeave(sender As Object, e As EventArgs) Handles pic_Toy.MouseLeave
        If LabelCheck8.Text = "mouse leave" Then
            Dim WaitTime123 As Integer = 0
            Dim TimerX123 As New Timer()
            lbl_themeName.Text = ""
            Dim anon123 As EventHandler = Sub(sender123 As Object, e123 As EventArgs)
                                              WaitTime123 += 1
                                              If WaitTime123 = 3 Then
                                                  TimerX123.Stop()

                                                  ' A click during the pause leaves "mouse click"
                                                  ' here, so the shrink is skipped.
                                                  If LabelCheck8.Text = "mouse leave" Then
                                                      Dim WaitTime124 As Integer = 0
                                                      Dim TimerX124 As New Timer()
                                                      Dim anon124 As EventHandler = Sub(sender124 As Object, e124 As EventArgs)
                                                                                        pic_Toy.Height = pic_Toy.Height - 2
                                                                                        pic_Toy.Width = pic_Toy.Width - 2
                                                                                        pic_Toy.Left = pic_Toy.Left + 1
                                                                                        pic_Toy.Top = pic_Toy.Top + 1
                                                                                        WaitTime124 += 1
                                                                                        If pic_Toy.Height <= 75 Then
                                                                                            TimerX124.Stop()
                                                                                            LabelCheck8.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      TimerX124.Interval = 1
                                                      TimerX124.Start()
                                                      AddHandler TimerX124.Tick, anon124
                                                  End If
                                              End If
                                          End Sub
            TimerX123.Interval = 1
            TimerX123.Start()
            AddHandler TimerX123.Tick, anon123
        End If
    End Sub

    ''' <summary>
    ''' Same as the Concrete click: restore the previous tile, then press and lock this one.
    ''' </summary>
    Private Sub pic_Toy_MouseDown(sender As Object, e As EventArgs) Handles pic_Toy.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Toy
        PicNum = LabelCheck8
        Dim WaitTime126 As Integer = 0
        Dim TimerX126 As New Timer()
        Dim anon126 As EventHandler = Sub(sender126 As Object, e126 As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          WaitTime126 += 1
                                          If OldClick.Height >= 75 Then
                                              TimerX126.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        TimerX126.Interval = 1
        TimerX126.Start()
        AddHandler TimerX126.Tick, anon126

        LabelCheck8.Text = "mouse click"
        lbl_themeSel.Text = "Toy Selected"
        ' The Toy tile stays disabled until another click restores it.
        pic_Toy.Enabled = False

        Dim WaitTime130 As Integer = 0
        Dim TimerX130 As New Timer()
        Dim anon130 As EventHandler = Sub(sender130 As Object, e130 As EventArgs)
                                          pic_Toy.Height -= 4
                                          pic_Toy.Width -= 4
                                          pic_Toy.Left += 2
                                          pic_Toy.Top += 2
                                          WaitTime130 += 1
                                          If WaitTime130 = 4 Then
                                              TimerX130.Stop()
                                          End If
                                      End Sub
        TimerX130.Interval = 1
        TimerX130.Start()
        AddHandler TimerX130.Tick, anon130

    End Sub

    '---------------------
    Private Sub pic_back_MouseEnter(sender As Object, e As EventArgs) Handles pic_back.MouseEnter
        ' This uses the same hover rule as the theme tiles, with LabelCheck9 as the state label.
        ' pic_back rests at 150, so the 80 limit is always met and a single entry flips it to
        ' "mouse leave" at 156.
        If LabelCheck9.Text = "mouse enter" Then
            pic_back.Height = pic_back.Height + 6
            pic_back.Width = pic_back.Width + 6
            pic_back.Left = pic_back.Left - 3
            pic_back.Top = pic_back.Top - 3
            lbl_themeName.Text = "back"
            If pic_back.Height >= 80 Then
                LabelCheck9.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_back_MouseLeave(sender As Object, e As EventArgs) Handles pic_back.MouseLeave
        If LabelCheck9.Text = "mouse leave" Then
            Dim WaitTime132 As Integer = 0
            Dim TimerX132 As New Timer()
            lbl_themeName.Text = ""
            Dim anon132 As EventHandler = Sub(sender132 As Object, e132 As EventArgs)
                                              WaitTime132 += 1
                                              If WaitTime132 = 3 Then
                                                  TimerX132.Stop()

                                                  If LabelCheck9.Text = "mouse leave" Then
                                                      Dim WaitTime133 As Integer = 0
                                                      Dim TimerX133 As New Timer()
                                                      Dim anon133 As EventHandler = Sub(sender133 As Object, e133 As EventArgs)
                                                                                        pic_back.Height = pic_back.Height - 2
                                                                                        pic_back.Width = pic_back.Width - 2
                                                                                        pic_back.Left = pic_back.Left + 1
                                                                                        pic_back.Top = pic_back.Top + 1
                                                                                        WaitTime133 += 1
                                                                                        ' The rest size here is 150, not 75, so the shrink
                                                                                        ' runs 156, 154, 152, 150.
                                                                                        If pic_back.Height <= 150 Then
                                                                                            TimerX133.Stop()
                                                                                            LabelCheck9.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      TimerX133.Interval = 1
                                                      TimerX133.Start()
                                                      AddHandler TimerX133.Tick, anon133
                                                  End If
                                              End If
                                          End Sub
            TimerX132.Interval = 1
            TimerX132.Start()
            AddHandler TimerX132.Tick, anon132
        End If
    End Sub

    ''' <summary>
    ''' The back button first restores the last selected theme tile, like any other click, and then
    ''' leaves the hidden starting pair in PicClick and PicNum.
    ''' </summary>
    Private Sub pic_back_MouseDown(sender As Object, e As EventArgs) Handles pic_back.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        ' The back button is no selection, so no later click restores it to a tile's size.
        PicClick = pic_test
        PicNum = lbl_pictest
        Dim WaitTime135 As Integer = 0
        Dim TimerX135 As New Timer()
        Dim anon135 As EventHandler = Sub(sender135 As Object, e135 As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          WaitTime135 += 1
                                          If OldClick.Height >= 75 Then
                                              TimerX135.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        TimerX135.Interval = 1
        TimerX135.Start()
        AddHandler TimerX135.Tick, anon135

        ' pic_back is never disabled, so only this state text keeps the hover handlers and the
        ' delayed shrink off it while it is pressed.
        LabelCheck9.Text = "mouse click"

        ' The press is applied at once rather than animated. MouseUp adds the same 4 back, so a
        ' full click leaves its size and position as they were.
        pic_back.Height = pic_back.Height - 4
        pic_back.Width = pic_back.Width - 4
        pic_back.Left = pic_back.Left + 2
        pic_back.Top = pic_back.Top + 2

    End Sub
    ''' <summary>
    ''' Leaving the screen happens on release, not on press, after the press step above has been
    ''' undone.
    ''' </summary>
    Private Sub pic_back_MouseUp(sender As Object, e As EventArgs) Handles pic_back.MouseUp
        pic_back.Height = pic_back.Height + 4
        pic_back.Width = pic_back.Width + 4
        pic_back.Left = pic_back.Left - 2
        pic_back.Top = pic_back.Top - 2
        ' Back to the hover state, so leaving the button shrinks it to its rest size.
        LabelCheck9.Text = "mouse leave"

        ' The sublevel properties window is re-enabled and set back to full opacity as this screen
        ' goes away.
        SublevelProperties.Enabled = True
        ' The form is hidden, not closed, so the selection, tile sizes and state labels are all
        ' kept for the next time it is shown.
        Me.Visible = False
        SublevelProperties.Opacity = 1
    End Sub
End Class
End Namespace
