Namespace P2CC
''' <summary>
''' Fades Sublevel Properties in and slides it beside Form1, then makes it usable.
''' </summary>
Public Class FadeOutToSublevel
    Public ParentForm As Form1
    Public FadeOutTimer As Timer
    Public RevealTimer As Timer

    Public Sub HandleFadeTick(sender As Object, e As EventArgs)
        ' The fade is the same as when the window is opened by its button.
        Dim fadeIn As New SublevelFadeIn With {.ParentForm = ParentForm, .FadeTimer = FadeOutTimer}
        fadeIn.HandleTick(sender, e)
    End Sub

    Public Sub HandleRevealTick(sender As Object, e As EventArgs)
        If SublevelProperties.Left - ParentForm.Left <= 65 Then
            SublevelProperties.Left -= 2
        Else
            RevealTimer.Stop()
        End If
    End Sub
End Class
End Namespace
