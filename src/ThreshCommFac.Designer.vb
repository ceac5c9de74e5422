<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThreshCommFac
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
        Me.components = New System.ComponentModel.Container()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.trkStdDev = New System.Windows.Forms.TrackBar()
        Me.trkRecurrence = New System.Windows.Forms.TrackBar()
        Me.trkPerc = New System.Windows.Forms.TrackBar()
        Me.txtBRecurrence = New System.Windows.Forms.TextBox()
        Me.txtBStdDev = New System.Windows.Forms.TextBox()
        Me.txtBPerc = New System.Windows.Forms.TextBox()
        Me.lblRecurrence = New System.Windows.Forms.Label()
        Me.lblStdDev = New System.Windows.Forms.Label()
        Me.lblPercentile = New System.Windows.Forms.Label()
        Me.lblOr1 = New System.Windows.Forms.Label()
        Me.lbOr2 = New System.Windows.Forms.Label()
        Me.uxBrowseButton = New System.Windows.Forms.Button()
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.UserChoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserChoicesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter()
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter()
        Me.lblOutFacName = New System.Windows.Forms.Label()
        Me.prgProcess = New System.Windows.Forms.ProgressBar()
        Me.lblProcStatus = New System.Windows.Forms.Label()
        Me.uxPercChoice = New System.Windows.Forms.RadioButton()
        Me.uxRecurrenceChoice = New System.Windows.Forms.RadioButton()
        Me.uxStdDevChoice = New System.Windows.Forms.RadioButton()
        Me.uxUpdateButton = New System.Windows.Forms.Button()
        Me.uxDBGStats = New System.Windows.Forms.Button()
        Me.ScanDynDetails = New System.Windows.Forms.TextBox()
        Me.grpInfoBox.SuspendLayout()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpInfoBox
        '
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 133)
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 99)
        Me.txtInfoBox.TabStop = False
        '
        'lblDays
        '
        Me.lblDays.AccessibleName = ""
        Me.lblDays.AutoSize = True
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(486, 164)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(49, 20)
        Me.lblDays.TabIndex = 62
        Me.lblDays.Text = "Days"
        '
        'trkStdDev
        '
        Me.trkStdDev.AccessibleName = "Standard Deviation Value"
        Me.trkStdDev.LargeChange = 10
        Me.trkStdDev.Location = New System.Drawing.Point(193, 111)
        Me.trkStdDev.Maximum = 50
        Me.trkStdDev.Name = "trkStdDev"
        Me.trkStdDev.Size = New System.Drawing.Size(244, 45)
        Me.trkStdDev.TabIndex = 11
        Me.trkStdDev.Tag = "LkAccess uxStdDevChoice"
        Me.trkStdDev.TickFrequency = 10
        '
        'trkRecurrence
        '
        Me.trkRecurrence.AccessibleName = "Recurrence Value"
        Me.trkRecurrence.Location = New System.Drawing.Point(193, 164)
        Me.trkRecurrence.Maximum = 365
        Me.trkRecurrence.Name = "trkRecurrence"
        Me.trkRecurrence.Size = New System.Drawing.Size(244, 45)
        Me.trkRecurrence.TabIndex = 16
        Me.trkRecurrence.Tag = "LkAccess uxRecurrenceChoice"
        Me.trkRecurrence.TickFrequency = 5
        '
        'trkPerc
        '
        Me.trkPerc.AccessibleName = "Percentile Value"
        Me.trkPerc.LargeChange = 10
        Me.trkPerc.Location = New System.Drawing.Point(193, 57)
        Me.trkPerc.Maximum = 100
        Me.trkPerc.Name = "trkPerc"
        Me.trkPerc.Size = New System.Drawing.Size(244, 45)
        Me.trkPerc.TabIndex = 6
        Me.trkPerc.Tag = "LkAccess uxPercChoice"
        Me.trkPerc.TickFrequency = 5
        '
        'txtBRecurrence
        '
        Me.txtBRecurrence.AccessibleName = "Recurrence/Days"
        Me.txtBRecurrence.Location = New System.Drawing.Point(443, 164)
        Me.txtBRecurrence.Name = "txtBRecurrence"
        Me.txtBRecurrence.Size = New System.Drawing.Size(39, 20)
        Me.txtBRecurrence.TabIndex = 17
        Me.txtBRecurrence.Tag = "LkAccess uxRecurrenceChoice"
        '
        'txtBStdDev
        '
        Me.txtBStdDev.AccessibleName = "Standard Deviations"
        Me.txtBStdDev.Location = New System.Drawing.Point(443, 111)
        Me.txtBStdDev.Name = "txtBStdDev"
        Me.txtBStdDev.Size = New System.Drawing.Size(39, 20)
        Me.txtBStdDev.TabIndex = 12
        Me.txtBStdDev.Tag = "LkAccess uxStdDevChoice"
        '
        'txtBPerc
        '
        Me.txtBPerc.AccessibleName = "Percentile Number"
        Me.txtBPerc.Location = New System.Drawing.Point(443, 57)
        Me.txtBPerc.Name = "txtBPerc"
        Me.txtBPerc.Size = New System.Drawing.Size(39, 20)
        Me.txtBPerc.TabIndex = 7
        Me.txtBPerc.Tag = "LkAccess uxPercChoice"
        '
        'lblRecurrence
        '
        Me.lblRecurrence.AccessibleName = "Recurrence Label"
        Me.lblRecurrence.AutoSize = True
        Me.lblRecurrence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecurrence.Location = New System.Drawing.Point(162, 495)
        Me.lblRecurrence.Name = "lblRecurrence"
        Me.lblRecurrence.Size = New System.Drawing.Size(167, 20)
        Me.lblRecurrence.TabIndex = 54
        Me.lblRecurrence.Text = "Recurrence Interval"
        '
        'lblStdDev
        '
        Me.lblStdDev.AccessibleName = "StdDev Label"
        Me.lblStdDev.AutoSize = True
        Me.lblStdDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStdDev.Location = New System.Drawing.Point(93, 502)
        Me.lblStdDev.Name = "lblStdDev"
        Me.lblStdDev.Size = New System.Drawing.Size(163, 20)
        Me.lblStdDev.TabIndex = 53
        Me.lblStdDev.Text = "Standard Deviation"
        '
        'lblPercentile
        '
        Me.lblPercentile.AccessibleName = "Precentile Label"
        Me.lblPercentile.AutoSize = True
        Me.lblPercentile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentile.Location = New System.Drawing.Point(7, 495)
        Me.lblPercentile.Name = "lblPercentile"
        Me.lblPercentile.Size = New System.Drawing.Size(164, 20)
        Me.lblPercentile.TabIndex = 51
        Me.lblPercentile.Text = "Common Percentile"
        '
        'lblOr1
        '
        Me.lblOr1.AccessibleName = "Or"
        Me.lblOr1.AutoSize = True
        Me.lblOr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOr1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblOr1.Location = New System.Drawing.Point(68, 82)
        Me.lblOr1.Name = "lblOr1"
        Me.lblOr1.Size = New System.Drawing.Size(28, 20)
        Me.lblOr1.TabIndex = 64
        Me.lblOr1.Text = "Or"
        '
        'lbOr2
        '
        Me.lbOr2.AccessibleName = "Or"
        Me.lbOr2.AutoSize = True
        Me.lbOr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbOr2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lbOr2.Location = New System.Drawing.Point(68, 138)
        Me.lbOr2.Name = "lbOr2"
        Me.lbOr2.Size = New System.Drawing.Size(28, 20)
        Me.lbOr2.TabIndex = 65
        Me.lbOr2.Text = "Or"
        '
        'uxBrowseButton
        '
        Me.uxBrowseButton.Location = New System.Drawing.Point(420, 460)
        Me.uxBrowseButton.Name = "uxBrowseButton"
        Me.uxBrowseButton.Size = New System.Drawing.Size(123, 23)
        Me.uxBrowseButton.TabIndex = 30
        Me.uxBrowseButton.Text = "Browse Thresholds"
        Me.uxBrowseButton.UseVisualStyleBackColor = True
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserChoicesBindingSource
        '
        Me.UserChoicesBindingSource.DataMember = "UserChoices"
        Me.UserChoicesBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'UserChoicesTableAdapter
        '
        Me.UserChoicesTableAdapter.ClearBeforeFill = True
        '
        'GuiDescsBindingSource
        '
        Me.GuiDescsBindingSource.DataMember = "guiDescs"
        Me.GuiDescsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'GuiDescsTableAdapter
        '
        Me.GuiDescsTableAdapter.ClearBeforeFill = True
        '
        'lblOutFacName
        '
        Me.lblOutFacName.AutoSize = True
        Me.lblOutFacName.Location = New System.Drawing.Point(355, 502)
        Me.lblOutFacName.Name = "lblOutFacName"
        Me.lblOutFacName.Size = New System.Drawing.Size(57, 13)
        Me.lblOutFacName.TabIndex = 67
        Me.lblOutFacName.Text = "default fac"
        '
        'prgProcess
        '
        Me.prgProcess.AccessibleName = "Progress bar"
        Me.prgProcess.Location = New System.Drawing.Point(143, 431)
        Me.prgProcess.Name = "prgProcess"
        Me.prgProcess.Size = New System.Drawing.Size(400, 23)
        Me.prgProcess.TabIndex = 69
        '
        'lblProcStatus
        '
        Me.lblProcStatus.AccessibleName = "Progress"
        Me.lblProcStatus.AutoSize = True
        Me.lblProcStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcStatus.Location = New System.Drawing.Point(14, 431)
        Me.lblProcStatus.Name = "lblProcStatus"
        Me.lblProcStatus.Size = New System.Drawing.Size(123, 13)
        Me.lblProcStatus.TabIndex = 68
        Me.lblProcStatus.Text = "Calculation Progress"
        '
        'uxPercChoice
        '
        Me.uxPercChoice.AutoSize = True
        Me.uxPercChoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxPercChoice.Location = New System.Drawing.Point(12, 57)
        Me.uxPercChoice.Name = "uxPercChoice"
        Me.uxPercChoice.Size = New System.Drawing.Size(182, 24)
        Me.uxPercChoice.TabIndex = 5
        Me.uxPercChoice.TabStop = True
        Me.uxPercChoice.Text = "Common &Percentile"
        Me.uxPercChoice.UseVisualStyleBackColor = True
        '
        'uxRecurrenceChoice
        '
        Me.uxRecurrenceChoice.AutoSize = True
        Me.uxRecurrenceChoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxRecurrenceChoice.Location = New System.Drawing.Point(10, 164)
        Me.uxRecurrenceChoice.Name = "uxRecurrenceChoice"
        Me.uxRecurrenceChoice.Size = New System.Drawing.Size(185, 24)
        Me.uxRecurrenceChoice.TabIndex = 15
        Me.uxRecurrenceChoice.TabStop = True
        Me.uxRecurrenceChoice.Text = "Recurrence &Interval"
        Me.uxRecurrenceChoice.UseVisualStyleBackColor = True
        '
        'uxStdDevChoice
        '
        Me.uxStdDevChoice.AutoSize = True
        Me.uxStdDevChoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxStdDevChoice.Location = New System.Drawing.Point(10, 111)
        Me.uxStdDevChoice.Name = "uxStdDevChoice"
        Me.uxStdDevChoice.Size = New System.Drawing.Size(181, 24)
        Me.uxStdDevChoice.TabIndex = 10
        Me.uxStdDevChoice.TabStop = True
        Me.uxStdDevChoice.Text = "Standard &Deviation"
        Me.uxStdDevChoice.UseVisualStyleBackColor = True
        '
        'uxUpdateButton
        '
        Me.uxUpdateButton.Location = New System.Drawing.Point(337, 460)
        Me.uxUpdateButton.Name = "uxUpdateButton"
        Me.uxUpdateButton.Size = New System.Drawing.Size(75, 23)
        Me.uxUpdateButton.TabIndex = 30
        Me.uxUpdateButton.Text = "&Update"
        Me.uxUpdateButton.UseVisualStyleBackColor = True
        '
        'uxDBGStats
        '
        Me.uxDBGStats.Location = New System.Drawing.Point(387, 17)
        Me.uxDBGStats.Name = "uxDBGStats"
        Me.uxDBGStats.Size = New System.Drawing.Size(156, 21)
        Me.uxDBGStats.TabIndex = 74
        Me.uxDBGStats.Text = "DEBUG-Thresholds vs stats"
        Me.uxDBGStats.UseVisualStyleBackColor = True
        Me.uxDBGStats.Visible = False
        '
        'ScanDynDetails
        '
        Me.ScanDynDetails.AccessibleName = "Scan/Algorithm Output"
        Me.ScanDynDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanDynDetails.Location = New System.Drawing.Point(251, 10)
        Me.ScanDynDetails.Name = "ScanDynDetails"
        Me.ScanDynDetails.Size = New System.Drawing.Size(178, 29)
        Me.ScanDynDetails.TabIndex = 1
        Me.ScanDynDetails.Tag = ""
        '
        'ThreshCommFac
        '
        Me.AccessibleName = "Thresholds - common across Spatial Units Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(555, 524)
        Me.Controls.Add(Me.ScanDynDetails)
        Me.Controls.Add(Me.uxDBGStats)
        Me.Controls.Add(Me.uxUpdateButton)
        Me.Controls.Add(Me.uxStdDevChoice)
        Me.Controls.Add(Me.uxRecurrenceChoice)
        Me.Controls.Add(Me.uxPercChoice)
        Me.Controls.Add(Me.prgProcess)
        Me.Controls.Add(Me.lblProcStatus)
        Me.Controls.Add(Me.lblOutFacName)
        Me.Controls.Add(Me.uxBrowseButton)
        Me.Controls.Add(Me.lbOr2)
        Me.Controls.Add(Me.lblOr1)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.trkStdDev)
        Me.Controls.Add(Me.trkRecurrence)
        Me.Controls.Add(Me.trkPerc)
        Me.Controls.Add(Me.txtBRecurrence)
        Me.Controls.Add(Me.txtBStdDev)
        Me.Controls.Add(Me.txtBPerc)
        Me.Controls.Add(Me.lblRecurrence)
        Me.Controls.Add(Me.lblStdDev)
        Me.Controls.Add(Me.lblPercentile)
        Me.Name = "ThreshCommFac"
        Me.Controls.SetChildIndex(Me.lblPercentile, 0)
        Me.Controls.SetChildIndex(Me.lblStdDev, 0)
        Me.Controls.SetChildIndex(Me.lblRecurrence, 0)
        Me.Controls.SetChildIndex(Me.txtBPerc, 0)
        Me.Controls.SetChildIndex(Me.txtBStdDev, 0)
        Me.Controls.SetChildIndex(Me.txtBRecurrence, 0)
        Me.Controls.SetChildIndex(Me.trkPerc, 0)
        Me.Controls.SetChildIndex(Me.trkRecurrence, 0)
        Me.Controls.SetChildIndex(Me.trkStdDev, 0)
        Me.Controls.SetChildIndex(Me.lblDays, 0)
        Me.Controls.SetChildIndex(Me.lblOr1, 0)
        Me.Controls.SetChildIndex(Me.lbOr2, 0)
        Me.Controls.SetChildIndex(Me.uxBrowseButton, 0)
        Me.Controls.SetChildIndex(Me.lblOutFacName, 0)
        Me.Controls.SetChildIndex(Me.lblProcStatus, 0)
        Me.Controls.SetChildIndex(Me.prgProcess, 0)
        Me.Controls.SetChildIndex(Me.uxPercChoice, 0)
        Me.Controls.SetChildIndex(Me.uxRecurrenceChoice, 0)
        Me.Controls.SetChildIndex(Me.uxStdDevChoice, 0)
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.lblSampleLeaf, 0)
        Me.Controls.SetChildIndex(Me.grpInfoBox, 0)
        Me.Controls.SetChildIndex(Me.uxUpdateButton, 0)
        Me.Controls.SetChildIndex(Me.uxDBGStats, 0)
        Me.Controls.SetChildIndex(Me.ScanDynDetails, 0)
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents trkStdDev As System.Windows.Forms.TrackBar
    Friend WithEvents trkRecurrence As System.Windows.Forms.TrackBar
    Friend WithEvents trkPerc As System.Windows.Forms.TrackBar
    Friend WithEvents txtBRecurrence As System.Windows.Forms.TextBox
    Friend WithEvents txtBStdDev As System.Windows.Forms.TextBox
    Friend WithEvents txtBPerc As System.Windows.Forms.TextBox
    Friend WithEvents lblRecurrence As System.Windows.Forms.Label
    Friend WithEvents lblStdDev As System.Windows.Forms.Label
    Friend WithEvents lblPercentile As System.Windows.Forms.Label
    Friend WithEvents lblOr1 As System.Windows.Forms.Label
    Friend WithEvents lbOr2 As System.Windows.Forms.Label
    Friend WithEvents uxBrowseButton As System.Windows.Forms.Button
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents UserChoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserChoicesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents lblOutFacName As System.Windows.Forms.Label
    Friend WithEvents prgProcess As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProcStatus As System.Windows.Forms.Label
    Friend WithEvents uxPercChoice As System.Windows.Forms.RadioButton
    Friend WithEvents uxRecurrenceChoice As System.Windows.Forms.RadioButton
    Friend WithEvents uxStdDevChoice As System.Windows.Forms.RadioButton
    Friend WithEvents uxUpdateButton As System.Windows.Forms.Button
    Friend WithEvents uxDBGStats As System.Windows.Forms.Button
    Friend WithEvents ScanDynDetails As System.Windows.Forms.TextBox
End Class
