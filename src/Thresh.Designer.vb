<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Thresh
    Inherits AlarmThresh.WorkTemplate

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
        Me.components = New System.ComponentModel.Container
        Me.lblAlarms = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.AlrmDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fac = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RtpDateFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2
        Me.RptDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBAlarmNum = New System.Windows.Forms.TextBox
        Me.RptCountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblPercentile = New System.Windows.Forms.Label
        Me.lblThresh = New System.Windows.Forms.Label
        Me.lblStdDev = New System.Windows.Forms.Label
        Me.lblRecurrence = New System.Windows.Forms.Label
        Me.txtBThresh = New System.Windows.Forms.TextBox
        Me.ThreshFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBPerc = New System.Windows.Forms.TextBox
        Me.txtBStdDev = New System.Windows.Forms.TextBox
        Me.txtBRecurrence = New System.Windows.Forms.TextBox
        Me.trkPerc = New System.Windows.Forms.TrackBar
        Me.trkRecurrence = New System.Windows.Forms.TrackBar
        Me.trkStdDev = New System.Windows.Forms.TrackBar
        Me.lblDays = New System.Windows.Forms.Label
        Me.btnExport = New System.Windows.Forms.Button
        Me.RptDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlrmDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptDatesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rptDatesTableAdapter
        Me.AlrmDatesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.alrmDatesTableAdapter
        Me.RptCountTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rptCountTableAdapter
        Me.ThreshFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
        Me.grpDetails = New System.Windows.Forms.GroupBox
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
        Me.lblOutFacName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RtpDateFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter
        Me.UserChoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserChoicesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
        Me.uxDBGStats = New System.Windows.Forms.Button
        Me.uxUpdateButton = New System.Windows.Forms.Button
        Me.ScanDynDetails = New System.Windows.Forms.TextBox
        Me.grpInfoBox.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RtpDateFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptCountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlrmDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        Me.txtInfoBox.TabStop = False
        '
        'lblAlarms
        '
        Me.lblAlarms.AccessibleName = "Alarm Label"
        Me.lblAlarms.AutoSize = True
        Me.lblAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarms.Location = New System.Drawing.Point(3, 16)
        Me.lblAlarms.Name = "lblAlarms"
        Me.lblAlarms.Size = New System.Drawing.Size(61, 20)
        Me.lblAlarms.TabIndex = 25
        Me.lblAlarms.Text = "A&lerts:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AccessibleName = "Alarm Dates Grid"
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AlrmDateDataGridViewTextBoxColumn, Me.fac})
        Me.DataGridView1.DataSource = Me.RtpDateFacsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 41)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(177, 125)
        Me.DataGridView1.TabIndex = 27
        '
        'AlrmDateDataGridViewTextBoxColumn
        '
        Me.AlrmDateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.AlrmDateDataGridViewTextBoxColumn.DataPropertyName = "alrmDate"
        Me.AlrmDateDataGridViewTextBoxColumn.HeaderText = "Alert Dates"
        Me.AlrmDateDataGridViewTextBoxColumn.Name = "AlrmDateDataGridViewTextBoxColumn"
        Me.AlrmDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.AlrmDateDataGridViewTextBoxColumn.Width = 140
        '
        'fac
        '
        Me.fac.DataPropertyName = "fac"
        Me.fac.HeaderText = "fac"
        Me.fac.Name = "fac"
        Me.fac.ReadOnly = True
        '
        'RtpDateFacsBindingSource
        '
        Me.RtpDateFacsBindingSource.DataMember = "rtpDateFacs"
        Me.RtpDateFacsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RptDatesBindingSource
        '
        Me.RptDatesBindingSource.DataMember = "rptDates"
        Me.RptDatesBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'txtBAlarmNum
        '
        Me.txtBAlarmNum.AccessibleName = "Alarm Number"
        Me.txtBAlarmNum.Location = New System.Drawing.Point(67, 18)
        Me.txtBAlarmNum.Name = "txtBAlarmNum"
        Me.txtBAlarmNum.Size = New System.Drawing.Size(26, 20)
        Me.txtBAlarmNum.TabIndex = 26
        '
        'RptCountBindingSource
        '
        Me.RptCountBindingSource.DataMember = "rptCount"
        Me.RptCountBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'lblPercentile
        '
        Me.lblPercentile.AccessibleName = "Precentile Label"
        Me.lblPercentile.AutoSize = True
        Me.lblPercentile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentile.Location = New System.Drawing.Point(80, 103)
        Me.lblPercentile.Name = "lblPercentile"
        Me.lblPercentile.Size = New System.Drawing.Size(94, 20)
        Me.lblPercentile.TabIndex = 10
        Me.lblPercentile.Text = "&Percentile:"
        '
        'lblThresh
        '
        Me.lblThresh.AccessibleName = "Threshold Label"
        Me.lblThresh.AutoSize = True
        Me.lblThresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh.Location = New System.Drawing.Point(81, 53)
        Me.lblThresh.Name = "lblThresh"
        Me.lblThresh.Size = New System.Drawing.Size(93, 20)
        Me.lblThresh.TabIndex = 5
        Me.lblThresh.Text = "Thr&eshold:"
        '
        'lblStdDev
        '
        Me.lblStdDev.AccessibleName = "StdDev Label"
        Me.lblStdDev.AutoSize = True
        Me.lblStdDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStdDev.Location = New System.Drawing.Point(6, 137)
        Me.lblStdDev.Name = "lblStdDev"
        Me.lblStdDev.Size = New System.Drawing.Size(168, 20)
        Me.lblStdDev.TabIndex = 15
        Me.lblStdDev.Text = "Standard &Deviation:"
        '
        'lblRecurrence
        '
        Me.lblRecurrence.AccessibleName = "Recurrence Label"
        Me.lblRecurrence.AutoSize = True
        Me.lblRecurrence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecurrence.Location = New System.Drawing.Point(2, 179)
        Me.lblRecurrence.Name = "lblRecurrence"
        Me.lblRecurrence.Size = New System.Drawing.Size(172, 20)
        Me.lblRecurrence.TabIndex = 20
        Me.lblRecurrence.Text = "Recurrence &Interval:"
        '
        'txtBThresh
        '
        Me.txtBThresh.AccessibleName = "Threshold Number"
        Me.txtBThresh.BackColor = System.Drawing.SystemColors.Window
        Me.txtBThresh.Location = New System.Drawing.Point(180, 53)
        Me.txtBThresh.Name = "txtBThresh"
        Me.txtBThresh.Size = New System.Drawing.Size(26, 20)
        Me.txtBThresh.TabIndex = 6
        Me.txtBThresh.Tag = "LkAccess lblThresh"
        '
        'ThreshFacsBindingSource
        '
        Me.ThreshFacsBindingSource.DataMember = "threshFacs"
        Me.ThreshFacsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'txtBPerc
        '
        Me.txtBPerc.AccessibleName = "Percentile Number"
        Me.txtBPerc.Location = New System.Drawing.Point(430, 103)
        Me.txtBPerc.Name = "txtBPerc"
        Me.txtBPerc.Size = New System.Drawing.Size(39, 20)
        Me.txtBPerc.TabIndex = 12
        Me.txtBPerc.Tag = "LkAccess lblPercentile"
        '
        'txtBStdDev
        '
        Me.txtBStdDev.AccessibleName = "Standard Deviations"
        Me.txtBStdDev.Location = New System.Drawing.Point(430, 137)
        Me.txtBStdDev.Name = "txtBStdDev"
        Me.txtBStdDev.Size = New System.Drawing.Size(39, 20)
        Me.txtBStdDev.TabIndex = 17
        Me.txtBStdDev.Tag = "LkAccess lblStdDev"
        '
        'txtBRecurrence
        '
        Me.txtBRecurrence.AccessibleName = "Recurrence/Days"
        Me.txtBRecurrence.Location = New System.Drawing.Point(430, 179)
        Me.txtBRecurrence.Name = "txtBRecurrence"
        Me.txtBRecurrence.Size = New System.Drawing.Size(39, 20)
        Me.txtBRecurrence.TabIndex = 22
        Me.txtBRecurrence.Tag = "LkAccess lblRecurrence"
        '
        'trkPerc
        '
        Me.trkPerc.AccessibleName = "Percentile Value"
        Me.trkPerc.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ThreshFacsBindingSource, "perc", True))
        Me.trkPerc.LargeChange = 10
        Me.trkPerc.Location = New System.Drawing.Point(180, 103)
        Me.trkPerc.Maximum = 100
        Me.trkPerc.Name = "trkPerc"
        Me.trkPerc.Size = New System.Drawing.Size(244, 45)
        Me.trkPerc.TabIndex = 11
        Me.trkPerc.Tag = "LkAccess lblPercentile"
        Me.trkPerc.TickFrequency = 5
        '
        'trkRecurrence
        '
        Me.trkRecurrence.AccessibleName = "Recurrence Value"
        Me.trkRecurrence.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ThreshFacsBindingSource, "minRecurr", True))
        Me.trkRecurrence.Location = New System.Drawing.Point(180, 179)
        Me.trkRecurrence.Maximum = 365
        Me.trkRecurrence.Name = "trkRecurrence"
        Me.trkRecurrence.RightToLeftLayout = True
        Me.trkRecurrence.Size = New System.Drawing.Size(244, 45)
        Me.trkRecurrence.TabIndex = 21
        Me.trkRecurrence.Tag = "LkAccess lblRecurrence"
        Me.trkRecurrence.TickFrequency = 5
        '
        'trkStdDev
        '
        Me.trkStdDev.AccessibleName = "Standard Deviation Value"
        Me.trkStdDev.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ThreshFacsBindingSource, "stdDev", True))
        Me.trkStdDev.LargeChange = 10
        Me.trkStdDev.Location = New System.Drawing.Point(180, 137)
        Me.trkStdDev.Maximum = 50
        Me.trkStdDev.Name = "trkStdDev"
        Me.trkStdDev.Size = New System.Drawing.Size(244, 45)
        Me.trkStdDev.TabIndex = 16
        Me.trkStdDev.Tag = "LkAccess lblStdDev"
        Me.trkStdDev.TickFrequency = 10
        '
        'lblDays
        '
        Me.lblDays.AccessibleName = ""
        Me.lblDays.AutoSize = True
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(473, 179)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(49, 20)
        Me.lblDays.TabIndex = 16
        Me.lblDays.Text = "Days"
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(10, 501)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(92, 24)
        Me.btnExport.TabIndex = 17
        Me.btnExport.Text = "Export Results"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'RptDatesBindingSource1
        '
        Me.RptDatesBindingSource1.DataMember = "rptDates"
        Me.RptDatesBindingSource1.DataSource = Me.AlarmThreshDataSet2
        '
        'AlrmDatesBindingSource
        '
        Me.AlrmDatesBindingSource.DataMember = "alrmDates"
        Me.AlrmDatesBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'RptDatesTableAdapter
        '
        Me.RptDatesTableAdapter.ClearBeforeFill = True
        '
        'AlrmDatesTableAdapter
        '
        Me.AlrmDatesTableAdapter.ClearBeforeFill = True
        '
        'RptCountTableAdapter
        '
        Me.RptCountTableAdapter.ClearBeforeFill = True
        '
        'ThreshFacsTableAdapter
        '
        Me.ThreshFacsTableAdapter.ClearBeforeFill = True
        '
        'grpDetails
        '
        Me.grpDetails.Controls.Add(Me.DataGridView1)
        Me.grpDetails.Controls.Add(Me.txtBAlarmNum)
        Me.grpDetails.Controls.Add(Me.lblAlarms)
        Me.grpDetails.Location = New System.Drawing.Point(10, 286)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(214, 172)
        Me.grpDetails.TabIndex = 49
        Me.grpDetails.TabStop = False
        Me.grpDetails.Text = "Alert Details"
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
        Me.lblOutFacName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ThreshFacsBindingSource, "fac", True))
        Me.lblOutFacName.Location = New System.Drawing.Point(231, 507)
        Me.lblOutFacName.Name = "lblOutFacName"
        Me.lblOutFacName.Size = New System.Drawing.Size(57, 13)
        Me.lblOutFacName.TabIndex = 50
        Me.lblOutFacName.Text = "default fac"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(135, 507)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "current fac"
        '
        'RtpDateFacsTableAdapter
        '
        Me.RtpDateFacsTableAdapter.ClearBeforeFill = True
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
        'uxDBGStats
        '
        Me.uxDBGStats.Location = New System.Drawing.Point(387, 17)
        Me.uxDBGStats.Name = "uxDBGStats"
        Me.uxDBGStats.Size = New System.Drawing.Size(156, 21)
        Me.uxDBGStats.TabIndex = 52
        Me.uxDBGStats.Text = "DEBUG-Thresholds vs stats"
        Me.uxDBGStats.UseVisualStyleBackColor = True
        Me.uxDBGStats.Visible = False
        '
        'uxUpdateButton
        '
        Me.uxUpdateButton.AccessibleName = "Update Button"
        Me.uxUpdateButton.Location = New System.Drawing.Point(468, 460)
        Me.uxUpdateButton.Name = "uxUpdateButton"
        Me.uxUpdateButton.Size = New System.Drawing.Size(75, 23)
        Me.uxUpdateButton.TabIndex = 75
        Me.uxUpdateButton.Text = "&Update"
        Me.uxUpdateButton.UseVisualStyleBackColor = True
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
        'Thresh
        '
        Me.AccessibleName = "Threshold Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(555, 547)
        Me.Controls.Add(Me.ScanDynDetails)
        Me.Controls.Add(Me.uxUpdateButton)
        Me.Controls.Add(Me.uxDBGStats)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOutFacName)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.grpDetails)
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
        Me.Name = "Thresh"
        Me.Text = "Gather"
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.grpInfoBox, 0)
        Me.Controls.SetChildIndex(Me.lblSampleLeaf, 0)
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
        Me.Controls.SetChildIndex(Me.grpDetails, 0)
        Me.Controls.SetChildIndex(Me.lblDays, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.lblOutFacName, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.uxDBGStats, 0)
        Me.Controls.SetChildIndex(Me.uxUpdateButton, 0)
        Me.Controls.SetChildIndex(Me.ScanDynDetails, 0)
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RtpDateFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptCountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlrmDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAlarms As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtBAlarmNum As System.Windows.Forms.TextBox
    Friend WithEvents lblPercentile As System.Windows.Forms.Label
    Friend WithEvents lblThresh As System.Windows.Forms.Label
    Friend WithEvents lblStdDev As System.Windows.Forms.Label
    Friend WithEvents lblRecurrence As System.Windows.Forms.Label
    Friend WithEvents txtBThresh As System.Windows.Forms.TextBox
    Friend WithEvents txtBPerc As System.Windows.Forms.TextBox
    Friend WithEvents txtBStdDev As System.Windows.Forms.TextBox
    Friend WithEvents txtBRecurrence As System.Windows.Forms.TextBox
    Friend WithEvents trkPerc As System.Windows.Forms.TrackBar
    Friend WithEvents trkRecurrence As System.Windows.Forms.TrackBar
    Friend WithEvents trkStdDev As System.Windows.Forms.TrackBar
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents RptDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptDatesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rptDatesTableAdapter
    Friend WithEvents AlrmDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlrmDatesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.alrmDatesTableAdapter
    Friend WithEvents RptDatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RptCountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptCountTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rptCountTableAdapter
    Friend WithEvents ThreshFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ThreshFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
    Friend WithEvents grpDetails As System.Windows.Forms.GroupBox
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents lblOutFacName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RtpDateFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RtpDateFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter
    Friend WithEvents UserChoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserChoicesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
    Friend WithEvents uxDBGStats As System.Windows.Forms.Button
    Friend WithEvents AlrmDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxUpdateButton As System.Windows.Forms.Button
    Friend WithEvents ScanDynDetails As System.Windows.Forms.TextBox

End Class
