Namespace P2CC
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lst_DEenemies As ListBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lst_enemyCount As ListBox
    Friend WithEvents lst_DEenemyCount As ListBox
    Friend WithEvents chk_clearAllWidgets As CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lbl_WhySeperate As Label
    Friend WithEvents lst_Songs As ListBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Private WithEvents SaveFileDialog2 As SaveFileDialog
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ExportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RemoveSelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AskAtOurDiscordServerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreditsToolStripMenuItem As ToolStripSeparator
    Friend WithEvents CreditsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CavesToolStripMenuItem As ToolStripSeparator
    Friend WithEvents ExportToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents ExportMusicToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents DisplayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FullCaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator
    Friend WithEvents ResetAllWidgetsUponAddingASublevelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SublevelPropertiesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddNewEnemyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents ClearAllWidgetsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_enemytotal As Label
    Friend WithEvents WhyIsItCrashingQAToolStripMenuItem As ToolStripMenuItem
    Private WithEvents SaveFileDialog4 As SaveFileDialog
    Private WithEvents SaveFileDialog3 As SaveFileDialog
    Friend WithEvents ChangelogToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckForUpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel5 As Panel
    Friend WithEvents txt_unitfile As TextBox
End Class
End Namespace
