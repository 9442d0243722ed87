' Animates a set of theme tiles on a Windows Forms form. Each tile grows when the pointer enters
' it, shrinks back after a short pause when the pointer leaves, and on a click shrinks into a
' pressed, disabled state that marks it as the selected theme. Every tile has its own LabelCheck
' label whose Text acts as a three-state flag ("mouse enter", "mouse leave", "mouse click"). The
' enter, leave and click handlers read and set that flag, so a grown tile is not grown again and a
' selected tile is neither grown nor shrunk. The PicClick and PicNum fields carry the selection
' from one click to the next: each click animates the previously selected tile back to size and
' re-enables it before recording itself. The back button follows the same hover pattern with a
' larger rest size, clears the selection, and on release hides this form and enables
' SublevelProperties.
Namespace P2CC
''' <summary>
''' The handlers come in nine groups: eight theme tiles plus the back button, each paired with its
''' own LabelCheck label. Label texts are compared as exact strings, so a new or renamed state value
''' has to be changed in every group. A new tile needs its own label and a matching PicNum
''' assignment in its MouseDown handler.
''' </summary>
Public Class UnitDesigner
    ''' <summary>
    ''' Both fields are declared without a type, so they are Object and every member access on them
    ''' is late-bound. PicClick holds the tile selected last and PicNum holds the hidden label that
    ''' carries that tile's hover state. The two are always reassigned together, when a click
    ''' starts its restore animation.
    ''' </summary>
    Dim PicClick, PicNum

    ''' <summary>
    ''' Load is raised once, before the form is first shown. Hiding the form in the back button's
    ''' MouseUp does not raise it again, so this starting pair is set once per form instance; after
    ''' that only the back button's MouseDown puts it back.
    ''' </summary>
    Private Sub UnitDesigner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The hidden pic_test and lbl_pictest are used as the starting pair, so the very first
        ' click has a previous tile to restore. pic_test is 18 high, so that first restore runs 29
        ' ticks of +2 (18 to 76).
        PicClick = pic_test
        PicNum = lbl_pictest
    End Sub

    '----------------------
    Private Sub pic_Concrete_MouseEnter(sender As Object, e As EventArgs) Handles pic_Concrete.MouseEnter
        ' "mouse enter" marks a tile at rest that may grow. When the flag holds "mouse leave"
        ' (already grown) or "mouse click" (selected), this handler changes nothing, not even the
        ' theme name.
        If LabelCheck1.Text = "mouse enter" Then
            ' Adding 6 to height and width while moving the corner back 3 grows the tile by 3 on
            ' every side, so it stays centred where it was.
            pic_Concrete.Height = pic_Concrete.Height + 6
            pic_Concrete.Width = pic_Concrete.Width + 6
            pic_Concrete.Left = pic_Concrete.Left - 3
            pic_Concrete.Top = pic_Concrete.Top - 3
            lbl_themeName.Text = "Concrete"
            ' Example: a tile resting at 75 becomes 81 on one entry, passes 80 and flips the flag,
            ' so another entry before it has shrunk does nothing. A tile below 74 stays in "mouse
            ' enter" and gains another 6 on each entry until it reaches 80.
            If pic_Concrete.Height >= 80 Then
                LabelCheck1.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_Concrete_MouseLeave(sender As Object, e As EventArgs) Handles pic_Concrete.MouseLeave
        ' Only a grown tile, with flag "mouse leave", starts the shrink. A tile whose flag is
        ' "mouse enter" or "mouse click" keeps its size when the pointer leaves.
        If LabelCheck1.Text = "mouse leave" Then
            Dim PauseTicks As Integer = 0
            ' A timer with a Tick event here is the Windows Forms timer, which raises Tick on the
            ' form's thread between other events. These closures and the mouse handlers therefore
            ' never run at the same moment, and they share the flag labels without locking.
            Dim PauseTimer As New Timer()
            ' The theme name is cleared at once, while the tile itself shrinks only after the
            ' pause.
            lbl_themeName.Text = ""
            ' PauseTicks and PauseTimer are locals captured by this closure, so each leave gets
            ' its own counter and timer, and leaves on different tiles do not disturb one another.
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                             PauseTicks += 1
                                             ' The pause lasts three ticks. Stopping the timer on
                                             ' the third tick makes the shrink below start once
                                             ' per leave.
                                             If PauseTicks = 3 Then
                                                 PauseTimer.Stop()

                                                 ' The flag is checked again because a click during
                                                 ' the pause sets "mouse click". Without this check,
                                                 ' a tile pressed to 65 would take one shrink step to
                                                 ' 63, pass the 75 test, and have its flag put back
                                                 ' to "mouse enter" while still selected and
                                                 ' disabled.
                                                 If LabelCheck1.Text = "mouse leave" Then
                                                     Dim ShrinkTicks As Integer = 0
                                                     Dim ShrinkTimer As New Timer()
                                                     Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                      ' Each step takes 2 off height and width and moves
                                                                                      ' the corner 1: the reverse of the hover growth at a
                                                                                      ' third of its size, so the centre stays put.
                                                                                      pic_Concrete.Height = pic_Concrete.Height - 2
                                                                                      pic_Concrete.Width = pic_Concrete.Width - 2
                                                                                      pic_Concrete.Left = pic_Concrete.Left + 1
                                                                                      pic_Concrete.Top = pic_Concrete.Top + 1
                                                                                      ShrinkTicks += 1
                                                                                      ' From 81 the shrink takes three ticks (79, 77, 75),
                                                                                      ' then stops and hands the flag back to "mouse
                                                                                      ' enter" for the next entry. Because the test is <=,
                                                                                      ' a tile that grew from 74 to 80 stops at 74.
                                                                                      If pic_Concrete.Height <= 75 Then
                                                                                          ShrinkTimer.Stop()
                                                                                          LabelCheck1.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     ' With Interval 1 the timer ticks as fast as the
                                                     ' Windows Forms timer allows, so the speed of every
                                                     ' animation here follows that timer's own rate
                                                     ' rather than this number.
                                                     ShrinkTimer.Interval = 1
                                                     ShrinkTimer.Start()
                                                     ' Starting the timer before attaching the handler
                                                     ' loses no tick: Tick can only be raised once
                                                     ' control returns to the message loop, after this
                                                     ' closure has finished.
                                                     AddHandler ShrinkTimer.Tick, ShrinkStep
                                                 End If
                                             End If
                                         End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            ' The same order holds here. The handler is attached before this MouseLeave handler
            ' returns, so the first pause tick still reaches it.
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    ''' <summary>
    ''' MouseDown is handled instead of Click, so the press starts as soon as a button goes down.
    ''' The arguments are not inspected, so any mouse button selects the tile.
    ''' </summary>
    Private Sub pic_Concrete_MouseDown(sender As Object, e As EventArgs) Handles pic_Concrete.MouseDown
        ' The previous selection is taken and this click recorded at once, so clicks in quick
        ' succession each restore the tile selected before them.
        Dim OldClick = PicClick, OldNum = PicNum
        ' From here on the fields name this tile, while the restore closure below works only on
        ' the two locals.
        PicClick = pic_Concrete
        ' PicNum must be the flag label of the same tile as PicClick, because a later restore
        ' writes "mouse enter" into it so that tile can hover again.
        PicNum = LabelCheck1
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                         ' OldClick is the tile that was selected before this
                                         ' click, not the one being clicked now.
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                             RestoreTicks += 1
                                             ' Example: a tile pressed from 81 to 65 takes five
                                             ' ticks (67, 69, 71, 73, 75). Its corner moves back
                                             ' 5; after 3 out for the hover and 8 in for the
                                             ' press, that puts it exactly where it rested at 75.
                                             If OldClick.Height >= 75 Then
                                                 RestoreTimer.Stop()
                                                 ' The old tile is enabled and its flag reset only
                                                 ' once its size is back, so it cannot be hovered or
                                                 ' clicked halfway through its restore.
                                                 OldClick.Enabled = True
                                                 OldNum.text = "mouse enter"
                                             End If

                                     End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        ' Setting "mouse click" stops both the enter and the leave handler from touching this
        ' tile. That includes a leave pause already counting, which checks the flag again when it
        ' ends.
        LabelCheck1.Text = "mouse click"
        ' lbl_themeSel keeps this text until another tile is clicked; the back button does not
        ' change it.
        lbl_themeSel.Text = "Concrete Selected"
        ' A disabled control raises no mouse events, so the selected tile cannot be hovered or
        ' clicked again. It is re-enabled only when a later click finishes restoring it.
        pic_Concrete.Enabled = False

        ' The press runs four ticks, each taking 4 off height and width and moving the corner 2.
        ' In total the tile ends 16 smaller and 8 further in, e.g. from 81 to 65.
        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                         pic_Concrete.Height -= 4
                                         pic_Concrete.Width -= 4
                                         pic_Concrete.Left += 2
                                         pic_Concrete.Top += 2
                                         PressTicks += 1
                                         ' The press stops on a count rather than a size, so it
                                         ' always takes 16 off whatever size the tile had at the
                                         ' click.
                                         If PressTicks = 4 Then
                                             PressTimer.Stop()
                                         End If
                                     End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '--------------------
    Private Sub pic_dirt_MouseEnter(sender As Object, e As EventArgs) Handles pic_Dirt.MouseEnter
        ' Dirt's flag is LabelCheck2. The MouseDown handler below stores the same label in PicNum,
        ' and the two must stay paired.
        If LabelCheck2.Text = "mouse enter" Then
            ' The size changes before the 80 test, so the entry that crosses 80 still grows the
            ' tile by the full 6.
            pic_Dirt.Height = pic_Dirt.Height + 6
            pic_Dirt.Width = pic_Dirt.Width + 6
            pic_Dirt.Left = pic_Dirt.Left - 3
            pic_Dirt.Top = pic_Dirt.Top - 3
            ' lbl_themeName is shared by all tiles and the back button. Every entry that passes
            ' the flag check writes it, but only a leave that passes its own flag check clears it,
            ' so a tile below 74 keeps its name showing after the pointer has gone.
            lbl_themeName.Text = "Dirt"
            If pic_Dirt.Height >= 80 Then
                LabelCheck2.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_dirt_MouseLeave(sender As Object, e As EventArgs) Handles pic_Dirt.MouseLeave
        If LabelCheck2.Text = "mouse leave" Then
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                             PauseTicks += 1
                                             If PauseTicks = 3 Then
                                                 PauseTimer.Stop()

                                                 ' Re-entering during the pause does not cancel it.
                                                 ' The flag is still "mouse leave", so the enter
                                                 ' handler does nothing, and the tile shrinks when
                                                 ' the pause ends even with the pointer back over it.
                                                 ' It grows again only on the next entry after that.
                                                 If LabelCheck2.Text = "mouse leave" Then
                                                     Dim ShrinkTicks As Integer = 0
                                                     Dim ShrinkTimer As New Timer()
                                                     Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                      pic_Dirt.Height = pic_Dirt.Height - 2
                                                                                      pic_Dirt.Width = pic_Dirt.Width - 2
                                                                                      pic_Dirt.Left = pic_Dirt.Left + 1
                                                                                      pic_Dirt.Top = pic_Dirt.Top + 1
                                                                                      ShrinkTicks += 1
                                                                                      ' The flag stays "mouse leave" for the whole shrink,
                                                                                      ' so an entry during the shrink is ignored and the
                                                                                      ' tile finishes shrinking first.
                                                                                      If pic_Dirt.Height <= 75 Then
                                                                                          ShrinkTimer.Stop()
                                                                                          LabelCheck2.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     ShrinkTimer.Interval = 1
                                                     ShrinkTimer.Start()
                                                     AddHandler ShrinkTimer.Tick, ShrinkStep
                                                 End If
                                             End If
                                         End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    Private Sub pic_dirt_MouseDown(sender As Object, e As EventArgs) Handles pic_Dirt.MouseDown
        ' The closure captures these locals, not the fields, so it keeps working on the previous
        ' tile even though the fields already point at Dirt before its first tick.
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Dirt
        PicNum = LabelCheck2
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         RestoreTicks += 1
                                         ' Because the test stops at the first height of 75 or
                                         ' more, a tile that grew from 74 to 80 and was pressed to
                                         ' 64 takes six ticks and stops at 76.
                                         If OldClick.Height >= 75 Then
                                             RestoreTimer.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        ' OldClick is never Dirt here. Dirt stays disabled for as long as it is PicClick, so it
        ' cannot raise this MouseDown, and the restore above never works on the same tile as the
        ' press below.
        LabelCheck2.Text = "mouse click"
        lbl_themeSel.Text = "Dirt Selected"
        pic_Dirt.Enabled = False

        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                         ' The -= on a control property reads the current value
                                         ' and writes it back, so each step starts from the size
                                         ' the tile has at that tick.
                                         pic_Dirt.Height -= 4
                                         pic_Dirt.Width -= 4
                                         pic_Dirt.Left += 2
                                         pic_Dirt.Top += 2
                                         PressTicks += 1
                                         If PressTicks = 4 Then
                                             PressTimer.Stop()
                                         End If
                                     End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '----------------------
    Private Sub pic_metal_MouseEnter(sender As Object, e As EventArgs) Handles pic_Metal.MouseEnter
        ' The 80 threshold lies above the 75 at which shrink and restore stop, so a single step of
        ' 6 from that rest size always crosses it.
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
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            ' The name is cleared only when the flag check passes; a leave from a tile still in
            ' "mouse enter" leaves lbl_themeName as it was.
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                             PauseTicks += 1
                                             If PauseTicks = 3 Then
                                                 PauseTimer.Stop()

                                                 If LabelCheck3.Text = "mouse leave" Then
                                                     Dim ShrinkTicks As Integer = 0
                                                     Dim ShrinkTimer As New Timer()
                                                     Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                      pic_Metal.Height = pic_Metal.Height - 2
                                                                                      pic_Metal.Width = pic_Metal.Width - 2
                                                                                      pic_Metal.Left = pic_Metal.Left + 1
                                                                                      pic_Metal.Top = pic_Metal.Top + 1
                                                                                      ShrinkTicks += 1
                                                                                      If pic_Metal.Height <= 75 Then
                                                                                          ShrinkTimer.Stop()
                                                                                          LabelCheck3.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     ShrinkTimer.Interval = 1
                                                     ShrinkTimer.Start()
                                                     AddHandler ShrinkTimer.Tick, ShrinkStep
                                                 End If
                                             End If
                                         End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    ''' <summary>
    ''' The restore and the press below run on separate timers at the same time, so the old tile
    ''' grows back while Metal shrinks in, each on its own tick count.
    ''' </summary>
    Private Sub pic_metal_MouseDown(sender As Object, e As EventArgs) Handles pic_Metal.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Metal
        PicNum = LabelCheck3
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         RestoreTicks += 1
                                         If OldClick.Height >= 75 Then
                                             RestoreTimer.Stop()
                                             OldClick.Enabled = True
                                             ' OldNum is an Object too, so .text is resolved by
                                             ' name at run time. Visual Basic member names are not
                                             ' case-sensitive, so it reaches the label's Text
                                             ' property.
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        LabelCheck3.Text = "mouse click"
        lbl_themeSel.Text = "Metal Selected"
        ' Metal stays disabled, with its flag at "mouse click", until another tile's click or the
        ' back button restores it.
        pic_Metal.Enabled = False

        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                         pic_Metal.Height -= 4
                                         pic_Metal.Width -= 4
                                         pic_Metal.Left += 2
                                         pic_Metal.Top += 2
                                         PressTicks += 1
                                         If PressTicks = 4 Then
                                             PressTimer.Stop()
                                         End If
                                     End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '----------------------
    Private Sub pic_snow_MouseEnter(sender As Object, e As EventArgs) Handles pic_Snow.MouseEnter
        ' Snow's flag is LabelCheck4, and pic_snow_MouseDown stores the same label in PicNum. If
        ' one changes without the other, a later restore resets the wrong tile's flag.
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
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                             PauseTicks += 1
                                             If PauseTicks = 3 Then
                                                 PauseTimer.Stop()

                                                 ' The outer check tests the flag when the pointer
                                                 ' leaves; this one tests it again three ticks later,
                                                 ' and only the second decides whether the shrink
                                                 ' runs.
                                                 If LabelCheck4.Text = "mouse leave" Then
                                                     Dim ShrinkTicks As Integer = 0
                                                     Dim ShrinkTimer As New Timer()
                                                     Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                      pic_Snow.Height = pic_Snow.Height - 2
                                                                                      pic_Snow.Width = pic_Snow.Width - 2
                                                                                      pic_Snow.Left = pic_Snow.Left + 1
                                                                                      pic_Snow.Top = pic_Snow.Top + 1
                                                                                      ShrinkTicks += 1
                                                                                      If pic_Snow.Height <= 75 Then
                                                                                          ShrinkTimer.Stop()
                                                                                          LabelCheck4.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     ShrinkTimer.Interval = 1
                                                     ShrinkTimer.Start()
                                                     AddHandler ShrinkTimer.Tick, ShrinkStep
                                                 End If
                                             End If
                                         End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    ''' <summary>
    ''' A click on Snow while another restore is still running starts a second restore, on the tile
    ''' selected just before Snow. Each restore keeps its own timer and locals.
    ''' </summary>
    Private Sub pic_snow_MouseDown(sender As Object, e As EventArgs) Handles pic_Snow.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Snow
        PicNum = LabelCheck4
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         RestoreTicks += 1
                                         If OldClick.Height >= 75 Then
                                             RestoreTimer.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        LabelCheck4.Text = "mouse click"
        lbl_themeSel.Text = "Snow Selected"
        ' Disabling also stops MouseEnter and MouseLeave on Snow, so its flag stays "mouse click"
        ' until a later click restores it.
        pic_Snow.Enabled = False

        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                         pic_Snow.Height -= 4
                                         pic_Snow.Width -= 4
                                         pic_Snow.Left += 2
                                         pic_Snow.Top += 2
                                         PressTicks += 1
                                         ' The count of 4 matches the restore: 16 taken off here
                                         ' comes back in eight restore steps of 2, given a start
                                         ' from 75 or just above.
                                         If PressTicks = 4 Then
                                             PressTimer.Stop()
                                         End If
                                     End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '----------------------
    Private Sub pic_brick_MouseEnter(sender As Object, e As EventArgs) Handles pic_Brick.MouseEnter
        ' Brick's flag is LabelCheck5. Like every tile, it starts the hover cycle only when that
        ' label already reads "mouse enter" before any event arrives.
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
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                             PauseTicks += 1
                                             If PauseTicks = 3 Then
                                                 PauseTimer.Stop()

                                                 If LabelCheck5.Text = "mouse leave" Then
                                                     Dim ShrinkTicks As Integer = 0
                                                     Dim ShrinkTimer As New Timer()
                                                     Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                      pic_Brick.Height = pic_Brick.Height - 2
                                                                                      pic_Brick.Width = pic_Brick.Width - 2
                                                                                      pic_Brick.Left = pic_Brick.Left + 1
                                                                                      pic_Brick.Top = pic_Brick.Top + 1
                                                                                      ShrinkTicks += 1
                                                                                      ' The shrink ends on size, not on ShrinkTicks, so a
                                                                                      ' tile grown several times by 6 while below 74
                                                                                      ' shrinks all the way down in one run.
                                                                                      If pic_Brick.Height <= 75 Then
                                                                                          ShrinkTimer.Stop()
                                                                                          LabelCheck5.Text = "mouse enter"
                                                                                      End If

                                                                                  End Sub
                                                     ShrinkTimer.Interval = 1
                                                     ShrinkTimer.Start()
                                                     AddHandler ShrinkTimer.Tick, ShrinkStep
                                                 End If
                                             End If
                                         End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    Private Sub pic_brick_MouseDown(sender As Object, e As EventArgs) Handles pic_Brick.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Brick
        ' LabelCheck5 is handed to PicNum here so that the next click, or the back button, can
        ' return Brick to "mouse enter" once it has grown back.
        PicNum = LabelCheck5
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                         OldClick.Height += 2
                                         OldClick.Width += 2
                                         OldClick.Left -= 1
                                         OldClick.Top -= 1
                                         RestoreTicks += 1
                                         If OldClick.Height >= 75 Then
                                             RestoreTimer.Stop()
                                             OldClick.Enabled = True
                                             OldNum.text = "mouse enter"
                                         End If

                                     End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        LabelCheck5.Text = "mouse click"
        lbl_themeSel.Text = "Brick Selected"
        ' As for every tile, disabling happens before the press timer starts, so no hover event
        ' can reach Brick while it is pressing.
        pic_Brick.Enabled = False

        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                          pic_Brick.Height -= 4
                                          pic_Brick.Width -= 4
                                          pic_Brick.Left += 2
                                          pic_Brick.Top += 2
                                          PressTicks += 1
                                          If PressTicks = 4 Then
                                              PressTimer.Stop()
                                          End If
                                      End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '----------------------
    Private Sub pic_Tile_MouseEnter(sender As Object, e As EventArgs) Handles pic_Tile.MouseEnter
        ' Tile's flag is LabelCheck6. "Tile" here is only the theme name shown in lbl_themeName.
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
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                              PauseTicks += 1
                                              If PauseTicks = 3 Then
                                                  PauseTimer.Stop()

                                                  If LabelCheck6.Text = "mouse leave" Then
                                                      Dim ShrinkTicks As Integer = 0
                                                      Dim ShrinkTimer As New Timer()
                                                      Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                        pic_Tile.Height = pic_Tile.Height - 2
                                                                                        pic_Tile.Width = pic_Tile.Width - 2
                                                                                        pic_Tile.Left = pic_Tile.Left + 1
                                                                                        pic_Tile.Top = pic_Tile.Top + 1
                                                                                        ShrinkTicks += 1
                                                                                        ' Ending the shrink restores "mouse enter" on
                                                                                        ' LabelCheck6, the only place outside a restore that
                                                                                        ' sets this flag back to its rest value.
                                                                                        If pic_Tile.Height <= 75 Then
                                                                                            ShrinkTimer.Stop()
                                                                                            LabelCheck6.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      ShrinkTimer.Interval = 1
                                                      ShrinkTimer.Start()
                                                      AddHandler ShrinkTimer.Tick, ShrinkStep
                                                  End If
                                              End If
                                          End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    Private Sub pic_Tile_MouseDown(sender As Object, e As EventArgs) Handles pic_Tile.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Tile
        ' LabelCheck6 must be the label checked by pic_Tile's enter and leave handlers, or the
        ' restore would free the wrong tile for hovering.
        PicNum = LabelCheck6
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          RestoreTicks += 1
                                          If OldClick.Height >= 75 Then
                                              RestoreTimer.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        LabelCheck6.Text = "mouse click"
        lbl_themeSel.Text = "Tile Selected"
        ' The selection is held by Enabled = False and the "mouse click" flag together; a restore
        ' undoes both.
        pic_Tile.Enabled = False

        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                          pic_Tile.Height -= 4
                                          pic_Tile.Width -= 4
                                          pic_Tile.Left += 2
                                          pic_Tile.Top += 2
                                          PressTicks += 1
                                          If PressTicks = 4 Then
                                              PressTimer.Stop()
                                          End If
                                      End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '----------------------
    Private Sub pic_Garden_MouseEnter(sender As Object, e As EventArgs) Handles pic_Garden.MouseEnter
        ' Garden's flag is LabelCheck7, read here and in the leave handler, and stored in PicNum
        ' by the MouseDown handler.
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
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                              PauseTicks += 1
                                              If PauseTicks = 3 Then
                                                  PauseTimer.Stop()

                                                  If LabelCheck7.Text = "mouse leave" Then
                                                      Dim ShrinkTicks As Integer = 0
                                                      Dim ShrinkTimer As New Timer()
                                                      Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                        pic_Garden.Height = pic_Garden.Height - 2
                                                                                        pic_Garden.Width = pic_Garden.Width - 2
                                                                                        pic_Garden.Left = pic_Garden.Left + 1
                                                                                        pic_Garden.Top = pic_Garden.Top + 1
                                                                                        ShrinkTicks += 1
                                                                                        ' From 81 this stops at 75 after three ticks; from
                                                                                        ' an odd start such as 80 it stops at 74.
                                                                                        If pic_Garden.Height <= 75 Then
                                                                                            ShrinkTimer.Stop()
                                                                                            LabelCheck7.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      ShrinkTimer.Interval = 1
                                                      ShrinkTimer.Start()
                                                      AddHandler ShrinkTimer.Tick, ShrinkStep
                                                  End If
                                              End If
                                          End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    Private Sub pic_Garden_MouseDown(sender As Object, e As EventArgs) Handles pic_Garden.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Garden
        ' The restore later writes "mouse enter" into LabelCheck7 through PicNum, so this pairing
        ' decides which flag that write reaches.
        PicNum = LabelCheck7
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          RestoreTicks += 1
                                          If OldClick.Height >= 75 Then
                                              RestoreTimer.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        LabelCheck7.Text = "mouse click"
        lbl_themeSel.Text = "Garden Selected"
        pic_Garden.Enabled = False

        ' The four press steps run while the previous tile's restore is still growing on its own
        ' timer; neither timer touches the other's tile.
        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                          pic_Garden.Height -= 4
                                          pic_Garden.Width -= 4
                                          pic_Garden.Left += 2
                                          pic_Garden.Top += 2
                                          PressTicks += 1
                                          If PressTicks = 4 Then
                                              PressTimer.Stop()
                                          End If
                                      End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '----------------------
    Private Sub pic_Toy_MouseEnter(sender As Object, e As EventArgs) Handles pic_Toy.MouseEnter
        ' Toy's flag is LabelCheck8, the last of the eight tile flags; LabelCheck9 belongs to the
        ' back button.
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
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                              PauseTicks += 1
                                              If PauseTicks = 3 Then
                                                  PauseTimer.Stop()

                                                  If LabelCheck8.Text = "mouse leave" Then
                                                      Dim ShrinkTicks As Integer = 0
                                                      Dim ShrinkTimer As New Timer()
                                                      Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                        pic_Toy.Height = pic_Toy.Height - 2
                                                                                        pic_Toy.Width = pic_Toy.Width - 2
                                                                                        pic_Toy.Left = pic_Toy.Left + 1
                                                                                        pic_Toy.Top = pic_Toy.Top + 1
                                                                                        ShrinkTicks += 1
                                                                                        ' As for the other tiles, the shrink stops at 75 and
                                                                                        ' resets LabelCheck8 for the next entry.
                                                                                        If pic_Toy.Height <= 75 Then
                                                                                            ShrinkTimer.Stop()
                                                                                            LabelCheck8.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      ShrinkTimer.Interval = 1
                                                      ShrinkTimer.Start()
                                                      AddHandler ShrinkTimer.Tick, ShrinkStep
                                                  End If
                                              End If
                                          End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
        End If
    End Sub

    Private Sub pic_Toy_MouseDown(sender As Object, e As EventArgs) Handles pic_Toy.MouseDown
        Dim OldClick = PicClick, OldNum = PicNum
        PicClick = pic_Toy
        ' From here on, the next restore works on pic_Toy and LabelCheck8.
        PicNum = LabelCheck8
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          RestoreTicks += 1
                                          If OldClick.Height >= 75 Then
                                              RestoreTimer.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        LabelCheck8.Text = "mouse click"
        lbl_themeSel.Text = "Toy Selected"
        pic_Toy.Enabled = False

        ' Example: Toy hovered to 81 and pressed to 65 ends at 65 high until another click starts
        ' its restore.
        Dim PressTicks As Integer = 0
        Dim PressTimer As New Timer()
        Dim PressStep As EventHandler = Sub(pressSender As Object, pressArgs As EventArgs)
                                          pic_Toy.Height -= 4
                                          pic_Toy.Width -= 4
                                          pic_Toy.Left += 2
                                          pic_Toy.Top += 2
                                          PressTicks += 1
                                          If PressTicks = 4 Then
                                              PressTimer.Stop()
                                          End If
                                      End Sub
        PressTimer.Interval = 1
        PressTimer.Start()
        AddHandler PressTimer.Tick, PressStep

    End Sub

    '---------------------
    Private Sub pic_back_MouseEnter(sender As Object, e As EventArgs) Handles pic_back.MouseEnter
        ' The back button uses the tiles' grow step and 80 threshold. From the 150 at which its
        ' own shrink stops, one entry makes it 156 and flips LabelCheck9 at once.
        If LabelCheck9.Text = "mouse enter" Then
            pic_back.Height = pic_back.Height + 6
            pic_back.Width = pic_back.Width + 6
            pic_back.Left = pic_back.Left - 3
            pic_back.Top = pic_back.Top - 3
            ' "back" goes into the same lbl_themeName as the theme names, and a leave that passes
            ' the flag check clears it.
            lbl_themeName.Text = "back"
            If pic_back.Height >= 80 Then
                LabelCheck9.Text = "mouse leave"
            End If
        End If
    End Sub

    Private Sub pic_back_MouseLeave(sender As Object, e As EventArgs) Handles pic_back.MouseLeave
        If LabelCheck9.Text = "mouse leave" Then
            Dim PauseTicks As Integer = 0
            Dim PauseTimer As New Timer()
            lbl_themeName.Text = ""
            Dim PauseStep As EventHandler = Sub(pauseSender As Object, pauseArgs As EventArgs)
                                              PauseTicks += 1
                                              If PauseTicks = 3 Then
                                                  PauseTimer.Stop()

                                                  If LabelCheck9.Text = "mouse leave" Then
                                                      Dim ShrinkTicks As Integer = 0
                                                      Dim ShrinkTimer As New Timer()
                                                      Dim ShrinkStep As EventHandler = Sub(shrinkSender As Object, shrinkArgs As EventArgs)
                                                                                        pic_back.Height = pic_back.Height - 2
                                                                                        pic_back.Width = pic_back.Width - 2
                                                                                        pic_back.Left = pic_back.Left + 1
                                                                                        pic_back.Top = pic_back.Top + 1
                                                                                        ShrinkTicks += 1
                                                                                        ' The back button's shrink stops at 150 instead of
                                                                                        ' 75: from 156 that takes three ticks (154, 152,
                                                                                        ' 150), after which LabelCheck9 returns to "mouse
                                                                                        ' enter".
                                                                                        If pic_back.Height <= 150 Then
                                                                                            ShrinkTimer.Stop()
                                                                                            LabelCheck9.Text = "mouse enter"
                                                                                        End If

                                                                                    End Sub
                                                      ShrinkTimer.Interval = 1
                                                      ShrinkTimer.Start()
                                                      AddHandler ShrinkTimer.Tick, ShrinkStep
                                                  End If
                                              End If
                                          End Sub
            PauseTimer.Interval = 1
            PauseTimer.Start()
            AddHandler PauseTimer.Tick, PauseStep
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
        Dim RestoreTicks As Integer = 0
        Dim RestoreTimer As New Timer()
        ' After its first restore pic_test is 76, so each later restore of it runs a single tick
        ' and leaves it 2 higher: 78, then 80, and so on.
        Dim RestoreStep As EventHandler = Sub(restoreSender As Object, restoreArgs As EventArgs)
                                          OldClick.Height += 2
                                          OldClick.Width += 2
                                          OldClick.Left -= 1
                                          OldClick.Top -= 1
                                          RestoreTicks += 1
                                          ' When the previous selection was a tile, that tile is
                                          ' restored and re-enabled as after any tile click, so
                                          ' after back no tile stays pressed or disabled.
                                          If OldClick.Height >= 75 Then
                                              RestoreTimer.Stop()
                                              OldClick.Enabled = True
                                              OldNum.text = "mouse enter"
                                          End If

                                      End Sub
        RestoreTimer.Interval = 1
        RestoreTimer.Start()
        AddHandler RestoreTimer.Tick, RestoreStep

        ' Holding "mouse click" between MouseDown and MouseUp keeps an entry from growing the
        ' button, and a leave during the press from starting its shrink.
        LabelCheck9.Text = "mouse click"

        ' The back press is a single step of 4 with no timer, and the button stays enabled, so it
        ' can be pressed again. MouseUp takes the same 4 back, e.g. 156 to 152 and back to 156.
        pic_back.Height = pic_back.Height - 4
        pic_back.Width = pic_back.Width - 4
        pic_back.Left = pic_back.Left + 2
        pic_back.Top = pic_back.Top + 2

    End Sub
    Private Sub pic_back_MouseUp(sender As Object, e As EventArgs) Handles pic_back.MouseUp
        ' The four lines reverse the press step exactly: 4 back on height and width, 2 back on the
        ' corner.
        pic_back.Height = pic_back.Height + 4
        pic_back.Width = pic_back.Width + 4
        pic_back.Left = pic_back.Left - 2
        pic_back.Top = pic_back.Top - 2
        ' Back to the hover state, so leaving the button shrinks it to its rest size.
        LabelCheck9.Text = "mouse leave"

        ' Me.Visible = False hides this form without closing it, so PicClick, PicNum and the
        ' tiles' sizes and flags are kept if it is shown again, and Load does not run a second
        ' time.
        SublevelProperties.Enabled = True
        Me.Visible = False
        ' An Opacity of 1 is fully opaque; it is set after this form is already hidden.
        SublevelProperties.Opacity = 1
    End Sub
End Class
End Namespace
