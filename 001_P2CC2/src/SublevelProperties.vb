''' <summary>
''' Sublevel properties of the cave window: the unit whose rooms the unit viewer shows.
''' </summary>
Public Class SublevelProperties
    Inherits Form

    Friend WithEvents cmb_unit As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(10, 10), .Size = New Size(260, 21)}
    Friend WithEvents Button1 As New Button With {.Text = "View Rooms", .Location = New Point(10, 40), .Size = New Size(120, 30)}

    Public Sub New()
        Text = "P2CC2 - Sublevel Properties"
        ClientSize = New Size(280, 80)
        Controls.AddRange({cmb_unit, Button1})
    End Sub

    Private ReadOnly Property UnitsFolder As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory & "CaveCreatorUnits"
        End Get
    End Property

    Private Sub SublevelProperties_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        cmb_unit.Items.Clear()
        If Not Directory.Exists(UnitsFolder) Then Return
        For Each unit In Directory.GetDirectories(UnitsFolder).OrderBy(Function(d) d)
            cmb_unit.Items.Add(Path.GetFileName(unit))
        Next
        If cmb_unit.Items.Count > 0 Then cmb_unit.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Without the units folder the archive is downloaded first (Form3, which clicks this button
    ''' again); with it, Form4 shows the rooms of the chosen unit.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not Directory.Exists(UnitsFolder) Then
            Form3.Show()
            Return
        End If
        If cmb_unit.Items.Count = 0 Then SublevelProperties_Shown(sender, e)
        Form4.pnl_units.Controls.Clear()
        If cmb_unit.SelectedItem Is Nothing Then Return
        For Each room In Directory.GetFiles(Path.Combine(UnitsFolder, cmb_unit.SelectedItem.ToString())).OrderBy(Function(f) f)
            Form4.pnl_units.Controls.Add(New PictureBox With {.Image = Image.FromFile(room), .SizeMode = PictureBoxSizeMode.Zoom, .Size = New Size(128, 128), .Name = Path.GetFileNameWithoutExtension(room)})
        Next
        Form4.Show()
    End Sub
End Class
