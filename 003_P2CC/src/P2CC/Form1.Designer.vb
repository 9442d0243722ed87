Namespace P2CC
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_exportname = New System.Windows.Forms.Label()
        Me.txt_cavename = New System.Windows.Forms.TextBox()
        Me.opt_custom = New System.Windows.Forms.RadioButton()
        Me.opt_original = New System.Windows.Forms.RadioButton()
        Me.cmb_cavename = New System.Windows.Forms.ComboBox()
        Me.txtCave = New System.Windows.Forms.TextBox()
        Me.lst_Enemies = New System.Windows.Forms.ListBox()
        Me.lbldis3 = New System.Windows.Forms.Label()
        Me.lbldis5 = New System.Windows.Forms.Label()
        Me.lbldis6 = New System.Windows.Forms.Label()
        Me.lst_Gates = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbldis1 = New System.Windows.Forms.Label()
        Me.btn_AddEnemy = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btn_AddSublevel = New System.Windows.Forms.Button()
        Me.lbl_enemycounts = New System.Windows.Forms.Label()
        Me.btn_RemoveEnemy = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lbldis20 = New System.Windows.Forms.Label()
        Me.lbl_SublevelCount = New System.Windows.Forms.Label()
        Me.txtCaveMain = New System.Windows.Forms.TextBox()
        Me.txt_FullCave = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btn_EnemyClear = New System.Windows.Forms.Button()
        Me.chk_editcode = New System.Windows.Forms.CheckBox()
        Me.btn_treasureHelp = New System.Windows.Forms.Button()
        Me.cmb_treasurelist = New System.Windows.Forms.ComboBox()
        Me.btn_gateHelp = New System.Windows.Forms.Button()
        Me.lbl_gatecount = New System.Windows.Forms.Label()
        Me.btn_GateClear = New System.Windows.Forms.Button()
        Me.btn_AddGate = New System.Windows.Forms.Button()
        Me.lbl_treasurecount = New System.Windows.Forms.Label()
        Me.btn_ODEClear = New System.Windows.Forms.Button()
        Me.btn_AddODE = New System.Windows.Forms.Button()
        Me.btn_TreasureClear = New System.Windows.Forms.Button()
        Me.btn_AddTreasure = New System.Windows.Forms.Button()
        Me.lbldis18 = New System.Windows.Forms.Label()
        Me.btn_EditCodeNote = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_totaka = New System.Windows.Forms.TextBox()
        Me.txt_subcounted = New System.Windows.Forms.TextBox()
        Me.txt_song = New System.Windows.Forms.TextBox()
        Me.btn_SubProperties = New System.Windows.Forms.Button()
        Me.lst_treasures = New System.Windows.Forms.ListBox()
        Me.lbldis4 = New System.Windows.Forms.Label()
        Me.lbl_ODEcounts = New System.Windows.Forms.Label()
        Me.num_enemycountTotal = New System.Windows.Forms.NumericUpDown()
        Me.btn_EnemyCountHelp = New System.Windows.Forms.Button()
        Me.lst_sublevels = New System.Windows.Forms.ListBox()
        Me.btn_RemoveSelSub = New System.Windows.Forms.Button()
        Me.txt_selectedSub = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lbl_enemytotal = New System.Windows.Forms.Label()
        Me.lst_DEenemyCount = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.opt_fullcaveOption = New System.Windows.Forms.RadioButton()
        Me.opt_selSubOption = New System.Windows.Forms.RadioButton()
        Me.chk_clearAllWidgets = New System.Windows.Forms.CheckBox()
        Me.lst_enemyCount = New System.Windows.Forms.ListBox()
        Me.lbl_WhySeperate = New System.Windows.Forms.Label()
        Me.chk_customEnemyCount = New System.Windows.Forms.CheckBox()
        Me.lst_Songs = New System.Windows.Forms.ListBox()
        Me.btn_prevSub = New System.Windows.Forms.Button()
        Me.btn_nextSub = New System.Windows.Forms.Button()
        Me.lst_DEenemies = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CavesToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportMusicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearAllWidgetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullCaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SublevelPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewEnemyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhyIsItCrashingQAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AskAtOurDiscordServerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditsToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangelogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreditsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog3 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog4 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txt_unitfile = New System.Windows.Forms.TextBox()
        Me.txt_lightfile = New System.Windows.Forms.TextBox()
        Me.txt_skybox = New System.Windows.Forms.TextBox()
        Me.txt_roomcount = New System.Windows.Forms.TextBox()
        Me.txt_deadendcount = New System.Windows.Forms.TextBox()
        Me.txt_ratio = New System.Windows.Forms.NumericUpDown()
        Me.txt_lightindex = New System.Windows.Forms.TextBox()
        Me.txt_musicname = New System.Windows.Forms.TextBox()
        Me.txt_musicindex = New System.Windows.Forms.TextBox()
        Me.txt_musictype = New System.Windows.Forms.TextBox()
        Me.txt_waterwraithtimer = New System.Windows.Forms.NumericUpDown()
        Me.txt_skyboxindex = New System.Windows.Forms.TextBox()
        Me.pnl_Title = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_enemycountTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.txt_ratio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_waterwraithtimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Title.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.P2CC_P2_logo
        Me.PictureBox1.Location = New System.Drawing.Point(17, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(442, 135)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Leipziger Messe", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(23, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 78)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cave Creator"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lbl_exportname
        '
        Me.lbl_exportname.AutoSize = True
        Me.lbl_exportname.Font = New System.Drawing.Font("Perpetua", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_exportname.ForeColor = System.Drawing.Color.White
        Me.lbl_exportname.Location = New System.Drawing.Point(153, 12)
        Me.lbl_exportname.Name = "lbl_exportname"
        Me.lbl_exportname.Size = New System.Drawing.Size(80, 22)
        Me.lbl_exportname.TabIndex = 8
        Me.lbl_exportname.Text = "Name.txt"
        Me.lbl_exportname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_cavename
        '
        Me.txt_cavename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cavename.Location = New System.Drawing.Point(6, 89)
        Me.txt_cavename.Name = "txt_cavename"
        Me.txt_cavename.Size = New System.Drawing.Size(293, 20)
        Me.txt_cavename.TabIndex = 3
        Me.txt_cavename.Text = "Output"
        '
        'opt_custom
        '
        Me.opt_custom.AutoSize = True
        Me.opt_custom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_custom.Font = New System.Drawing.Font("Leipziger Messe", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_custom.ForeColor = System.Drawing.Color.White
        Me.opt_custom.Location = New System.Drawing.Point(190, 37)
        Me.opt_custom.Name = "opt_custom"
        Me.opt_custom.Size = New System.Drawing.Size(110, 23)
        Me.opt_custom.TabIndex = 2
        Me.opt_custom.Text = "Custom Name"
        Me.opt_custom.UseCompatibleTextRendering = True
        Me.opt_custom.UseVisualStyleBackColor = True
        '
        'opt_original
        '
        Me.opt_original.AutoSize = True
        Me.opt_original.Checked = True
        Me.opt_original.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_original.Font = New System.Drawing.Font("Leipziger Messe", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_original.ForeColor = System.Drawing.Color.White
        Me.opt_original.Location = New System.Drawing.Point(6, 37)
        Me.opt_original.Name = "opt_original"
        Me.opt_original.Size = New System.Drawing.Size(112, 23)
        Me.opt_original.TabIndex = 1
        Me.opt_original.TabStop = True
        Me.opt_original.Text = "Original Names"
        Me.opt_original.UseCompatibleTextRendering = True
        Me.opt_original.UseVisualStyleBackColor = True
        '
        'cmb_cavename
        '
        Me.cmb_cavename.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cmb_cavename.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_cavename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_cavename.FormattingEnabled = True
        Me.cmb_cavename.Items.AddRange(New Object() {"VOR1 - Emergence Cave", "VOR2 - Subterranean Complex", "VOR3 - Frontier Cavern", "AW1 - Hole of Beasts", "AW2 - White Flower Garden", "AW3 - Bulblax Kingdom", "AW4 - Snagret Hole", "PP1 - Citadel of Spiders", "PP2 - Shower Room", "PP3 - Glutton's Kitchen", "PP4 - Submerged Castle", "WW1 - Cavern of Chaos", "WW2 - Hole of Heroes", "WW3 - Dream Den"})
        Me.cmb_cavename.Location = New System.Drawing.Point(6, 61)
        Me.cmb_cavename.Name = "cmb_cavename"
        Me.cmb_cavename.Size = New System.Drawing.Size(293, 21)
        Me.cmb_cavename.TabIndex = 0
        '
        'txtCave
        '
        Me.txtCave.Font = New System.Drawing.Font("Prestige Elite Std", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCave.Location = New System.Drawing.Point(256, 51)
        Me.txtCave.Multiline = True
        Me.txtCave.Name = "txtCave"
        Me.txtCave.ReadOnly = True
        Me.txtCave.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCave.Size = New System.Drawing.Size(71, 64)
        Me.txtCave.TabIndex = 3
        Me.txtCave.TabStop = False
        Me.txtCave.Visible = False
        '
        'lst_Enemies
        '
        Me.lst_Enemies.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lst_Enemies.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_Enemies.FormattingEnabled = True
        Me.lst_Enemies.HorizontalExtent = 250
        Me.lst_Enemies.HorizontalScrollbar = True
        Me.lst_Enemies.ItemHeight = 16
        Me.lst_Enemies.Location = New System.Drawing.Point(0, 47)
        Me.lst_Enemies.Name = "lst_Enemies"
        Me.lst_Enemies.Size = New System.Drawing.Size(145, 212)
        Me.lst_Enemies.TabIndex = 0
        '
        'lbldis3
        '
        Me.lbldis3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbldis3.AutoSize = True
        Me.lbldis3.BackColor = System.Drawing.Color.Transparent
        Me.lbldis3.Font = New System.Drawing.Font("Leipziger Messe", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis3.ForeColor = System.Drawing.Color.White
        Me.lbldis3.Location = New System.Drawing.Point(97, 6)
        Me.lbldis3.Name = "lbldis3"
        Me.lbldis3.Size = New System.Drawing.Size(107, 41)
        Me.lbldis3.TabIndex = 5
        Me.lbldis3.Text = "Entities"
        Me.lbldis3.UseCompatibleTextRendering = True
        '
        'lbldis5
        '
        Me.lbldis5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbldis5.AutoSize = True
        Me.lbldis5.BackColor = System.Drawing.Color.Transparent
        Me.lbldis5.Font = New System.Drawing.Font("Leipziger Messe", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis5.ForeColor = System.Drawing.Color.White
        Me.lbldis5.Location = New System.Drawing.Point(322, 17)
        Me.lbldis5.Name = "lbldis5"
        Me.lbldis5.Size = New System.Drawing.Size(82, 26)
        Me.lbldis5.TabIndex = 7
        Me.lbldis5.Text = "Treasures"
        Me.lbldis5.UseCompatibleTextRendering = True
        '
        'lbldis6
        '
        Me.lbldis6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbldis6.AutoSize = True
        Me.lbldis6.BackColor = System.Drawing.Color.Transparent
        Me.lbldis6.Font = New System.Drawing.Font("Leipziger Messe", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis6.ForeColor = System.Drawing.Color.White
        Me.lbldis6.Location = New System.Drawing.Point(484, 17)
        Me.lbldis6.Name = "lbldis6"
        Me.lbldis6.Size = New System.Drawing.Size(53, 20)
        Me.lbldis6.TabIndex = 9
        Me.lbldis6.Text = "Gates"
        '
        'lst_Gates
        '
        Me.lst_Gates.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lst_Gates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_Gates.FormattingEnabled = True
        Me.lst_Gates.HorizontalExtent = 250
        Me.lst_Gates.HorizontalScrollbar = True
        Me.lst_Gates.ItemHeight = 16
        Me.lst_Gates.Location = New System.Drawing.Point(453, 47)
        Me.lst_Gates.Name = "lst_Gates"
        Me.lst_Gates.Size = New System.Drawing.Size(145, 212)
        Me.lst_Gates.TabIndex = 8
        '
        'ListBox4
        '
        Me.ListBox4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ListBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 16
        Me.ListBox4.Location = New System.Drawing.Point(8, 2)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(72, 20)
        Me.ListBox4.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lbl_exportname)
        Me.Panel1.Controls.Add(Me.lbldis1)
        Me.Panel1.Controls.Add(Me.opt_original)
        Me.Panel1.Controls.Add(Me.cmb_cavename)
        Me.Panel1.Controls.Add(Me.opt_custom)
        Me.Panel1.Controls.Add(Me.txt_cavename)
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(444, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(308, 122)
        Me.Panel1.TabIndex = 12
        Me.Panel1.Visible = False
        '
        'lbldis1
        '
        Me.lbldis1.AutoSize = True
        Me.lbldis1.Font = New System.Drawing.Font("Leipziger Messe", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis1.ForeColor = System.Drawing.Color.White
        Me.lbldis1.Location = New System.Drawing.Point(9, 5)
        Me.lbldis1.Name = "lbldis1"
        Me.lbldis1.Size = New System.Drawing.Size(144, 35)
        Me.lbldis1.TabIndex = 10
        Me.lbldis1.Text = "Output Name"
        Me.lbldis1.UseCompatibleTextRendering = True
        '
        'btn_AddEnemy
        '
        Me.btn_AddEnemy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_AddEnemy.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btn_AddEnemy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddEnemy.Location = New System.Drawing.Point(0, 265)
        Me.btn_AddEnemy.Name = "btn_AddEnemy"
        Me.btn_AddEnemy.Size = New System.Drawing.Size(65, 23)
        Me.btn_AddEnemy.TabIndex = 13
        Me.btn_AddEnemy.Text = "Add"
        Me.btn_AddEnemy.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Leipziger Messe", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(340, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 37)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "by Talteren"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'btn_AddSublevel
        '
        Me.btn_AddSublevel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_AddSublevel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddSublevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AddSublevel.Location = New System.Drawing.Point(604, 204)
        Me.btn_AddSublevel.Name = "btn_AddSublevel"
        Me.btn_AddSublevel.Size = New System.Drawing.Size(190, 84)
        Me.btn_AddSublevel.TabIndex = 18
        Me.btn_AddSublevel.Text = "Add Sublevel"
        Me.btn_AddSublevel.UseCompatibleTextRendering = True
        Me.btn_AddSublevel.UseVisualStyleBackColor = True
        '
        'lbl_enemycounts
        '
        Me.lbl_enemycounts.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_enemycounts.AutoSize = True
        Me.lbl_enemycounts.BackColor = System.Drawing.Color.Transparent
        Me.lbl_enemycounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_enemycounts.ForeColor = System.Drawing.Color.White
        Me.lbl_enemycounts.Location = New System.Drawing.Point(479, 45)
        Me.lbl_enemycounts.Name = "lbl_enemycounts"
        Me.lbl_enemycounts.Size = New System.Drawing.Size(46, 17)
        Me.lbl_enemycounts.TabIndex = 19
        Me.lbl_enemycounts.Text = "0 Types"
        Me.lbl_enemycounts.UseCompatibleTextRendering = True
        '
        'btn_RemoveEnemy
        '
        Me.btn_RemoveEnemy.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_RemoveEnemy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_RemoveEnemy.Enabled = False
        Me.btn_RemoveEnemy.Location = New System.Drawing.Point(66, 265)
        Me.btn_RemoveEnemy.Name = "btn_RemoveEnemy"
        Me.btn_RemoveEnemy.Size = New System.Drawing.Size(120, 23)
        Me.btn_RemoveEnemy.TabIndex = 20
        Me.btn_RemoveEnemy.Text = "Remove Selected"
        Me.btn_RemoveEnemy.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(16, 46)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(202, 96)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'lbldis20
        '
        Me.lbldis20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbldis20.AutoSize = True
        Me.lbldis20.BackColor = System.Drawing.Color.Transparent
        Me.lbldis20.Font = New System.Drawing.Font("Leipziger Messe", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis20.ForeColor = System.Drawing.Color.White
        Me.lbldis20.Location = New System.Drawing.Point(604, 47)
        Me.lbldis20.Name = "lbldis20"
        Me.lbldis20.Size = New System.Drawing.Size(155, 32)
        Me.lbldis20.TabIndex = 22
        Me.lbldis20.Text = "Total Sublevels:"
        Me.lbldis20.UseCompatibleTextRendering = True
        '
        'lbl_SublevelCount
        '
        Me.lbl_SublevelCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_SublevelCount.AutoSize = True
        Me.lbl_SublevelCount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_SublevelCount.Font = New System.Drawing.Font("Leipziger Messe", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_SublevelCount.ForeColor = System.Drawing.Color.White
        Me.lbl_SublevelCount.Location = New System.Drawing.Point(760, 47)
        Me.lbl_SublevelCount.Name = "lbl_SublevelCount"
        Me.lbl_SublevelCount.Size = New System.Drawing.Size(20, 32)
        Me.lbl_SublevelCount.TabIndex = 23
        Me.lbl_SublevelCount.Text = "0"
        Me.lbl_SublevelCount.UseCompatibleTextRendering = True
        '
        'txtCaveMain
        '
        Me.txtCaveMain.Font = New System.Drawing.Font("Prestige Elite Std", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaveMain.Location = New System.Drawing.Point(140, 46)
        Me.txtCaveMain.Multiline = True
        Me.txtCaveMain.Name = "txtCaveMain"
        Me.txtCaveMain.ReadOnly = True
        Me.txtCaveMain.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCaveMain.Size = New System.Drawing.Size(52, 58)
        Me.txtCaveMain.TabIndex = 24
        Me.txtCaveMain.TabStop = False
        Me.txtCaveMain.Visible = False
        '
        'txt_FullCave
        '
        Me.txt_FullCave.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt_FullCave.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_FullCave.Location = New System.Drawing.Point(812, 36)
        Me.txt_FullCave.Multiline = True
        Me.txt_FullCave.Name = "txt_FullCave"
        Me.txt_FullCave.ReadOnly = True
        Me.txt_FullCave.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_FullCave.Size = New System.Drawing.Size(360, 608)
        Me.txt_FullCave.TabIndex = 25
        Me.txt_FullCave.TabStop = False
        Me.txt_FullCave.Text = "{" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "{c000} 4 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(9) & "{_eof} " & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txt_FullCave.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(214, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(145, 17)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "http://YouTube.com/Talteren"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'btn_EnemyClear
        '
        Me.btn_EnemyClear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_EnemyClear.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btn_EnemyClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EnemyClear.Location = New System.Drawing.Point(187, 265)
        Me.btn_EnemyClear.Name = "btn_EnemyClear"
        Me.btn_EnemyClear.Size = New System.Drawing.Size(109, 23)
        Me.btn_EnemyClear.TabIndex = 36
        Me.btn_EnemyClear.Text = "Clear All"
        Me.btn_EnemyClear.UseVisualStyleBackColor = False
        '
        'chk_editcode
        '
        Me.chk_editcode.AutoSize = True
        Me.chk_editcode.BackColor = System.Drawing.Color.Transparent
        Me.chk_editcode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_editcode.Font = New System.Drawing.Font("Leipziger Messe", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_editcode.ForeColor = System.Drawing.Color.White
        Me.chk_editcode.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chk_editcode.Location = New System.Drawing.Point(499, 34)
        Me.chk_editcode.Name = "chk_editcode"
        Me.chk_editcode.Size = New System.Drawing.Size(81, 23)
        Me.chk_editcode.TabIndex = 37
        Me.chk_editcode.Text = "Edit Code"
        Me.chk_editcode.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.chk_editcode.UseCompatibleTextRendering = True
        Me.chk_editcode.UseVisualStyleBackColor = False
        Me.chk_editcode.Visible = False
        '
        'btn_treasureHelp
        '
        Me.btn_treasureHelp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_treasureHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_treasureHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_treasureHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_treasureHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_treasureHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_treasureHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_treasureHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_treasureHelp.ForeColor = System.Drawing.Color.White
        Me.btn_treasureHelp.Image = My.Resources.Resources.info
        Me.btn_treasureHelp.Location = New System.Drawing.Point(410, 19)
        Me.btn_treasureHelp.Name = "btn_treasureHelp"
        Me.btn_treasureHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_treasureHelp.TabIndex = 57
        Me.btn_treasureHelp.UseVisualStyleBackColor = False
        '
        'cmb_treasurelist
        '
        Me.cmb_treasurelist.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmb_treasurelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_treasurelist.Items.AddRange(New Object() {"Abstract Masterpiece", "Activity Arouser", "Adamantine Girdle", "Air Brake", "Alien Billboard", "Amplified Amplifier", "Anti-hiccup Fungus", "Anxious Sprout", "Aquatic Mine", "Arboreal Frippery", "Armored Nut", "Behemoth Jaw", "Boom Cone", "Boss Stone", "Broken Food Master", "Brute Knuckles", "Bug Bait", "Chance Totem", "Child of the Earth", "Chocolate Cushion", "Citrus Lump", "Coiled Launcher", "Colossal Fossil", "Combustion Berry", "Comedy Bomb", "Comfort Cookie", "Compelling Cookie", "Confection Hoop", "Conifer Spire", "Corpulent Nut", "Cosmic Archive", "Courage Reactor", "Creative Inspiration", "Crystal Clover", "Crystal King", "Crystallized Clairvoyance", "Crystallized Telekinesis", "Crystallized Telepathy", "Cupid's Grenade", "Danger Chime", "Decorative Goo", "Diet Doomer", "Dimensional Slicer", "Directory of Destiny", "Disguised Delicacy", "Doomsday Apparatus", "Dream Architect", "Dream Material", "Drone Supplies", "Drought Ender", "Durable Energy Cell", "Emperor Whistle", "Enamel Buster", "Endless Repository", "Essence of Desire", "Essence of Despair", "Essence of Rage", "Essence of True Love", "Essential Furnishing", "Eternal Emerald Eye", "Exhausted Superstick", "Extreme Perspirator", "Favorite Gyro Block", "Five-man Napsack", "Flame of Tomorrow", "Flame Tiller", "Flare Cannon", "Fleeting Art Form", "Fond Gyro Block", "Forged Courage", "Fortified Delicacy", "Fossilized Ursidae", "Frosty Bauble", "Fruit Guard", "Fuel Reservoir", "Furious Adhesive", "Future Orb", "Gemstar Husband", "Gemstar Wife", "Geographic Projection", "Gherkin Gate", "Glee Spinner", "Growshroom", "Gyroid Bust", "Happiness Emblem", "Harmonic Synthesizer", "Healing Cask", "Heavy-Duty Magnetizer", "Hideous Victual", "Hypnotic Platter", "Icon of Progress", "Impediment Scourge", "Impenetrable Cookie", "Imperative Cookie", "Implement of Toil", "Indomitable CPU", "Infernal Vegetable", "Innocence Lost", "Insect Condo", "Invigorator", "Joy Receptacle", "Joyless Jewel", "Justice Alloy", "King of Bugs", "King of Sweets", "Leviathan Feather", "Lip Service", "Lost Gyro Block", "Love Nugget", "Love Sphere", "Luck Wafer", "Lustrous Element", "Manual Honer", "Massage Girdle", "Massive Lid", "Master's Instrument", "Maternal Sculpture", "Meat of Champions", "Meat Satchel", "Memorable Gyro Block", "Memorial Shell", "Merciless Extractor", "Milk Tub", "Mirrored Element", "Mirrored Stage", "Mirth Sphere", "Monster Pump", "Mysterious Remains", "Mystical Disc", "Network Mainbrain", "Nouveau Table", "Nutrient Silo", "Olimarnite Shell", "Omega Flywheel", "Omniscient Sphere", "Onion Replica", "Optical Illustration", "Pale Passion", "Paradoxical Enigma", "Pastry Wheel", "Patience Tester", "Petrified Heart", "Pilgrim Bulb", "Pink Menace", "Pondering Emblem", "Possessed Squash", "Priceless Statue", "Princess Pearl", "Professional Noisemaker", "Proton AA", "Prototype Detector", "Quenching Emblem", "Regal Diamond", "Remembered Old Buddy", "Repair Juggernaut", "Repugnant Appendage", "Rubber Ugly", "Salivatrix", "Science Project", "Scrumptious Shell", "Seed of Greed", "Shock Therapist", "Silencer", "Space Wave Receiver", "Spherical Atlas", "Spiny Alien Treat", "Spirit Flogger", "Spouse Alert", "Stellar Orb", "Stone of Glory", "Strife Monolith", "Stringent Container", "Stupendous Lens", "Succulent Mattress", "Sud Generator", "Sulking Antenna", "Sunseed Berry", "Superstick Textile", "Superstrong Stabilizer", "Survival Ointment", "Sweet Dreamer", "Talisman of Life", "Taste Sensation", "Tear Stone", "Temporal Mechanism", "The Key", "Thirst Activator", "Time Capsule", "Toxic Toadstool", "Treasured Gyro Block", "Triple Sugar Threat", "Universal Com", "Unknown Merit", "Unspeakable Wonder", "Utter Scrap", "Vacuum Processor", "Vorpal Platter", "White Goodness", "Wiggle Noggin", "Worthless Statue", "Yellow Taste Tyrant"})
        Me.cmb_treasurelist.Location = New System.Drawing.Point(302, 238)
        Me.cmb_treasurelist.Name = "cmb_treasurelist"
        Me.cmb_treasurelist.Size = New System.Drawing.Size(145, 21)
        Me.cmb_treasurelist.Sorted = True
        Me.cmb_treasurelist.TabIndex = 63
        '
        'btn_gateHelp
        '
        Me.btn_gateHelp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_gateHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_gateHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_gateHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_gateHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_gateHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_gateHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_gateHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_gateHelp.ForeColor = System.Drawing.Color.White
        Me.btn_gateHelp.Image = My.Resources.Resources.info
        Me.btn_gateHelp.Location = New System.Drawing.Point(543, 19)
        Me.btn_gateHelp.Name = "btn_gateHelp"
        Me.btn_gateHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_gateHelp.TabIndex = 62
        Me.btn_gateHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_gateHelp.UseVisualStyleBackColor = False
        '
        'lbl_gatecount
        '
        Me.lbl_gatecount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_gatecount.AutoSize = True
        Me.lbl_gatecount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gatecount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_gatecount.ForeColor = System.Drawing.Color.White
        Me.lbl_gatecount.Location = New System.Drawing.Point(501, 0)
        Me.lbl_gatecount.Name = "lbl_gatecount"
        Me.lbl_gatecount.Size = New System.Drawing.Size(47, 13)
        Me.lbl_gatecount.TabIndex = 44
        Me.lbl_gatecount.Text = "0 Total"
        '
        'btn_GateClear
        '
        Me.btn_GateClear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_GateClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_GateClear.Location = New System.Drawing.Point(516, 265)
        Me.btn_GateClear.Name = "btn_GateClear"
        Me.btn_GateClear.Size = New System.Drawing.Size(82, 23)
        Me.btn_GateClear.TabIndex = 42
        Me.btn_GateClear.Text = "Clear"
        Me.btn_GateClear.UseVisualStyleBackColor = True
        '
        'btn_AddGate
        '
        Me.btn_AddGate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_AddGate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddGate.Location = New System.Drawing.Point(453, 265)
        Me.btn_AddGate.Name = "btn_AddGate"
        Me.btn_AddGate.Size = New System.Drawing.Size(62, 23)
        Me.btn_AddGate.TabIndex = 41
        Me.btn_AddGate.Text = "Add"
        Me.btn_AddGate.UseVisualStyleBackColor = True
        '
        'lbl_treasurecount
        '
        Me.lbl_treasurecount.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_treasurecount.AutoSize = True
        Me.lbl_treasurecount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_treasurecount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_treasurecount.ForeColor = System.Drawing.Color.White
        Me.lbl_treasurecount.Location = New System.Drawing.Point(355, 0)
        Me.lbl_treasurecount.Name = "lbl_treasurecount"
        Me.lbl_treasurecount.Size = New System.Drawing.Size(40, 17)
        Me.lbl_treasurecount.TabIndex = 43
        Me.lbl_treasurecount.Text = "0 Total"
        Me.lbl_treasurecount.UseCompatibleTextRendering = True
        '
        'btn_ODEClear
        '
        Me.btn_ODEClear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_ODEClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ODEClear.Location = New System.Drawing.Point(48, 26)
        Me.btn_ODEClear.Name = "btn_ODEClear"
        Me.btn_ODEClear.Size = New System.Drawing.Size(30, 23)
        Me.btn_ODEClear.TabIndex = 40
        Me.btn_ODEClear.Text = "Clear"
        Me.btn_ODEClear.UseVisualStyleBackColor = True
        '
        'btn_AddODE
        '
        Me.btn_AddODE.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_AddODE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddODE.Location = New System.Drawing.Point(8, 26)
        Me.btn_AddODE.Name = "btn_AddODE"
        Me.btn_AddODE.Size = New System.Drawing.Size(34, 23)
        Me.btn_AddODE.TabIndex = 39
        Me.btn_AddODE.Text = "Add New"
        Me.btn_AddODE.UseVisualStyleBackColor = True
        '
        'btn_TreasureClear
        '
        Me.btn_TreasureClear.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_TreasureClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_TreasureClear.Location = New System.Drawing.Point(382, 265)
        Me.btn_TreasureClear.Name = "btn_TreasureClear"
        Me.btn_TreasureClear.Size = New System.Drawing.Size(65, 23)
        Me.btn_TreasureClear.TabIndex = 38
        Me.btn_TreasureClear.Text = "Clear"
        Me.btn_TreasureClear.UseVisualStyleBackColor = True
        '
        'btn_AddTreasure
        '
        Me.btn_AddTreasure.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_AddTreasure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddTreasure.Location = New System.Drawing.Point(302, 265)
        Me.btn_AddTreasure.Name = "btn_AddTreasure"
        Me.btn_AddTreasure.Size = New System.Drawing.Size(79, 23)
        Me.btn_AddTreasure.TabIndex = 37
        Me.btn_AddTreasure.Text = "Add"
        Me.btn_AddTreasure.UseVisualStyleBackColor = True
        '
        'lbldis18
        '
        Me.lbldis18.AutoSize = True
        Me.lbldis18.BackColor = System.Drawing.Color.Transparent
        Me.lbldis18.Font = New System.Drawing.Font("Leipziger Messe", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis18.ForeColor = System.Drawing.Color.White
        Me.lbldis18.Location = New System.Drawing.Point(256, 36)
        Me.lbldis18.Name = "lbldis18"
        Me.lbldis18.Size = New System.Drawing.Size(45, 26)
        Me.lbldis18.TabIndex = 51
        Me.lbldis18.Text = "Main:"
        Me.lbldis18.UseCompatibleTextRendering = True
        Me.lbldis18.Visible = False
        '
        'btn_EditCodeNote
        '
        Me.btn_EditCodeNote.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EditCodeNote.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_EditCodeNote.Font = New System.Drawing.Font("Leipziger Messe", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_EditCodeNote.Location = New System.Drawing.Point(575, 32)
        Me.btn_EditCodeNote.Name = "btn_EditCodeNote"
        Me.btn_EditCodeNote.Size = New System.Drawing.Size(21, 22)
        Me.btn_EditCodeNote.TabIndex = 26
        Me.btn_EditCodeNote.Text = "?"
        Me.btn_EditCodeNote.UseCompatibleTextRendering = True
        Me.btn_EditCodeNote.UseVisualStyleBackColor = True
        Me.btn_EditCodeNote.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.CheckPathExists = False
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.FileName = "New Cave.txt"
        Me.SaveFileDialog1.Filter = "Text File|*.txt"
        Me.SaveFileDialog1.RestoreDirectory = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Leipziger Messe", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(-96, -32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 26)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Totaka:"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txt_totaka
        '
        Me.txt_totaka.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt_totaka.Font = New System.Drawing.Font("Prestige Elite Std", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_totaka.Location = New System.Drawing.Point(-252, 52)
        Me.txt_totaka.Multiline = True
        Me.txt_totaka.Name = "txt_totaka"
        Me.txt_totaka.ReadOnly = True
        Me.txt_totaka.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_totaka.Size = New System.Drawing.Size(60, 43)
        Me.txt_totaka.TabIndex = 55
        Me.txt_totaka.TabStop = False
        '
        'txt_subcounted
        '
        Me.txt_subcounted.Font = New System.Drawing.Font("Prestige Elite Std", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_subcounted.Location = New System.Drawing.Point(343, 42)
        Me.txt_subcounted.Multiline = True
        Me.txt_subcounted.Name = "txt_subcounted"
        Me.txt_subcounted.ReadOnly = True
        Me.txt_subcounted.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_subcounted.Size = New System.Drawing.Size(61, 48)
        Me.txt_subcounted.TabIndex = 56
        Me.txt_subcounted.TabStop = False
        Me.txt_subcounted.Visible = False
        '
        'txt_song
        '
        Me.txt_song.Font = New System.Drawing.Font("Prestige Elite Std", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_song.Location = New System.Drawing.Point(421, 42)
        Me.txt_song.Multiline = True
        Me.txt_song.Name = "txt_song"
        Me.txt_song.ReadOnly = True
        Me.txt_song.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_song.Size = New System.Drawing.Size(61, 48)
        Me.txt_song.TabIndex = 57
        Me.txt_song.TabStop = False
        Me.txt_song.Visible = False
        '
        'btn_SubProperties
        '
        Me.btn_SubProperties.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_SubProperties.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_SubProperties.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SubProperties.Location = New System.Drawing.Point(604, 82)
        Me.btn_SubProperties.Name = "btn_SubProperties"
        Me.btn_SubProperties.Size = New System.Drawing.Size(190, 116)
        Me.btn_SubProperties.TabIndex = 61
        Me.btn_SubProperties.Text = "Sublevel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Properties"
        Me.btn_SubProperties.UseVisualStyleBackColor = True
        '
        'lst_treasures
        '
        Me.lst_treasures.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lst_treasures.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_treasures.FormattingEnabled = True
        Me.lst_treasures.Location = New System.Drawing.Point(302, 47)
        Me.lst_treasures.Name = "lst_treasures"
        Me.lst_treasures.Size = New System.Drawing.Size(145, 186)
        Me.lst_treasures.TabIndex = 64
        '
        'lbldis4
        '
        Me.lbldis4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbldis4.AutoSize = True
        Me.lbldis4.BackColor = System.Drawing.Color.Transparent
        Me.lbldis4.Font = New System.Drawing.Font("Leipziger Messe", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldis4.ForeColor = System.Drawing.Color.White
        Me.lbldis4.Location = New System.Drawing.Point(8, -27)
        Me.lbldis4.Name = "lbldis4"
        Me.lbldis4.Size = New System.Drawing.Size(140, 26)
        Me.lbldis4.TabIndex = 11
        Me.lbldis4.Text = "Dead End Spawns"
        Me.lbldis4.UseCompatibleTextRendering = True
        '
        'lbl_ODEcounts
        '
        Me.lbl_ODEcounts.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_ODEcounts.AutoSize = True
        Me.lbl_ODEcounts.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ODEcounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ODEcounts.ForeColor = System.Drawing.Color.White
        Me.lbl_ODEcounts.Location = New System.Drawing.Point(86, 5)
        Me.lbl_ODEcounts.Name = "lbl_ODEcounts"
        Me.lbl_ODEcounts.Size = New System.Drawing.Size(46, 17)
        Me.lbl_ODEcounts.TabIndex = 45
        Me.lbl_ODEcounts.Text = "0 Types"
        Me.lbl_ODEcounts.UseCompatibleTextRendering = True
        '
        'num_enemycountTotal
        '
        Me.num_enemycountTotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.num_enemycountTotal.Enabled = False
        Me.num_enemycountTotal.Location = New System.Drawing.Point(507, 24)
        Me.num_enemycountTotal.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.num_enemycountTotal.Name = "num_enemycountTotal"
        Me.num_enemycountTotal.Size = New System.Drawing.Size(51, 20)
        Me.num_enemycountTotal.TabIndex = 66
        '
        'btn_EnemyCountHelp
        '
        Me.btn_EnemyCountHelp.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btn_EnemyCountHelp.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btn_EnemyCountHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EnemyCountHelp.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_EnemyCountHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.btn_EnemyCountHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MediumBlue
        Me.btn_EnemyCountHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_EnemyCountHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_EnemyCountHelp.ForeColor = System.Drawing.Color.White
        Me.btn_EnemyCountHelp.Image = My.Resources.Resources.info
        Me.btn_EnemyCountHelp.Location = New System.Drawing.Point(564, 25)
        Me.btn_EnemyCountHelp.Name = "btn_EnemyCountHelp"
        Me.btn_EnemyCountHelp.Size = New System.Drawing.Size(19, 19)
        Me.btn_EnemyCountHelp.TabIndex = 67
        Me.btn_EnemyCountHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_EnemyCountHelp.UseVisualStyleBackColor = False
        '
        'lst_sublevels
        '
        Me.lst_sublevels.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_sublevels.FormattingEnabled = True
        Me.lst_sublevels.ItemHeight = 16
        Me.lst_sublevels.Location = New System.Drawing.Point(129, 97)
        Me.lst_sublevels.Name = "lst_sublevels"
        Me.lst_sublevels.Size = New System.Drawing.Size(101, 36)
        Me.lst_sublevels.TabIndex = 68
        '
        'btn_RemoveSelSub
        '
        Me.btn_RemoveSelSub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_RemoveSelSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RemoveSelSub.Location = New System.Drawing.Point(895, 650)
        Me.btn_RemoveSelSub.Name = "btn_RemoveSelSub"
        Me.btn_RemoveSelSub.Size = New System.Drawing.Size(191, 39)
        Me.btn_RemoveSelSub.TabIndex = 69
        Me.btn_RemoveSelSub.Text = "Nothing to Remove"
        Me.btn_RemoveSelSub.UseVisualStyleBackColor = True
        '
        'txt_selectedSub
        '
        Me.txt_selectedSub.Location = New System.Drawing.Point(812, 36)
        Me.txt_selectedSub.Multiline = True
        Me.txt_selectedSub.Name = "txt_selectedSub"
        Me.txt_selectedSub.ReadOnly = True
        Me.txt_selectedSub.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_selectedSub.Size = New System.Drawing.Size(360, 608)
        Me.txt_selectedSub.TabIndex = 70
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.lst_Songs)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.lbl_enemycounts)
        Me.Panel2.Controls.Add(Me.lbl_enemytotal)
        Me.Panel2.Controls.Add(Me.lst_DEenemyCount)
        Me.Panel2.Controls.Add(Me.lbldis4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.chk_clearAllWidgets)
        Me.Panel2.Controls.Add(Me.btn_ODEClear)
        Me.Panel2.Controls.Add(Me.ListBox4)
        Me.Panel2.Controls.Add(Me.lst_enemyCount)
        Me.Panel2.Controls.Add(Me.btn_AddODE)
        Me.Panel2.Controls.Add(Me.lbl_ODEcounts)
        Me.Panel2.Controls.Add(Me.btn_EnemyCountHelp)
        Me.Panel2.Controls.Add(Me.lst_sublevels)
        Me.Panel2.Controls.Add(Me.num_enemycountTotal)
        Me.Panel2.Controls.Add(Me.txt_totaka)
        Me.Panel2.Controls.Add(Me.lbl_WhySeperate)
        Me.Panel2.Controls.Add(Me.chk_customEnemyCount)
        Me.Panel2.Location = New System.Drawing.Point(754, 36)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(52, 46)
        Me.Panel2.TabIndex = 71
        Me.Panel2.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.lbldis18)
        Me.Panel4.Controls.Add(Me.txtCave)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.txtCaveMain)
        Me.Panel4.Controls.Add(Me.chk_editcode)
        Me.Panel4.Controls.Add(Me.btn_EditCodeNote)
        Me.Panel4.Controls.Add(Me.txt_subcounted)
        Me.Panel4.Controls.Add(Me.txt_song)
        Me.Panel4.Location = New System.Drawing.Point(251, 97)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(93, 48)
        Me.Panel4.TabIndex = 76
        Me.Panel4.Visible = False
        '
        'lbl_enemytotal
        '
        Me.lbl_enemytotal.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_enemytotal.AutoSize = True
        Me.lbl_enemytotal.BackColor = System.Drawing.Color.Transparent
        Me.lbl_enemytotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_enemytotal.ForeColor = System.Drawing.Color.White
        Me.lbl_enemytotal.Location = New System.Drawing.Point(531, 45)
        Me.lbl_enemytotal.Name = "lbl_enemytotal"
        Me.lbl_enemytotal.Size = New System.Drawing.Size(40, 17)
        Me.lbl_enemytotal.TabIndex = 94
        Me.lbl_enemytotal.Text = "0 Total"
        Me.lbl_enemytotal.UseCompatibleTextRendering = True
        '
        'lst_DEenemyCount
        '
        Me.lst_DEenemyCount.FormattingEnabled = True
        Me.lst_DEenemyCount.Location = New System.Drawing.Point(123, 50)
        Me.lst_DEenemyCount.Name = "lst_DEenemyCount"
        Me.lst_DEenemyCount.Size = New System.Drawing.Size(113, 17)
        Me.lst_DEenemyCount.TabIndex = 87
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Leipziger Messe", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(240, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 22)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "General Settings"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.opt_fullcaveOption)
        Me.Panel3.Controls.Add(Me.opt_selSubOption)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Location = New System.Drawing.Point(208, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(261, 47)
        Me.Panel3.TabIndex = 75
        '
        'opt_fullcaveOption
        '
        Me.opt_fullcaveOption.AutoSize = True
        Me.opt_fullcaveOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_fullcaveOption.ForeColor = System.Drawing.Color.White
        Me.opt_fullcaveOption.Location = New System.Drawing.Point(3, 24)
        Me.opt_fullcaveOption.Name = "opt_fullcaveOption"
        Me.opt_fullcaveOption.Size = New System.Drawing.Size(147, 17)
        Me.opt_fullcaveOption.TabIndex = 1
        Me.opt_fullcaveOption.Text = "Display the full cave code"
        Me.opt_fullcaveOption.UseVisualStyleBackColor = True
        '
        'opt_selSubOption
        '
        Me.opt_selSubOption.AutoSize = True
        Me.opt_selSubOption.Checked = True
        Me.opt_selSubOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opt_selSubOption.ForeColor = System.Drawing.Color.White
        Me.opt_selSubOption.Location = New System.Drawing.Point(3, 3)
        Me.opt_selSubOption.Name = "opt_selSubOption"
        Me.opt_selSubOption.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt_selSubOption.Size = New System.Drawing.Size(196, 17)
        Me.opt_selSubOption.TabIndex = 0
        Me.opt_selSubOption.TabStop = True
        Me.opt_selSubOption.Text = "Display the selected sublevel's code"
        Me.opt_selSubOption.UseVisualStyleBackColor = True
        '
        'chk_clearAllWidgets
        '
        Me.chk_clearAllWidgets.AutoSize = True
        Me.chk_clearAllWidgets.BackColor = System.Drawing.Color.Transparent
        Me.chk_clearAllWidgets.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_clearAllWidgets.ForeColor = System.Drawing.Color.White
        Me.chk_clearAllWidgets.Location = New System.Drawing.Point(8, 67)
        Me.chk_clearAllWidgets.Name = "chk_clearAllWidgets"
        Me.chk_clearAllWidgets.Size = New System.Drawing.Size(228, 17)
        Me.chk_clearAllWidgets.TabIndex = 82
        Me.chk_clearAllWidgets.Text = "Reset All Widgets Upon Adding a Sublevel"
        Me.chk_clearAllWidgets.UseVisualStyleBackColor = False
        '
        'lst_enemyCount
        '
        Me.lst_enemyCount.FormattingEnabled = True
        Me.lst_enemyCount.Location = New System.Drawing.Point(123, 27)
        Me.lst_enemyCount.Name = "lst_enemyCount"
        Me.lst_enemyCount.Size = New System.Drawing.Size(113, 17)
        Me.lst_enemyCount.TabIndex = 86
        '
        'lbl_WhySeperate
        '
        Me.lbl_WhySeperate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lbl_WhySeperate.AutoSize = True
        Me.lbl_WhySeperate.BackColor = System.Drawing.Color.Transparent
        Me.lbl_WhySeperate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_WhySeperate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_WhySeperate.ForeColor = System.Drawing.Color.White
        Me.lbl_WhySeperate.Location = New System.Drawing.Point(179, -3)
        Me.lbl_WhySeperate.Name = "lbl_WhySeperate"
        Me.lbl_WhySeperate.Size = New System.Drawing.Size(80, 17)
        Me.lbl_WhySeperate.TabIndex = 87
        Me.lbl_WhySeperate.Text = "Why separate?"
        Me.lbl_WhySeperate.UseCompatibleTextRendering = True
        '
        'chk_customEnemyCount
        '
        Me.chk_customEnemyCount.AutoSize = True
        Me.chk_customEnemyCount.BackColor = System.Drawing.Color.Transparent
        Me.chk_customEnemyCount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_customEnemyCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_customEnemyCount.ForeColor = System.Drawing.Color.White
        Me.chk_customEnemyCount.Location = New System.Drawing.Point(507, 26)
        Me.chk_customEnemyCount.Name = "chk_customEnemyCount"
        Me.chk_customEnemyCount.Size = New System.Drawing.Size(162, 19)
        Me.chk_customEnemyCount.TabIndex = 72
        Me.chk_customEnemyCount.Text = "Custom Enemy Count"
        Me.chk_customEnemyCount.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chk_customEnemyCount.UseVisualStyleBackColor = False
        '
        'lst_Songs
        '
        Me.lst_Songs.FormattingEnabled = True
        Me.lst_Songs.Location = New System.Drawing.Point(217, 197)
        Me.lst_Songs.Name = "lst_Songs"
        Me.lst_Songs.Size = New System.Drawing.Size(127, 82)
        Me.lst_Songs.TabIndex = 88
        '
        'btn_prevSub
        '
        Me.btn_prevSub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_prevSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_prevSub.Location = New System.Drawing.Point(812, 650)
        Me.btn_prevSub.Name = "btn_prevSub"
        Me.btn_prevSub.Size = New System.Drawing.Size(81, 39)
        Me.btn_prevSub.TabIndex = 73
        Me.btn_prevSub.Text = "<"
        Me.btn_prevSub.UseVisualStyleBackColor = True
        '
        'btn_nextSub
        '
        Me.btn_nextSub.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_nextSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_nextSub.Location = New System.Drawing.Point(1089, 650)
        Me.btn_nextSub.Name = "btn_nextSub"
        Me.btn_nextSub.Size = New System.Drawing.Size(83, 39)
        Me.btn_nextSub.TabIndex = 74
        Me.btn_nextSub.Text = ">"
        Me.btn_nextSub.UseVisualStyleBackColor = True
        '
        'lst_DEenemies
        '
        Me.lst_DEenemies.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_DEenemies.FormattingEnabled = True
        Me.lst_DEenemies.HorizontalExtent = 250
        Me.lst_DEenemies.HorizontalScrollbar = True
        Me.lst_DEenemies.ItemHeight = 16
        Me.lst_DEenemies.Location = New System.Drawing.Point(151, 47)
        Me.lst_DEenemies.Name = "lst_DEenemies"
        Me.lst_DEenemies.Size = New System.Drawing.Size(145, 212)
        Me.lst_DEenemies.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(215, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 24)
        Me.Label3.TabIndex = 79
        Me.Label3.Text = "Dead End"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 24)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Regular"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(139, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 17)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "Version 1.1 --"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "p2ccp"
        Me.OpenFileDialog1.Filter = "Cave Creator Project File|*.p2ccp"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.CheckPathExists = False
        Me.SaveFileDialog2.DefaultExt = "p2ccp"
        Me.SaveFileDialog2.FileName = "New Cave.p2ccp"
        Me.SaveFileDialog2.Filter = "Cave Creator Project File|*.p2ccp"
        Me.SaveFileDialog2.RestoreDirectory = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ExportToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.WindowToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        Me.MenuStrip1.TabIndex = 93
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.OpenToolStripMenuItem, Me.CavesToolStripMenuItem, Me.ExportToolStripMenuItem1, Me.ToolStripMenuItem3, Me.ExportMusicToolStripMenuItem})
        Me.FileToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.FileToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Black
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+N"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+S"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.SaveToolStripMenuItem.Text = "Save Project"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SaveAsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveAsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+S"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save Project As"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+O"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.OpenToolStripMenuItem.Text = "Open Project"
        '
        'CavesToolStripMenuItem
        '
        Me.CavesToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CavesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CavesToolStripMenuItem.Name = "CavesToolStripMenuItem"
        Me.CavesToolStripMenuItem.Size = New System.Drawing.Size(225, 6)
        '
        'ExportToolStripMenuItem1
        '
        Me.ExportToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.ExportToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ExportToolStripMenuItem1.Name = "ExportToolStripMenuItem1"
        Me.ExportToolStripMenuItem1.ShortcutKeyDisplayString = "Ctrl+E"
        Me.ExportToolStripMenuItem1.Size = New System.Drawing.Size(228, 22)
        Me.ExportToolStripMenuItem1.Text = "Export Cave"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(225, 6)
        '
        'ExportMusicToolStripMenuItem
        '
        Me.ExportMusicToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ExportMusicToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportMusicToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ExportMusicToolStripMenuItem.Name = "ExportMusicToolStripMenuItem"
        Me.ExportMusicToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+M"
        Me.ExportMusicToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ExportMusicToolStripMenuItem.Text = "Export Music"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddToolStripMenuItem, Me.RemoveSelectedToolStripMenuItem, Me.ClearAllToolStripMenuItem, Me.ToolStripMenuItem4, Me.ClearAllWidgetsToolStripMenuItem})
        Me.ExportToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ExportToolStripMenuItem.Text = "Sublevel"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.AddToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+A"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AddToolStripMenuItem.Text = "Add"
        '
        'RemoveSelectedToolStripMenuItem
        '
        Me.RemoveSelectedToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.RemoveSelectedToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveSelectedToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.RemoveSelectedToolStripMenuItem.Name = "RemoveSelectedToolStripMenuItem"
        Me.RemoveSelectedToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+R"
        Me.RemoveSelectedToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.RemoveSelectedToolStripMenuItem.Text = "Remove Selected"
        '
        'ClearAllToolStripMenuItem
        '
        Me.ClearAllToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ClearAllToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ClearAllToolStripMenuItem.Name = "ClearAllToolStripMenuItem"
        Me.ClearAllToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Shift+R"
        Me.ClearAllToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ClearAllToolStripMenuItem.Text = "Remove All"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(204, 6)
        '
        'ClearAllWidgetsToolStripMenuItem
        '
        Me.ClearAllWidgetsToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ClearAllWidgetsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearAllWidgetsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ClearAllWidgetsToolStripMenuItem.Name = "ClearAllWidgetsToolStripMenuItem"
        Me.ClearAllWidgetsToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+C"
        Me.ClearAllWidgetsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ClearAllWidgetsToolStripMenuItem.Text = "Clear All Widgets"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateFileToolStripMenuItem, Me.ToolStripMenuItem1, Me.DisplayToolStripMenuItem, Me.FullCaveToolStripMenuItem, Me.ToolStripMenuItem2, Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem})
        Me.SettingsToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CreateFileToolStripMenuItem
        '
        Me.CreateFileToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CreateFileToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFileToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CreateFileToolStripMenuItem.Name = "CreateFileToolStripMenuItem"
        Me.CreateFileToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.CreateFileToolStripMenuItem.Text = "Create Default Settings File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(294, 6)
        '
        'DisplayToolStripMenuItem
        '
        Me.DisplayToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.DisplayToolStripMenuItem.Checked = True
        Me.DisplayToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DisplayToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DisplayToolStripMenuItem.Name = "DisplayToolStripMenuItem"
        Me.DisplayToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.DisplayToolStripMenuItem.Text = "Display Selected Sublevel"
        '
        'FullCaveToolStripMenuItem
        '
        Me.FullCaveToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.FullCaveToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FullCaveToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.FullCaveToolStripMenuItem.Name = "FullCaveToolStripMenuItem"
        Me.FullCaveToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.FullCaveToolStripMenuItem.Text = "Display Full Cave"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(294, 6)
        '
        'ResetAllWidgetsUponAddingASublevelToolStripMenuItem
        '
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Name = "ResetAllWidgetsUponAddingASublevelToolStripMenuItem"
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Size = New System.Drawing.Size(297, 22)
        Me.ResetAllWidgetsUponAddingASublevelToolStripMenuItem.Text = "Reset All Widgets Upon Adding a Sublevel"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SublevelPropertiesToolStripMenuItem, Me.AddNewEnemyToolStripMenuItem})
        Me.WindowToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.WindowToolStripMenuItem.Text = "Window"
        '
        'SublevelPropertiesToolStripMenuItem
        '
        Me.SublevelPropertiesToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SublevelPropertiesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SublevelPropertiesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SublevelPropertiesToolStripMenuItem.Name = "SublevelPropertiesToolStripMenuItem"
        Me.SublevelPropertiesToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+S"
        Me.SublevelPropertiesToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SublevelPropertiesToolStripMenuItem.Text = "Sublevel Properties"
        '
        'AddNewEnemyToolStripMenuItem
        '
        Me.AddNewEnemyToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.AddNewEnemyToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddNewEnemyToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AddNewEnemyToolStripMenuItem.Name = "AddNewEnemyToolStripMenuItem"
        Me.AddNewEnemyToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Alt+A"
        Me.AddNewEnemyToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AddNewEnemyToolStripMenuItem.Text = "Add New Object"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhyIsItCrashingQAToolStripMenuItem, Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem, Me.AskAtOurDiscordServerToolStripMenuItem, Me.CreditsToolStripMenuItem, Me.CheckForUpdateToolStripMenuItem, Me.ChangelogToolStripMenuItem, Me.CreditsToolStripMenuItem1})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'WhyIsItCrashingQAToolStripMenuItem
        '
        Me.WhyIsItCrashingQAToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.WhyIsItCrashingQAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WhyIsItCrashingQAToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.WhyIsItCrashingQAToolStripMenuItem.Name = "WhyIsItCrashingQAToolStripMenuItem"
        Me.WhyIsItCrashingQAToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.WhyIsItCrashingQAToolStripMenuItem.Text = "Frequently Asked Questions"
        '
        'CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem
        '
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.Name = "CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem"
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.CheckOutThePikminTechnicalKnowledgeBaseToolStripMenuItem.Text = "Pikmin Technical Knowledge Base"
        '
        'AskAtOurDiscordServerToolStripMenuItem
        '
        Me.AskAtOurDiscordServerToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.AskAtOurDiscordServerToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskAtOurDiscordServerToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AskAtOurDiscordServerToolStripMenuItem.Name = "AskAtOurDiscordServerToolStripMenuItem"
        Me.AskAtOurDiscordServerToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.AskAtOurDiscordServerToolStripMenuItem.Text = "Discord Server"
        '
        'CreditsToolStripMenuItem
        '
        Me.CreditsToolStripMenuItem.Name = "CreditsToolStripMenuItem"
        Me.CreditsToolStripMenuItem.Size = New System.Drawing.Size(250, 6)
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CheckForUpdateToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckForUpdateToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check for Updates"
        '
        'ChangelogToolStripMenuItem
        '
        Me.ChangelogToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ChangelogToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangelogToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ChangelogToolStripMenuItem.Name = "ChangelogToolStripMenuItem"
        Me.ChangelogToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ChangelogToolStripMenuItem.Text = "Changelog"
        '
        'CreditsToolStripMenuItem1
        '
        Me.CreditsToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.CreditsToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditsToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.CreditsToolStripMenuItem1.Name = "CreditsToolStripMenuItem1"
        Me.CreditsToolStripMenuItem1.Size = New System.Drawing.Size(253, 22)
        Me.CreditsToolStripMenuItem1.Text = "Credits"
        '
        'SaveFileDialog3
        '
        Me.SaveFileDialog3.CheckPathExists = False
        Me.SaveFileDialog3.DefaultExt = "txt"
        Me.SaveFileDialog3.FileName = "settings.txt"
        Me.SaveFileDialog3.Filter = "Text File|*.txt"
        '
        'SaveFileDialog4
        '
        Me.SaveFileDialog4.CheckPathExists = False
        Me.SaveFileDialog4.DefaultExt = "txt"
        Me.SaveFileDialog4.FileName = "Totaka.txt"
        Me.SaveFileDialog4.Filter = "Text File|*.txt"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.lbldis5)
        Me.Panel5.Controls.Add(Me.btn_AddEnemy)
        Me.Panel5.Controls.Add(Me.lbldis3)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.lst_DEenemies)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.btn_gateHelp)
        Me.Panel5.Controls.Add(Me.btn_AddTreasure)
        Me.Panel5.Controls.Add(Me.btn_TreasureClear)
        Me.Panel5.Controls.Add(Me.btn_AddSublevel)
        Me.Panel5.Controls.Add(Me.lbldis20)
        Me.Panel5.Controls.Add(Me.lbl_SublevelCount)
        Me.Panel5.Controls.Add(Me.lbl_gatecount)
        Me.Panel5.Controls.Add(Me.lst_Gates)
        Me.Panel5.Controls.Add(Me.btn_treasureHelp)
        Me.Panel5.Controls.Add(Me.btn_GateClear)
        Me.Panel5.Controls.Add(Me.lst_Enemies)
        Me.Panel5.Controls.Add(Me.lbl_treasurecount)
        Me.Panel5.Controls.Add(Me.btn_EnemyClear)
        Me.Panel5.Controls.Add(Me.lst_treasures)
        Me.Panel5.Controls.Add(Me.btn_RemoveEnemy)
        Me.Panel5.Controls.Add(Me.btn_SubProperties)
        Me.Panel5.Controls.Add(Me.lbldis6)
        Me.Panel5.Controls.Add(Me.cmb_treasurelist)
        Me.Panel5.Controls.Add(Me.btn_AddGate)
        Me.Panel5.Location = New System.Drawing.Point(12, 401)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(794, 288)
        Me.Panel5.TabIndex = 94
        '
        'txt_unitfile
        '
        Me.txt_unitfile.Location = New System.Drawing.Point(6, 11)
        Me.txt_unitfile.Name = "txt_unitfile"
        Me.txt_unitfile.Size = New System.Drawing.Size(100, 20)
        Me.txt_unitfile.TabIndex = 95
        '
        'txt_lightfile
        '
        Me.txt_lightfile.Location = New System.Drawing.Point(112, 11)
        Me.txt_lightfile.Name = "txt_lightfile"
        Me.txt_lightfile.Size = New System.Drawing.Size(80, 20)
        Me.txt_lightfile.TabIndex = 96
        '
        'txt_skybox
        '
        Me.txt_skybox.Location = New System.Drawing.Point(218, 11)
        Me.txt_skybox.Name = "txt_skybox"
        Me.txt_skybox.Size = New System.Drawing.Size(84, 20)
        Me.txt_skybox.TabIndex = 97
        '
        'txt_roomcount
        '
        Me.txt_roomcount.Location = New System.Drawing.Point(6, 37)
        Me.txt_roomcount.Name = "txt_roomcount"
        Me.txt_roomcount.Size = New System.Drawing.Size(100, 20)
        Me.txt_roomcount.TabIndex = 98
        '
        'txt_deadendcount
        '
        Me.txt_deadendcount.Location = New System.Drawing.Point(218, 37)
        Me.txt_deadendcount.Name = "txt_deadendcount"
        Me.txt_deadendcount.Size = New System.Drawing.Size(100, 20)
        Me.txt_deadendcount.TabIndex = 100
        '
        'txt_ratio
        '
        Me.txt_ratio.DecimalPlaces = 3
        Me.txt_ratio.Location = New System.Drawing.Point(112, 37)
        Me.txt_ratio.Name = "txt_ratio"
        Me.txt_ratio.Size = New System.Drawing.Size(100, 20)
        Me.txt_ratio.TabIndex = 101
        '
        'txt_lightindex
        '
        Me.txt_lightindex.Location = New System.Drawing.Point(193, 11)
        Me.txt_lightindex.Name = "txt_lightindex"
        Me.txt_lightindex.Size = New System.Drawing.Size(19, 20)
        Me.txt_lightindex.TabIndex = 102
        '
        'txt_musicname
        '
        Me.txt_musicname.Location = New System.Drawing.Point(112, 63)
        Me.txt_musicname.Name = "txt_musicname"
        Me.txt_musicname.Size = New System.Drawing.Size(80, 20)
        Me.txt_musicname.TabIndex = 103
        '
        'txt_musicindex
        '
        Me.txt_musicindex.Location = New System.Drawing.Point(193, 63)
        Me.txt_musicindex.Name = "txt_musicindex"
        Me.txt_musicindex.Size = New System.Drawing.Size(19, 20)
        Me.txt_musicindex.TabIndex = 104
        '
        'txt_musictype
        '
        Me.txt_musictype.Location = New System.Drawing.Point(212, 63)
        Me.txt_musictype.Name = "txt_musictype"
        Me.txt_musictype.Size = New System.Drawing.Size(19, 20)
        Me.txt_musictype.TabIndex = 105
        '
        'txt_waterwraithtimer
        '
        Me.txt_waterwraithtimer.Location = New System.Drawing.Point(6, 63)
        Me.txt_waterwraithtimer.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt_waterwraithtimer.Name = "txt_waterwraithtimer"
        Me.txt_waterwraithtimer.Size = New System.Drawing.Size(100, 20)
        Me.txt_waterwraithtimer.TabIndex = 106
        '
        'txt_skyboxindex
        '
        Me.txt_skyboxindex.Location = New System.Drawing.Point(302, 11)
        Me.txt_skyboxindex.Name = "txt_skyboxindex"
        Me.txt_skyboxindex.Size = New System.Drawing.Size(19, 20)
        Me.txt_skyboxindex.TabIndex = 107
        '
        'pnl_Title
        '
        Me.pnl_Title.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Title.Controls.Add(Me.Label11)
        Me.pnl_Title.Controls.Add(Me.Label8)
        Me.pnl_Title.Controls.Add(Me.Label6)
        Me.pnl_Title.Controls.Add(Me.Label1)
        Me.pnl_Title.Controls.Add(Me.PictureBox1)
        Me.pnl_Title.Location = New System.Drawing.Point(163, 123)
        Me.pnl_Title.Name = "pnl_Title"
        Me.pnl_Title.Size = New System.Drawing.Size(483, 218)
        Me.pnl_Title.TabIndex = 108
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.txt_unitfile)
        Me.Panel6.Controls.Add(Me.txt_skyboxindex)
        Me.Panel6.Controls.Add(Me.txt_lightfile)
        Me.Panel6.Controls.Add(Me.txt_waterwraithtimer)
        Me.Panel6.Controls.Add(Me.txt_skybox)
        Me.Panel6.Controls.Add(Me.txt_musictype)
        Me.Panel6.Controls.Add(Me.txt_roomcount)
        Me.Panel6.Controls.Add(Me.txt_musicindex)
        Me.Panel6.Controls.Add(Me.txt_deadendcount)
        Me.Panel6.Controls.Add(Me.txt_musicname)
        Me.Panel6.Controls.Add(Me.txt_ratio)
        Me.Panel6.Controls.Add(Me.txt_lightindex)
        Me.Panel6.Location = New System.Drawing.Point(5, 28)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(325, 88)
        Me.Panel6.TabIndex = 109
        Me.Panel6.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._1_1_bg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1184, 701)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.txt_selectedSub)
        Me.Controls.Add(Me.btn_nextSub)
        Me.Controls.Add(Me.btn_prevSub)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btn_RemoveSelSub)
        Me.Controls.Add(Me.txt_FullCave)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.pnl_Title)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1200, 720)
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pikmin 2 Cave Creator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_enemycountTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.txt_ratio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_waterwraithtimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Title.ResumeLayout(False)
        Me.pnl_Title.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
