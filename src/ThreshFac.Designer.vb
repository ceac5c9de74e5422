<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThreshFac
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
        Me.components = New System.ComponentModel.Container()
        Me.lblCurrentFac = New System.Windows.Forms.Label()
        Me.lblOutFacName = New System.Windows.Forms.Label()
        Me.ThreshFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.ThreshFacsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblFacNum = New System.Windows.Forms.Label()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.trkStdDev = New System.Windows.Forms.TrackBar()
        Me.trkRecurrence = New System.Windows.Forms.TrackBar()
        Me.trkPerc = New System.Windows.Forms.TrackBar()
        Me.txtBRecurrence = New System.Windows.Forms.TextBox()
        Me.txtBStdDev = New System.Windows.Forms.TextBox()
        Me.txtBPerc = New System.Windows.Forms.TextBox()
        Me.txtBThresh = New System.Windows.Forms.TextBox()
        Me.lblRecurrence = New System.Windows.Forms.Label()
        Me.lblStdDev = New System.Windows.Forms.Label()
        Me.lblThresh = New System.Windows.Forms.Label()
        Me.lblPercentile = New System.Windows.Forms.Label()
        Me.lblAlarms = New System.Windows.Forms.Label()
        Me.txtBAlarmNum = New System.Windows.Forms.TextBox()
        Me.RptCountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ThreshFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter()
        Me.TableAdapterManager = New AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager()
        Me.ThreshFacsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.ThreshFacsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.lblToolStripPadding = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.RptCountTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rptCountTableAdapter()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.alrmDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RtpDateFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RptDatesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rptDatesTableAdapter()
        Me.grpDetails = New System.Windows.Forms.GroupBox()
        Me.grpFacNav = New System.Windows.Forms.GroupBox()
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.RtpDateFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter()
        Me.UserChoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserChoicesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter()
        Me.uxDBGStats = New System.Windows.Forms.Button()
        Me.uxUpdateButton = New System.Windows.Forms.Button()
        Me.ScanDynDetails = New System.Windows.Forms.TextBox()
        Me.grpInfoBox.SuspendLayout()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptCountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThreshFacsBindingNavigator.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RtpDateFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        Me.grpFacNav.SuspendLayout()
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
        'lblCurrentFac
        '
        Me.lblCurrentFac.AccessibleName = ""
        Me.lblCurrentFac.AutoSize = True
        Me.lblCurrentFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentFac.Location = New System.Drawing.Point(13, 16)
        Me.lblCurrentFac.Name = "lblCurrentFac"
        Me.lblCurrentFac.Size = New System.Drawing.Size(108, 20)
        Me.lblCurrentFac.TabIndex = 20
        Me.lblCurrentFac.Text = "Spatial Unit:"
        '
        'lblOutFacName
        '
        Me.lblOutFacName.AccessibleName = "Alarm Label"
        Me.lblOutFacName.AutoSize = True
        Me.lblOutFacName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ThreshFacsBindingSource, "fac", True))
        Me.lblOutFacName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutFacName.Location = New System.Drawing.Point(127, 16)
        Me.lblOutFacName.Name = "lblOutFacName"
        Me.lblOutFacName.Size = New System.Drawing.Size(213, 20)
        Me.lblOutFacName.TabIndex = 21
        Me.lblOutFacName.Text = "Default  Spatial Unit  Name..."
        '
        'ThreshFacsBindingSource
        '
        Me.ThreshFacsBindingSource.DataMember = "threshFacs"
        Me.ThreshFacsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ThreshFacsBindingSource1
        '
        Me.ThreshFacsBindingSource1.DataMember = "threshFacs"
        Me.ThreshFacsBindingSource1.DataSource = Me.AlarmThreshDataSet2
        '
        'lblFacNum
        '
        Me.lblFacNum.AccessibleName = "Spatial Unit Number"
        Me.lblFacNum.AutoSize = True
        Me.lblFacNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFacNum.Location = New System.Drawing.Point(53, 16)
        Me.lblFacNum.Name = "lblFacNum"
        Me.lblFacNum.Size = New System.Drawing.Size(0, 20)
        Me.lblFacNum.TabIndex = 22
        '
        'lblDays
        '
        Me.lblDays.AccessibleName = ""
        Me.lblDays.AutoSize = True
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(477, 165)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(49, 20)
        Me.lblDays.TabIndex = 41
        Me.lblDays.Text = "Days"
        '
        'trkStdDev
        '
        Me.trkStdDev.AccessibleName = "Standard Deviation Value"
        Me.trkStdDev.LargeChange = 10
        Me.trkStdDev.Location = New System.Drawing.Point(184, 123)
        Me.trkStdDev.Maximum = 50
        Me.trkStdDev.Name = "trkStdDev"
        Me.trkStdDev.Size = New System.Drawing.Size(244, 45)
        Me.trkStdDev.TabIndex = 16
        Me.trkStdDev.Tag = "LkAccess lblStdDev"
        Me.trkStdDev.TickFrequency = 10
        '
        'trkRecurrence
        '
        Me.trkRecurrence.AccessibleName = "Recurrence Value"
        Me.trkRecurrence.Location = New System.Drawing.Point(184, 165)
        Me.trkRecurrence.Maximum = 365
        Me.trkRecurrence.Name = "trkRecurrence"
        Me.trkRecurrence.Size = New System.Drawing.Size(244, 45)
        Me.trkRecurrence.TabIndex = 21
        Me.trkRecurrence.Tag = "LkAccess lblRecurrence"
        Me.trkRecurrence.TickFrequency = 5
        '
        'trkPerc
        '
        Me.trkPerc.AccessibleName = "Percentile Value"
        Me.trkPerc.LargeChange = 10
        Me.trkPerc.Location = New System.Drawing.Point(184, 89)
        Me.trkPerc.Maximum = 100
        Me.trkPerc.Name = "trkPerc"
        Me.trkPerc.Size = New System.Drawing.Size(244, 45)
        Me.trkPerc.TabIndex = 11
        Me.trkPerc.Tag = "LkAccess lblPercentile"
        Me.trkPerc.TickFrequency = 5
        '
        'txtBRecurrence
        '
        Me.txtBRecurrence.AccessibleName = "Recurrence/Days"
        Me.txtBRecurrence.Location = New System.Drawing.Point(434, 165)
        Me.txtBRecurrence.Name = "txtBRecurrence"
        Me.txtBRecurrence.Size = New System.Drawing.Size(39, 20)
        Me.txtBRecurrence.TabIndex = 22
        Me.txtBRecurrence.Tag = "LkAccess lblRecurrence"
        '
        'txtBStdDev
        '
        Me.txtBStdDev.AccessibleName = "Standard Deviations"
        Me.txtBStdDev.Location = New System.Drawing.Point(434, 123)
        Me.txtBStdDev.Name = "txtBStdDev"
        Me.txtBStdDev.Size = New System.Drawing.Size(39, 20)
        Me.txtBStdDev.TabIndex = 17
        Me.txtBStdDev.Tag = "LkAccess lblStdDev"
        '
        'txtBPerc
        '
        Me.txtBPerc.AccessibleName = "Percentile Number"
        Me.txtBPerc.Location = New System.Drawing.Point(434, 89)
        Me.txtBPerc.Name = "txtBPerc"
        Me.txtBPerc.Size = New System.Drawing.Size(39, 20)
        Me.txtBPerc.TabIndex = 12
        Me.txtBPerc.Tag = "LkAccess lblPercentile"
        '
        'txtBThresh
        '
        Me.txtBThresh.AccessibleName = "Threshold Number"
        Me.txtBThresh.Location = New System.Drawing.Point(184, 54)
        Me.txtBThresh.Name = "txtBThresh"
        Me.txtBThresh.Size = New System.Drawing.Size(26, 20)
        Me.txtBThresh.TabIndex = 6
        Me.txtBThresh.Tag = "LkAccess lblThresh"
        '
        'lblRecurrence
        '
        Me.lblRecurrence.AccessibleName = "Recurrence Label"
        Me.lblRecurrence.AutoSize = True
        Me.lblRecurrence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecurrence.Location = New System.Drawing.Point(6, 165)
        Me.lblRecurrence.Name = "lblRecurrence"
        Me.lblRecurrence.Size = New System.Drawing.Size(172, 20)
        Me.lblRecurrence.TabIndex = 20
        Me.lblRecurrence.Text = "Recurrence &Interval:"
        '
        'lblStdDev
        '
        Me.lblStdDev.AccessibleName = "StdDev Label"
        Me.lblStdDev.AutoSize = True
        Me.lblStdDev.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStdDev.Location = New System.Drawing.Point(10, 123)
        Me.lblStdDev.Name = "lblStdDev"
        Me.lblStdDev.Size = New System.Drawing.Size(168, 20)
        Me.lblStdDev.TabIndex = 15
        Me.lblStdDev.Text = "Standard &Deviation:"
        '
        'lblThresh
        '
        Me.lblThresh.AccessibleName = "Threshold Label"
        Me.lblThresh.AutoSize = True
        Me.lblThresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThresh.Location = New System.Drawing.Point(85, 54)
        Me.lblThresh.Name = "lblThresh"
        Me.lblThresh.Size = New System.Drawing.Size(93, 20)
        Me.lblThresh.TabIndex = 5
        Me.lblThresh.Text = "Thr&eshold:"
        '
        'lblPercentile
        '
        Me.lblPercentile.AccessibleName = "Precentile Label"
        Me.lblPercentile.AutoSize = True
        Me.lblPercentile.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentile.Location = New System.Drawing.Point(84, 89)
        Me.lblPercentile.Name = "lblPercentile"
        Me.lblPercentile.Size = New System.Drawing.Size(94, 20)
        Me.lblPercentile.TabIndex = 10
        Me.lblPercentile.Tag = ""
        Me.lblPercentile.Text = "&Percentile:"
        '
        'lblAlarms
        '
        Me.lblAlarms.AccessibleName = "Alarm Label"
        Me.lblAlarms.AutoSize = True
        Me.lblAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarms.Location = New System.Drawing.Point(14, 14)
        Me.lblAlarms.Name = "lblAlarms"
        Me.lblAlarms.Size = New System.Drawing.Size(61, 20)
        Me.lblAlarms.TabIndex = 30
        Me.lblAlarms.Text = "A&lerts:"
        '
        'txtBAlarmNum
        '
        Me.txtBAlarmNum.AccessibleName = "Alarm Number"
        Me.txtBAlarmNum.Location = New System.Drawing.Point(81, 16)
        Me.txtBAlarmNum.Name = "txtBAlarmNum"
        Me.txtBAlarmNum.Size = New System.Drawing.Size(26, 20)
        Me.txtBAlarmNum.TabIndex = 31
        '
        'RptCountBindingSource
        '
        Me.RptCountBindingSource.DataMember = "rptCount"
        Me.RptCountBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'ThreshFacsTableAdapter
        '
        Me.ThreshFacsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.alrmDateFacsTableAdapter = Nothing
        Me.TableAdapterManager.alrmDatesTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.calcThreshFacsTableAdapter = Nothing
        Me.TableAdapterManager.facDisambiguationTableAdapter = Nothing
        Me.TableAdapterManager.guiDescsTableAdapter = Nothing
        Me.TableAdapterManager.rptDatesTableAdapter = Nothing
        Me.TableAdapterManager.rtpDateFacsTableAdapter = Nothing
        Me.TableAdapterManager.scratchAlarmsTableAdapter = Nothing
        Me.TableAdapterManager.scratchThreshFreqTableAdapter = Nothing
        Me.TableAdapterManager.sourceHeadingsTableAdapter = Nothing
        Me.TableAdapterManager.sourceTypeTableAdapter = Nothing
        Me.TableAdapterManager.threshFacsTableAdapter = Me.ThreshFacsTableAdapter
        Me.TableAdapterManager.UpdateOrder = AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserChoicesTableAdapter = Nothing
        '
        'ThreshFacsDataGridView
        '
        Me.ThreshFacsDataGridView.AllowUserToAddRows = False
        Me.ThreshFacsDataGridView.AutoGenerateColumns = False
        Me.ThreshFacsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ThreshFacsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.ThreshFacsDataGridView.DataSource = Me.ThreshFacsBindingSource
        Me.ThreshFacsDataGridView.Location = New System.Drawing.Point(266, 343)
        Me.ThreshFacsDataGridView.Name = "ThreshFacsDataGridView"
        Me.ThreshFacsDataGridView.Size = New System.Drawing.Size(186, 100)
        Me.ThreshFacsDataGridView.TabIndex = 46
        Me.ThreshFacsDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "fac"
        Me.DataGridViewTextBoxColumn1.HeaderText = "fac"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "perc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "perc"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "stdDev"
        Me.DataGridViewTextBoxColumn3.HeaderText = "stdDev"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "minRecurr"
        Me.DataGridViewTextBoxColumn4.HeaderText = "minRecurr"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "thresh"
        Me.DataGridViewTextBoxColumn5.HeaderText = "thresh"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.AccessibleName = "Previous Spatial Unit"
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.alrmPrev
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(93, 31)
        Me.BindingNavigatorMovePreviousItem.Text = "Move pre&vious"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 34)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.BackColor = System.Drawing.SystemColors.Control
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 31)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.AccessibleName = "Next Spatial Unit"
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.alrmNext
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(93, 31)
        Me.BindingNavigatorMoveNextItem.Text = "Move &next"
        '
        'ThreshFacsBindingNavigator
        '
        Me.ThreshFacsBindingNavigator.AddNewItem = Nothing
        Me.ThreshFacsBindingNavigator.BackColor = System.Drawing.Color.Transparent
        Me.ThreshFacsBindingNavigator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ThreshFacsBindingNavigator.BindingSource = Me.ThreshFacsBindingSource
        Me.ThreshFacsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ThreshFacsBindingNavigator.DeleteItem = Nothing
        Me.ThreshFacsBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ThreshFacsBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ThreshFacsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.lblToolStripPadding, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem})
        Me.ThreshFacsBindingNavigator.Location = New System.Drawing.Point(16, 36)
        Me.ThreshFacsBindingNavigator.MoveFirstItem = Nothing
        Me.ThreshFacsBindingNavigator.MoveLastItem = Nothing
        Me.ThreshFacsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ThreshFacsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ThreshFacsBindingNavigator.Name = "ThreshFacsBindingNavigator"
        Me.ThreshFacsBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.ThreshFacsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ThreshFacsBindingNavigator.Size = New System.Drawing.Size(488, 34)
        Me.ThreshFacsBindingNavigator.TabIndex = 46
        Me.ThreshFacsBindingNavigator.Text = "BindingNavigator1"
        '
        'lblToolStripPadding
        '
        Me.lblToolStripPadding.AutoSize = False
        Me.lblToolStripPadding.BackColor = System.Drawing.Color.Transparent
        Me.lblToolStripPadding.Name = "lblToolStripPadding"
        Me.lblToolStripPadding.Size = New System.Drawing.Size(200, 31)
        Me.lblToolStripPadding.Text = "             "
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(155, 14)
        Me.ToolStripContainer1.Location = New System.Drawing.Point(336, 514)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(155, 39)
        Me.ToolStripContainer1.TabIndex = 47
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'RptCountTableAdapter
        '
        Me.RptCountTableAdapter.ClearBeforeFill = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AccessibleName = "Alarm Dates Grid"
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.alrmDate, Me.FacDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.RtpDateFacsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(18, 37)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(178, 121)
        Me.DataGridView2.TabIndex = 32
        '
        'alrmDate
        '
        Me.alrmDate.DataPropertyName = "alrmDate"
        Me.alrmDate.HeaderText = "Alert Dates"
        Me.alrmDate.Name = "alrmDate"
        Me.alrmDate.ReadOnly = True
        Me.alrmDate.Width = 140
        '
        'FacDataGridViewTextBoxColumn
        '
        Me.FacDataGridViewTextBoxColumn.DataPropertyName = "fac"
        Me.FacDataGridViewTextBoxColumn.HeaderText = "fac"
        Me.FacDataGridViewTextBoxColumn.Name = "FacDataGridViewTextBoxColumn"
        Me.FacDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RtpDateFacsBindingSource
        '
        Me.RtpDateFacsBindingSource.DataMember = "rtpDateFacs"
        Me.RtpDateFacsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'RptDatesBindingSource
        '
        Me.RptDatesBindingSource.DataMember = "rptDates"
        Me.RptDatesBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'RptDatesTableAdapter
        '
        Me.RptDatesTableAdapter.ClearBeforeFill = True
        '
        'grpDetails
        '
        Me.grpDetails.AccessibleName = "Alarm Details Group"
        Me.grpDetails.Controls.Add(Me.DataGridView2)
        Me.grpDetails.Controls.Add(Me.txtBAlarmNum)
        Me.grpDetails.Controls.Add(Me.lblAlarms)
        Me.grpDetails.Location = New System.Drawing.Point(14, 288)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(246, 170)
        Me.grpDetails.TabIndex = 49
        Me.grpDetails.TabStop = False
        Me.grpDetails.Text = "Alarm Details"
        '
        'grpFacNav
        '
        Me.grpFacNav.AccessibleName = "Spatial Unit Navigation Group"
        Me.grpFacNav.Controls.Add(Me.lblCurrentFac)
        Me.grpFacNav.Controls.Add(Me.lblOutFacName)
        Me.grpFacNav.Controls.Add(Me.lblFacNum)
        Me.grpFacNav.Controls.Add(Me.ThreshFacsBindingNavigator)
        Me.grpFacNav.Location = New System.Drawing.Point(14, 197)
        Me.grpFacNav.Name = "grpFacNav"
        Me.grpFacNav.Size = New System.Drawing.Size(529, 83)
        Me.grpFacNav.TabIndex = 8
        Me.grpFacNav.TabStop = False
        Me.grpFacNav.Text = "Spatial &Unit Navigation"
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
        'btnBrowse
        '
        Me.btnBrowse.AccessibleName = "Browse Thresholds Button"
        Me.btnBrowse.Location = New System.Drawing.Point(420, 460)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(123, 23)
        Me.btnBrowse.TabIndex = 50
        Me.btnBrowse.Text = "&Browse Thresholds"
        Me.btnBrowse.UseVisualStyleBackColor = True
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
        Me.uxDBGStats.Location = New System.Drawing.Point(401, 17)
        Me.uxDBGStats.Name = "uxDBGStats"
        Me.uxDBGStats.Size = New System.Drawing.Size(156, 21)
        Me.uxDBGStats.TabIndex = 53
        Me.uxDBGStats.Text = "DEBUG-Thresholds vs stats"
        Me.uxDBGStats.UseVisualStyleBackColor = True
        Me.uxDBGStats.Visible = False
        '
        'uxUpdateButton
        '
        Me.uxUpdateButton.AccessibleName = "Update Button"
        Me.uxUpdateButton.Location = New System.Drawing.Point(337, 460)
        Me.uxUpdateButton.Name = "uxUpdateButton"
        Me.uxUpdateButton.Size = New System.Drawing.Size(75, 23)
        Me.uxUpdateButton.TabIndex = 40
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
        'ThreshFac
        '
        Me.AccessibleName = "Threshold - per-Spatial Unit Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 617)
        Me.Controls.Add(Me.ScanDynDetails)
        Me.Controls.Add(Me.uxUpdateButton)
        Me.Controls.Add(Me.uxDBGStats)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.trkStdDev)
        Me.Controls.Add(Me.grpDetails)
        Me.Controls.Add(Me.ThreshFacsDataGridView)
        Me.Controls.Add(Me.grpFacNav)
        Me.Controls.Add(Me.trkRecurrence)
        Me.Controls.Add(Me.trkPerc)
        Me.Controls.Add(Me.txtBRecurrence)
        Me.Controls.Add(Me.txtBStdDev)
        Me.Controls.Add(Me.txtBPerc)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.txtBThresh)
        Me.Controls.Add(Me.lblRecurrence)
        Me.Controls.Add(Me.lblStdDev)
        Me.Controls.Add(Me.lblThresh)
        Me.Controls.Add(Me.lblPercentile)
        Me.Name = "ThreshFac"
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.grpInfoBox, 0)
        Me.Controls.SetChildIndex(Me.lblSampleLeaf, 0)
        Me.Controls.SetChildIndex(Me.lblPercentile, 0)
        Me.Controls.SetChildIndex(Me.lblThresh, 0)
        Me.Controls.SetChildIndex(Me.lblStdDev, 0)
        Me.Controls.SetChildIndex(Me.lblRecurrence, 0)
        Me.Controls.SetChildIndex(Me.txtBThresh, 0)
        Me.Controls.SetChildIndex(Me.ToolStripContainer1, 0)
        Me.Controls.SetChildIndex(Me.txtBPerc, 0)
        Me.Controls.SetChildIndex(Me.txtBStdDev, 0)
        Me.Controls.SetChildIndex(Me.txtBRecurrence, 0)
        Me.Controls.SetChildIndex(Me.trkPerc, 0)
        Me.Controls.SetChildIndex(Me.trkRecurrence, 0)
        Me.Controls.SetChildIndex(Me.grpFacNav, 0)
        Me.Controls.SetChildIndex(Me.ThreshFacsDataGridView, 0)
        Me.Controls.SetChildIndex(Me.grpDetails, 0)
        Me.Controls.SetChildIndex(Me.trkStdDev, 0)
        Me.Controls.SetChildIndex(Me.lblDays, 0)
        Me.Controls.SetChildIndex(Me.btnBrowse, 0)
        Me.Controls.SetChildIndex(Me.uxDBGStats, 0)
        Me.Controls.SetChildIndex(Me.uxUpdateButton, 0)
        Me.Controls.SetChildIndex(Me.ScanDynDetails, 0)
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkStdDev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkRecurrence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trkPerc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptCountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThreshFacsBindingNavigator.ResumeLayout(False)
        Me.ThreshFacsBindingNavigator.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RtpDateFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RptDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        Me.grpFacNav.ResumeLayout(False)
        Me.grpFacNav.PerformLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCurrentFac As System.Windows.Forms.Label
    Friend WithEvents lblOutFacName As System.Windows.Forms.Label
    Friend WithEvents lblFacNum As System.Windows.Forms.Label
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
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents ThreshFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ThreshFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
    Friend WithEvents TableAdapterManager As AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents ThreshFacsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThreshFacsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ThreshFacsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents RptCountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptCountTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rptCountTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents RptDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RptDatesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rptDatesTableAdapter
    Friend WithEvents lblToolStripPadding As System.Windows.Forms.ToolStripLabel
    Friend WithEvents grpDetails As System.Windows.Forms.GroupBox
    Friend WithEvents grpFacNav As System.Windows.Forms.GroupBox
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents RtpDateFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RtpDateFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter
    Friend WithEvents UserChoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserChoicesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
    Friend WithEvents uxDBGStats As System.Windows.Forms.Button
    Friend WithEvents alrmDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FacDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxUpdateButton As System.Windows.Forms.Button
    Friend WithEvents ScanDynDetails As System.Windows.Forms.TextBox
End Class
