<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportCaveProcess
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportCaveProcess))
        Me.lbl_pleaseWait = New System.Windows.Forms.Label()
        Me.pgb_Process = New System.Windows.Forms.ProgressBar()
        Me.lbl_Percentage = New System.Windows.Forms.Label()
        Me.lbl_ProcessingSublevels = New System.Windows.Forms.Label()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.pgb_Process2 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'lbl_pleaseWait
        '
        Me.lbl_pleaseWait.AutoSize = True
        Me.lbl_pleaseWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_pleaseWait.ForeColor = System.Drawing.Color.White
        Me.lbl_pleaseWait.Location = New System.Drawing.Point(140, 51)
        Me.lbl_pleaseWait.Name = "lbl_pleaseWait"
        Me.lbl_pleaseWait.Size = New System.Drawing.Size(89, 20)
        Me.lbl_pleaseWait.TabIndex = 0
        Me.lbl_pleaseWait.Text = "Please wait"
        '
        'pgb_Process
        '
        Me.pgb_Process.Location = New System.Drawing.Point(465, 217)
        Me.pgb_Process.Name = "pgb_Process"
        Me.pgb_Process.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pgb_Process.Size = New System.Drawing.Size(147, 34)
        Me.pgb_Process.TabIndex = 1
        '
        'lbl_Percentage
        '
        Me.lbl_Percentage.AutoSize = True
        Me.lbl_Percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Percentage.ForeColor = System.Drawing.Color.White
        Me.lbl_Percentage.Location = New System.Drawing.Point(12, 120)
        Me.lbl_Percentage.Name = "lbl_Percentage"
        Me.lbl_Percentage.Size = New System.Drawing.Size(32, 20)
        Me.lbl_Percentage.TabIndex = 2
        Me.lbl_Percentage.Text = "0%"
        '
        'lbl_ProcessingSublevels
        '
        Me.lbl_ProcessingSublevels.AutoSize = True
        Me.lbl_ProcessingSublevels.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ProcessingSublevels.ForeColor = System.Drawing.Color.White
        Me.lbl_ProcessingSublevels.Location = New System.Drawing.Point(67, 20)
        Me.lbl_ProcessingSublevels.Name = "lbl_ProcessingSublevels"
        Me.lbl_ProcessingSublevels.Size = New System.Drawing.Size(234, 25)
        Me.lbl_ProcessingSublevels.TabIndex = 3
        Me.lbl_ProcessingSublevels.Text = "Processing sublevels..."
        '
        'btn_OK
        '
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Enabled = False
        Me.btn_OK.Location = New System.Drawing.Point(137, 138)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(94, 30)
        Me.btn_OK.TabIndex = 4
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'pgb_Process2
        '
        Me.pgb_Process2.BackColor = System.Drawing.Color.Silver
        Me.pgb_Process2.Location = New System.Drawing.Point(12, 93)
        Me.pgb_Process2.Name = "pgb_Process2"
        Me.pgb_Process2.Size = New System.Drawing.Size(344, 20)
        Me.pgb_Process2.TabIndex = 5
        Me.pgb_Process2.Value = 0
        '
        'ExportCaveProcess
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(367, 187)
        Me.Controls.Add(Me.pgb_Process2)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.lbl_ProcessingSublevels)
        Me.Controls.Add(Me.lbl_Percentage)
        Me.Controls.Add(Me.pgb_Process)
        Me.Controls.Add(Me.lbl_pleaseWait)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ExportCaveProcess"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pikmin 2 Cave Creator+"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_pleaseWait As System.Windows.Forms.Label
    Friend WithEvents pgb_Process As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_Percentage As System.Windows.Forms.Label
    Friend WithEvents lbl_ProcessingSublevels As System.Windows.Forms.Label
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents pgb_Process2 As System.Windows.Forms.ProgressBar
End Class
