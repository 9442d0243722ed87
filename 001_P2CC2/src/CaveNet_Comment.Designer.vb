<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaveNet_Comment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaveNet_Comment))
        Me.btn_Post = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cmb_Sort = New System.Windows.Forms.ComboBox()
        Me.btn_Refresh = New System.Windows.Forms.Button()
        Me.lbl_CaveName = New System.Windows.Forms.Label()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_Post
        '
        Me.btn_Post.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Post.BackColor = System.Drawing.Color.LimeGreen
        Me.btn_Post.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Post.FlatAppearance.BorderSize = 2
        Me.btn_Post.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.btn_Post.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.btn_Post.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Post.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Post.ForeColor = System.Drawing.Color.White
        Me.btn_Post.Location = New System.Drawing.Point(179, 45)
        Me.btn_Post.Name = "btn_Post"
        Me.btn_Post.Size = New System.Drawing.Size(123, 30)
        Me.btn_Post.TabIndex = 5
        Me.btn_Post.Text = "Make a Comment"
        Me.btn_Post.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(9, 81)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(0, 0, 50, 0)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(293, 288)
        Me.FlowLayoutPanel1.TabIndex = 20
        '
        'cmb_Sort
        '
        Me.cmb_Sort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Sort.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_Sort.FormattingEnabled = True
        Me.cmb_Sort.Items.AddRange(New Object() {"Newest first", "Oldest first"})
        Me.cmb_Sort.Location = New System.Drawing.Point(9, 45)
        Me.cmb_Sort.Name = "cmb_Sort"
        Me.cmb_Sort.Size = New System.Drawing.Size(164, 30)
        Me.cmb_Sort.TabIndex = 21
        '
        'btn_Refresh
        '
        Me.btn_Refresh.BackColor = System.Drawing.Color.Transparent
        Me.btn_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Refresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Refresh.Image = My.Resources.win10_WHITE_Refresh_64px
        Me.btn_Refresh.Location = New System.Drawing.Point(45, 9)
        Me.btn_Refresh.Name = "btn_Refresh"
        Me.btn_Refresh.Size = New System.Drawing.Size(30, 30)
        Me.btn_Refresh.TabIndex = 22
        Me.btn_Refresh.TabStop = False
        Me.btn_Refresh.UseVisualStyleBackColor = False
        '
        'lbl_CaveName
        '
        Me.lbl_CaveName.AutoSize = True
        Me.lbl_CaveName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CaveName.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_CaveName.ForeColor = System.Drawing.Color.White
        Me.lbl_CaveName.Location = New System.Drawing.Point(82, 13)
        Me.lbl_CaveName.Name = "lbl_CaveName"
        Me.lbl_CaveName.Size = New System.Drawing.Size(89, 22)
        Me.lbl_CaveName.TabIndex = 23
        Me.lbl_CaveName.Text = "CaveName"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Close.Image = My.Resources.win10_white_Left_64px
        Me.btn_Close.Location = New System.Drawing.Point(9, 9)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(30, 30)
        Me.btn_Close.TabIndex = 24
        Me.btn_Close.TabStop = False
        Me.btn_Close.UseVisualStyleBackColor = False
        '
        'CaveNet_Comment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(314, 381)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.lbl_CaveName)
        Me.Controls.Add(Me.btn_Refresh)
        Me.Controls.Add(Me.cmb_Sort)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.btn_Post)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(330, 420)
        Me.Name = "CaveNet_Comment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Cave Creator - Cave Net"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Post As Button
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents cmb_Sort As ComboBox
    Friend WithEvents btn_Refresh As Button
    Friend WithEvents lbl_CaveName As Label
    Friend WithEvents btn_Close As Button
End Class
