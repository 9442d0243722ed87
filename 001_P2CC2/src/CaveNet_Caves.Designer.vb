<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaveNet_Caves
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaveNet_Caves))
        Me.pnl_CAVES = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl_Loading = New System.Windows.Forms.Label()
        Me.btn_Upload = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.btn_Refresh = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.chk_StoryMode = New System.Windows.Forms.CheckBox()
        Me.chk_ChallengeMode = New System.Windows.Forms.CheckBox()
        Me.chk_Verified = New System.Windows.Forms.CheckBox()
        Me.lnk_VerifiedHelp = New System.Windows.Forms.LinkLabel()
        Me.chk_Featured = New System.Windows.Forms.CheckBox()
        Me.lbl_ViewType = New System.Windows.Forms.Label()
        Me.chk_THISMONTH = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_FeaturedHelp = New System.Windows.Forms.Button()
        Me.chk_Favourites = New System.Windows.Forms.CheckBox()
        Me.cmb_Page = New System.Windows.Forms.ComboBox()
        Me.cmb_cpp = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_CAVES
        '
        Me.pnl_CAVES.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnl_CAVES.AutoScroll = True
        Me.pnl_CAVES.Location = New System.Drawing.Point(12, 107)
        Me.pnl_CAVES.Margin = New System.Windows.Forms.Padding(10)
        Me.pnl_CAVES.Name = "pnl_CAVES"
        Me.pnl_CAVES.Size = New System.Drawing.Size(917, 394)
        Me.pnl_CAVES.TabIndex = 7
        Me.pnl_CAVES.Visible = False
        '
        'lbl_Loading
        '
        Me.lbl_Loading.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_Loading.AutoSize = True
        Me.lbl_Loading.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Loading.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Loading.ForeColor = System.Drawing.Color.White
        Me.lbl_Loading.Location = New System.Drawing.Point(428, 28)
        Me.lbl_Loading.Name = "lbl_Loading"
        Me.lbl_Loading.Size = New System.Drawing.Size(84, 18)
        Me.lbl_Loading.TabIndex = 8
        Me.lbl_Loading.Text = "...Loading..."
        '
        'btn_Upload
        '
        Me.btn_Upload.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.btn_Upload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Upload.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Upload.FlatAppearance.BorderSize = 3
        Me.btn_Upload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_Upload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SeaGreen
        Me.btn_Upload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Upload.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Upload.ForeColor = System.Drawing.Color.White
        Me.btn_Upload.Location = New System.Drawing.Point(876, 638)
        Me.btn_Upload.Name = "btn_Upload"
        Me.btn_Upload.Size = New System.Drawing.Size(82, 30)
        Me.btn_Upload.TabIndex = 10
        Me.btn_Upload.Text = "Upload your own cave"
        Me.btn_Upload.UseVisualStyleBackColor = False
        Me.btn_Upload.Visible = False
        '
        'btn_Close
        '
        Me.btn_Close.BackgroundImage = My.Resources.win10_white_Left_64px
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Close.FlatAppearance.BorderSize = 0
        Me.btn_Close.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Close.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Close.Location = New System.Drawing.Point(12, 12)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(30, 30)
        Me.btn_Close.TabIndex = 14
        Me.btn_Close.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Close, "Back to Cave Net Home")
        Me.btn_Close.UseVisualStyleBackColor = False
        '
        'btn_Refresh
        '
        Me.btn_Refresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Refresh.BackgroundImage = My.Resources.win10_WHITE_Refresh_64px
        Me.btn_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Refresh.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Refresh.FlatAppearance.BorderSize = 0
        Me.btn_Refresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Refresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Refresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Refresh.Location = New System.Drawing.Point(899, 12)
        Me.btn_Refresh.Name = "btn_Refresh"
        Me.btn_Refresh.Size = New System.Drawing.Size(30, 30)
        Me.btn_Refresh.TabIndex = 15
        Me.btn_Refresh.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Refresh, "Refresh")
        Me.btn_Refresh.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Black
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Newest first", "Oldest first"})
        Me.ComboBox1.Location = New System.Drawing.Point(164, 68)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(112, 26)
        Me.ComboBox1.TabIndex = 16
        '
        'chk_StoryMode
        '
        Me.chk_StoryMode.AutoSize = True
        Me.chk_StoryMode.BackColor = System.Drawing.Color.Transparent
        Me.chk_StoryMode.Checked = True
        Me.chk_StoryMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_StoryMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_StoryMode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_StoryMode.ForeColor = System.Drawing.Color.White
        Me.chk_StoryMode.Location = New System.Drawing.Point(897, 577)
        Me.chk_StoryMode.Name = "chk_StoryMode"
        Me.chk_StoryMode.Size = New System.Drawing.Size(92, 22)
        Me.chk_StoryMode.TabIndex = 17
        Me.chk_StoryMode.Text = "Story Mode"
        Me.chk_StoryMode.UseVisualStyleBackColor = False
        Me.chk_StoryMode.Visible = False
        '
        'chk_ChallengeMode
        '
        Me.chk_ChallengeMode.AutoSize = True
        Me.chk_ChallengeMode.BackColor = System.Drawing.Color.Transparent
        Me.chk_ChallengeMode.Checked = True
        Me.chk_ChallengeMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_ChallengeMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_ChallengeMode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_ChallengeMode.ForeColor = System.Drawing.Color.White
        Me.chk_ChallengeMode.Location = New System.Drawing.Point(995, 577)
        Me.chk_ChallengeMode.Name = "chk_ChallengeMode"
        Me.chk_ChallengeMode.Size = New System.Drawing.Size(118, 22)
        Me.chk_ChallengeMode.TabIndex = 18
        Me.chk_ChallengeMode.Text = "Challenge Mode"
        Me.chk_ChallengeMode.UseVisualStyleBackColor = False
        Me.chk_ChallengeMode.Visible = False
        '
        'chk_Verified
        '
        Me.chk_Verified.AutoSize = True
        Me.chk_Verified.BackColor = System.Drawing.Color.Black
        Me.chk_Verified.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Verified.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Verified.ForeColor = System.Drawing.Color.White
        Me.chk_Verified.Location = New System.Drawing.Point(945, 638)
        Me.chk_Verified.Name = "chk_Verified"
        Me.chk_Verified.Size = New System.Drawing.Size(209, 17)
        Me.chk_Verified.TabIndex = 21
        Me.chk_Verified.Text = "Caves must be verified (recommended)"
        Me.chk_Verified.UseVisualStyleBackColor = False
        Me.chk_Verified.Visible = False
        '
        'lnk_VerifiedHelp
        '
        Me.lnk_VerifiedHelp.ActiveLinkColor = System.Drawing.Color.SeaGreen
        Me.lnk_VerifiedHelp.AutoSize = True
        Me.lnk_VerifiedHelp.BackColor = System.Drawing.Color.Black
        Me.lnk_VerifiedHelp.LinkColor = System.Drawing.Color.MediumSeaGreen
        Me.lnk_VerifiedHelp.Location = New System.Drawing.Point(954, 650)
        Me.lnk_VerifiedHelp.Name = "lnk_VerifiedHelp"
        Me.lnk_VerifiedHelp.Size = New System.Drawing.Size(141, 13)
        Me.lnk_VerifiedHelp.TabIndex = 22
        Me.lnk_VerifiedHelp.TabStop = True
        Me.lnk_VerifiedHelp.Text = "What does ""verified"" mean?"
        Me.lnk_VerifiedHelp.Visible = False
        '
        'chk_Featured
        '
        Me.chk_Featured.AutoSize = True
        Me.chk_Featured.BackColor = System.Drawing.Color.Black
        Me.chk_Featured.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Featured.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Featured.ForeColor = System.Drawing.Color.White
        Me.chk_Featured.Location = New System.Drawing.Point(957, 661)
        Me.chk_Featured.Name = "chk_Featured"
        Me.chk_Featured.Size = New System.Drawing.Size(68, 17)
        Me.chk_Featured.TabIndex = 24
        Me.chk_Featured.Text = "Featured"
        Me.chk_Featured.UseVisualStyleBackColor = False
        Me.chk_Featured.Visible = False
        '
        'lbl_ViewType
        '
        Me.lbl_ViewType.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_ViewType.AutoSize = True
        Me.lbl_ViewType.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ViewType.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ViewType.ForeColor = System.Drawing.Color.White
        Me.lbl_ViewType.Location = New System.Drawing.Point(432, 11)
        Me.lbl_ViewType.Name = "lbl_ViewType"
        Me.lbl_ViewType.Size = New System.Drawing.Size(77, 22)
        Me.lbl_ViewType.TabIndex = 25
        Me.lbl_ViewType.Text = "Cave Net"
        '
        'chk_THISMONTH
        '
        Me.chk_THISMONTH.AutoSize = True
        Me.chk_THISMONTH.BackColor = System.Drawing.Color.Transparent
        Me.chk_THISMONTH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_THISMONTH.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_THISMONTH.ForeColor = System.Drawing.Color.White
        Me.chk_THISMONTH.Location = New System.Drawing.Point(957, 678)
        Me.chk_THISMONTH.Name = "chk_THISMONTH"
        Me.chk_THISMONTH.Size = New System.Drawing.Size(118, 22)
        Me.chk_THISMONTH.TabIndex = 26
        Me.chk_THISMONTH.Text = "Challenge Mode"
        Me.chk_THISMONTH.UseVisualStyleBackColor = False
        Me.chk_THISMONTH.Visible = False
        '
        'btn_FeaturedHelp
        '
        Me.btn_FeaturedHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_FeaturedHelp.BackgroundImage = My.Resources.win10_white_Help_64px
        Me.btn_FeaturedHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_FeaturedHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_FeaturedHelp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_FeaturedHelp.FlatAppearance.BorderSize = 0
        Me.btn_FeaturedHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_FeaturedHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_FeaturedHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_FeaturedHelp.Location = New System.Drawing.Point(899, 44)
        Me.btn_FeaturedHelp.Name = "btn_FeaturedHelp"
        Me.btn_FeaturedHelp.Size = New System.Drawing.Size(30, 30)
        Me.btn_FeaturedHelp.TabIndex = 32
        Me.btn_FeaturedHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_FeaturedHelp, "Help")
        Me.btn_FeaturedHelp.UseVisualStyleBackColor = False
        Me.btn_FeaturedHelp.Visible = False
        '
        'chk_Favourites
        '
        Me.chk_Favourites.AutoSize = True
        Me.chk_Favourites.BackColor = System.Drawing.Color.Transparent
        Me.chk_Favourites.Checked = True
        Me.chk_Favourites.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Favourites.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Favourites.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Favourites.ForeColor = System.Drawing.Color.White
        Me.chk_Favourites.Location = New System.Drawing.Point(879, 660)
        Me.chk_Favourites.Name = "chk_Favourites"
        Me.chk_Favourites.Size = New System.Drawing.Size(54, 22)
        Me.chk_Favourites.TabIndex = 30
        Me.chk_Favourites.Text = "Favs"
        Me.chk_Favourites.UseVisualStyleBackColor = False
        Me.chk_Favourites.Visible = False
        '
        'cmb_Page
        '
        Me.cmb_Page.BackColor = System.Drawing.Color.Black
        Me.cmb_Page.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Page.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Page.ForeColor = System.Drawing.Color.White
        Me.cmb_Page.FormattingEnabled = True
        Me.cmb_Page.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmb_Page.Location = New System.Drawing.Point(12, 68)
        Me.cmb_Page.Name = "cmb_Page"
        Me.cmb_Page.Size = New System.Drawing.Size(52, 26)
        Me.cmb_Page.TabIndex = 31
        '
        'cmb_cpp
        '
        Me.cmb_cpp.BackColor = System.Drawing.Color.Black
        Me.cmb_cpp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_cpp.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_cpp.ForeColor = System.Drawing.Color.White
        Me.cmb_cpp.FormattingEnabled = True
        Me.cmb_cpp.Items.AddRange(New Object() {"10", "20", "30", "50", "100"})
        Me.cmb_cpp.Location = New System.Drawing.Point(70, 68)
        Me.cmb_cpp.Name = "cmb_cpp"
        Me.cmb_cpp.Size = New System.Drawing.Size(88, 26)
        Me.cmb_cpp.TabIndex = 33
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(9, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 18)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Page"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(67, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 18)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Caves/page"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(161, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 18)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Sort by"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.win10_white_Checkmark_64px
        Me.PictureBox1.Location = New System.Drawing.Point(413, 79)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(279, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 18)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Verified caves have a "
        '
        'CaveNet_Caves
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(941, 513)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmb_cpp)
        Me.Controls.Add(Me.btn_FeaturedHelp)
        Me.Controls.Add(Me.cmb_Page)
        Me.Controls.Add(Me.chk_Favourites)
        Me.Controls.Add(Me.chk_THISMONTH)
        Me.Controls.Add(Me.lbl_ViewType)
        Me.Controls.Add(Me.chk_Featured)
        Me.Controls.Add(Me.lnk_VerifiedHelp)
        Me.Controls.Add(Me.chk_Verified)
        Me.Controls.Add(Me.chk_ChallengeMode)
        Me.Controls.Add(Me.chk_StoryMode)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btn_Upload)
        Me.Controls.Add(Me.btn_Refresh)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.lbl_Loading)
        Me.Controls.Add(Me.pnl_CAVES)
        Me.DoubleBuffered = True
        Me.Enabled = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(330, 420)
        Me.Name = "CaveNet_Caves"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cave Net"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl_CAVES As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl_Loading As System.Windows.Forms.Label
    Friend WithEvents btn_Upload As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents btn_Refresh As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chk_StoryMode As System.Windows.Forms.CheckBox
    Friend WithEvents chk_ChallengeMode As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Verified As System.Windows.Forms.CheckBox
    Friend WithEvents lnk_VerifiedHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents chk_Featured As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_ViewType As System.Windows.Forms.Label
    Friend WithEvents chk_THISMONTH As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chk_Favourites As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_Page As System.Windows.Forms.ComboBox
    Friend WithEvents btn_FeaturedHelp As System.Windows.Forms.Button
    Friend WithEvents cmb_cpp As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
End Class
