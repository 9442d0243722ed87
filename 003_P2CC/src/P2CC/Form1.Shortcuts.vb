' Handles the main form's keyboard shortcuts and the enemy list buttons. Form1_KeyDown tests each
' Ctrl combination in turn and either calls shared routines and menu or button handlers, or edits
' the sublevel and song lists itself and then rebuilds txtCaveMain and txt_FullCave from the Main
' template. The form-level fields SublevelCounter, RealSublevelCounter and SaveAsCheck have to
' change together with those lists. The enemy handlers copy and trim enemy lists kept both here
' and in AddEnemy, and they rely on both sides keeping the same item order.
Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The blocks run in the order written, and several of them ignore some modifiers, so one key
    ''' press can satisfy more than one block.
    ''' </summary>
    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' When SaveAsCheck is 0, SaveFileDialog2 asks for a file first; if the dialog is
        ' cancelled, SaveAsCheck stays 0 and nothing is saved.
        If e.Control = True AndAlso e.Alt = False AndAlso e.Shift = False AndAlso e.KeyCode = Keys.S Then

            If SaveAsCheck = 0 Then

                If SaveFileDialog2.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    SaveVariablesToValue()
                    SaveAsCheck = 1
                End If


            End If

            ' When SaveAsCheck is 1 or 2, the save runs straight away without asking for a file.
            If SaveAsCheck = 1 Then
                SaveVariablesToValue()
            End If

            If SaveAsCheck = 2 Then

                SaveVariablesToValue()

            End If

        End If

        If e.Control = True AndAlso e.Alt = False AndAlso e.KeyCode = Keys.A Then

            AddNewSub()

        End If


        ' Ctrl+Shift+S always shows the dialog, then sets SaveAsCheck to 1 so that later Ctrl+S
        ' presses save without asking.
        If e.Control = True AndAlso e.Shift = True AndAlso e.KeyCode = Keys.S Then

            If SaveFileDialog2.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                SaveVariablesToValue()
                SaveAsCheck = 1
            End If

        End If

        ' Ctrl+E writes the text of txt_FullCave to the file picked in SaveFileDialog1, but only
        ' when SublevelCounter is at least 1.
        If e.Control = True AndAlso e.KeyCode = Keys.E Then

            If SublevelCounter < 1 Then

                MsgBox("There are no sublevels.")

            Else


                If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    System.IO.File.WriteAllText(SaveFileDialog1.FileName, txt_FullCave.Text)
                End If
            End If

        End If

        ' Ctrl+Alt+A reuses the Add Enemy button handler; the Ctrl+A check above requires Alt to
        ' be up, so the two never overlap.
        If _
            e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.A Then



            btn_AddEnemy_Click(sender, e)
        End If

        If _
            e.Control = True AndAlso e.Alt = True AndAlso e.KeyCode = Keys.S Then
            SublevelPropertiesToolStripMenuItem_Click(sender, e)
        End If

        If e.Control = True AndAlso e.KeyCode = Keys.M Then

            ' Builds a brace block: for example, SublevelCounter 2 with songs A and B gives the
            ' lines "{", tab 2, tab A, tab B, "}".
            txt_totaka.Text = "{" & vbNewLine & vbTab & SublevelCounter & vbNewLine


            If lst_Songs.Items.Count > 0 Then

                lst_Songs.SelectedIndex = 0

                ' The songs are read by moving the list's selection one step at a time; the loop
                ' stops on the last item, which is added after the loop with the closing brace.
                Do While lst_Songs.SelectedIndex < lst_Songs.Items.Count - 1

                    txt_totaka.Text = (txt_totaka.Text & vbTab & lst_Songs.SelectedItem & vbNewLine)

                    lst_Songs.SelectedIndex += 1

                Loop
                If lst_Songs.SelectedIndex = lst_Songs.Items.Count - 1 Then


                    txt_totaka.Text = (txt_totaka.Text & vbTab & lst_Songs.SelectedItem & vbNewLine & "}")

                End If
                If SaveFileDialog4.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    System.IO.File.WriteAllText(SaveFileDialog4.FileName, txt_totaka.Text)
                End If

            Else

                MsgBox("There are no sublevels. Therefore, there is no music.")

            End If

        End If

        ' Ctrl+Shift+R clears every sublevel and song and resets the counters to 0; nothing
        ' happens unless a sublevel is selected.
        If e.Control = True AndAlso e.Shift = True AndAlso e.KeyCode = Keys.R Then


            If lst_sublevels.SelectedIndex < 0 Then

            Else

                lst_sublevels.Items.Clear()
                lst_sublevels.SelectedIndex = -1
                txtCave.Text = ""
                txt_selectedSub.Text = ""
                btn_RemoveSelSub.Text = "Nothing to Remove"
                lst_Songs.Items.Clear()
                Dim sublevel1update As String
                ' With the list now empty, each "varSubCount" in Main becomes "0".
                sublevel1update = Main.Replace("varSubCount", lst_sublevels.Items.Count)
                txtCaveMain.Text = sublevel1update
                txt_FullCave.Text = txtCaveMain.Text & vbNewLine & txtCave.Text

                txt_subcounted.Text = "{" & vbNewLine & vbTab & 0
                SublevelCounter = 0
                RealSublevelCounter = 0
                lbl_SublevelCount.Text = SublevelCounter

            End If

        End If

        ' Ctrl+C does not check Shift or Alt, so any Ctrl combination with C clears the form.
        If e.Control = True AndAlso e.KeyCode = Keys.C Then

            ClearEverything()

        End If

        ' This check ignores Shift, so Ctrl+Shift+R also reaches it, but the block above has
        ' already set the selection to -1, so it does nothing.
        If e.Control = True AndAlso e.KeyCode = Keys.R Then


            If lst_sublevels.SelectedIndex < 0 Then

            Else

                ' When only one sublevel is left, it is removed together with the selected song,
                ' and there is nothing to renumber.
                If lst_sublevels.Items.Count() = 1 Then

                    lst_sublevels.Items.Remove(lst_sublevels.SelectedItem)
                    lst_Songs.Items.Remove(lst_Songs.SelectedItem)
                    lst_Songs.SelectedIndex = -1
                    lst_sublevels.SelectedIndex = -1
                    txtCave.Text = ""
                    txt_selectedSub.Text = ""
                    btn_RemoveSelSub.Text = "Nothing to Remove"

                Else

                    txtCave.Text = ""
                    Dim rsublevels As String
                    Dim sublevelsremaining As Integer
                    ' This holds the count before removal, so the loop below stops at the new
                    ' count: with 3 sublevels and one removed, it runs for i = 0 and 1.
                    sublevelsremaining = lst_sublevels.Items.Count()
                    Dim previoussub As Integer
                    previoussub = lst_sublevels.SelectedIndex
                    lst_sublevels.Items.Remove(lst_sublevels.SelectedItem)
                    ' Removes the song at the removed sublevel's index, whatever lst_Songs has
                    ' selected and whichever songs share its name.
                    lst_Songs.Items.RemoveAt(previoussub)
                    lst_Songs.SelectedIndex = -1
                    lst_sublevels.SelectedIndex = -1
                    Dim i As Integer = 0

                    ' Do...Loop Until runs the body before testing; this branch always has at
                    ' least one item left after removal.
                    Do
                        lst_sublevels.SelectedIndex = i
                        rsublevels = lst_sublevels.SelectedItem
                        Dim l As String
                        ' Every item must contain "{f002}", because Substring raises an error when
                        ' IndexOf returns -1.
                        l = rsublevels.Substring(0, rsublevels.IndexOf("{f002}"))
                        ' Replaces the header before "{f002}" with one numbered by the item's new
                        ' index, so the remaining sublevels are renumbered 0, 1, 2 in order.
                        rsublevels = rsublevels.Replace(l, "{" & vbNewLine & vbTab & "{f000} 4 " & i & vbNewLine & vbTab & "{f001} 4 " & i & vbNewLine & vbTab)

                        txtCave.Text = (txtCave.Text & vbNewLine & rsublevels)

                        i += 1
                    Loop Until i = sublevelsremaining - 1

                    ' Selects the item just before the removed one: removing index 2 selects index
                    ' 1 and sets the button to "Remove Sublevel 2". Removing index 0 selects the
                    ' new first item.
                    If previoussub = 0 Then

                        btn_RemoveSelSub.Text = "Remove Sublevel 1"

                        lst_sublevels.SelectedIndex = 0
                        lst_Songs.SelectedIndex = 0

                    Else

                        btn_RemoveSelSub.Text = "Remove Sublevel " & previoussub

                        lst_sublevels.SelectedIndex = previoussub - 1
                        lst_Songs.SelectedIndex = lst_sublevels.SelectedIndex

                    End If

                End If

                ' Rebuilds the header with the new count, then joins it to the renumbered body in
                ' txt_FullCave.
                Dim caveupdate As String
                caveupdate = Main.Replace("varSubCount", lst_sublevels.Items.Count)
                txtCaveMain.Text = caveupdate
                txt_FullCave.Text = txtCaveMain.Text & vbNewLine & txtCave.Text

                ' Both branches decrement the counters by one, so they stay equal to the number of
                ' list items.
                txt_subcounted.Text = "{" & vbNewLine & vbTab & (SublevelCounter - 1)
                SublevelCounter = SublevelCounter - 1
                RealSublevelCounter = RealSublevelCounter - 1
                lbl_SublevelCount.Text = SublevelCounter

            End If

        End If

        ' Ctrl+N clears the sublevels when one is selected, then always clears the rest of the
        ' form and the songs.
        If e.Control = True AndAlso e.KeyCode = Keys.N Then

            If lst_sublevels.SelectedIndex < 0 Then

            Else

                lst_sublevels.Items.Clear()
                lst_sublevels.SelectedIndex = -1
                txtCave.Text = ""
                txt_selectedSub.Text = ""
                btn_RemoveSelSub.Text = "Nothing to Remove"
                Dim sublevel1update As String
                sublevel1update = Main.Replace("varSubCount", lst_sublevels.Items.Count)
                txtCaveMain.Text = sublevel1update
                txt_FullCave.Text = txtCaveMain.Text & vbNewLine & txtCave.Text

                txt_subcounted.Text = "{" & vbNewLine & vbTab & 0
                SublevelCounter = 0
                RealSublevelCounter = 0
                lbl_SublevelCount.Text = SublevelCounter

            End If

            ClearEverything()
            lst_Songs.Items.Clear()
            ' Resetting SaveAsCheck to 0 makes the next Ctrl+S ask for a new file.
            SaveAsCheck = 0

        End If

        If e.Control = True AndAlso e.KeyCode = Keys.O Then
            OpenToolStripMenuItem_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Refills both AddEnemy lists from this form's lists, so the enemy window shows what was
    ''' already added.
    ''' </summary>
    Private Sub btn_AddEnemy_Click(sender As Object, e As EventArgs) Handles btn_AddEnemy.Click

        AddEnemy.lst_DEenemies.Items.Clear()
        AddEnemy.lst_Enemies.Items.Clear()

        If lst_Enemies.Items.Count > 0 Then

            'Repeats what was already added to the enemy box because otherwise it wouldn't have it after it was closed.
            lst_Enemies.SelectedIndex = 0

            ' Moving lst_Enemies' selection here raises lst_Enemies_SelectedIndexChanged on each
            ' step, which keeps lst_enemyCount in step and enables the Remove button.
            Do While lst_Enemies.SelectedIndex < lst_Enemies.Items.Count - 1

                AddEnemy.lst_Enemies.Items.Add(lst_Enemies.SelectedItem)

                lst_Enemies.SelectedIndex = lst_Enemies.SelectedIndex + 1

            Loop
            If lst_Enemies.SelectedIndex = lst_Enemies.Items.Count - 1 Then

                AddEnemy.lst_Enemies.Items.Add(lst_Enemies.SelectedItem)

            End If

        End If

        If lst_DEenemies.Items.Count > 0 Then

            'Repeats what was already added to the enemy box because otherwise it wouldn't have it after it was closed.
            lst_DEenemies.SelectedIndex = 0

            Do While lst_DEenemies.SelectedIndex < lst_DEenemies.Items.Count - 1

                AddEnemy.lst_DEenemies.Items.Add(lst_DEenemies.SelectedItem)

                lst_DEenemies.SelectedIndex = lst_DEenemies.SelectedIndex + 1

            Loop
            If lst_DEenemies.SelectedIndex = lst_DEenemies.Items.Count - 1 Then

                AddEnemy.lst_DEenemies.Items.Add(lst_DEenemies.SelectedItem)

            End If

        End If

        ' Only the dead-end list is deselected here; lst_Enemies is left on its last item.
        lst_DEenemies.SelectedIndex = -1

        AddEnemy.lbl_enemycounts.Text = lbl_enemycounts.Text

        ' The enemy window is opened through the menu handler only while OpeningFadeChecker is 0;
        ' otherwise the Done button in AddEnemy is enabled.
        If OpeningFadeChecker = 0 Then
            AddNewEnemyToolStripMenuItem_Click(sender, e)

        Else

            AddEnemy.btn_Done.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Removes the selected regular enemy and/or dead-end enemy from this form, from the AddEnemy
    ''' lists and from the code strings.
    ''' </summary>
    Private Sub btn_RemoveEnemy_Click(sender As Object, e As EventArgs) Handles btn_RemoveEnemy.Click

        If lst_Enemies.SelectedIndex > -1 Then

            ' lst_enemyCount's selection matches lst_Enemies' (set in
            ' lst_Enemies_SelectedIndexChanged), so this subtracts the count of the selected
            ' enemy.
            enemyCountTotal = enemyCountTotal - (lst_enemyCount.SelectedItem)
            enemyCountType -= 1
            ' Replace removes every occurrence of that exact line, including its newline, from the
            ' code string.
            Enemy = Enemy.Replace(lst_Enemies.SelectedItem & vbNewLine, "")
            AddEnemy.EnemyCode = AddEnemy.EnemyCode.Replace(lst_Enemies.SelectedItem & vbNewLine, "")
            ' RemoveAt uses the index before the item leaves lst_Enemies; removing from
            ' lst_Enemies first would change or clear SelectedIndex.
            AddEnemy.lst_Enemies.Items.RemoveAt(lst_Enemies.SelectedIndex)

            lst_enemyCount.Items.RemoveAt(lst_enemyCount.SelectedIndex)
            lst_Enemies.Items.Remove(lst_Enemies.SelectedItem)

        End If

        ' Dead-end enemies have no count list, so only DEcount goes down.
        If lst_DEenemies.SelectedIndex > -1 Then

            DEcount -= 1
            DEenemy = DEenemy.Replace(lst_DEenemies.SelectedItem & vbNewLine, "")
            AddEnemy.DeadEndCode = AddEnemy.DeadEndCode.Replace(lst_DEenemies.SelectedItem & vbNewLine, "")
            AddEnemy.lst_DEenemies.Items.RemoveAt(lst_DEenemies.SelectedIndex)
            lst_DEenemies.Items.Remove(lst_DEenemies.SelectedItem)

        End If

        ' The labels are refreshed after both removals, then all selections are cleared so the
        ' button stays disabled until the next pick.
        lbl_enemycounts.Text = enemyCountType & " Types"
        lbl_enemytotal.Text = enemyCountTotal & " Total"
        AddEnemy.lbl_enemycounts.Text = enemyCountType & " Types"

        lst_Enemies.SelectedIndex = -1
        lst_DEenemies.SelectedIndex = -1
        lst_enemyCount.SelectedIndex = -1
        lst_DEenemyCount.SelectedIndex = -1
        btn_RemoveEnemy.Enabled = False

    End Sub

    ''' <summary>
    ''' Keeps the count list on the same row and clears the dead-end selections, so a later removal
    ''' acts on the regular enemy.
    ''' </summary>
    Private Sub lst_Enemies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_Enemies.SelectedIndexChanged

        'Enables Removing enemies
        If lst_Enemies.SelectedItem IsNot Nothing Then

            lst_enemyCount.SelectedIndex = lst_Enemies.SelectedIndex
            btn_RemoveEnemy.Enabled = True
            lst_DEenemies.SelectedIndex = -1
            lst_DEenemyCount.SelectedIndex = -1

        End If

    End Sub

End Class
End Namespace
