<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaveNet_CaveInfo_Details2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaveNet_CaveInfo_Details2))
        Me.btn_Back = New System.Windows.Forms.Button()
        Me.lbl_Flowers = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_Description = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Mode = New System.Windows.Forms.Label()
        Me.lbl_Upload = New System.Windows.Forms.Label()
        Me.btn_CopyID = New System.Windows.Forms.Button()
        Me.btn_Report = New System.Windows.Forms.Button()
        Me.btn_BonusChallenge = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Back
        '
        Me.btn_Back.BackColor = System.Drawing.Color.Transparent
        Me.btn_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Back.Image = Global.P2CC2.My.Resources.Resources.win10_white_Left_64px
        Me.btn_Back.Location = New System.Drawing.Point(12, 12)
        Me.btn_Back.Name = "btn_Back"
        Me.btn_Back.Size = New System.Drawing.Size(30, 30)
        Me.btn_Back.TabIndex = 36
        Me.btn_Back.TabStop = False
        Me.btn_Back.UseVisualStyleBackColor = False
        '
        'lbl_Flowers
        '
        Me.lbl_Flowers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_Flowers.AutoSize = True
        Me.lbl_Flowers.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Flowers.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Flowers.ForeColor = System.Drawing.Color.White
        Me.lbl_Flowers.Location = New System.Drawing.Point(8, 57)
        Me.lbl_Flowers.Name = "lbl_Flowers"
        Me.lbl_Flowers.Size = New System.Drawing.Size(96, 22)
        Me.lbl_Flowers.TabIndex = 42
        Me.lbl_Flowers.Text = "Description"
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = Global.P2CC2.My.Resources.Resources.Descriptionbackground
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lbl_Description)
        Me.Panel1.Location = New System.Drawing.Point(12, 82)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(290, 196)
        Me.Panel1.TabIndex = 43
        '
        'lbl_Description
        '
        Me.lbl_Description.AutoSize = True
        Me.lbl_Description.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Description.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Description.ForeColor = System.Drawing.Color.White
        Me.lbl_Description.Location = New System.Drawing.Point(3, 3)
        Me.lbl_Description.MaximumSize = New System.Drawing.Size(270, 9999)
        Me.lbl_Description.Name = "lbl_Description"
        Me.lbl_Description.Size = New System.Drawing.Size(78, 18)
        Me.lbl_Description.TabIndex = 43
        Me.lbl_Description.Text = "Description"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(87, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 22)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Cave Information"
        '
        'lbl_Mode
        '
        Me.lbl_Mode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_Mode.AutoSize = True
        Me.lbl_Mode.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Mode.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mode.ForeColor = System.Drawing.Color.White
        Me.lbl_Mode.Location = New System.Drawing.Point(9, 322)
        Me.lbl_Mode.Name = "lbl_Mode"
        Me.lbl_Mode.Size = New System.Drawing.Size(85, 18)
        Me.lbl_Mode.TabIndex = 45
        Me.lbl_Mode.Text = "Designed for"
        '
        'lbl_Upload
        '
        Me.lbl_Upload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_Upload.AutoSize = True
        Me.lbl_Upload.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Upload.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Upload.ForeColor = System.Drawing.Color.White
        Me.lbl_Upload.Location = New System.Drawing.Point(9, 351)
        Me.lbl_Upload.Name = "lbl_Upload"
        Me.lbl_Upload.Size = New System.Drawing.Size(71, 18)
        Me.lbl_Upload.TabIndex = 46
        Me.lbl_Upload.Text = "Uploaded:"
        '
        'btn_CopyID
        '
        Me.btn_CopyID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_CopyID.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_CopyID.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_CopyID.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_CopyID.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SlateBlue
        Me.btn_CopyID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_CopyID.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_CopyID.ForeColor = System.Drawing.Color.White
        Me.btn_CopyID.Location = New System.Drawing.Point(172, 344)
        Me.btn_CopyID.Name = "btn_CopyID"
        Me.btn_CopyID.Size = New System.Drawing.Size(62, 25)
        Me.btn_CopyID.TabIndex = 47
        Me.btn_CopyID.Text = "Copy ID"
        Me.btn_CopyID.UseVisualStyleBackColor = False
        '
        'btn_Report
        '
        Me.btn_Report.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Report.BackColor = System.Drawing.Color.Red
        Me.btn_Report.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Report.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_Report.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.btn_Report.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Report.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Report.ForeColor = System.Drawing.Color.White
        Me.btn_Report.Location = New System.Drawing.Point(240, 344)
        Me.btn_Report.Name = "btn_Report"
        Me.btn_Report.Size = New System.Drawing.Size(62, 25)
        Me.btn_Report.TabIndex = 48
        Me.btn_Report.Text = "Report"
        Me.btn_Report.UseVisualStyleBackColor = False
        '
        'btn_BonusChallenge
        '
        Me.btn_BonusChallenge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn_BonusChallenge.BackColor = System.Drawing.Color.Goldenrod
        Me.btn_BonusChallenge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_BonusChallenge.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_BonusChallenge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_BonusChallenge.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BonusChallenge.ForeColor = System.Drawing.Color.White
        Me.btn_BonusChallenge.Location = New System.Drawing.Point(92, 284)
        Me.btn_BonusChallenge.Name = "btn_BonusChallenge"
        Me.btn_BonusChallenge.Size = New System.Drawing.Size(130, 29)
        Me.btn_BonusChallenge.TabIndex = 49
        Me.btn_BonusChallenge.Text = "Bonus Challenge"
        Me.btn_BonusChallenge.UseVisualStyleBackColor = False
        '
        'CaveNet_CaveInfo_Details2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(314, 381)
        Me.Controls.Add(Me.btn_BonusChallenge)
        Me.Controls.Add(Me.btn_Report)
        Me.Controls.Add(Me.btn_CopyID)
        Me.Controls.Add(Me.lbl_Upload)
        Me.Controls.Add(Me.lbl_Mode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_Flowers)
        Me.Controls.Add(Me.btn_Back)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(330, 420)
        Me.Name = "CaveNet_CaveInfo_Details2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cave Net"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Back As Button
    Friend WithEvents lbl_Flowers As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lbl_Description As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_Mode As Label
    Friend WithEvents lbl_Upload As Label
    Friend WithEvents btn_CopyID As Button
    Friend WithEvents btn_Report As Button
    Friend WithEvents btn_BonusChallenge As Button
End Class
