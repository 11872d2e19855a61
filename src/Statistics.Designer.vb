<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Statistics))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblTimeLeft = New System.Windows.Forms.Label()
        Me.lblMaximumSpeed = New System.Windows.Forms.Label()
        Me.lblDownloadAverage = New System.Windows.Forms.Label()
        Me.lblElapsedTime = New System.Windows.Forms.Label()
        Me.lblDownloadBytes = New System.Windows.Forms.Label()
        Me.lblSpeedKBits = New System.Windows.Forms.Label()
        Me.lblDownloadSize = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSpeedKBytes = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lblStatus)
        Me.GroupBox2.Controls.Add(Me.lblTimeLeft)
        Me.GroupBox2.Controls.Add(Me.lblMaximumSpeed)
        Me.GroupBox2.Controls.Add(Me.lblDownloadAverage)
        Me.GroupBox2.Controls.Add(Me.lblElapsedTime)
        Me.GroupBox2.Controls.Add(Me.lblDownloadBytes)
        Me.GroupBox2.Controls.Add(Me.lblSpeedKBits)
        Me.GroupBox2.Controls.Add(Me.lblDownloadSize)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblSpeedKBytes)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(412, 163)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Statistics"
        '
        'lblStatus
        '
        Me.lblStatus.AutoEllipsis = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 16)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(195, 15)
        Me.lblStatus.TabIndex = 47
        Me.lblStatus.Text = "Status: Idle"
        '
        'lblTimeLeft
        '
        Me.lblTimeLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeLeft.ForeColor = System.Drawing.Color.Blue
        Me.lblTimeLeft.Location = New System.Drawing.Point(5, 72)
        Me.lblTimeLeft.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTimeLeft.Name = "lblTimeLeft"
        Me.lblTimeLeft.Size = New System.Drawing.Size(195, 15)
        Me.lblTimeLeft.TabIndex = 45
        Me.lblTimeLeft.Text = "Time Left:"
        '
        'lblMaximumSpeed
        '
        Me.lblMaximumSpeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMaximumSpeed.AutoSize = True
        Me.lblMaximumSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumSpeed.Location = New System.Drawing.Point(203, 97)
        Me.lblMaximumSpeed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblMaximumSpeed.Name = "lblMaximumSpeed"
        Me.lblMaximumSpeed.Size = New System.Drawing.Size(69, 15)
        Me.lblMaximumSpeed.TabIndex = 46
        Me.lblMaximumSpeed.Text = "Maximum: "
        '
        'lblDownloadAverage
        '
        Me.lblDownloadAverage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDownloadAverage.AutoSize = True
        Me.lblDownloadAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadAverage.Location = New System.Drawing.Point(203, 112)
        Me.lblDownloadAverage.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDownloadAverage.Name = "lblDownloadAverage"
        Me.lblDownloadAverage.Size = New System.Drawing.Size(54, 15)
        Me.lblDownloadAverage.TabIndex = 44
        Me.lblDownloadAverage.Text = "Average:"
        '
        'lblElapsedTime
        '
        Me.lblElapsedTime.AutoEllipsis = True
        Me.lblElapsedTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElapsedTime.ForeColor = System.Drawing.Color.Blue
        Me.lblElapsedTime.Location = New System.Drawing.Point(5, 57)
        Me.lblElapsedTime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblElapsedTime.Name = "lblElapsedTime"
        Me.lblElapsedTime.Size = New System.Drawing.Size(195, 15)
        Me.lblElapsedTime.TabIndex = 43
        Me.lblElapsedTime.Text = "Elasped Time:"
        '
        'lblDownloadBytes
        '
        Me.lblDownloadBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDownloadBytes.AutoEllipsis = True
        Me.lblDownloadBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadBytes.Location = New System.Drawing.Point(203, 31)
        Me.lblDownloadBytes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDownloadBytes.Name = "lblDownloadBytes"
        Me.lblDownloadBytes.Size = New System.Drawing.Size(189, 15)
        Me.lblDownloadBytes.TabIndex = 40
        Me.lblDownloadBytes.Text = "Downloaded: "
        '
        'lblSpeedKBits
        '
        Me.lblSpeedKBits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSpeedKBits.AutoEllipsis = True
        Me.lblSpeedKBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeedKBits.ForeColor = System.Drawing.Color.Blue
        Me.lblSpeedKBits.Location = New System.Drawing.Point(202, 72)
        Me.lblSpeedKBits.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSpeedKBits.Name = "lblSpeedKBits"
        Me.lblSpeedKBits.Size = New System.Drawing.Size(191, 15)
        Me.lblSpeedKBits.TabIndex = 42
        Me.lblSpeedKBits.Text = "Speed:"
        '
        'lblDownloadSize
        '
        Me.lblDownloadSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDownloadSize.AutoEllipsis = True
        Me.lblDownloadSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownloadSize.Location = New System.Drawing.Point(203, 16)
        Me.lblDownloadSize.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDownloadSize.Name = "lblDownloadSize"
        Me.lblDownloadSize.Size = New System.Drawing.Size(201, 15)
        Me.lblDownloadSize.TabIndex = 39
        Me.lblDownloadSize.Text = "Download Size: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Progress: 0%"
        '
        'lblSpeedKBytes
        '
        Me.lblSpeedKBytes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSpeedKBytes.AutoEllipsis = True
        Me.lblSpeedKBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpeedKBytes.ForeColor = System.Drawing.Color.Blue
        Me.lblSpeedKBytes.Location = New System.Drawing.Point(203, 57)
        Me.lblSpeedKBytes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSpeedKBytes.Name = "lblSpeedKBytes"
        Me.lblSpeedKBytes.Size = New System.Drawing.Size(191, 15)
        Me.lblSpeedKBytes.TabIndex = 41
        Me.lblSpeedKBytes.Text = "Speed: "
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 130)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(400, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 9
        '
        'Statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 191)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Statistics"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Statistics"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblTimeLeft As System.Windows.Forms.Label
    Friend WithEvents lblMaximumSpeed As System.Windows.Forms.Label
    Friend WithEvents lblDownloadAverage As System.Windows.Forms.Label
    Friend WithEvents lblElapsedTime As System.Windows.Forms.Label
    Friend WithEvents lblDownloadBytes As System.Windows.Forms.Label
    Friend WithEvents lblSpeedKBits As System.Windows.Forms.Label
    Friend WithEvents lblDownloadSize As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSpeedKBytes As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
