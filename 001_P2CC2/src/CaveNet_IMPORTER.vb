''' <summary>
''' Imports the cave being viewed in Cave Net into the game: the user picks the game's "files"
''' folder and the caveinfo file to replace, and the cave goes through the cave window.
''' </summary>
Public Class CaveNet_IMPORTER
    Inherits Form

    Friend WithEvents FolderDialog As New FolderBrowserDialog With {.Description = "The game's files folder"}
    Friend WithEvents btn_Browse As New Button With {.Text = "Game Folder...", .Location = New Point(10, 10), .Size = New Size(120, 28)}
    Friend WithEvents lbl_Root As New Label With {.Location = New Point(140, 16), .AutoSize = True}
    Friend WithEvents cmb_Cave As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(10, 48), .Size = New Size(360, 21)}
    Friend WithEvents btn_Import As New Button With {.Text = "Import", .Location = New Point(10, 80), .Size = New Size(120, 28), .Enabled = False}

    Public Sub New()
        Text = "Import this cave into your game root"
        ClientSize = New Size(380, 118)
        Controls.AddRange({btn_Browse, lbl_Root, cmb_Cave, btn_Import})
    End Sub

    Private Sub btn_Browse_Click(sender As Object, e As EventArgs) Handles btn_Browse.Click
        If FolderDialog.ShowDialog() <> DialogResult.OK Then Return
        ChooseRoot(FolderDialog.SelectedPath)
    End Sub

    ''' <summary>Lists the caveinfo files of the chosen folder, as the cave window finds them.</summary>
    Public Sub ChooseRoot(root As String)
        lbl_Root.Text = root
        Form1.RootDirectory = root
        Form1.LoadDialog.FileName = WriteProjectFile()
        Form1.DragDroppedData()
        cmb_Cave.Items.Clear()
        For Each caveinfo In Form1.cmb_ReplaceWith.Items
            cmb_Cave.Items.Add(caveinfo)
        Next
        btn_Import.Enabled = cmb_Cave.Items.Count > 0
        If btn_Import.Enabled Then cmb_Cave.SelectedIndex = 0
    End Sub

    ''' <summary>The viewed cave as a project file, as Open writes it.</summary>
    Public Shared Function WriteProjectFile() As String
        Dim cave As New clsCompressedString(System.Text.Encoding.UTF8)
        cave.Compressed = CaveNet_CaveInfo.DownloadURL
        Dim file As String = AppDomain.CurrentDomain.BaseDirectory & "\CCPcavenetdonotusethisname.p2ncc"
        IO.File.WriteAllText(file, New Simple3Des("ENCRYPTION_KEY_PLACEHOLDER").EncryptData(cave.UnCompressed))
        Return file
    End Function

    Private Sub btn_Import_Click(sender As Object, e As EventArgs) Handles btn_Import.Click
        Form1.cmb_ReplaceWith.SelectedIndex = cmb_Cave.SelectedIndex
        Form1.ClickedImportCave()
        Close()
    End Sub
End Class
