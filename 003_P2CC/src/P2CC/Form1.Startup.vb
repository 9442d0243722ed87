' Startup part of the main form: it holds counters and text templates for building cave output,
' and it handles the form's Load event. The counters are plain Integer fields, public where other
' code needs them. The templates hold placeholder tokens such as varSubCount and varEnemy rather
' than real values. On load, the form reads settings.txt and sets checkboxes, menu items and music
' options from its text. It then creates the two helper forms out of sight, applies custom fonts,
' resets combo selections, and fades the window in with a timer.
Option Explicit On
Namespace P2CC
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is 1 only while a project file is being loaded; the opening fade leaves it at 0, so
    ''' Entities > Add opens its window.
    ''' </summary>
    Public OpeningFadeChecker As Integer = 0
    Dim FirstTimeCheck As Integer = 0
    Public enemyCountType As Integer = 0
    Public enemyCountTotal As Integer = 0
    Public enemyCountFinal As Integer = 0
    Public DropTreasureCount As Integer = 0
    Public TreasureCount As Integer = 0
    Public TreasureCountTotal As Integer = 0
    Public GateCount As Integer = 0
    Public ODEcount As Integer = 0
    Dim SublevelCounter As Integer = 0
    Dim RealSublevelCounter As Integer = 0
    Dim FirstTimeTest As Integer = 0
    Dim FirstTimeEditTest As Integer = 0
    Dim FirstTimeWraithTest As Integer = 0
    Public GeyserCheck As Integer = 0
    Dim MusicCheck As Integer = 0
    ''' <summary>
    ''' Unlike the Integer checks around it, this one is a String whose default is the word "none".
    ''' </summary>
    Public SkyboxCheck As String = "none"
    Public CloggedCheck As Integer = 0
    Public SolidPCheck As Integer = 0
    Public SeesawCheck As Integer = 0
    Public DEcount As Integer = 0
    Dim SaveAsCheck As Integer = 0
    Dim Totaka As String = vbTab + "varSongName" + vbCrLf + "" 'Totaka name. if empty, should still default to Pikmin 2 overworld song
    ''' <summary>
    ''' Top-level template: one {c000} entry whose value is the varSubCount token, a {_eof} marker,
    ''' the closing brace, and then varSubCount again on its own line, so any substitution has to
    ''' cover both places.
    ''' </summary>
    Dim Main As String = "{" + vbCrLf +
    vbTab + "{c000} 4 varSubCount" + vbCrLf +
    vbTab + "{_eof} " + vbCrLf +
    "}" + vbCrLf +
    "varSubCount" + vbCrLf + ""
    ''' <summary>
    ''' Per-sublevel template: a header block of keyed entries from {f000} to {f017} (note the jump
    ''' from f00A to f010), closed by {_eof}. Then comes a '#' note line and four brace groups, each
    ''' a count token followed by a list token: enemies, treasures, gates and dead-end enemies.
    ''' {f000} and {f001} both take varCurrentSub.
    ''' </summary>
    Dim Sublevel As String = "{" + vbCrLf +
        vbTab + "{f000} 4 varCurrentSub" + vbCrLf + 'Unique ID for the subs
        vbTab + "{f001} 4 varCurrentSub" + vbCrLf + 'Unique path for the subs
        vbTab + "{f002} 4 varEnemyCount" + vbCrLf + 'For enemy spawn limits
        vbTab + "{f003} 4 varTreasureCountTotal" + vbCrLf + 'For Ship Piece limits
        vbTab + "{f004} 4 varGateCount" + vbCrLf + 'For gate spawn limits
        vbTab + "{f005} 4 varRoomCount" + vbCrLf + 'Math used to determine subs' room size. Logged when adding subs
        vbTab + "{f006} 4 varRatio" + vbCrLf + 'Used to determine the maximum amount of enemies a room can contain
        vbTab + "{f007} 4 varGeyser" + vbCrLf + 'Total number of geysers. Used for buttons
        vbTab + "{f008} -1 varUnit" + vbCrLf + 'Sub's tileset. Unit folder uses a leading zero until 0x10
        vbTab + "{f009} -1 varLight" + vbCrLf + 'Sub's lighting values in base game format, for use in other sublevel maps
        vbTab + "{f00A} -1 varSkybox" + vbCrLf + 'Sub's skybox option
        vbTab + "{f010} 4 varClogged" + vbCrLf + 'Total number of clogged pits. Used for the lanternbug burrow
        vbTab + "{f011} 4 0" + vbCrLf + 'Reserved. Used to avoid bugs
        vbTab + "{f012} 4 varMusic" + vbCrLf + 'Integer used to decide what song plays
        vbTab + "{f013} 4 varSolidPlane" + vbCrLf + 'Total number of solid plane partitions
        vbTab + "{f014} 4 varDeadEnds" + vbCrLf + 'Total number of dead ends
        vbTab + "{f015} 4 1" + vbCrLf + 'Reserved. Used to avoid bugs on the game's end
        vbTab + "{f016} 4 varWraithTimer" + vbCrLf + 'Total number of wraith-related enemies
        vbTab + "{f017} 4 varSeesaw" + vbCrLf + 'Total number of seesaws
        vbTab + "{_eof} " + vbCrLf +
        "}" + vbCrLf +
        vbCrLf +
        "#" + vbTab + "The music 'varMusicName' will play if the Totaka file is exported from P2CC and imported properly." + vbCrLf +
        vbCrLf +
        "{" + vbCrLf +
        "varTypeEnemyCount" + vbCrLf +
        "varEnemy" + vbCrLf +
        "}" + vbCrLf +
        "{" + vbCrLf +
        "varTreasureCount" + vbCrLf +
        "varTreasure" + vbCrLf +
        "}" + vbCrLf +
        "{" + vbCrLf +
        "varGateCount" + vbCrLf +
        "varGate" + vbCrLf +
        "}" + vbCrLf +
        "{" + vbCrLf +
        "varDEcount" + vbCrLf +
        "varDEenemy" + vbCrLf +
        "}" + vbCrLf + ""
    ''' <summary>
    ''' Default text for settings.txt. Each setting line matches, word for word, a string that
    ''' Form1_Load searches for with Contains, so rewording one side without the other makes that
    ''' setting silently fall back to the designer default.
    ''' </summary>
    Dim SettingsFile As String = "Settings file for Pikmin 2 Cave Creater:" + vbCrLf +
    vbTab + "-" + vbTab + "This file is not necessary to run the application and can be deleted" + vbCrLf +
    vbTab + "-" + vbTab + "Use 'true' or 'false' for all settings but exceptions" + vbCrLf +
    vbTab + "-" + vbTab + "Music Settings uses 'normal', 'rest' or 'none'" + vbCrLf +
    vbTab + "-" + vbTab + "Displayed Code uses 'selected' or 'full'" + vbCrLf +
    vbTab + "-" + vbTab + "Version 1.0" + vbCrLf +
    vbCrLf +
    vbTab + vbCrLf +
    vbCrLf +
    vbTab + "/ / / / /  S E T T I N G S  / / / / /" + vbCrLf +
    vbCrLf +
    vbCrLf +
    vbTab + "Reset All Widgets Upon Adding a Sublevel = false" + vbCrLf +
    vbCrLf +
    vbTab + "Custom Enemy Count Enabled = false" + vbCrLf +
    vbTab + vbCrLf +
    vbTab + "Music Settings = normal" + vbCrLf +
    vbTab + vbCrLf +
    vbTab + "Displayed Code = selected"

    ''' <summary>
    ''' InitializeComponent builds the designer controls, so every control used in Form1_Load
    ''' already exists when Load runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dict As Dictionary(Of String, String)
        ' Settings go through FileSaveTools first; the raw-text checks below then read the same
        ' settings.txt again on their own.
        dict = FileSaveTools.LoadAllSettings("settings.txt", Me)
        ' SublevelProperties and AddEnemy are used through Visual Basic default form instances, so
        ' touching their controls here creates those forms if needed.
        SublevelProperties.cmb_unit.SelectedIndex = 0
        SublevelProperties.cmb_lightTranslated.SelectedIndex = 0
        SublevelProperties.cmb_light.SelectedIndex = 0
        SublevelProperties.cmb_skybox.SelectedIndex = 0
        SublevelProperties.cmb_music.SelectedIndex = 0
        Dim line As String
        ' The file is looked up next to the executable, not in the working directory. If it is
        ' missing, every option keeps its designer default and the music handler below is not
        ' called.
        If (IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory + "settings.txt") = True) Then
            line = My.Computer.FileSystem.ReadAllText(AppDomain.CurrentDomain.BaseDirectory + "settings.txt")
            ' Each setting is a substring test on the whole file. If neither value is found, the
            ' control is left unchanged. If both appear, the "false" branch wins because it is
            ' tested first.
            If line.Contains("Reset All Widgets Upon Adding a Sublevel = false") Then
                chk_clearAllWidgets.Checked = False
                ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked = False
            ElseIf line.Contains("Reset All Widgets Upon Adding a Sublevel = true") Then
                chk_clearAllWidgets.Checked = True
                ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Checked = True
            End If
            If line.Contains("Custom Enemy Count Enabled = false") Then
                chk_customEnemyCount.Checked = False
            ElseIf line.Contains("Custom Enemy Count Enabled = true") Then
                chk_customEnemyCount.Checked = True
            End If
            ' "rest" and "none" both disable the song combo; only "normal" enables it. The three
            ' option buttons are set by hand so exactly one is checked.
            If line.Contains("Music Settings = normal") Then
                SublevelProperties.opt_musicnormal.Checked = True
                SublevelProperties.opt_musicrest.Checked = False
                SublevelProperties.opt_musicnone.Checked = False
                SublevelProperties.cmb_music.Enabled = True
            ElseIf line.Contains("Music Settings = rest") Then
                SublevelProperties.opt_musicnormal.Checked = False
                SublevelProperties.opt_musicrest.Checked = True
                SublevelProperties.opt_musicnone.Checked = False
                SublevelProperties.cmb_music.Enabled = False
            ElseIf line.Contains("Music Settings = none") Then
                SublevelProperties.opt_musicnormal.Checked = False
                SublevelProperties.opt_musicrest.Checked = False
                SublevelProperties.opt_musicnone.Checked = True
                SublevelProperties.cmb_music.Enabled = False
            End If
            ' The option buttons and the two menu items are set together so the toolbar and menu
            ' show the same display mode.
            If line.Contains("Displayed Code = selected") Then
                opt_selSubOption.Checked = True
                opt_fullcaveOption.Checked = False
                DisplayToolStripMenuItem.Checked = True
                FullCaveToolStripMenuItem.Checked = False
            ElseIf line.Contains("Displayed Code = full") Then
                opt_selSubOption.Checked = False
                opt_fullcaveOption.Checked = True
                DisplayToolStripMenuItem.Checked = False
                FullCaveToolStripMenuItem.Checked = True
            End If
            ' Calls the music handler directly with Nothing for sender and e, so that handler must
            ' not rely on either argument.
            opt_musicnormal_CheckedChanged(Nothing, Nothing)
        End If
        ' Showing each form at zero opacity and then hiding it makes WinForms create it and run
        ' its Load event without it flashing on screen.
        AddEnemy.Opacity = 0
        AddEnemy.Show()
        AddEnemy.Visible = False
        SublevelProperties.Opacity = 0
        SublevelProperties.Show()
        SublevelProperties.Visible = False
        ' Fonts are set in code, each with its own size and style, after the helper forms exist,
        ' so their labels can be styled here too.
        Label1.Font = CustomFont.GetInstance(48, FontStyle.Bold)
        Label8.Font = CustomFont.GetInstance(22, FontStyle.Bold)
        Label11.Font = CustomFont.GetInstance(10, FontStyle.Bold)
        lbldis1.Font = CustomFont.GetInstance(20, FontStyle.Regular)
        lbldis3.Font = CustomFont.GetInstance(24, FontStyle.Bold)
        lbldis4.Font = CustomFont.GetInstance(14, FontStyle.Bold)
        lbldis5.Font = CustomFont.GetInstance(14, FontStyle.Bold)
        lbldis6.Font = CustomFont.GetInstance(14, FontStyle.Bold)
        SublevelProperties.lbldis17.Font = CustomFont.GetInstance(12, FontStyle.Bold)
        lbldis18.Font = CustomFont.GetInstance(14, FontStyle.Bold)
        lbldis20.Font = CustomFont.GetInstance(18, FontStyle.Bold)
        lbl_SublevelCount.Font = CustomFont.GetInstance(18, FontStyle.Bold)
        opt_custom.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        opt_original.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        cmb_cavename.Font = CustomFont.GetInstance(10, FontStyle.Regular)
        btn_EditCodeNote.Font = CustomFont.GetInstance(8, FontStyle.Bold)
        SublevelProperties.opt_musicnone.Font = CustomFont.GetInstance(10, FontStyle.Regular)
        SublevelProperties.opt_musicnormal.Font = CustomFont.GetInstance(10, FontStyle.Regular)
        SublevelProperties.opt_musicrest.Font = CustomFont.GetInstance(10, FontStyle.Regular)
        chk_editcode.Font = CustomFont.GetInstance(12, FontStyle.Regular)
        ' Selecting index 0 needs every combo to have at least one item; an empty list would throw
        ' ArgumentOutOfRangeException. The SublevelProperties combos are selected again here,
        ' after the settings have been applied.
        cmb_cavename.SelectedIndex = 0
        SublevelProperties.cmb_unit.SelectedIndex = 0
        SublevelProperties.cmb_light.SelectedIndex = 0
        SublevelProperties.cmb_skybox.SelectedIndex = 0
        SublevelProperties.cmb_music.SelectedIndex = 0
        cmb_treasurelist.SelectedIndex = 0
        AddEnemy.cmb_enemylist.SelectedIndex = 0
        AddEnemy.cmb_SpawnType.SelectedIndex = 0
        AddEnemy.cmb_method.SelectedIndex = 0
        AddEnemy.cmb_objlist.SelectedIndex = 0
        ' KeyPreview makes the form get key events before the focused control does.
        Me.KeyPreview = True

        ' Fade-in: the form starts fully transparent and gains 0.05 opacity per tick, so it takes
        ' about 20 ticks to reach 1. One more tick then finds Opacity no longer below 1 and stops
        ' the timer. The 1 ms interval is only a request, since WinForms timer ticks are limited
        ' by the system timer resolution.
        Me.Opacity = 0
        Dim fadeTimer As New Timer
        fadeTimer.Interval = 1
        fadeTimer.Start()
        ' The lambda captures fadeTimer so it can stop its own timer. Ticks run on the UI thread,
        ' so none can fire before Load returns.
        AddHandler fadeTimer.Tick, Sub()
                                       If Me.Opacity < 1 Then
                                           Me.Opacity += 0.05
                                       Else
                                           ' The reset happens only when the fade ends, so the
                                           ' flag is cleared after the form becomes fully visible,
                                           ' not when Load finishes.
                                           OpeningFadeChecker = 0
                                           fadeTimer.Stop()
                                       End If
                                   End Sub
    End Sub
End Class
End Namespace
