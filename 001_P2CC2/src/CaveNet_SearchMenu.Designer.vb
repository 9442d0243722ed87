<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CaveNet_SearchMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CaveNet_SearchMenu))
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_SearchBy = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.chk_Verified = New System.Windows.Forms.CheckBox()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_Search
        '
        Me.btn_Search.BackgroundImage = My.Resources.Resources.win10_White_Search_64px
        Me.btn_Search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btn_Search.FlatAppearance.BorderSize = 0
        Me.btn_Search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btn_Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.btn_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Search.Location = New System.Drawing.Point(234, 10)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(30, 30)
        Me.btn_Search.TabIndex = 17
        Me.btn_Search.TabStop = False
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 22)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Search by:"
        '
        'cmb_SearchBy
        '
        Me.cmb_SearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_SearchBy.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_SearchBy.FormattingEnabled = True
        Me.cmb_SearchBy.Items.AddRange(New Object() {"Cave Name", "Cave Maker", "Cave ID"})
        Me.cmb_SearchBy.Location = New System.Drawing.Point(94, 45)
        Me.cmb_SearchBy.Name = "cmb_SearchBy"
        Me.cmb_SearchBy.Size = New System.Drawing.Size(134, 26)
        Me.cmb_SearchBy.TabIndex = 19
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_Search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Search.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.White
        Me.txt_Search.Location = New System.Drawing.Point(12, 12)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(216, 26)
        Me.txt_Search.TabIndex = 20
        '
        'chk_Verified
        '
        Me.chk_Verified.AutoSize = True
        Me.chk_Verified.BackColor = System.Drawing.Color.Transparent
        Me.chk_Verified.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.chk_Verified.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Verified.ForeColor = System.Drawing.Color.White
        Me.chk_Verified.Location = New System.Drawing.Point(12, 81)
        Me.chk_Verified.Name = "chk_Verified"
        Me.chk_Verified.Size = New System.Drawing.Size(232, 20)
        Me.chk_Verified.TabIndex = 22
        Me.chk_Verified.Text = "Only search caves that are verified"
        Me.chk_Verified.UseVisualStyleBackColor = False
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Close.Image = My.Resources.Resources.win10_white_Delete_64px
        Me.btn_Close.Location = New System.Drawing.Point(453, 2)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(18, 17)
        Me.btn_Close.TabIndex = 16
        Me.btn_Close.TabStop = False
        Me.btn_Close.UseVisualStyleBackColor = False
        Me.btn_Close.Visible = False
        '
        'CaveNet_SearchMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(274, 112)
        Me.Controls.Add(Me.chk_Verified)
        Me.Controls.Add(Me.txt_Search)
        Me.Controls.Add(Me.cmb_SearchBy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Search)
        Me.Controls.Add(Me.btn_Close)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CaveNet_SearchMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cave Net"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_Search As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents cmb_SearchBy As ComboBox
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents chk_Verified As CheckBox
    Friend WithEvents btn_Close As Button
End Class
