' Lets the user drag this form with the left mouse button and, on OK, shows the default instance
' of Form1 and closes itself. The three mouse handlers share the flag and the grab point: pressing
' records the point, moving shifts the form while the flag is set, and releasing clears the flag.
Option Explicit On
Option Infer Off

Imports System.Xml.Serialization
Imports P2CC2.Form1

Public Class ExportCaveProcess
    Public MoveForm As Boolean
    Public MoveForm_MousePosition As Point

    Public Sub MoveForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button <> MouseButtons.Left Then Return
        MoveForm = True
        Cursor = Cursors.NoMove2D
        MoveForm_MousePosition = e.Location
    End Sub

    Public Sub MoveForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If MoveForm Then
            ' For example, if the form was grabbed at (10,5) and the pointer is now at (14,8), the
            ' form moves by (4,3), which puts the grab point back under the pointer.
            Me.Location = Me.Location + (e.Location - MoveForm_MousePosition)
        End If
    End Sub

    Public Sub MoveForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If e.Button <> MouseButtons.Left Then Return
        MoveForm = False
        Cursor = Cursors.Default
    End Sub

    Private Sub btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click
        btn_OK.Enabled = False
        Form1.Show()
        Me.Close()
    End Sub

    Private Sub ExportCaveProcess_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ControlBox = False
        Me.ShowInTaskbar = True
    End Sub
End Class
