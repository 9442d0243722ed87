Namespace P2CC
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitDesigner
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelCheck1 = New System.Windows.Forms.Label()
        Me.lbl_themeName = New System.Windows.Forms.Label()
        Me.LabelCheck2 = New System.Windows.Forms.Label()
        Me.LabelCheck3 = New System.Windows.Forms.Label()
        Me.LabelCheck4 = New System.Windows.Forms.Label()
        Me.LabelCheck5 = New System.Windows.Forms.Label()
        Me.LabelCheck6 = New System.Windows.Forms.Label()
        Me.LabelCheck7 = New System.Windows.Forms.Label()
        Me.LabelCheck8 = New System.Windows.Forms.Label()
        Me.lbl_themeSel = New System.Windows.Forms.Label()
        Me.lbl_pictest = New System.Windows.Forms.Label()
        Me.gra_wayl = New System.Windows.Forms.PictureBox()
        Me.gra_way3 = New System.Windows.Forms.PictureBox()
        Me.gra_way2x2 = New System.Windows.Forms.PictureBox()
        Me.gra_way2 = New System.Windows.Forms.PictureBox()
        Me.gra_hitode3x3m5 = New System.Windows.Forms.PictureBox()
        Me.gra_spiral1 = New System.Windows.Forms.PictureBox()
        Me.gra_pype4x4o3 = New System.Windows.Forms.PictureBox()
        Me.gra_pype3x4n2 = New System.Windows.Forms.PictureBox()
        Me.gra_pype10x18s = New System.Windows.Forms.PictureBox()
        Me.gra_north4x4l1 = New System.Windows.Forms.PictureBox()
        Me.gra_north4x4k1 = New System.Windows.Forms.PictureBox()
        Me.gra_north4x4j1 = New System.Windows.Forms.PictureBox()
        Me.gra_manh7x7q8 = New System.Windows.Forms.PictureBox()
        Me.gra_manh7x7p9 = New System.Windows.Forms.PictureBox()
        Me.gra_manhboss = New System.Windows.Forms.PictureBox()
        Me.gra_manh2 = New System.Windows.Forms.PictureBox()
        Me.gra_dkumo16x10t = New System.Windows.Forms.PictureBox()
        Me.gra_dan4x4i3 = New System.Windows.Forms.PictureBox()
        Me.gra_dan4x4h2 = New System.Windows.Forms.PictureBox()
        Me.gra_16x17r = New System.Windows.Forms.PictureBox()
        Me.gra_4x4g4 = New System.Windows.Forms.PictureBox()
        Me.gra_4x4f4 = New System.Windows.Forms.PictureBox()
        Me.gra_4x4e4 = New System.Windows.Forms.PictureBox()
        Me.gra_4x4d4 = New System.Windows.Forms.PictureBox()
        Me.gra_4x4c4 = New System.Windows.Forms.PictureBox()
        Me.gra_4x4b4 = New System.Windows.Forms.PictureBox()
        Me.gra_4x4a4 = New System.Windows.Forms.PictureBox()
        Me.gra_cap = New System.Windows.Forms.PictureBox()
        Me.pic_test = New System.Windows.Forms.PictureBox()
        Me.pic_Brick = New System.Windows.Forms.PictureBox()
        Me.pic_Garden = New System.Windows.Forms.PictureBox()
        Me.pic_Tile = New System.Windows.Forms.PictureBox()
        Me.pic_Toy = New System.Windows.Forms.PictureBox()
        Me.pic_Snow = New System.Windows.Forms.PictureBox()
        Me.pic_Metal = New System.Windows.Forms.PictureBox()
        Me.pic_Dirt = New System.Windows.Forms.PictureBox()
        Me.pic_Concrete = New System.Windows.Forms.PictureBox()
        Me.pic_back = New System.Windows.Forms.PictureBox()
        Me.LabelCheck9 = New System.Windows.Forms.Label()
        CType(Me.gra_wayl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_way3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_way2x2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_way2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_hitode3x3m5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_spiral1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_pype4x4o3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_pype3x4n2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_pype10x18s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_north4x4l1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_north4x4k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_north4x4j1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_manh7x7q8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_manh7x7p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_manhboss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_manh2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_dkumo16x10t, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_dan4x4i3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_dan4x4h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_16x17r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4g4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4f4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4e4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4d4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4c4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4b4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_4x4a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gra_cap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_test, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Brick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Garden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Tile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Toy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Snow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Metal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Dirt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_Concrete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_back, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(2, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Unit Designer"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(5, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 37)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Choose a theme:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(315, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(319, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "by Talteren in collaboration with DallaRo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCheck1
        '
        Me.LabelCheck1.AutoSize = True
        Me.LabelCheck1.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck1.Location = New System.Drawing.Point(281, 172)
        Me.LabelCheck1.Name = "LabelCheck1"
        Me.LabelCheck1.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck1.TabIndex = 11
        Me.LabelCheck1.Text = "mouse enter"
        Me.LabelCheck1.Visible = False
        '
        'lbl_themeName
        '
        Me.lbl_themeName.AutoSize = True
        Me.lbl_themeName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_themeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_themeName.ForeColor = System.Drawing.Color.White
        Me.lbl_themeName.Location = New System.Drawing.Point(18, 138)
        Me.lbl_themeName.Name = "lbl_themeName"
        Me.lbl_themeName.Size = New System.Drawing.Size(0, 20)
        Me.lbl_themeName.TabIndex = 20
        Me.lbl_themeName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCheck2
        '
        Me.LabelCheck2.AutoSize = True
        Me.LabelCheck2.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck2.Location = New System.Drawing.Point(388, 172)
        Me.LabelCheck2.Name = "LabelCheck2"
        Me.LabelCheck2.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck2.TabIndex = 21
        Me.LabelCheck2.Text = "mouse enter"
        Me.LabelCheck2.Visible = False
        '
        'LabelCheck3
        '
        Me.LabelCheck3.AutoSize = True
        Me.LabelCheck3.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck3.Location = New System.Drawing.Point(494, 172)
        Me.LabelCheck3.Name = "LabelCheck3"
        Me.LabelCheck3.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck3.TabIndex = 22
        Me.LabelCheck3.Text = "mouse enter"
        Me.LabelCheck3.Visible = False
        '
        'LabelCheck4
        '
        Me.LabelCheck4.AutoSize = True
        Me.LabelCheck4.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck4.Location = New System.Drawing.Point(601, 172)
        Me.LabelCheck4.Name = "LabelCheck4"
        Me.LabelCheck4.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck4.TabIndex = 23
        Me.LabelCheck4.Text = "mouse enter"
        Me.LabelCheck4.Visible = False
        '
        'LabelCheck5
        '
        Me.LabelCheck5.AutoSize = True
        Me.LabelCheck5.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck5.Location = New System.Drawing.Point(707, 172)
        Me.LabelCheck5.Name = "LabelCheck5"
        Me.LabelCheck5.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck5.TabIndex = 24
        Me.LabelCheck5.Text = "mouse enter"
        Me.LabelCheck5.Visible = False
        '
        'LabelCheck6
        '
        Me.LabelCheck6.AutoSize = True
        Me.LabelCheck6.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck6.Location = New System.Drawing.Point(813, 172)
        Me.LabelCheck6.Name = "LabelCheck6"
        Me.LabelCheck6.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck6.TabIndex = 25
        Me.LabelCheck6.Text = "mouse enter"
        Me.LabelCheck6.Visible = False
        '
        'LabelCheck7
        '
        Me.LabelCheck7.AutoSize = True
        Me.LabelCheck7.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck7.Location = New System.Drawing.Point(919, 172)
        Me.LabelCheck7.Name = "LabelCheck7"
        Me.LabelCheck7.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck7.TabIndex = 26
        Me.LabelCheck7.Text = "mouse enter"
        Me.LabelCheck7.Visible = False
        '
        'LabelCheck8
        '
        Me.LabelCheck8.AutoSize = True
        Me.LabelCheck8.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck8.Location = New System.Drawing.Point(1026, 172)
        Me.LabelCheck8.Name = "LabelCheck8"
        Me.LabelCheck8.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck8.TabIndex = 27
        Me.LabelCheck8.Text = "mouse enter"
        Me.LabelCheck8.Visible = False
        '
        'lbl_themeSel
        '
        Me.lbl_themeSel.AutoSize = True
        Me.lbl_themeSel.BackColor = System.Drawing.Color.Transparent
        Me.lbl_themeSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_themeSel.ForeColor = System.Drawing.Color.White
        Me.lbl_themeSel.Location = New System.Drawing.Point(8, 168)
        Me.lbl_themeSel.Name = "lbl_themeSel"
        Me.lbl_themeSel.Size = New System.Drawing.Size(127, 20)
        Me.lbl_themeSel.TabIndex = 28
        Me.lbl_themeSel.Text = "None Selected"
        Me.lbl_themeSel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_pictest
        '
        Me.lbl_pictest.AutoSize = True
        Me.lbl_pictest.BackColor = System.Drawing.Color.Transparent
        Me.lbl_pictest.Location = New System.Drawing.Point(1111, 139)
        Me.lbl_pictest.Name = "lbl_pictest"
        Me.lbl_pictest.Size = New System.Drawing.Size(39, 13)
        Me.lbl_pictest.TabIndex = 30
        Me.lbl_pictest.Text = "Label4"
        Me.lbl_pictest.Visible = False
        '
        'gra_wayl
        '
        Me.gra_wayl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_wayl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_wayl.Image = Global.My.Resources.Resources.wayl_conc
        Me.gra_wayl.Location = New System.Drawing.Point(180, 191)
        Me.gra_wayl.Name = "gra_wayl"
        Me.gra_wayl.Size = New System.Drawing.Size(50, 50)
        Me.gra_wayl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_wayl.TabIndex = 58
        Me.gra_wayl.TabStop = False
        Me.gra_wayl.Visible = False
        '
        'gra_way3
        '
        Me.gra_way3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_way3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_way3.Image = Global.My.Resources.Resources.way3_conc
        Me.gra_way3.Location = New System.Drawing.Point(124, 191)
        Me.gra_way3.Name = "gra_way3"
        Me.gra_way3.Size = New System.Drawing.Size(50, 50)
        Me.gra_way3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_way3.TabIndex = 57
        Me.gra_way3.TabStop = False
        Me.gra_way3.Visible = False
        '
        'gra_way2x2
        '
        Me.gra_way2x2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_way2x2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_way2x2.Image = Global.My.Resources.Resources.way2x2_conc
        Me.gra_way2x2.Location = New System.Drawing.Point(292, 247)
        Me.gra_way2x2.Name = "gra_way2x2"
        Me.gra_way2x2.Size = New System.Drawing.Size(50, 106)
        Me.gra_way2x2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_way2x2.TabIndex = 56
        Me.gra_way2x2.TabStop = False
        Me.gra_way2x2.Visible = False
        '
        'gra_way2
        '
        Me.gra_way2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_way2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_way2.Image = Global.My.Resources.Resources.way2_conc
        Me.gra_way2.Location = New System.Drawing.Point(68, 191)
        Me.gra_way2.Name = "gra_way2"
        Me.gra_way2.Size = New System.Drawing.Size(50, 50)
        Me.gra_way2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_way2.TabIndex = 55
        Me.gra_way2.TabStop = False
        Me.gra_way2.Visible = False
        '
        'gra_hitode3x3m5
        '
        Me.gra_hitode3x3m5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_hitode3x3m5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_hitode3x3m5.Image = Global.My.Resources.Resources.room_vs_hitode3x3m_5_conc
        Me.gra_hitode3x3m5.Location = New System.Drawing.Point(908, 191)
        Me.gra_hitode3x3m5.Name = "gra_hitode3x3m5"
        Me.gra_hitode3x3m5.Size = New System.Drawing.Size(50, 50)
        Me.gra_hitode3x3m5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_hitode3x3m5.TabIndex = 54
        Me.gra_hitode3x3m5.TabStop = False
        Me.gra_hitode3x3m5.Visible = False
        '
        'gra_spiral1
        '
        Me.gra_spiral1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_spiral1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_spiral1.Image = Global.My.Resources.Resources.room_spiral_1_conc
        Me.gra_spiral1.Location = New System.Drawing.Point(1020, 247)
        Me.gra_spiral1.Name = "gra_spiral1"
        Me.gra_spiral1.Size = New System.Drawing.Size(106, 106)
        Me.gra_spiral1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_spiral1.TabIndex = 53
        Me.gra_spiral1.TabStop = False
        Me.gra_spiral1.Visible = False
        '
        'gra_pype4x4o3
        '
        Me.gra_pype4x4o3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_pype4x4o3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_pype4x4o3.Image = Global.My.Resources.Resources.room_pype4x4o_3_conc
        Me.gra_pype4x4o3.Location = New System.Drawing.Point(908, 247)
        Me.gra_pype4x4o3.Name = "gra_pype4x4o3"
        Me.gra_pype4x4o3.Size = New System.Drawing.Size(106, 106)
        Me.gra_pype4x4o3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_pype4x4o3.TabIndex = 52
        Me.gra_pype4x4o3.TabStop = False
        Me.gra_pype4x4o3.Visible = False
        '
        'gra_pype3x4n2
        '
        Me.gra_pype3x4n2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_pype3x4n2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_pype3x4n2.Image = Global.My.Resources.Resources.room_pype3x4n_2_conc
        Me.gra_pype3x4n2.Location = New System.Drawing.Point(796, 247)
        Me.gra_pype3x4n2.Name = "gra_pype3x4n2"
        Me.gra_pype3x4n2.Size = New System.Drawing.Size(106, 106)
        Me.gra_pype3x4n2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_pype3x4n2.TabIndex = 51
        Me.gra_pype3x4n2.TabStop = False
        Me.gra_pype3x4n2.Visible = False
        '
        'gra_pype10x18s
        '
        Me.gra_pype10x18s.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_pype10x18s.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_pype10x18s.Image = Global.My.Resources.Resources.room_pype10x18s_conc
        Me.gra_pype10x18s.Location = New System.Drawing.Point(964, 359)
        Me.gra_pype10x18s.Name = "gra_pype10x18s"
        Me.gra_pype10x18s.Size = New System.Drawing.Size(162, 218)
        Me.gra_pype10x18s.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_pype10x18s.TabIndex = 50
        Me.gra_pype10x18s.TabStop = False
        Me.gra_pype10x18s.Visible = False
        '
        'gra_north4x4l1
        '
        Me.gra_north4x4l1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_north4x4l1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_north4x4l1.Image = Global.My.Resources.Resources.room_north4x4l_1_conc
        Me.gra_north4x4l1.Location = New System.Drawing.Point(684, 247)
        Me.gra_north4x4l1.Name = "gra_north4x4l1"
        Me.gra_north4x4l1.Size = New System.Drawing.Size(106, 106)
        Me.gra_north4x4l1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_north4x4l1.TabIndex = 49
        Me.gra_north4x4l1.TabStop = False
        Me.gra_north4x4l1.Visible = False
        '
        'gra_north4x4k1
        '
        Me.gra_north4x4k1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_north4x4k1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_north4x4k1.Image = Global.My.Resources.Resources.room_north4x4k_1_conc
        Me.gra_north4x4k1.Location = New System.Drawing.Point(572, 247)
        Me.gra_north4x4k1.Name = "gra_north4x4k1"
        Me.gra_north4x4k1.Size = New System.Drawing.Size(106, 106)
        Me.gra_north4x4k1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_north4x4k1.TabIndex = 48
        Me.gra_north4x4k1.TabStop = False
        Me.gra_north4x4k1.Visible = False
        '
        'gra_north4x4j1
        '
        Me.gra_north4x4j1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_north4x4j1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_north4x4j1.Image = Global.My.Resources.Resources.room_north4x4j_1_conc
        Me.gra_north4x4j1.Location = New System.Drawing.Point(852, 191)
        Me.gra_north4x4j1.Name = "gra_north4x4j1"
        Me.gra_north4x4j1.Size = New System.Drawing.Size(50, 50)
        Me.gra_north4x4j1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_north4x4j1.TabIndex = 47
        Me.gra_north4x4j1.TabStop = False
        Me.gra_north4x4j1.Visible = False
        '
        'gra_manh7x7q8
        '
        Me.gra_manh7x7q8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_manh7x7q8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_manh7x7q8.Image = Global.My.Resources.Resources.room_manh7x7q_8_conc
        Me.gra_manh7x7q8.Location = New System.Drawing.Point(460, 247)
        Me.gra_manh7x7q8.Name = "gra_manh7x7q8"
        Me.gra_manh7x7q8.Size = New System.Drawing.Size(106, 106)
        Me.gra_manh7x7q8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_manh7x7q8.TabIndex = 46
        Me.gra_manh7x7q8.TabStop = False
        Me.gra_manh7x7q8.Visible = False
        '
        'gra_manh7x7p9
        '
        Me.gra_manh7x7p9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_manh7x7p9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_manh7x7p9.Image = Global.My.Resources.Resources.room_manh7x7p_9_conc
        Me.gra_manh7x7p9.Location = New System.Drawing.Point(348, 247)
        Me.gra_manh7x7p9.Name = "gra_manh7x7p9"
        Me.gra_manh7x7p9.Size = New System.Drawing.Size(106, 106)
        Me.gra_manh7x7p9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_manh7x7p9.TabIndex = 45
        Me.gra_manh7x7p9.TabStop = False
        Me.gra_manh7x7p9.Visible = False
        '
        'gra_manhboss
        '
        Me.gra_manhboss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_manhboss.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_manhboss.Image = Global.My.Resources.Resources.room_manh_boss_conc
        Me.gra_manhboss.Location = New System.Drawing.Point(796, 191)
        Me.gra_manhboss.Name = "gra_manhboss"
        Me.gra_manhboss.Size = New System.Drawing.Size(50, 50)
        Me.gra_manhboss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_manhboss.TabIndex = 44
        Me.gra_manhboss.TabStop = False
        Me.gra_manhboss.Visible = False
        '
        'gra_manh2
        '
        Me.gra_manh2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_manh2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_manh2.Image = Global.My.Resources.Resources.room_manh_2_conc
        Me.gra_manh2.Location = New System.Drawing.Point(740, 191)
        Me.gra_manh2.Name = "gra_manh2"
        Me.gra_manh2.Size = New System.Drawing.Size(50, 50)
        Me.gra_manh2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_manh2.TabIndex = 43
        Me.gra_manh2.TabStop = False
        Me.gra_manh2.Visible = False
        '
        'gra_dkumo16x10t
        '
        Me.gra_dkumo16x10t.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_dkumo16x10t.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_dkumo16x10t.Image = Global.My.Resources.Resources.room_DKumo16x10t_conc
        Me.gra_dkumo16x10t.Location = New System.Drawing.Point(124, 247)
        Me.gra_dkumo16x10t.Name = "gra_dkumo16x10t"
        Me.gra_dkumo16x10t.Size = New System.Drawing.Size(162, 106)
        Me.gra_dkumo16x10t.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_dkumo16x10t.TabIndex = 42
        Me.gra_dkumo16x10t.TabStop = False
        Me.gra_dkumo16x10t.Visible = False
        '
        'gra_dan4x4i3
        '
        Me.gra_dan4x4i3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_dan4x4i3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_dan4x4i3.Image = Global.My.Resources.Resources.room_dan4x4i_3_conc
        Me.gra_dan4x4i3.Location = New System.Drawing.Point(684, 191)
        Me.gra_dan4x4i3.Name = "gra_dan4x4i3"
        Me.gra_dan4x4i3.Size = New System.Drawing.Size(50, 50)
        Me.gra_dan4x4i3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_dan4x4i3.TabIndex = 41
        Me.gra_dan4x4i3.TabStop = False
        Me.gra_dan4x4i3.Visible = False
        '
        'gra_dan4x4h2
        '
        Me.gra_dan4x4h2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_dan4x4h2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_dan4x4h2.Image = Global.My.Resources.Resources.room_dan4x4h_2_conc
        Me.gra_dan4x4h2.Location = New System.Drawing.Point(628, 191)
        Me.gra_dan4x4h2.Name = "gra_dan4x4h2"
        Me.gra_dan4x4h2.Size = New System.Drawing.Size(50, 50)
        Me.gra_dan4x4h2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_dan4x4h2.TabIndex = 40
        Me.gra_dan4x4h2.TabStop = False
        Me.gra_dan4x4h2.Visible = False
        '
        'gra_16x17r
        '
        Me.gra_16x17r.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_16x17r.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_16x17r.Image = Global.My.Resources.Resources.room_16x17r_conc
        Me.gra_16x17r.Location = New System.Drawing.Point(12, 247)
        Me.gra_16x17r.Name = "gra_16x17r"
        Me.gra_16x17r.Size = New System.Drawing.Size(106, 106)
        Me.gra_16x17r.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_16x17r.TabIndex = 39
        Me.gra_16x17r.TabStop = False
        Me.gra_16x17r.Visible = False
        '
        'gra_4x4g4
        '
        Me.gra_4x4g4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4g4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4g4.Image = Global.My.Resources.Resources.room_4x4g_4_conc
        Me.gra_4x4g4.Location = New System.Drawing.Point(572, 191)
        Me.gra_4x4g4.Name = "gra_4x4g4"
        Me.gra_4x4g4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4g4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4g4.TabIndex = 38
        Me.gra_4x4g4.TabStop = False
        Me.gra_4x4g4.Visible = False
        '
        'gra_4x4f4
        '
        Me.gra_4x4f4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4f4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4f4.Image = Global.My.Resources.Resources.room_4x4f_4_conc
        Me.gra_4x4f4.Location = New System.Drawing.Point(516, 191)
        Me.gra_4x4f4.Name = "gra_4x4f4"
        Me.gra_4x4f4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4f4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4f4.TabIndex = 37
        Me.gra_4x4f4.TabStop = False
        Me.gra_4x4f4.Visible = False
        '
        'gra_4x4e4
        '
        Me.gra_4x4e4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4e4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4e4.Image = Global.My.Resources.Resources.room_4x4e_4_conc
        Me.gra_4x4e4.Location = New System.Drawing.Point(460, 191)
        Me.gra_4x4e4.Name = "gra_4x4e4"
        Me.gra_4x4e4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4e4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4e4.TabIndex = 36
        Me.gra_4x4e4.TabStop = False
        Me.gra_4x4e4.Visible = False
        '
        'gra_4x4d4
        '
        Me.gra_4x4d4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4d4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4d4.Image = Global.My.Resources.Resources.room_4x4d_4_conc
        Me.gra_4x4d4.Location = New System.Drawing.Point(404, 191)
        Me.gra_4x4d4.Name = "gra_4x4d4"
        Me.gra_4x4d4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4d4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4d4.TabIndex = 35
        Me.gra_4x4d4.TabStop = False
        Me.gra_4x4d4.Visible = False
        '
        'gra_4x4c4
        '
        Me.gra_4x4c4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4c4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4c4.Image = Global.My.Resources.Resources.room_4x4c_4_conc
        Me.gra_4x4c4.Location = New System.Drawing.Point(348, 191)
        Me.gra_4x4c4.Name = "gra_4x4c4"
        Me.gra_4x4c4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4c4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4c4.TabIndex = 34
        Me.gra_4x4c4.TabStop = False
        Me.gra_4x4c4.Visible = False
        '
        'gra_4x4b4
        '
        Me.gra_4x4b4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4b4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4b4.Image = Global.My.Resources.Resources.room_4x4b_4_conc
        Me.gra_4x4b4.Location = New System.Drawing.Point(292, 191)
        Me.gra_4x4b4.Name = "gra_4x4b4"
        Me.gra_4x4b4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4b4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4b4.TabIndex = 33
        Me.gra_4x4b4.TabStop = False
        Me.gra_4x4b4.Visible = False
        '
        'gra_4x4a4
        '
        Me.gra_4x4a4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_4x4a4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_4x4a4.Image = Global.My.Resources.Resources.room_4x4a_4_conc
        Me.gra_4x4a4.Location = New System.Drawing.Point(236, 191)
        Me.gra_4x4a4.Name = "gra_4x4a4"
        Me.gra_4x4a4.Size = New System.Drawing.Size(50, 50)
        Me.gra_4x4a4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_4x4a4.TabIndex = 32
        Me.gra_4x4a4.TabStop = False
        Me.gra_4x4a4.Visible = False
        '
        'gra_cap
        '
        Me.gra_cap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gra_cap.Cursor = System.Windows.Forms.Cursors.Hand
        Me.gra_cap.Image = Global.My.Resources.Resources.item_cap_conc
        Me.gra_cap.Location = New System.Drawing.Point(12, 191)
        Me.gra_cap.Name = "gra_cap"
        Me.gra_cap.Size = New System.Drawing.Size(50, 50)
        Me.gra_cap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gra_cap.TabIndex = 31
        Me.gra_cap.TabStop = False
        Me.gra_cap.Visible = False
        '
        'pic_test
        '
        Me.pic_test.BackColor = System.Drawing.Color.Transparent
        Me.pic_test.Location = New System.Drawing.Point(1110, 114)
        Me.pic_test.Name = "pic_test"
        Me.pic_test.Size = New System.Drawing.Size(31, 18)
        Me.pic_test.TabIndex = 29
        Me.pic_test.TabStop = False
        Me.pic_test.Visible = False
        '
        'pic_Brick
        '
        Me.pic_Brick.BackColor = System.Drawing.Color.Transparent
        Me.pic_Brick.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Brick.Image = Global.My.Resources.Resources.brick1
        Me.pic_Brick.Location = New System.Drawing.Point(710, 77)
        Me.pic_Brick.Name = "pic_Brick"
        Me.pic_Brick.Size = New System.Drawing.Size(75, 75)
        Me.pic_Brick.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Brick.TabIndex = 19
        Me.pic_Brick.TabStop = False
        '
        'pic_Garden
        '
        Me.pic_Garden.BackColor = System.Drawing.Color.Transparent
        Me.pic_Garden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Garden.Image = Global.My.Resources.Resources.garden1
        Me.pic_Garden.Location = New System.Drawing.Point(922, 77)
        Me.pic_Garden.Name = "pic_Garden"
        Me.pic_Garden.Size = New System.Drawing.Size(75, 75)
        Me.pic_Garden.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Garden.TabIndex = 18
        Me.pic_Garden.TabStop = False
        '
        'pic_Tile
        '
        Me.pic_Tile.BackColor = System.Drawing.Color.Transparent
        Me.pic_Tile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Tile.Image = Global.My.Resources.Resources.tile1
        Me.pic_Tile.Location = New System.Drawing.Point(816, 77)
        Me.pic_Tile.Name = "pic_Tile"
        Me.pic_Tile.Size = New System.Drawing.Size(75, 75)
        Me.pic_Tile.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Tile.TabIndex = 17
        Me.pic_Tile.TabStop = False
        '
        'pic_Toy
        '
        Me.pic_Toy.BackColor = System.Drawing.Color.Transparent
        Me.pic_Toy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Toy.Image = Global.My.Resources.Resources.toy1
        Me.pic_Toy.Location = New System.Drawing.Point(1029, 77)
        Me.pic_Toy.Name = "pic_Toy"
        Me.pic_Toy.Size = New System.Drawing.Size(75, 75)
        Me.pic_Toy.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Toy.TabIndex = 16
        Me.pic_Toy.TabStop = False
        '
        'pic_Snow
        '
        Me.pic_Snow.BackColor = System.Drawing.Color.Transparent
        Me.pic_Snow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Snow.Image = Global.My.Resources.Resources.snow1
        Me.pic_Snow.Location = New System.Drawing.Point(604, 77)
        Me.pic_Snow.Name = "pic_Snow"
        Me.pic_Snow.Size = New System.Drawing.Size(75, 75)
        Me.pic_Snow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Snow.TabIndex = 15
        Me.pic_Snow.TabStop = False
        '
        'pic_Metal
        '
        Me.pic_Metal.BackColor = System.Drawing.Color.Transparent
        Me.pic_Metal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Metal.Image = Global.My.Resources.Resources.metal1
        Me.pic_Metal.Location = New System.Drawing.Point(497, 77)
        Me.pic_Metal.Name = "pic_Metal"
        Me.pic_Metal.Size = New System.Drawing.Size(75, 75)
        Me.pic_Metal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Metal.TabIndex = 14
        Me.pic_Metal.TabStop = False
        '
        'pic_Dirt
        '
        Me.pic_Dirt.BackColor = System.Drawing.Color.Transparent
        Me.pic_Dirt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Dirt.Image = Global.My.Resources.Resources.dirt1
        Me.pic_Dirt.Location = New System.Drawing.Point(391, 77)
        Me.pic_Dirt.Name = "pic_Dirt"
        Me.pic_Dirt.Size = New System.Drawing.Size(75, 75)
        Me.pic_Dirt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Dirt.TabIndex = 13
        Me.pic_Dirt.TabStop = False
        '
        'pic_Concrete
        '
        Me.pic_Concrete.BackColor = System.Drawing.Color.Transparent
        Me.pic_Concrete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Concrete.Image = Global.My.Resources.Resources.concrete1
        Me.pic_Concrete.Location = New System.Drawing.Point(284, 77)
        Me.pic_Concrete.Name = "pic_Concrete"
        Me.pic_Concrete.Size = New System.Drawing.Size(75, 75)
        Me.pic_Concrete.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Concrete.TabIndex = 12
        Me.pic_Concrete.TabStop = False
        '
        'pic_back
        '
        Me.pic_back.BackColor = System.Drawing.Color.Transparent
        Me.pic_back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_back.Image = Global.My.Resources.Resources.back
        Me.pic_back.Location = New System.Drawing.Point(12, 541)
        Me.pic_back.Name = "pic_back"
        Me.pic_back.Size = New System.Drawing.Size(150, 150)
        Me.pic_back.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_back.TabIndex = 59
        Me.pic_back.TabStop = False
        '
        'LabelCheck9
        '
        Me.LabelCheck9.AutoSize = True
        Me.LabelCheck9.BackColor = System.Drawing.Color.Transparent
        Me.LabelCheck9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCheck9.Location = New System.Drawing.Point(168, 587)
        Me.LabelCheck9.Name = "LabelCheck9"
        Me.LabelCheck9.Size = New System.Drawing.Size(82, 16)
        Me.LabelCheck9.TabIndex = 60
        Me.LabelCheck9.Text = "mouse enter"
        Me.LabelCheck9.Visible = False
        '
        'UnitDesigner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.My.Resources.Resources.testbg2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1264, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelCheck9)
        Me.Controls.Add(Me.pic_back)
        Me.Controls.Add(Me.gra_wayl)
        Me.Controls.Add(Me.gra_way3)
        Me.Controls.Add(Me.gra_way2x2)
        Me.Controls.Add(Me.gra_way2)
        Me.Controls.Add(Me.gra_hitode3x3m5)
        Me.Controls.Add(Me.gra_spiral1)
        Me.Controls.Add(Me.gra_pype4x4o3)
        Me.Controls.Add(Me.gra_pype3x4n2)
        Me.Controls.Add(Me.gra_pype10x18s)
        Me.Controls.Add(Me.gra_north4x4l1)
        Me.Controls.Add(Me.gra_north4x4k1)
        Me.Controls.Add(Me.gra_north4x4j1)
        Me.Controls.Add(Me.gra_manh7x7q8)
        Me.Controls.Add(Me.gra_manh7x7p9)
        Me.Controls.Add(Me.gra_manhboss)
        Me.Controls.Add(Me.gra_manh2)
        Me.Controls.Add(Me.gra_dkumo16x10t)
        Me.Controls.Add(Me.gra_dan4x4i3)
        Me.Controls.Add(Me.gra_dan4x4h2)
        Me.Controls.Add(Me.gra_16x17r)
        Me.Controls.Add(Me.gra_4x4g4)
        Me.Controls.Add(Me.gra_4x4f4)
        Me.Controls.Add(Me.gra_4x4e4)
        Me.Controls.Add(Me.gra_4x4d4)
        Me.Controls.Add(Me.gra_4x4c4)
        Me.Controls.Add(Me.gra_4x4b4)
        Me.Controls.Add(Me.gra_4x4a4)
        Me.Controls.Add(Me.gra_cap)
        Me.Controls.Add(Me.lbl_pictest)
        Me.Controls.Add(Me.pic_test)
        Me.Controls.Add(Me.lbl_themeSel)
        Me.Controls.Add(Me.LabelCheck8)
        Me.Controls.Add(Me.LabelCheck7)
        Me.Controls.Add(Me.LabelCheck6)
        Me.Controls.Add(Me.LabelCheck5)
        Me.Controls.Add(Me.LabelCheck4)
        Me.Controls.Add(Me.LabelCheck3)
        Me.Controls.Add(Me.LabelCheck2)
        Me.Controls.Add(Me.lbl_themeName)
        Me.Controls.Add(Me.pic_Brick)
        Me.Controls.Add(Me.pic_Garden)
        Me.Controls.Add(Me.pic_Tile)
        Me.Controls.Add(Me.pic_Toy)
        Me.Controls.Add(Me.pic_Snow)
        Me.Controls.Add(Me.pic_Metal)
        Me.Controls.Add(Me.pic_Dirt)
        Me.Controls.Add(Me.pic_Concrete)
        Me.Controls.Add(Me.LabelCheck1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "UnitDesigner"
        Me.ShowInTaskbar = False
        Me.Text = "P2CC - Design a Cave Unit"
        CType(Me.gra_wayl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_way3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_way2x2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_way2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_hitode3x3m5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_spiral1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_pype4x4o3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_pype3x4n2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_pype10x18s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_north4x4l1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_north4x4k1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_north4x4j1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_manh7x7q8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_manh7x7p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_manhboss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_manh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_dkumo16x10t, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_dan4x4i3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_dan4x4h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_16x17r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4g4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4f4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4e4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4d4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4c4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4b4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_4x4a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gra_cap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_test, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Brick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Garden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Tile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Toy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Snow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Metal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Dirt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_Concrete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_back, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LabelCheck1 As Label
    Friend WithEvents pic_Concrete As PictureBox
    Friend WithEvents pic_Dirt As PictureBox
    Friend WithEvents pic_Snow As PictureBox
    Friend WithEvents pic_Metal As PictureBox
    Friend WithEvents pic_Brick As PictureBox
    Friend WithEvents pic_Garden As PictureBox
    Friend WithEvents pic_Tile As PictureBox
    Friend WithEvents pic_Toy As PictureBox
    Friend WithEvents lbl_themeName As Label
    Friend WithEvents LabelCheck2 As Label
    Friend WithEvents LabelCheck3 As Label
    Friend WithEvents LabelCheck4 As Label
    Friend WithEvents LabelCheck5 As Label
    Friend WithEvents LabelCheck6 As Label
    Friend WithEvents LabelCheck7 As Label
    Friend WithEvents LabelCheck8 As Label
    Friend WithEvents lbl_themeSel As Label
    Friend WithEvents pic_test As PictureBox
    Friend WithEvents lbl_pictest As Label
    Friend WithEvents gra_cap As PictureBox
    Friend WithEvents gra_4x4a4 As PictureBox
    Friend WithEvents gra_4x4b4 As PictureBox
    Friend WithEvents gra_4x4c4 As PictureBox
    Friend WithEvents gra_4x4d4 As PictureBox
    Friend WithEvents gra_4x4e4 As PictureBox
    Friend WithEvents gra_4x4f4 As PictureBox
    Friend WithEvents gra_4x4g4 As PictureBox
    Friend WithEvents gra_16x17r As PictureBox
    Friend WithEvents gra_dan4x4h2 As PictureBox
    Friend WithEvents gra_dan4x4i3 As PictureBox
    Friend WithEvents gra_dkumo16x10t As PictureBox
    Friend WithEvents gra_manh2 As PictureBox
    Friend WithEvents gra_manhboss As PictureBox
    Friend WithEvents gra_manh7x7p9 As PictureBox
    Friend WithEvents gra_manh7x7q8 As PictureBox
    Friend WithEvents gra_north4x4j1 As PictureBox
    Friend WithEvents gra_north4x4k1 As PictureBox
    Friend WithEvents gra_north4x4l1 As PictureBox
    Friend WithEvents gra_pype10x18s As PictureBox
    Friend WithEvents gra_pype3x4n2 As PictureBox
    Friend WithEvents gra_pype4x4o3 As PictureBox
    Friend WithEvents gra_spiral1 As PictureBox
    Friend WithEvents gra_hitode3x3m5 As PictureBox
    Friend WithEvents gra_way2 As PictureBox
    Friend WithEvents gra_way2x2 As PictureBox
    Friend WithEvents gra_way3 As PictureBox
    Friend WithEvents gra_wayl As PictureBox
    Friend WithEvents pic_back As PictureBox
    Friend WithEvents LabelCheck9 As Label
End Class
End Namespace
