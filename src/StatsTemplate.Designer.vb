<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatsTemplate
    Inherits AlarmThresh.WorkTemplate

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.lblDays = New System.Windows.Forms.Label
        Me.trkStdDev = New System.Windows.Forms.TrackBar
        Me.trkRecurrence = New System.Windows.Forms.TrackBar
        Me.trkPerc = New System.Windows.Forms.TrackBar
        Me.txtBRecurrence = New System.Windows.Forms.TextBox
        Me.txtBStdDev = New System.Windows.Forms.TextBox
        Me.txtBPerc = New System.Windows.Forms.TextBox
        Me.txtBThresh = New System.Windows.Forms.TextBox
        Me.lblRecurrence = New System.Windows.Forms.Label
        Me.lblStdDev = New System.Windows.Forms.Label
        Me.lblThresh = New System.Windows.Forms.Label
        Me.lblPercentile = New System.Windows.Forms.Label
        Me.lblAlarms = New System.Windows.Forms.Label
        Me.txtBAlarmNum = New System.Windows.Forms.TextBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 265)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(175, 177)
        Me.DataGridView1.TabIndex = 47
        '
        'lblDays
        '
        Me.lblDays.AccessibleName = ""
        Me.lblDays.AutoSize = True
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(473, 179)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(49, 20)
        Me.lblDays.TabIndex = 60
        Me.lblDays.Text = "Days"
        '
        'trkStdDev
        '
        Me.trkStdDev.AccessibleName = "Standard Deviation Value"
        Me.trkStdDev.LargeChange = 10
        Me.trkStdDev.Location = New System.Drawing.Point(180, 137)
        Me.trkStdDev.Maximum = 50
        Me.trkStdDev.Name = "trkStdDev"
        Me.trkStdDev.Size = New System.Drawing.Size(244, 45)
        Me.trkStdDev.TabIndex = 59
        Me.trkStdDev.TickFrequency = 10
        '
        'trkRecurrence
        '
        Me.trkRecurrence.AccessibleName = "Recurrence Value"
        Me.trkRecurrence.Location = New System.Drawing.Point(180, 179)
        Me.trkRecurrence.Maximum = 365
        Me.trkRecurrence.Name = "trkRecurrence"
        Me.trkRecurrence.Size = New System.Drawing.Size(244, 45)
        Me.trkRecurrence.TabIndex = 58
        Me.trkRecurrence.TickFrequency = 5
        '
        'trkPerc
        '
        Me.trkPerc.AccessibleName = "Percentile Value"
        Me.trkPerc.LargeChange = 10
        Me.trkPerc.Location = New System.Drawing.Point(180, 103)
        Me.trkPerc.Maximum = 100
        Me.trkPerc.Name = "trkPerc"
        Me.trkPerc.Size = New System.Drawing.Size(244, 45)
        Me.trkPerc.TabIndex = 57
        Me.trkPerc.TickFrequency = 5
        '
        'txtBRecurrence
        '
        Me.txtBRecurrence.AccessibleName = "Recurrence/Days"
        Me.txtBRecurrence.Location = New System.Drawing.Point(430, 179)
        Me.txtBRecurrence.Name = "txtBRecurrence"
        Me.txtBRecurrence.Size = New System.Drawing.Size(39, 20)
        Me.txtBRecurrence.TabIndex = 56
        '
        'txtBStdDev
        '
        Me.txtBStdDev.AccessibleName = "Standard Deviations"
        Me.txtBStdDev.Location = New System.Drawing.Point(430, 137)
        Me.txtBStdDev.Name = "txtBStdDev"
        Me.txtBStdDev.Size = New System.Drawing.Size(39, 20)
        Me.txtBStdDev.TabIndex = 55
        '
        'txtBPerc
        '
        Me.txtBPerc.AccessibleName = "Percentile Number"
        Me.txtBPerc.Location = New System.Drawing.Point(430, 103)
        Me.txtBPerc.Name = "txtBPerc"
        Me.txtBPerc.Size = New System.Drawing.Size(39, 20)
        Me.txtBPerc.TabIndex = 54
        '
        'txtBThresh
        '
        Me.txtBThresh.AccessibleName = "Threshold Number"
        Me.txtBThresh.Location = New System.Drawing.Point(180, 53)
        Me.txtBThresh.Name = "txtBThresh"
        Me.txtBThresh.Size = New System.Drawing.Size(26, 20)
        Me.txtBThresh.TabIndex = 53
        '
        'lblRecurrence
        '
        Me.lblRecurrence.AccessibleName = "Recurrence Label"
        Me.lblRecurrence.AutoSize = True
        Me.lblRecurrence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecurrence.Location = New System.Drawing.Point(2, 179)
        Me.lblRecurrence.Name = "lblRecurrence"
        Me.lblRecurrence.Size = New System.Drawing.Size(172, 20)
        Me.lblRecurrence.TabIndex = 52
        Me.lblRecurrence.Text = "Recurrence Interval:"
        '
        'lblStdDev
        '
        Me.lblStdDev.AccessibleName = "StdDev Label"
        Me.lblStdDev.AutoSize = True
        Me.lblStdDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStdDev.Location = New System.Drawing.Point(6, 137)
        Me.lblStdDev.Name = "lblStdDev"
        Me.lblStdDev.Size = New System.Drawing.Size(168, 20)
        Me.lblStdDev.TabIndex = 51
        Me.lblStdDev.Text = "Standard Deviation:"
        '
        'lblThresh
        '
        Me.lblThresh.AccessibleName = "Threshold Label"
        Me.lblThresh.AutoSize = True
        Me.lblThresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh.Location = New System.Drawing.Point(81, 53)
        Me.lblThresh.Name = "lblThresh"
        Me.lblThresh.Size = New System.Drawing.Size(93, 20)
        Me.lblThresh.TabIndex = 50
        Me.lblThresh.Text = "Threshold:"
        '
        'lblPercentile
        '
        Me.lblPercentile.AccessibleName = "Precentile Label"
        Me.lblPercentile.AutoSize = True
        Me.lblPercentile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentile.Location = New System.Drawing.Point(80, 103)
        Me.lblPercentile.Name = "lblPercentile"
        Me.lblPercentile.Size = New System.Drawing.Size(94, 20)
        Me.lblPercentile.TabIndex = 49
        Me.lblPercentile.Text = "Percentile:"
        '
        'lblAlarms
        '
        Me.lblAlarms.AccessibleName = "Alarm Label"
        Me.lblAlarms.AutoSize = True
        Me.lblAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarms.Location = New System.Drawing.Point(9, 238)
        Me.lblAlarms.Name = "lblAlarms"
        Me.lblAlarms.Size = New System.Drawing.Size(69, 20)
        Me.lblAlarms.TabIndex = 46
        Me.lblAlarms.Text = "Alarms:"
        '
        'txtBAlarmNum
        '
        Me.txtBAlarmNum.AccessibleName = "Alarm Number"
        Me.txtBAlarmNum.Location = New System.Drawing.Point(84, 240)
        Me.txtBAlarmNum.Name = "txtBAlarmNum"
        Me.txtBAlarmNum.Size = New System.Drawing.Size(26, 20)
        Me.txtBAlarmNum.TabIndex = 48
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(555, 524)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.trkStdDev)
        Me.Controls.Add(Me.trkRecurrence)
        Me.Controls.Add(Me.trkPerc)
        Me.Controls.Add(Me.txtBRecurrence)
        Me.Controls.Add(Me.txtBStdDev)
        Me.Controls.Add(Me.txtBPerc)
        Me.Controls.Add(Me.txtBThresh)
        Me.Controls.Add(Me.lblRecurrence)
        Me.Controls.Add(Me.lblStdDev)
        Me.Controls.Add(Me.lblThresh)
        Me.Controls.Add(Me.lblPercentile)
        Me.Controls.Add(Me.lblAlarms)
        Me.Controls.Add(Me.txtBAlarmNum)
        Me.Name = "Form2"
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.txtBAlarmNum, 0)
        Me.Controls.SetChildIndex(Me.lblAlarms, 0)
        Me.Controls.SetChildIndex(Me.lblPercentile, 0)
        Me.Controls.SetChildIndex(Me.lblThresh, 0)
        Me.Controls.SetChildIndex(Me.lblStdDev, 0)
        Me.Controls.SetChildIndex(Me.lblRecurrence, 0)
        Me.Controls.SetChildIndex(Me.txtBThresh, 0)
        Me.Controls.SetChildIndex(Me.txtBPerc, 0)
        Me.Controls.SetChildIndex(Me.txtBStdDev, 0)
        Me.Controls.SetChildIndex(Me.txtBRecurrence, 0)
        Me.Controls.SetChildIndex(Me.trkPerc, 0)
        Me.Controls.SetChildIndex(Me.trkRecurrence, 0)
        Me.Controls.SetChildIndex(Me.trkStdDev, 0)
        Me.Controls.SetChildIndex(Me.lblDays, 0)
        Me.Controls.SetChildIndex(Me.DataGridView1, 0)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents trkStdDev As System.Windows.Forms.TrackBar
    Friend WithEvents trkRecurrence As System.Windows.Forms.TrackBar
    Friend WithEvents trkPerc As System.Windows.Forms.TrackBar
    Friend WithEvents txtBRecurrence As System.Windows.Forms.TextBox
    Friend WithEvents txtBStdDev As System.Windows.Forms.TextBox
    Friend WithEvents txtBPerc As System.Windows.Forms.TextBox
    Friend WithEvents txtBThresh As System.Windows.Forms.TextBox
    Friend WithEvents lblRecurrence As System.Windows.Forms.Label
    Friend WithEvents lblStdDev As System.Windows.Forms.Label
    Friend WithEvents lblThresh As System.Windows.Forms.Label
    Friend WithEvents lblPercentile As System.Windows.Forms.Label
    Friend WithEvents lblAlarms As System.Windows.Forms.Label
    Friend WithEvents txtBAlarmNum As System.Windows.Forms.TextBox
End Class
