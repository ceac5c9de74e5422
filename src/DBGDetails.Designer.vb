<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DBGDetails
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
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.ThreshFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ThreshFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter()
        Me.TableAdapterManager = New AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager()
        Me.CalcThreshFacsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalcThreshFacsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter()
        Me.CalcThreshFacsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpInfoBox.SuspendLayout()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcThreshFacsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpInfoBox
        '
        Me.grpInfoBox.Location = New System.Drawing.Point(276, 406)
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 77)
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BackColor = System.Drawing.Color.AliceBlue
        Me.txtInfoBox.Location = New System.Drawing.Point(6, 12)
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 59)
        Me.txtInfoBox.Text = "Shows the underlying thresholds per spatial unit or 'fac' and their related stats" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Close and reopen to refresh stats (say after a change in scan windo" & _
            "w or file processed.)"
        '
        'tplHeader
        '
        Me.tplHeader.Size = New System.Drawing.Size(171, 24)
        Me.tplHeader.Text = "Threshold Statistics"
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
        'CalcThreshFacsBindingSource
        '
        Me.CalcThreshFacsBindingSource.DataMember = "calcThreshFacs"
        Me.CalcThreshFacsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'CalcThreshFacsTableAdapter
        '
        Me.CalcThreshFacsTableAdapter.ClearBeforeFill = True
        '
        'CalcThreshFacsDataGridView
        '
        Me.CalcThreshFacsDataGridView.AllowUserToAddRows = False
        Me.CalcThreshFacsDataGridView.AllowUserToDeleteRows = False
        Me.CalcThreshFacsDataGridView.AutoGenerateColumns = False
        Me.CalcThreshFacsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CalcThreshFacsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn5})
        Me.CalcThreshFacsDataGridView.DataSource = Me.CalcThreshFacsBindingSource
        Me.CalcThreshFacsDataGridView.Location = New System.Drawing.Point(11, 40)
        Me.CalcThreshFacsDataGridView.Name = "CalcThreshFacsDataGridView"
        Me.CalcThreshFacsDataGridView.ReadOnly = True
        Me.CalcThreshFacsDataGridView.Size = New System.Drawing.Size(540, 360)
        Me.CalcThreshFacsDataGridView.TabIndex = 49
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "fac"
        Me.DataGridViewTextBoxColumn1.HeaderText = "spatial unit"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 265
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "thresh"
        Me.DataGridViewTextBoxColumn2.HeaderText = "thresh"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "perc1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "pcentile"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "stdDev1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "stddev"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "minRecurr"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Recurrence"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DBGDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(563, 524)
        Me.ControlBox = True
        Me.Controls.Add(Me.CalcThreshFacsDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.HelpButton = True
        Me.Name = "DBGDetails"
        Me.Text = "Threshold Stats - DEBUG"
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.lblSampleLeaf, 0)
        Me.Controls.SetChildIndex(Me.grpInfoBox, 0)
        Me.Controls.SetChildIndex(Me.CalcThreshFacsDataGridView, 0)
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcThreshFacsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalcThreshFacsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents ThreshFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ThreshFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.threshFacsTableAdapter
    Friend WithEvents TableAdapterManager As AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents CalcThreshFacsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalcThreshFacsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.calcThreshFacsTableAdapter
    Friend WithEvents CalcThreshFacsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
