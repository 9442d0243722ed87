<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaveNet_CaveInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaveNet_CaveInfo))
        Me.lbl_CaveName = New System.Windows.Forms.Label()
        Me.lbl_CaveAuthor = New System.Windows.Forms.Label()
        Me.lbl_UploadDate = New System.Windows.Forms.Label()
        Me.lbl_CaveMode = New System.Windows.Forms.Label()
        Me.btn_Download = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.btn_Report = New System.Windows.Forms.Button()
        Me.btn_CopyCaveID = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnk_DownloadCustomContent = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pic_Thumbnail = New System.Windows.Forms.PictureBox()
        Me.txt_Description = New System.Windows.Forms.Label()
        Me.pnl_Description = New System.Windows.Forms.Panel()
        Me.lbl_Description = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Back = New System.Windows.Forms.Button()
        Me.pnl_BonusChallenge = New System.Windows.Forms.Panel()
        Me.lbl_BonusChallenge = New System.Windows.Forms.Label()
        Me.btn_RateDifficulty = New System.Windows.Forms.Button()
        Me.lbl_NoThumb = New System.Windows.Forms.Label()
        Me.btn_IMPORT = New System.Windows.Forms.Button()
        Me.btn_Comment = New System.Windows.Forms.Button()
        Me.btn_MoreInfo = New System.Windows.Forms.Button()
        Me.btn_BonusChallenge = New System.Windows.Forms.Button()
        Me.btn_Flower = New System.Windows.Forms.Button()
        Me.btn_RateCave = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lbl_verifier = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.pic_Thumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Description.SuspendLayout()
        Me.pnl_BonusChallenge.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_CaveName
        '
        Me.lbl_CaveName.AutoSize = True
        Me.lbl_CaveName.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CaveName.ForeColor = System.Drawing.Color.White
        Me.lbl_CaveName.Location = New System.Drawing.Point(46, 16)
        Me.lbl_CaveName.Name = "lbl_CaveName"
        Me.lbl_CaveName.Size = New System.Drawing.Size(52, 22)
        Me.lbl_CaveName.TabIndex = 0
        Me.lbl_CaveName.Text = "Cave:"
        '
        'lbl_CaveAuthor
        '
        Me.lbl_CaveAuthor.AutoSize = True
        Me.lbl_CaveAuthor.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CaveAuthor.ForeColor = System.Drawing.Color.White
        Me.lbl_CaveAuthor.Location = New System.Drawing.Point(48, 42)
        Me.lbl_CaveAuthor.Name = "lbl_CaveAuthor"
        Me.lbl_CaveAuthor.Size = New System.Drawing.Size(26, 18)
        Me.lbl_CaveAuthor.TabIndex = 1
        Me.lbl_CaveAuthor.Text = "By:"
        '
        'lbl_UploadDate
        '
        Me.lbl_UploadDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_UploadDate.AutoSize = True
        Me.lbl_UploadDate.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UploadDate.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_UploadDate.ForeColor = System.Drawing.Color.White
        Me.lbl_UploadDate.Location = New System.Drawing.Point(12, 428)
        Me.lbl_UploadDate.Name = "lbl_UploadDate"
        Me.lbl_UploadDate.Size = New System.Drawing.Size(66, 18)
        Me.lbl_UploadDate.TabIndex = 2
        Me.lbl_UploadDate.Text = "Uploaded:"
        '
        'lbl_CaveMode
        '
        Me.lbl_CaveMode.AutoSize = True
        Me.lbl_CaveMode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CaveMode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CaveMode.ForeColor = System.Drawing.Color.White
        Me.lbl_CaveMode.Location = New System.Drawing.Point(658, 404)
        Me.lbl_CaveMode.Name = "lbl_CaveMode"
        Me.lbl_CaveMode.Size = New System.Drawing.Size(65, 18)
        Me.lbl_CaveMode.TabIndex = 3
        Me.lbl_CaveMode.Text = "Made for:"
        Me.lbl_CaveMode.Visible = False
        '
        'btn_Download
        '
        Me.btn_Download.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btn_Download.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Download.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Download.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btn_Download.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Download.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Download.ForeColor = System.Drawing.Color.White
        Me.btn_Download.Location = New System.Drawing.Point(220, 428)
        Me.btn_Download.Name = "btn_Download"
        Me.btn_Download.Size = New System.Drawing.Size(90, 33)
        Me.btn_Download.TabIndex = 4
        Me.btn_Download.Text = "Open"
        Me.btn_Download.UseVisualStyleBackColor = False
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Close.Image = My.Resources.Resources.win10_white_Delete_64px
        Me.btn_Close.Location = New System.Drawing.Point(850, 88)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(20, 20)
        Me.btn_Close.TabIndex = 15
        Me.btn_Close.TabStop = False
        Me.btn_Close.UseVisualStyleBackColor = False
        Me.btn_Close.Visible = False
        '
        'btn_Report
        '
        Me.btn_Report.BackColor = System.Drawing.Color.Red
        Me.btn_Report.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Report.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_Report.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_Report.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.btn_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Report.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Report.ForeColor = System.Drawing.Color.White
        Me.btn_Report.Location = New System.Drawing.Point(394, 220)
        Me.btn_Report.Name = "btn_Report"
        Me.btn_Report.Size = New System.Drawing.Size(52, 25)
        Me.btn_Report.TabIndex = 16
        Me.btn_Report.Text = "Report"
        Me.btn_Report.UseVisualStyleBackColor = False
        Me.btn_Report.Visible = False
        '
        'btn_CopyCaveID
        '
        Me.btn_CopyCaveID.BackColor = System.Drawing.Color.DarkGray
        Me.btn_CopyCaveID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_CopyCaveID.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_CopyCaveID.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_CopyCaveID.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gray
        Me.btn_CopyCaveID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_CopyCaveID.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CopyCaveID.ForeColor = System.Drawing.Color.White
        Me.btn_CopyCaveID.Location = New System.Drawing.Point(394, 251)
        Me.btn_CopyCaveID.Name = "btn_CopyCaveID"
        Me.btn_CopyCaveID.Size = New System.Drawing.Size(63, 25)
        Me.btn_CopyCaveID.TabIndex = 17
        Me.btn_CopyCaveID.Text = "Copy ID"
        Me.btn_CopyCaveID.UseVisualStyleBackColor = False
        Me.btn_CopyCaveID.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lnk_DownloadCustomContent)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(34, 372)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 50)
        Me.Panel1.TabIndex = 18
        Me.Panel1.Visible = False
        '
        'lnk_DownloadCustomContent
        '
        Me.lnk_DownloadCustomContent.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lnk_DownloadCustomContent.AutoSize = True
        Me.lnk_DownloadCustomContent.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_DownloadCustomContent.LinkColor = System.Drawing.Color.Aqua
        Me.lnk_DownloadCustomContent.Location = New System.Drawing.Point(142, 22)
        Me.lnk_DownloadCustomContent.Name = "lnk_DownloadCustomContent"
        Me.lnk_DownloadCustomContent.Size = New System.Drawing.Size(85, 22)
        Me.lnk_DownloadCustomContent.TabIndex = 1
        Me.lnk_DownloadCustomContent.TabStop = True
        Me.lnk_DownloadCustomContent.Text = "Download"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(44, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(277, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This cave requires custom content!"
        '
        'pic_Thumbnail
        '
        Me.pic_Thumbnail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pic_Thumbnail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic_Thumbnail.Location = New System.Drawing.Point(0, 0)
        Me.pic_Thumbnail.Name = "pic_Thumbnail"
        Me.pic_Thumbnail.Size = New System.Drawing.Size(368, 145)
        Me.pic_Thumbnail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic_Thumbnail.TabIndex = 20
        Me.pic_Thumbnail.TabStop = False
        '
        'txt_Description
        '
        Me.txt_Description.AutoSize = True
        Me.txt_Description.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Description.ForeColor = System.Drawing.Color.White
        Me.txt_Description.Location = New System.Drawing.Point(3, 4)
        Me.txt_Description.MaximumSize = New System.Drawing.Size(286, 0)
        Me.txt_Description.MinimumSize = New System.Drawing.Size(286, 0)
        Me.txt_Description.Name = "txt_Description"
        Me.txt_Description.Size = New System.Drawing.Size(286, 18)
        Me.txt_Description.TabIndex = 21
        Me.txt_Description.Text = "Label2"
        '
        'pnl_Description
        '
        Me.pnl_Description.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnl_Description.AutoScroll = True
        Me.pnl_Description.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer), CType(CType(24, Byte), Integer))
        Me.pnl_Description.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_Description.Controls.Add(Me.txt_Description)
        Me.pnl_Description.Location = New System.Drawing.Point(0, 23)
        Me.pnl_Description.Name = "pnl_Description"
        Me.pnl_Description.Size = New System.Drawing.Size(364, 114)
        Me.pnl_Description.TabIndex = 22
        '
        'lbl_Description
        '
        Me.lbl_Description.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lbl_Description.AutoSize = True
        Me.lbl_Description.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Description.ForeColor = System.Drawing.Color.White
        Me.lbl_Description.Location = New System.Drawing.Point(136, 0)
        Me.lbl_Description.Name = "lbl_Description"
        Me.lbl_Description.Size = New System.Drawing.Size(96, 22)
        Me.lbl_Description.TabIndex = 23
        Me.lbl_Description.Text = "Description"
        '
        'btn_Back
        '
        Me.btn_Back.BackgroundImage = My.Resources.Resources.win10_white_Left_64px
        Me.btn_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Back.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Back.FlatAppearance.BorderSize = 0
        Me.btn_Back.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Back.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btn_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Back.Location = New System.Drawing.Point(12, 12)
        Me.btn_Back.Name = "btn_Back"
        Me.btn_Back.Size = New System.Drawing.Size(30, 30)
        Me.btn_Back.TabIndex = 35
        Me.btn_Back.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Back, "Back to Cave List")
        Me.btn_Back.UseVisualStyleBackColor = False
        '
        'pnl_BonusChallenge
        '
        Me.pnl_BonusChallenge.BackColor = System.Drawing.Color.Transparent
        Me.pnl_BonusChallenge.BackgroundImage = My.Resources.Resources.customcontentbackground21
        Me.pnl_BonusChallenge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_BonusChallenge.Controls.Add(Me.lbl_BonusChallenge)
        Me.pnl_BonusChallenge.Location = New System.Drawing.Point(620, 12)
        Me.pnl_BonusChallenge.Name = "pnl_BonusChallenge"
        Me.pnl_BonusChallenge.Size = New System.Drawing.Size(114, 25)
        Me.pnl_BonusChallenge.TabIndex = 36
        Me.pnl_BonusChallenge.Visible = False
        '
        'lbl_BonusChallenge
        '
        Me.lbl_BonusChallenge.AutoSize = True
        Me.lbl_BonusChallenge.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_BonusChallenge.ForeColor = System.Drawing.Color.White
        Me.lbl_BonusChallenge.Location = New System.Drawing.Point(3, 3)
        Me.lbl_BonusChallenge.Name = "lbl_BonusChallenge"
        Me.lbl_BonusChallenge.Size = New System.Drawing.Size(47, 18)
        Me.lbl_BonusChallenge.TabIndex = 0
        Me.lbl_BonusChallenge.Text = "Bonus!"
        '
        'btn_RateDifficulty
        '
        Me.btn_RateDifficulty.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_RateDifficulty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_RateDifficulty.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_RateDifficulty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_RateDifficulty.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RateDifficulty.ForeColor = System.Drawing.Color.White
        Me.btn_RateDifficulty.Location = New System.Drawing.Point(458, 226)
        Me.btn_RateDifficulty.Name = "btn_RateDifficulty"
        Me.btn_RateDifficulty.Size = New System.Drawing.Size(48, 19)
        Me.btn_RateDifficulty.TabIndex = 38
        Me.btn_RateDifficulty.Text = "Rate Difficulty"
        Me.btn_RateDifficulty.UseVisualStyleBackColor = False
        Me.btn_RateDifficulty.Visible = False
        '
        'lbl_NoThumb
        '
        Me.lbl_NoThumb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_NoThumb.AutoSize = True
        Me.lbl_NoThumb.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NoThumb.ForeColor = System.Drawing.Color.White
        Me.lbl_NoThumb.Location = New System.Drawing.Point(128, 62)
        Me.lbl_NoThumb.Name = "lbl_NoThumb"
        Me.lbl_NoThumb.Size = New System.Drawing.Size(114, 22)
        Me.lbl_NoThumb.TabIndex = 42
        Me.lbl_NoThumb.Text = "No Thumbnail"
        Me.lbl_NoThumb.Visible = False
        '
        'btn_Comment
        '
        Me.btn_Comment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Comment.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Comment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Comment.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Comment.ForeColor = System.Drawing.Color.White
        Me.btn_Comment.Location = New System.Drawing.Point(94, 12)
        Me.btn_Comment.Name = "btn_Comment"
        Me.btn_Comment.Size = New System.Drawing.Size(66, 26)
        Me.btn_Comment.TabIndex = 60
        Me.btn_Comment.Text = "Comments"
        Me.btn_Comment.UseVisualStyleBackColor = False
        '
        'btn_MoreInfo
        '
        Me.btn_MoreInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_MoreInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_MoreInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_MoreInfo.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MoreInfo.ForeColor = System.Drawing.Color.White
        Me.btn_MoreInfo.Location = New System.Drawing.Point(164, 12)
        Me.btn_MoreInfo.Name = "btn_MoreInfo"
        Me.btn_MoreInfo.Size = New System.Drawing.Size(62, 26)
        Me.btn_MoreInfo.TabIndex = 61
        Me.btn_MoreInfo.Text = "More Info"
        Me.btn_MoreInfo.UseVisualStyleBackColor = False
        '
        'btn_BonusChallenge
        '
        Me.btn_BonusChallenge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_BonusChallenge.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_BonusChallenge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_BonusChallenge.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BonusChallenge.ForeColor = System.Drawing.Color.White
        Me.btn_BonusChallenge.Location = New System.Drawing.Point(230, 12)
        Me.btn_BonusChallenge.Name = "btn_BonusChallenge"
        Me.btn_BonusChallenge.Size = New System.Drawing.Size(62, 26)
        Me.btn_BonusChallenge.TabIndex = 62
        Me.btn_BonusChallenge.Text = "Bonus"
        Me.btn_BonusChallenge.UseVisualStyleBackColor = False
        '
        'btn_Flower
        '
        Me.btn_Flower.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Flower.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Flower.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Flower.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Flower.ForeColor = System.Drawing.Color.White
        Me.btn_Flower.Location = New System.Drawing.Point(296, 12)
        Me.btn_Flower.Name = "btn_Flower"
        Me.btn_Flower.Size = New System.Drawing.Size(62, 26)
        Me.btn_Flower.TabIndex = 63
        Me.btn_Flower.Text = "Flower"
        Me.btn_Flower.UseVisualStyleBackColor = False
        '
        'btn_RateCave
        '
        Me.btn_RateCave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_RateCave.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_RateCave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_RateCave.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RateCave.ForeColor = System.Drawing.Color.White
        Me.btn_RateCave.Location = New System.Drawing.Point(362, 12)
        Me.btn_RateCave.Name = "btn_RateCave"
        Me.btn_RateCave.Size = New System.Drawing.Size(62, 26)
        Me.btn_RateCave.TabIndex = 64
        Me.btn_RateCave.Text = "Rate"
        Me.btn_RateCave.UseVisualStyleBackColor = False
        '
        'btn_IMPORT
        '
        Me.btn_IMPORT.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btn_IMPORT.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_IMPORT.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_IMPORT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btn_IMPORT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_IMPORT.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_IMPORT.ForeColor = System.Drawing.Color.White
        Me.btn_IMPORT.Location = New System.Drawing.Point(124, 428)
        Me.btn_IMPORT.Name = "btn_IMPORT"
        Me.btn_IMPORT.Size = New System.Drawing.Size(90, 33)
        Me.btn_IMPORT.TabIndex = 44
        Me.btn_IMPORT.Text = "Import"
        Me.btn_IMPORT.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.BackColor = System.Drawing.Color.LimeGreen
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(144, 452)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 33)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "Play Now!"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SplitContainer1.Location = New System.Drawing.Point(34, 75)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lbl_NoThumb)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pic_Thumbnail)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.lbl_Description)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnl_Description)
        Me.SplitContainer1.Size = New System.Drawing.Size(368, 291)
        Me.SplitContainer1.SplitterDistance = 147
        Me.SplitContainer1.TabIndex = 47
        '
        'lbl_verifier
        '
        Me.lbl_verifier.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_verifier.AutoSize = True
        Me.lbl_verifier.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_verifier.ForeColor = System.Drawing.Color.White
        Me.lbl_verifier.Location = New System.Drawing.Point(12, 446)
        Me.lbl_verifier.Name = "lbl_verifier"
        Me.lbl_verifier.Size = New System.Drawing.Size(70, 18)
        Me.lbl_verifier.TabIndex = 48
        Me.lbl_verifier.Text = "Verified by"
        '
        'CaveNet_CaveInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(436, 473)
        Me.Controls.Add(Me.lbl_verifier)
        Me.Controls.Add(Me.pnl_BonusChallenge)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btn_RateDifficulty)
        Me.Controls.Add(Me.btn_Back)
        Me.Controls.Add(Me.btn_Report)
        Me.Controls.Add(Me.btn_CopyCaveID)
        Me.Controls.Add(Me.lbl_UploadDate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.lbl_CaveMode)
        Me.Controls.Add(Me.lbl_CaveAuthor)
        Me.Controls.Add(Me.lbl_CaveName)
        Me.Controls.Add(Me.btn_Comment)
        Me.Controls.Add(Me.btn_MoreInfo)
        Me.Controls.Add(Me.btn_BonusChallenge)
        Me.Controls.Add(Me.btn_Flower)
        Me.Controls.Add(Me.btn_RateCave)
        Me.Controls.Add(Me.btn_IMPORT)
        Me.Controls.Add(Me.btn_Download)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(380, 460)
        Me.Name = "CaveNet_CaveInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cave Net"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pic_Thumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Description.ResumeLayout(False)
        Me.pnl_Description.PerformLayout()
        Me.pnl_BonusChallenge.ResumeLayout(False)
        Me.pnl_BonusChallenge.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_CaveName As Label
    Friend WithEvents lbl_CaveAuthor As Label
    Friend WithEvents lbl_UploadDate As Label
    Friend WithEvents lbl_CaveMode As Label
    Friend WithEvents btn_Download As Button
    Friend WithEvents btn_Close As Button
    Friend WithEvents btn_Report As Button
    Friend WithEvents btn_CopyCaveID As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lnk_DownloadCustomContent As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents pic_Thumbnail As PictureBox
    Friend WithEvents txt_Description As Label
    Friend WithEvents pnl_Description As Panel
    Friend WithEvents lbl_Description As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btn_Back As Button
    Friend WithEvents pnl_BonusChallenge As Panel
    Friend WithEvents lbl_BonusChallenge As Label
    Friend WithEvents btn_RateDifficulty As Button
    Friend WithEvents lbl_NoThumb As Label
    Friend WithEvents btn_IMPORT As Button
    Friend WithEvents btn_Comment As Button
    Friend WithEvents btn_MoreInfo As Button
    Friend WithEvents btn_BonusChallenge As Button
    Friend WithEvents btn_Flower As Button
    Friend WithEvents btn_RateCave As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents lbl_verifier As Label
End Class
