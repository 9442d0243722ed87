Namespace P2CC
''' <summary>
''' Fades Sublevel Properties in when it is opened from Form1, then makes it usable.
''' </summary>
Public Class SublevelFadeIn
    Public ParentForm As Form1
    Public FadeTimer As Timer

    Public Sub HandleTick(sender As Object, e As EventArgs)
        SublevelProperties.Opacity += 0.01
        If SublevelProperties.Opacity >= 1 Then
            FadeTimer.Stop()
            SublevelProperties.btn_Done.Enabled = True
            ParentForm.Cursor = Cursors.Default
        End If
    End Sub
End Class
End Namespace
