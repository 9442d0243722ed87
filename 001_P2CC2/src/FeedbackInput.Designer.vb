<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FeedbackInput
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
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FeedbackInput))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.lbl_NameChars = New System.Windows.Forms.Label()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.lbl_FeedbackChars = New System.Windows.Forms.Label()
        Me.txt_Feedback = New System.Windows.Forms.TextBox()
        Me.lbl_FeedbackTitle = New System.Windows.Forms.Label()
        Me.btn_Send = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Feedback Form"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(13, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(320, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Discord Tag (e.g. Player#0001) or Nickname"
        '
        'txt_Name
        '
        Me.txt_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Name.Location = New System.Drawing.Point(17, 80)
        Me.txt_Name.MaxLength = 50
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(320, 26)
        Me.txt_Name.TabIndex = 2
        '
        'lbl_NameChars
        '
        Me.lbl_NameChars.AutoSize = True
        Me.lbl_NameChars.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_NameChars.ForeColor = System.Drawing.Color.White
        Me.lbl_NameChars.Location = New System.Drawing.Point(14, 109)
        Me.lbl_NameChars.Name = "lbl_NameChars"
        Me.lbl_NameChars.Size = New System.Drawing.Size(120, 13)
        Me.lbl_NameChars.TabIndex = 3
        Me.lbl_NameChars.Text = "50 characters remaining"
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Close.Image = My.Resources.Resources.Close_Window_48px
        Me.btn_Close.Location = New System.Drawing.Point(440, 4)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(40, 40)
        Me.btn_Close.TabIndex = 38
        Me.btn_Close.TabStop = False
        '
        'lbl_FeedbackChars
        '
        Me.lbl_FeedbackChars.AutoSize = True
        Me.lbl_FeedbackChars.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FeedbackChars.ForeColor = System.Drawing.Color.White
        Me.lbl_FeedbackChars.Location = New System.Drawing.Point(14, 335)
        Me.lbl_FeedbackChars.Name = "lbl_FeedbackChars"
        Me.lbl_FeedbackChars.Size = New System.Drawing.Size(126, 13)
        Me.lbl_FeedbackChars.TabIndex = 41
        Me.lbl_FeedbackChars.Text = "300 characters remaining"
        '
        'txt_Feedback
        '
        Me.txt_Feedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Feedback.Location = New System.Drawing.Point(17, 159)
        Me.txt_Feedback.MaxLength = 300
        Me.txt_Feedback.Multiline = True
        Me.txt_Feedback.Name = "txt_Feedback"
        Me.txt_Feedback.Size = New System.Drawing.Size(452, 173)
        Me.txt_Feedback.TabIndex = 40
        '
        'lbl_FeedbackTitle
        '
        Me.lbl_FeedbackTitle.AutoSize = True
        Me.lbl_FeedbackTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FeedbackTitle.ForeColor = System.Drawing.Color.White
        Me.lbl_FeedbackTitle.Location = New System.Drawing.Point(13, 136)
        Me.lbl_FeedbackTitle.Name = "lbl_FeedbackTitle"
        Me.lbl_FeedbackTitle.Size = New System.Drawing.Size(389, 20)
        Me.lbl_FeedbackTitle.TabIndex = 39
        Me.lbl_FeedbackTitle.Text = "If you're seeing this, you (ironically) encountered a bug"
        '
        'btn_Send
        '
        Me.btn_Send.BackColor = System.Drawing.Color.DarkGreen
        Me.btn_Send.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Send.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Send.Enabled = False
        Me.btn_Send.Location = New System.Drawing.Point(163, 359)
        Me.btn_Send.Name = "btn_Send"
        Me.btn_Send.Size = New System.Drawing.Size(159, 34)
        Me.btn_Send.TabIndex = 42
        Me.btn_Send.Text = "Send"
        Me.btn_Send.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FeedbackInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OliveDrab
        Me.ClientSize = New System.Drawing.Size(485, 406)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_Send)
        Me.Controls.Add(Me.lbl_FeedbackChars)
        Me.Controls.Add(Me.txt_Feedback)
        Me.Controls.Add(Me.lbl_FeedbackTitle)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.lbl_NameChars)
        Me.Controls.Add(Me.txt_Name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FeedbackInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Provide Feedback"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_NameChars As Label
    Friend WithEvents txt_Name As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btn_Close As Button
    Friend WithEvents lbl_FeedbackChars As Label
    Friend WithEvents txt_Feedback As TextBox
    Friend WithEvents lbl_FeedbackTitle As Label
    Friend WithEvents btn_Send As Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
