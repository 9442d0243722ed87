''' <summary>
''' Drives the sublevel editor through its buttons, keyboard shortcuts and menu, each test starting
''' from a freshly started editor, and checks the sublevel list, the song list kept beside it and
''' the cave text rebuilt after each change.
''' </summary>
Public Class SublevelTests
    <Fact>
    Public Sub AddSublevelFillsTheCaveTemplate()
        Dim form = Editor.Start()
        form.btn_AddSublevel.PerformClick()
        Assert.Equal(1, form.lst_sublevels.Items.Count)
        Assert.Contains("{c000} 4 1", form.txt_FullCave.Text)
        Assert.Contains("{f000} 4 0", form.txt_FullCave.Text)
        Assert.DoesNotContain("var", form.txt_FullCave.Text)
    End Sub

    <Fact>
    Public Sub RemoveRenumbersAndBrowsingFollowsTheList()
        Dim form = Editor.Start()
        ' Three Ctrl+A presses add three sublevels, and each one brings its song.
        For i = 1 To 3
            Press(form, Keys.Control Or Keys.A)
        Next
        ' Two steps back reach the first sublevel, which the remove button calls Sublevel 1. One
        ' step forward then selects the second, and the song list follows to index 1.
        form.btn_prevSub.PerformClick()
        form.btn_prevSub.PerformClick()
        Assert.Equal("Remove Sublevel 1", form.btn_RemoveSelSub.Text)
        form.btn_nextSub.PerformClick()
        Assert.Equal(1, form.lst_Songs.SelectedIndex)

        ' Removing the second of three leaves two, and the cave text counts are recomputed: {c000}
        ' drops to 2 and {f000} to 1.
        form.btn_RemoveSelSub.PerformClick()
        Assert.Equal(2, form.lst_sublevels.Items.Count)
        Assert.Contains("{c000} 4 2", form.txt_FullCave.Text)
        Assert.Contains("{f000} 4 1", form.txt_FullCave.Text)
        Assert.DoesNotContain("{f000} 4 2", form.txt_FullCave.Text)

        ' Ctrl+R also removes the selected sublevel, together with its song.
        Press(form, Keys.Control Or Keys.R)
        Assert.Equal(1, form.lst_sublevels.Items.Count)
        Assert.Equal(1, form.lst_Songs.Items.Count)

        ' The song that goes is the removed sublevel's, also when another has the same name.
        Dim first As String = form.lst_Songs.Items(0)
        ' Adds a sublevel with song b, then one named like the remaining song, so the list becomes
        ' first, b, first.
        For Each song In {"b", first}
            form.CaveMusicName = song
            form.btn_AddSublevel.PerformClick()
        Next
        ' The selected sublevel is the one just added, so the second "first" goes and the original
        ' stays at index 0.
        form.btn_RemoveSelSub.PerformClick()
        Assert.Equal({first, "b"}, form.lst_Songs.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub RemoveAllDropsTheSongsToo()
        Dim form = Editor.Start()
        form.btn_AddSublevel.PerformClick()
        form.btn_AddSublevel.PerformClick()
        ' Clear All empties both lists and resets the {c000} count to 0.
        form.ClearAllToolStripMenuItem.PerformClick()
        Assert.Equal(0, form.lst_sublevels.Items.Count)
        Assert.Equal(0, form.lst_Songs.Items.Count)
        Assert.Contains("{c000} 4 0", form.txt_FullCave.Text)

        form.btn_AddSublevel.PerformClick()
        ' Ctrl+Shift+R removes every sublevel, and their songs with them.
        Press(form, Keys.Control Or Keys.Shift Or Keys.R)
        Assert.Equal(0, form.lst_Songs.Items.Count)
    End Sub
End Class
