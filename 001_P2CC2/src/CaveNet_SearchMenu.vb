''' <summary>
''' Collects a search request in a small dialog and hands it to the caves list form. Enter or the
''' search button runs Search, which closes this dialog, hides the main menu, resets the list form's
''' filters and flags, then reloads and shows it. Focus is kept on the text box while the dialog is
''' open.
''' </summary>
Public Class CaveNet_SearchMenu

    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub CaveNet_SearchMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A search-by option is always selected once the dialog opens, defaulting to the first
        ' entry when none is chosen.
        If cmb_SearchBy.SelectedIndex < 0 Then
            cmb_SearchBy.SelectedIndex = 0
        End If
    End Sub

    Private Sub btn_Search_Click(sender As Object, e As EventArgs) Handles btn_Search.Click
        Search()
    End Sub

    Sub Search()
        ' Empty input does nothing and the dialog stays open.
        If txt_Search.Text = "" Then
            Exit Sub
        End If

        Me.Close()
        CaveNet_MainMenu.Hide()
        CaveNet_Caves.lbl_ViewType.Text = "Cave Search"
        ' Only the verified filter carries over from this dialog; the other filters below are
        ' forced to fixed values, with both challenge and story caves shown.
        If chk_Verified.Checked = True Then
            CaveNet_Caves.chk_Verified.Checked = True
        Else
            CaveNet_Caves.chk_Verified.Checked = False
        End If
        ' These flags are set before Reload so that the reload runs in search mode as a first
        ' load.
        CaveNet_Caves.firstTimeLoad = True
        CaveNet_Caves.SearchMode = True
        CaveNet_Caves.chk_Featured.Checked = False
        CaveNet_Caves.chk_ChallengeMode.Checked = True
        CaveNet_Caves.chk_StoryMode.Checked = True
        CaveNet_Caves.chk_THISMONTH.Checked = False
        CaveNet_Caves.chk_Favourites.Checked = False

        CaveNet_Caves.Enabled = True
        CaveNet_Caves.Reload()
        CaveNet_Caves.Show()
        CaveNet_Caves.Opacity = 1
    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            Search()
        End If
    End Sub

    Private Sub txt_Search_LostFocus(sender As Object, e As EventArgs) Handles txt_Search.LostFocus
        ' Focus returns to the text box unless it moved to the search-by list, so typing and Enter
        ' keep working.
        If cmb_SearchBy.Focused = False Then
            txt_Search.Select()
        End If
    End Sub

    Private Sub cmb_SearchBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_SearchBy.SelectedIndexChanged
        txt_Search.Select()
    End Sub

    Private Sub cmb_SearchBy_DropDownClosed(sender As Object, e As EventArgs) Handles cmb_SearchBy.DropDownClosed
        txt_Search.Select()
    End Sub
End Class
