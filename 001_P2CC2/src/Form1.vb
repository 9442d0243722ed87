''' <summary>
''' The cave window: it opens a cave project (*.p2ncc), shows its cave text and imports the story
''' mode or challenge mode cave over one of the game's caveinfo files.
''' </summary>
Public Class Form1
    Inherits Form

    ''' <summary>The game's "files" folder; the caveinfo files to replace are looked for below it.</summary>
    Public RootDirectory As String
    ''' <summary>False imports without the progress window.</summary>
    Public ProcessCaveMessage As Boolean = True
    ''' <summary>
    ''' StoryCave and ChallengeCave hold the two cave texts of the loaded project. ShowChosenCave
    ''' displays one of them and ClickedImportCave writes one of them, and both choose by
    ''' opt_ChallengeMode. Before any load both are empty, so the text box shows nothing.
    ''' </summary>
    Private StoryCave As String = ""
    Private ChallengeCave As String = ""

    ''' <summary>
    ''' DragDroppedData reads no other input than LoadDialog.FileName, so Open, a drag-drop and
    ''' CaveNet_IMPORTER.ChooseRoot each set it before calling.
    ''' </summary>
    Friend WithEvents LoadDialog As New OpenFileDialog With {.Filter = "Cave Project File|*.p2ncc"}
    Friend WithEvents txt_Cave As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Location = New Point(10, 50), .Size = New Size(460, 330)}
    Friend WithEvents opt_StoryMode As New RadioButton With {.Text = "Story Mode", .Checked = True, .Location = New Point(10, 390), .AutoSize = True}
    Friend WithEvents opt_ChallengeMode As New RadioButton With {.Text = "Challenge Mode", .Location = New Point(120, 390), .AutoSize = True}
    Friend WithEvents lbl_CMsaved As New Label With {.Text = "Not Saved", .Location = New Point(260, 392), .AutoSize = True}
    Friend WithEvents cmb_ReplaceWith As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(10, 420), .Size = New Size(300, 21)}
    Friend WithEvents btn_Open As New Button With {.Text = "Open Project", .Location = New Point(10, 10), .Size = New Size(120, 30)}
    Friend WithEvents btn_ReturnToMainMenu As New Button With {.Text = "Main Menu", .Location = New Point(350, 10), .Size = New Size(120, 30)}
    Friend WithEvents btn_SublevelProperties As New Button With {.Text = "Sublevel Properties", .Location = New Point(140, 10), .Size = New Size(150, 30)}

    Public Sub New()
        Text = "P2CC2 - Cave"
        ClientSize = New Size(480, 455)
        AllowDrop = True
        Controls.AddRange({txt_Cave, opt_StoryMode, opt_ChallengeMode, lbl_CMsaved, cmb_ReplaceWith, btn_Open, btn_ReturnToMainMenu, btn_SublevelProperties})
    End Sub

    ''' <summary>
    ''' Loads the project named in LoadDialog.FileName: decrypted, read as records and shown.
    ''' </summary>
    Public Sub DragDroppedData()
        ' The decrypted text goes through a temporary file because FileSaveTools.LoadAllSettings
        ' takes a path, and that file is deleted as soon as it has been read.
        Dim records As String = Path.GetTempFileName()
        File.WriteAllText(records, New Simple3Des("ENCRYPTION_KEY_PLACEHOLDER").DecryptData(File.ReadAllText(LoadDialog.FileName)))
        Dim project As Dictionary(Of String, String) = FileSaveTools.LoadAllSettings(records, Me)
        File.Delete(records)
        ' A key missing from the project leaves that cave empty. An empty challenge cave then
        ' shows "Not Saved".
        StoryCave = If(project.ContainsKey("txt_FullCave"), project("txt_FullCave"), "")
        ChallengeCave = If(project.ContainsKey("txt_ChallengeModeCave"), project("txt_ChallengeModeCave"), "")
        lbl_CMsaved.Text = If(ChallengeCave = "", "Not Saved", "Saved")
        ShowChosenCave()
        ' FillReplaceWith lists the files below RootDirectory as it is at load time, so ChooseRoot
        ' sets the root before loading.
        FillReplaceWith()
    End Sub

    ''' <summary>
    ''' The two radio buttons share the form as their container, so checking either one changes
    ''' opt_ChallengeMode. This one handler therefore covers both buttons.
    ''' </summary>
    Private Sub ShowChosenCave() Handles opt_ChallengeMode.CheckedChanged
        txt_Cave.Text = If(opt_ChallengeMode.Checked, ChallengeCave, StoryCave)
    End Sub

    ''' <summary>The files of the caveinfo folders below RootDirectory, by their path inside it.</summary>
    Private Sub FillReplaceWith()
        cmb_ReplaceWith.Items.Clear()
        ' An empty or missing root leaves the list cleared. CaveNet_IMPORTER then finds no items
        ' and keeps Import disabled.
        If RootDirectory = "" OrElse Not Directory.Exists(RootDirectory) Then Return
        ' Separators are normalised before the test, so either slash matches. Only .txt files
        ' below a folder named caveinfo are listed, sorted by full path.
        For Each caveinfo In Directory.GetFiles(RootDirectory, "*.txt", SearchOption.AllDirectories).Where(Function(f) f.Replace("\"c, "/"c).Contains("/caveinfo/")).OrderBy(Function(f) f)
            cmb_ReplaceWith.Items.Add(caveinfo.Substring(RootDirectory.Length).TrimStart("/"c, "\"c))
        Next
    End Sub

    ''' <summary>Writes the chosen cave over the chosen caveinfo file.</summary>
    Public Sub ClickedImportCave()
        If ProcessCaveMessage Then
            ExportCaveProcess.Show()
            Hide()
        End If
        ' An item must already be selected, as the importer ensures by selecting index 0. The
        ' chosen caveinfo file is overwritten whole in one write, so the progress bar below jumps
        ' straight to its maximum.
        File.WriteAllText(Path.Combine(RootDirectory, cmb_ReplaceWith.SelectedItem.ToString()), If(opt_ChallengeMode.Checked, ChallengeCave, StoryCave))
        If ProcessCaveMessage Then
            ExportCaveProcess.pgb_Process2.Value = ExportCaveProcess.pgb_Process2.Maximum
            ExportCaveProcess.lbl_Percentage.Text = "100%"
            ExportCaveProcess.btn_OK.Enabled = True
        End If
    End Sub

    ''' <summary>The position of the n-th occurrence of the character, -1 when there is none.</summary>
    Public Function GetNthIndex(text As String, character As Char, n As Integer) As Integer
        ' The count of n is 1-based. With ',' in "a,b,c", n = 2 returns 3, and any n of 0 or less
        ' never matches, so the result is -1.
        Dim count As Integer = 0
        For i = 0 To text.Length - 1
            If text(i) = character Then
                count += 1
                If count = n Then Return i
            End If
        Next
        Return -1
    End Function

    Private Sub btn_Open_Click(sender As Object, e As EventArgs) Handles btn_Open.Click
        If LoadDialog.ShowDialog() = DialogResult.OK Then DragDroppedData()
    End Sub

    Private Sub Form1_DragEnter(sender As Object, e As DragEventArgs) Handles Me.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub Form1_DragDrop(sender As Object, e As DragEventArgs) Handles Me.DragDrop
        ' Only the first of the dropped files is loaded. DragEnter allows the copy effect only
        ' when file-drop data is present.
        LoadDialog.FileName = CType(e.Data.GetData(DataFormats.FileDrop), String())(0)
        DragDroppedData()
    End Sub

    Private Sub btn_SublevelProperties_Click(sender As Object, e As EventArgs) Handles btn_SublevelProperties.Click
        SublevelProperties.Show()
    End Sub

    Private Sub btn_ReturnToMainMenu_Click(sender As Object, e As EventArgs) Handles btn_ReturnToMainMenu.Click
        ' The form is hidden rather than closed, so its caves and root stay loaded for when it is
        ' shown again.
        MainMenu.Show()
        Hide()
    End Sub
End Class
