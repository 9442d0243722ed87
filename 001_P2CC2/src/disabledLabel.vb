''' <summary>
''' A label for the cave cards: it sits in a disabled panel, so clicks reach the card, and still
''' draws its text in DisabledColour rather than in the system's grey.
''' </summary>
Public Class disabledLabel
    Inherits Label

    Public Property DisabledColour As Color = Color.White

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        If Enabled AndAlso Parent IsNot Nothing AndAlso Parent.Enabled Then
            MyBase.OnPaint(e)
        Else
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, DisabledColour, TextFormatFlags.Left Or TextFormatFlags.WordBreak)
        End If
    End Sub
End Class
