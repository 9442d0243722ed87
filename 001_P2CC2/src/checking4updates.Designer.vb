<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class checking4updates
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(checking4updates))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_NewEverytime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_Submitter = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnl_Meme = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(27, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cave Creator+"
        Me.Label1.UseWaitCursor = True
        '
        'lbl_NewEverytime
        '
        Me.lbl_NewEverytime.AutoSize = True
        Me.lbl_NewEverytime.BackColor = System.Drawing.Color.Transparent
        Me.lbl_NewEverytime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NewEverytime.ForeColor = System.Drawing.Color.White
        Me.lbl_NewEverytime.Location = New System.Drawing.Point(90, 369)
        Me.lbl_NewEverytime.Name = "lbl_NewEverytime"
        Me.lbl_NewEverytime.Size = New System.Drawing.Size(148, 20)
        Me.lbl_NewEverytime.TabIndex = 2
        Me.lbl_NewEverytime.Text = "wobble says hi btw"
        Me.lbl_NewEverytime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_NewEverytime.UseWaitCursor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 491)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(263, 32)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Submit phrases in Hocotate Hacker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "under the #requests-and-feedback " & _
    "channel"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseWaitCursor = True
        Me.Label3.Visible = False
        '
        'lbl_Submitter
        '
        Me.lbl_Submitter.AutoSize = True
        Me.lbl_Submitter.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Submitter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Submitter.ForeColor = System.Drawing.Color.White
        Me.lbl_Submitter.Location = New System.Drawing.Point(81, 398)
        Me.lbl_Submitter.Name = "lbl_Submitter"
        Me.lbl_Submitter.Size = New System.Drawing.Size(166, 16)
        Me.lbl_Submitter.TabIndex = 4
        Me.lbl_Submitter.Text = "Submitted by: <username>"
        Me.lbl_Submitter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Submitter.UseWaitCursor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(35, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(258, 29)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Checking for updates..."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseWaitCursor = True
        '
        'pnl_Meme
        '
        Me.pnl_Meme.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnl_Meme.Location = New System.Drawing.Point(25, 102)
        Me.pnl_Meme.Name = "pnl_Meme"
        Me.pnl_Meme.Size = New System.Drawing.Size(278, 257)
        Me.pnl_Meme.TabIndex = 6
        Me.pnl_Meme.UseWaitCursor = True
        '
        'checking4updates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(329, 455)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Meme)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_Submitter)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_NewEverytime)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "checking4updates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.DimGray
        Me.UseWaitCursor = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_NewEverytime As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lbl_Submitter As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents pnl_Meme As Panel
End Class
