<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Extras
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Extras))
        Me.btn_bug = New System.Windows.Forms.Button()
        Me.btn_request = New System.Windows.Forms.Button()
        Me.btn_suggestUpdateMsg = New System.Windows.Forms.Button()
        Me.btn_suggestBelbeToBotResponse = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btn_bug
        '
        Me.btn_bug.BackColor = System.Drawing.Color.DarkRed
        Me.btn_bug.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_bug.Text = "I found a bug"
        Me.btn_bug.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_bug.Location = New System.Drawing.Point(19, 48)
        Me.btn_bug.Name = "btn_bug"
        Me.btn_bug.Size = New System.Drawing.Size(190, 48)
        Me.btn_bug.TabIndex = 0
        Me.btn_bug.Text = "I found a bug"
        Me.btn_bug.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_request
        '
        Me.btn_request.BackColor = System.Drawing.Color.Green
        Me.btn_request.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_request.Text = "I have a request"
        Me.btn_request.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_request.Location = New System.Drawing.Point(215, 48)
        Me.btn_request.Name = "btn_request"
        Me.btn_request.Size = New System.Drawing.Size(205, 48)
        Me.btn_request.TabIndex = 1
        Me.btn_request.Text = "I have a request"
        Me.btn_request.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_suggestUpdateMsg
        '
        Me.btn_suggestUpdateMsg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn_suggestUpdateMsg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_suggestUpdateMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_suggestUpdateMsg.Location = New System.Drawing.Point(19, 115)
        Me.btn_suggestUpdateMsg.Name = "btn_suggestUpdateMsg"
        Me.btn_suggestUpdateMsg.Size = New System.Drawing.Size(401, 31)
        Me.btn_suggestUpdateMsg.TabIndex = 2
        Me.btn_suggestUpdateMsg.Text = "Suggest ""Checking for Updates"" messages"
        Me.btn_suggestUpdateMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_suggestBelbeToBotResponse
        '
        Me.btn_suggestBelbeToBotResponse.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn_suggestBelbeToBotResponse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_suggestBelbeToBotResponse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_suggestBelbeToBotResponse.Location = New System.Drawing.Point(19, 152)
        Me.btn_suggestBelbeToBotResponse.Name = "btn_suggestBelbeToBotResponse"
        Me.btn_suggestBelbeToBotResponse.Size = New System.Drawing.Size(401, 31)
        Me.btn_suggestBelbeToBotResponse.TabIndex = 3
        Me.btn_suggestBelbeToBotResponse.Text = "Suggest RalbeTix bot responses"
        Me.btn_suggestBelbeToBotResponse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.btn_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Close.Image = My.Resources.Resources.Close_Window_48px
        Me.btn_Close.Location = New System.Drawing.Point(395, 3)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(40, 40)
        Me.btn_Close.TabIndex = 37
        Me.btn_Close.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(14, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 25)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Extras"
        '
        'Extras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(438, 201)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.btn_suggestBelbeToBotResponse)
        Me.Controls.Add(Me.btn_suggestUpdateMsg)
        Me.Controls.Add(Me.btn_request)
        Me.Controls.Add(Me.btn_bug)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Extras"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Bugs, Requests, and Extras"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_bug As System.Windows.Forms.Button
    Friend WithEvents btn_request As System.Windows.Forms.Button
    Friend WithEvents btn_suggestUpdateMsg As System.Windows.Forms.Button
    Friend WithEvents btn_suggestBelbeToBotResponse As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
