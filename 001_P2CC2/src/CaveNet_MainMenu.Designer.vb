<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaveNet_MainMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaveNet_MainMenu))
        Me.btn_FeaturedHelp = New System.Windows.Forms.Button()
        Me.btn_MainMenu = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Upload = New System.Windows.Forms.Button()
        Me.pic_loading = New System.Windows.Forms.PictureBox()
        Me.btn_64 = New System.Windows.Forms.Button()
        Me.pnl_NewWeekly = New System.Windows.Forms.Panel()
        Me.btn_HideNotification = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lbl_Connecting = New System.Windows.Forms.Label()
        Me.lbl_weeklyin = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.pic_loading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_NewWeekly.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_FeaturedHelp
        '
        Me.btn_FeaturedHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_FeaturedHelp.BackgroundImage = My.Resources.Resources.win10_white_Help_64px
        Me.btn_FeaturedHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_FeaturedHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_FeaturedHelp.Enabled = False
        Me.btn_FeaturedHelp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_FeaturedHelp.FlatAppearance.BorderSize = 0
        Me.btn_FeaturedHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_FeaturedHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_FeaturedHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_FeaturedHelp.Location = New System.Drawing.Point(638, 353)
        Me.btn_FeaturedHelp.Name = "btn_FeaturedHelp"
        Me.btn_FeaturedHelp.Size = New System.Drawing.Size(30, 30)
        Me.btn_FeaturedHelp.TabIndex = 17
        Me.btn_FeaturedHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_FeaturedHelp, "Help")
        Me.btn_FeaturedHelp.UseVisualStyleBackColor = False
        Me.btn_FeaturedHelp.Visible = False
        '
        'btn_MainMenu
        '
        Me.btn_MainMenu.BackgroundImage = My.Resources.Resources.Home_64px
        Me.btn_MainMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_MainMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_MainMenu.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_MainMenu.FlatAppearance.BorderSize = 0
        Me.btn_MainMenu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_MainMenu.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_MainMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_MainMenu.Location = New System.Drawing.Point(12, 12)
        Me.btn_MainMenu.Name = "btn_MainMenu"
        Me.btn_MainMenu.Size = New System.Drawing.Size(30, 30)
        Me.btn_MainMenu.TabIndex = 30
        Me.btn_MainMenu.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_MainMenu, "Back to Main Menu")
        Me.btn_MainMenu.UseVisualStyleBackColor = False
        '
        'btn_Upload
        '
        Me.btn_Upload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Upload.BackgroundImage = My.Resources.Resources.Upload_64px
        Me.btn_Upload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Upload.Enabled = False
        Me.btn_Upload.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Upload.FlatAppearance.BorderSize = 0
        Me.btn_Upload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Upload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Upload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Upload.Location = New System.Drawing.Point(638, 12)
        Me.btn_Upload.Name = "btn_Upload"
        Me.btn_Upload.Size = New System.Drawing.Size(30, 30)
        Me.btn_Upload.TabIndex = 55
        Me.btn_Upload.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Upload, "Upload")
        Me.btn_Upload.UseVisualStyleBackColor = False
        '
        'pic_loading
        '
        Me.pic_loading.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pic_loading.Image = CType(resources.GetObject("pic_loading.Image"), System.Drawing.Image)
        Me.pic_loading.Location = New System.Drawing.Point(320, 177)
        Me.pic_loading.Name = "pic_loading"
        Me.pic_loading.Size = New System.Drawing.Size(40, 40)
        Me.pic_loading.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_loading.TabIndex = 56
        Me.pic_loading.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pic_loading, "Connecting...")
        '
        'btn_64
        '
        Me.btn_64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_64.BackgroundImage = My.Resources.Resources._64_50px
        Me.btn_64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_64.Enabled = False
        Me.btn_64.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_64.FlatAppearance.BorderSize = 0
        Me.btn_64.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_64.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_64.Location = New System.Drawing.Point(602, 12)
        Me.btn_64.Name = "btn_64"
        Me.btn_64.Size = New System.Drawing.Size(30, 30)
        Me.btn_64.TabIndex = 57
        Me.btn_64.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_64, "Base64 Encoder")
        Me.btn_64.UseVisualStyleBackColor = False
        '
        'pnl_NewWeekly
        '
        Me.pnl_NewWeekly.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnl_NewWeekly.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.pnl_NewWeekly.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_NewWeekly.Controls.Add(Me.btn_HideNotification)
        Me.pnl_NewWeekly.Controls.Add(Me.Label5)
        Me.pnl_NewWeekly.Controls.Add(Me.PictureBox2)
        Me.pnl_NewWeekly.Location = New System.Drawing.Point(2, 356)
        Me.pnl_NewWeekly.Name = "pnl_NewWeekly"
        Me.pnl_NewWeekly.Size = New System.Drawing.Size(211, 39)
        Me.pnl_NewWeekly.TabIndex = 34
        Me.pnl_NewWeekly.Visible = False
        '
        'btn_HideNotification
        '
        Me.btn_HideNotification.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.btn_HideNotification.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_HideNotification.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_HideNotification.Image = My.Resources.Resources.win10_white_Delete_64px
        Me.btn_HideNotification.Location = New System.Drawing.Point(185, 9)
        Me.btn_HideNotification.Name = "btn_HideNotification"
        Me.btn_HideNotification.Size = New System.Drawing.Size(19, 20)
        Me.btn_HideNotification.TabIndex = 35
        Me.btn_HideNotification.TabStop = False
        Me.btn_HideNotification.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(34, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 22)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "NEW Weekly Caves!"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.PictureBox2.Image = My.Resources.Resources.Notification_50px
        Me.PictureBox2.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'lbl_Connecting
        '
        Me.lbl_Connecting.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_Connecting.AutoSize = True
        Me.lbl_Connecting.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Connecting.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Connecting.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.lbl_Connecting.Location = New System.Drawing.Point(520, 361)
        Me.lbl_Connecting.Name = "lbl_Connecting"
        Me.lbl_Connecting.Size = New System.Drawing.Size(112, 22)
        Me.lbl_Connecting.TabIndex = 35
        Me.lbl_Connecting.Text = "Connecting..."
        Me.lbl_Connecting.Visible = False
        '
        'lbl_weeklyin
        '
        Me.lbl_weeklyin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_weeklyin.AutoSize = True
        Me.lbl_weeklyin.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.lbl_weeklyin.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_weeklyin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(65, Byte), Integer))
        Me.lbl_weeklyin.Location = New System.Drawing.Point(39, 336)
        Me.lbl_weeklyin.Name = "lbl_weeklyin"
        Me.lbl_weeklyin.Size = New System.Drawing.Size(136, 18)
        Me.lbl_weeklyin.TabIndex = 36
        Me.lbl_weeklyin.Text = "New Weekly Caves in"
        Me.lbl_weeklyin.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3.Image = My.Resources.Resources.btn_cavenet_halloffame_normal
        Me.PictureBox3.Location = New System.Drawing.Point(176, 205)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox3.TabIndex = 49
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.Image = My.Resources.Resources.btn_cavenet_weekly_normal
        Me.PictureBox1.Location = New System.Drawing.Point(12, 94)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(153, 100)
        Me.PictureBox1.TabIndex = 50
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox5.Image = My.Resources.Resources.btn_cavenet_latest_normal
        Me.PictureBox5.Location = New System.Drawing.Point(265, 117)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(153, 100)
        Me.PictureBox5.TabIndex = 52
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox6.Image = My.Resources.Resources.btn_cavenet_verified_normal
        Me.PictureBox6.Location = New System.Drawing.Point(291, 233)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox6.TabIndex = 53
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox7.Image = My.Resources.Resources.btn_cavenet_search_normal
        Me.PictureBox7.Location = New System.Drawing.Point(405, 205)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox7.TabIndex = 54
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'CaveNet_MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(680, 395)
        Me.Controls.Add(Me.btn_64)
        Me.Controls.Add(Me.pic_loading)
        Me.Controls.Add(Me.btn_Upload)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lbl_Connecting)
        Me.Controls.Add(Me.pnl_NewWeekly)
        Me.Controls.Add(Me.lbl_weeklyin)
        Me.Controls.Add(Me.btn_MainMenu)
        Me.Controls.Add(Me.btn_FeaturedHelp)
        Me.Controls.Add(Me.PictureBox5)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CaveNet_MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cave Net"
        CType(Me.pic_loading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_NewWeekly.ResumeLayout(False)
        Me.pnl_NewWeekly.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_FeaturedHelp As System.Windows.Forms.Button
    Friend WithEvents btn_MainMenu As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnl_NewWeekly As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btn_HideNotification As System.Windows.Forms.Button
    Friend WithEvents lbl_Connecting As System.Windows.Forms.Label
    Friend WithEvents lbl_weeklyin As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Upload As System.Windows.Forms.Button
    Friend WithEvents pic_loading As System.Windows.Forms.PictureBox
    Friend WithEvents btn_64 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
