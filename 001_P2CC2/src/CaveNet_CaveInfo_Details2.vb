''' <summary>
''' Shows extra details for the cave selected in CaveNet_CaveInfo, reading its ID and bonus
''' challenge from that form. Back reshows that form and passes this window's size, state and
''' location to CaveNet_MainMenu.SetAllSizes.
''' </summary>
Public Class CaveNet_CaveInfo_Details2
    Private Sub btn_Back_Click(sender As Object, e As EventArgs) Handles btn_Back.Click
        CaveNet_CaveInfo.ShowInTaskbar = True
        CaveNet_CaveInfo.Show()
        CaveNet_CaveInfo.Select()
        CaveNet_MainMenu.SetAllSizes(Me.Size, Me.WindowState, Me.Location)
        Me.Hide()
    End Sub
    Private Sub btn_CopyID_Click(sender As Object, e As EventArgs) Handles btn_CopyID.Click
        Clipboard.SetText(CaveNet_CaveInfo.CaveID)
        MsgBox("Copied to clipboard.")
    End Sub

    Private Sub btn_Report_Click(sender As Object, e As EventArgs) Handles btn_Report.Click
        System.Diagnostics.Process.Start("https://forms.example/cave-report")
    End Sub

    Private Sub CaveNet_CaveInfo_Details2_Move(sender As Object, e As EventArgs) Handles Me.Move
        ' The hidden info form follows this window as it moves, so Back reopens it in the same
        ' spot.
        CaveNet_CaveInfo.Location = Me.Location
    End Sub

    Private Sub btn_BonusChallenge_Click(sender As Object, e As EventArgs) Handles btn_BonusChallenge.Click
        ' Integer.Parse throws if the value is not a whole number; N0 adds group separators, so
        ' 25000 shows as 25,000.
        MessageBox.Show("Try to earn a total score of " & Integer.Parse(CaveNet_CaveInfo.CaveBonusChallenge).ToString("N0") & " or more as an additional challenge!", "Bonus Challenge")
    End Sub

    ''' <summary>
    ''' Closing this window ends the whole program, not just this form.
    ''' </summary>
    Private Sub CaveNet_CaveInfo_Details2_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        End
    End Sub
End Class
