<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrowseFac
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.ThreshFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ThreshFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter()
        Me.TableAdapterManager = New AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager()
        Me.ThreshFacsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RtpDateFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RtpDateFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter()
        Me.RtpDateFacsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpInfoBox = New System.Windows.Forms.GroupBox()
        Me.txtInfoBox = New System.Windows.Forms.TextBox()
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tplHeader = New System.Windows.Forms.Label()
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter()
        Me.lblAlarms = New System.Windows.Forms.Label()
        Me.uxSpatialThreshLabel = New System.Windows.Forms.Label()
        Me.uxHelpControllName = New System.Windows.Forms.Label()
        Me.uxAlarmCount = New System.Windows.Forms.TextBox()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RtpDateFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RtpDateFacsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfoBox.SuspendLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ThreshFacsBindingSource
        '
        Me.ThreshFacsBindingSource.DataMember = "threshFacs"
        Me.ThreshFacsBindingSource.DataSource = Me.AlarmThreshDataSet2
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
        Me.ThreshFacsDataGridView.AccessibleName = "Thresholds by Spatial Unit Grid"
        Me.ThreshFacsDataGridView.AllowUserToAddRows = False
        Me.ThreshFacsDataGridView.AllowUserToDeleteRows = False
        Me.ThreshFacsDataGridView.AllowUserToOrderColumns = True
        Me.ThreshFacsDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ThreshFacsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ThreshFacsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ThreshFacsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.ThreshFacsDataGridView.DataSource = Me.ThreshFacsBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ThreshFacsDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.ThreshFacsDataGridView.Location = New System.Drawing.Point(306, 78)
        Me.ThreshFacsDataGridView.Name = "ThreshFacsDataGridView"
        Me.ThreshFacsDataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ThreshFacsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ThreshFacsDataGridView.Size = New System.Drawing.Size(474, 272)
        Me.ThreshFacsDataGridView.TabIndex = 16
        Me.ThreshFacsDataGridView.Tag = "LkAccess uxSpatialThreshLabel"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "fac"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Spatial Unit"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "perc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Percentile"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "stdDev"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Standard Deviation"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "minRecurr"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Average Recurrence"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "thresh"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Threshold"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'RtpDateFacsBindingSource
        '
        Me.RtpDateFacsBindingSource.DataMember = "fk_fac_rptDatesFaq"
        Me.RtpDateFacsBindingSource.DataSource = Me.ThreshFacsBindingSource
        '
        'RtpDateFacsTableAdapter
        '
        Me.RtpDateFacsTableAdapter.ClearBeforeFill = True
        '
        'RtpDateFacsDataGridView
        '
        Me.RtpDateFacsDataGridView.AccessibleName = "Alert Dates Grid"
        Me.RtpDateFacsDataGridView.AllowUserToAddRows = False
        Me.RtpDateFacsDataGridView.AllowUserToDeleteRows = False
        Me.RtpDateFacsDataGridView.AllowUserToOrderColumns = True
        Me.RtpDateFacsDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RtpDateFacsDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.RtpDateFacsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RtpDateFacsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.RtpDateFacsDataGridView.DataSource = Me.RtpDateFacsBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RtpDateFacsDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.RtpDateFacsDataGridView.Location = New System.Drawing.Point(13, 78)
        Me.RtpDateFacsDataGridView.Name = "RtpDateFacsDataGridView"
        Me.RtpDateFacsDataGridView.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RtpDateFacsDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.RtpDateFacsDataGridView.Size = New System.Drawing.Size(255, 455)
        Me.RtpDateFacsDataGridView.TabIndex = 10
        Me.RtpDateFacsDataGridView.Tag = "LkAccess lblAlarms"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "alrmDate"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Alert Date/Time"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "fac"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Spatial Unit"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'grpInfoBox
        '
        Me.grpInfoBox.Controls.Add(Me.txtInfoBox)
        Me.grpInfoBox.Location = New System.Drawing.Point(533, 361)
        Me.grpInfoBox.Name = "grpInfoBox"
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 172)
        Me.grpInfoBox.TabIndex = 49
        Me.grpInfoBox.TabStop = False
        Me.grpInfoBox.Text = "Click on Term to see Description &Here:"
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        Me.txtInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfoBox.Location = New System.Drawing.Point(18, 16)
        Me.txtInfoBox.Multiline = True
        Me.txtInfoBox.Name = "txtInfoBox"
        Me.txtInfoBox.ReadOnly = True
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 150)
        Me.txtInfoBox.TabIndex = 51
        '
        'GuiDescsBindingSource
        '
        Me.GuiDescsBindingSource.DataMember = "guiDescs"
        Me.GuiDescsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 539)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 50
        Me.btnClose.Text = "&Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tplHeader
        '
        Me.tplHeader.AutoSize = True
        Me.tplHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tplHeader.Location = New System.Drawing.Point(58, 25)
        Me.tplHeader.Name = "tplHeader"
        Me.tplHeader.Size = New System.Drawing.Size(374, 24)
        Me.tplHeader.TabIndex = 52
        Me.tplHeader.Text = "Spatial Units and Corresponding Alert Dates"
        '
        'GuiDescsTableAdapter
        '
        Me.GuiDescsTableAdapter.ClearBeforeFill = True
        '
        'lblAlarms
        '
        Me.lblAlarms.AccessibleName = "Alert Dates"
        Me.lblAlarms.AutoSize = True
        Me.lblAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlarms.Location = New System.Drawing.Point(9, 59)
        Me.lblAlarms.Name = "lblAlarms"
        Me.lblAlarms.Size = New System.Drawing.Size(78, 13)
        Me.lblAlarms.TabIndex = 5
        Me.lblAlarms.Text = "A&lert Dates: "
        '
        'uxSpatialThreshLabel
        '
        Me.uxSpatialThreshLabel.AccessibleName = "Thresholds by Spatial Unit"
        Me.uxSpatialThreshLabel.AutoSize = True
        Me.uxSpatialThreshLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uxSpatialThreshLabel.Location = New System.Drawing.Point(302, 60)
        Me.uxSpatialThreshLabel.Name = "uxSpatialThreshLabel"
        Me.uxSpatialThreshLabel.Size = New System.Drawing.Size(156, 13)
        Me.uxSpatialThreshLabel.TabIndex = 15
        Me.uxSpatialThreshLabel.Text = "Thresholds by Spatial &Unit"
        '
        'uxHelpControllName
        '
        Me.uxHelpControllName.AutoSize = True
        Me.uxHelpControllName.Location = New System.Drawing.Point(664, 544)
        Me.uxHelpControllName.Name = "uxHelpControllName"
        Me.uxHelpControllName.Size = New System.Drawing.Size(96, 13)
        Me.uxHelpControllName.TabIndex = 55
        Me.uxHelpControllName.Text = "Help Control Name"
        '
        'uxAlarmCount
        '
        Me.uxAlarmCount.AccessibleName = "Alarm Count "
        Me.uxAlarmCount.Location = New System.Drawing.Point(86, 56)
        Me.uxAlarmCount.Name = "uxAlarmCount"
        Me.uxAlarmCount.Size = New System.Drawing.Size(26, 20)
        Me.uxAlarmCount.TabIndex = 6
        Me.uxAlarmCount.Tag = "LkAccess lblAlarms"
        '
        'BrowseFac
        '
        Me.AccessibleName = "Browse Spatial Units Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 562)
        Me.Controls.Add(Me.uxAlarmCount)
        Me.Controls.Add(Me.uxHelpControllName)
        Me.Controls.Add(Me.uxSpatialThreshLabel)
        Me.Controls.Add(Me.lblAlarms)
        Me.Controls.Add(Me.tplHeader)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpInfoBox)
        Me.Controls.Add(Me.RtpDateFacsDataGridView)
        Me.Controls.Add(Me.ThreshFacsDataGridView)
        Me.Name = "BrowseFac"
        Me.Text = "Browse Spatial Units"
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RtpDateFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RtpDateFacsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents ThreshFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ThreshFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
    Friend WithEvents TableAdapterManager As AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents ThreshFacsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RtpDateFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RtpDateFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.rtpDateFacsTableAdapter
    Friend WithEvents RtpDateFacsDataGridView As System.Windows.Forms.DataGridView
    Protected Friend WithEvents grpInfoBox As System.Windows.Forms.GroupBox
    Protected Friend WithEvents txtInfoBox As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Protected WithEvents tplHeader As System.Windows.Forms.Label
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents lblAlarms As System.Windows.Forms.Label
    Friend WithEvents uxSpatialThreshLabel As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents uxHelpControllName As System.Windows.Forms.Label
    Friend WithEvents uxAlarmCount As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
