Namespace P2CC
''' <summary>
''' Fades the AddEnemy window in, 0.08 per tick, then makes it usable.
''' </summary>
Public Class AddEnemyFadeAnimator
    Public ParentForm As Form1
    Public CountdownTimer As Timer
    Public RemainingTicks As Integer

    Public Sub HandleTick(sender As Object, e As EventArgs)
        If RemainingTicks = 1 Then
            AddEnemy.Opacity += 0.08
            If AddEnemy.Opacity >= 1 Then
                CountdownTimer.Stop()
                AddEnemy.btn_Done.Enabled = True
                ParentForm.Cursor = Cursors.Default
            End If
        End If
    End Sub
End Class
End Namespace
