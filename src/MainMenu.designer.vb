Partial Class MainMenu : Inherits WorkTemplate

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim lblSourceFacility As System.Windows.Forms.Label
        Me.ImpFileButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImportFile = New System.Windows.Forms.TextBox()
        Me.ImpFileLabel = New System.Windows.Forms.Label()
        Me.FileContentsLabel = New System.Windows.Forms.Label()
        Me.ImportFileName = New System.Windows.Forms.TextBox()
        Me.UserChoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.ImportFileDirectory = New System.Windows.Forms.TextBox()
        Me.InputFileExtension = New System.Windows.Forms.TextBox()
        Me.ImpFileDirLabel = New System.Windows.Forms.Label()
        Me.ImpFileNameLabel = New System.Windows.Forms.Label()
        Me.ImpFileExtLabel = New System.Windows.Forms.Label()
        Me.parseDisplay = New System.Windows.Forms.DataGridView()
        Me.chkSamples = New System.Windows.Forms.CheckBox()
        Me.chkTstFacility = New System.Windows.Forms.CheckBox()
        Me.UserChoicesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter()
        Me.TableAdapterManager = New AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager()
        Me.lblErrs = New System.Windows.Forms.Label()
        Me.dataErrs = New System.Windows.Forms.DataGridView()
        Me.grpAnlyType = New System.Windows.Forms.GroupBox()
        Me.grpInput = New System.Windows.Forms.GroupBox()
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter()
        Me.GuiDescsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserChoicesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SrcLeafTextBox = New System.Windows.Forms.TextBox()
        Me.lblProcStatus = New System.Windows.Forms.Label()
        Me.prgProcess = New System.Windows.Forms.ProgressBar()
        lblSourceFacility = New System.Windows.Forms.Label()
        Me.grpInfoBox.SuspendLayout()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.parseDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dataErrs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInput.SuspendLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuiDescsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserChoicesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSourceFacility
        '
        lblSourceFacility.AutoSize = True
        lblSourceFacility.Location = New System.Drawing.Point(456, 492)
        lblSourceFacility.Name = "SrcLeafLabel"
        lblSourceFacility.Size = New System.Drawing.Size(48, 13)
        lblSourceFacility.TabIndex = 50
        lblSourceFacility.Text = "src Leaf:"
        '
        'lblSampleLeaf
        '
        Me.lblSampleLeaf.TabIndex = 55
        '
        'grpInfoBox
        '
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 139)
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BackColor = System.Drawing.Color.MistyRose
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 117)
        '
        'tplHeader
        '
        Me.tplHeader.AccessibleName = "Gather Data Form"
        Me.tplHeader.Size = New System.Drawing.Size(113, 24)
        Me.tplHeader.Text = "Gather Data "
        '
        'ImpFileButton
        '
        Me.ImpFileButton.AccessibleName = "Choose File Button"
        Me.ImpFileButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpFileButton.Location = New System.Drawing.Point(5, 16)
        Me.ImpFileButton.Name = "ImpFileButton"
        Me.ImpFileButton.Size = New System.Drawing.Size(91, 23)
        Me.ImpFileButton.TabIndex = 0
        Me.ImpFileButton.Text = "&Choose File"
        Me.ImpFileButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImportFile
        '
        Me.ImportFile.AccessibleName = "Selected file output"
        Me.ImportFile.Location = New System.Drawing.Point(301, 18)
        Me.ImportFile.Name = "ImportFile"
        Me.ImportFile.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.ImportFile.Size = New System.Drawing.Size(216, 20)
        Me.ImportFile.TabIndex = 6
        Me.ImportFile.Tag = "LkAccess ImpFileLabel"
        '
        'ImpFileLabel
        '
        Me.ImpFileLabel.AccessibleName = "Selected file"
        Me.ImpFileLabel.AutoSize = True
        Me.ImpFileLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpFileLabel.Location = New System.Drawing.Point(214, 21)
        Me.ImpFileLabel.Name = "ImpFileLabel"
        Me.ImpFileLabel.Size = New System.Drawing.Size(82, 13)
        Me.ImpFileLabel.TabIndex = 5
        Me.ImpFileLabel.Text = "Selected &file:"
        '
        'FileContentsLabel
        '
        Me.FileContentsLabel.AccessibleName = "Parsed Contents"
        Me.FileContentsLabel.AutoSize = True
        Me.FileContentsLabel.BackColor = System.Drawing.Color.Transparent
        Me.FileContentsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileContentsLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FileContentsLabel.Location = New System.Drawing.Point(13, 98)
        Me.FileContentsLabel.Name = "FileContentsLabel"
        Me.FileContentsLabel.Size = New System.Drawing.Size(100, 13)
        Me.FileContentsLabel.TabIndex = 10
        Me.FileContentsLabel.Text = "&Parsed Contents"
        '
        'ImportFileName
        '
        Me.ImportFileName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserChoicesBindingSource, "srcLeaf", True))
        Me.ImportFileName.Enabled = False
        Me.ImportFileName.Location = New System.Drawing.Point(163, 536)
        Me.ImportFileName.Name = "ImportFileName"
        Me.ImportFileName.Size = New System.Drawing.Size(216, 20)
        Me.ImportFileName.TabIndex = 9
        Me.ImportFileName.TabStop = False
        '
        'UserChoicesBindingSource
        '
        Me.UserChoicesBindingSource.DataMember = "UserChoices"
        Me.UserChoicesBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ImportFileDirectory
        '
        Me.ImportFileDirectory.Enabled = False
        Me.ImportFileDirectory.Location = New System.Drawing.Point(163, 511)
        Me.ImportFileDirectory.Name = "ImportFileDirectory"
        Me.ImportFileDirectory.Size = New System.Drawing.Size(385, 20)
        Me.ImportFileDirectory.TabIndex = 10
        Me.ImportFileDirectory.TabStop = False
        '
        'InputFileExtension
        '
        Me.InputFileExtension.Enabled = False
        Me.InputFileExtension.Location = New System.Drawing.Point(163, 569)
        Me.InputFileExtension.Name = "InputFileExtension"
        Me.InputFileExtension.Size = New System.Drawing.Size(100, 20)
        Me.InputFileExtension.TabIndex = 11
        Me.InputFileExtension.TabStop = False
        '
        'ImpFileDirLabel
        '
        Me.ImpFileDirLabel.AutoSize = True
        Me.ImpFileDirLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpFileDirLabel.Location = New System.Drawing.Point(34, 512)
        Me.ImpFileDirLabel.Name = "ImpFileDirLabel"
        Me.ImpFileDirLabel.Size = New System.Drawing.Size(121, 13)
        Me.ImpFileDirLabel.TabIndex = 12
        Me.ImpFileDirLabel.Text = "Import File Directory"
        '
        'ImpFileNameLabel
        '
        Me.ImpFileNameLabel.AutoSize = True
        Me.ImpFileNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpFileNameLabel.Location = New System.Drawing.Point(34, 539)
        Me.ImpFileNameLabel.Name = "ImpFileNameLabel"
        Me.ImpFileNameLabel.Size = New System.Drawing.Size(102, 13)
        Me.ImpFileNameLabel.TabIndex = 13
        Me.ImpFileNameLabel.Text = "Import File Name"
        '
        'ImpFileExtLabel
        '
        Me.ImpFileExtLabel.AutoSize = True
        Me.ImpFileExtLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpFileExtLabel.Location = New System.Drawing.Point(35, 568)
        Me.ImpFileExtLabel.Name = "ImpFileExtLabel"
        Me.ImpFileExtLabel.Size = New System.Drawing.Size(125, 13)
        Me.ImpFileExtLabel.TabIndex = 14
        Me.ImpFileExtLabel.Text = "Import File Extension"
        '
        'parseDisplay
        '
        Me.parseDisplay.AccessibleName = "Parsed Contents Grid"
        Me.parseDisplay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.parseDisplay.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.parseDisplay.Location = New System.Drawing.Point(17, 114)
        Me.parseDisplay.Name = "parseDisplay"
        Me.parseDisplay.Size = New System.Drawing.Size(256, 164)
        Me.parseDisplay.TabIndex = 11
        Me.parseDisplay.Tag = "LkAccess FileContentsLabel"
        '
        'chkSamples
        '
        Me.chkSamples.AccessibleName = "Use Samples Checkbox"
        Me.chkSamples.AutoSize = True
        Me.chkSamples.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.UserChoicesBindingSource, "sampleName", True))
        Me.chkSamples.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSamples.Location = New System.Drawing.Point(102, 20)
        Me.chkSamples.Name = "chkSamples"
        Me.chkSamples.Size = New System.Drawing.Size(99, 17)
        Me.chkSamples.TabIndex = 3
        Me.chkSamples.Text = "Use Sa&mples"
        Me.chkSamples.UseVisualStyleBackColor = True
        '
        'chkTstFacility
        '
        Me.chkTstFacility.AccessibleName = "Same Threshold Across Spatial Units"
        Me.chkTstFacility.AutoSize = True
        Me.chkTstFacility.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTstFacility.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.chkTstFacility.Location = New System.Drawing.Point(7, 484)
        Me.chkTstFacility.Name = "chkTstFacility"
        Me.chkTstFacility.Size = New System.Drawing.Size(66, 17)
        Me.chkTstFacility.TabIndex = 22
        Me.chkTstFacility.TabStop = False
        Me.chkTstFacility.Text = "tstFacility"
        Me.chkTstFacility.UseVisualStyleBackColor = True
        Me.chkTstFacility.Visible = False
        '
        'UserChoicesTableAdapter
        '
        Me.UserChoicesTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.threshFacsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserChoicesTableAdapter = Me.UserChoicesTableAdapter
        '
        'lblErrs
        '
        Me.lblErrs.AccessibleName = "Data Import Errors"
        Me.lblErrs.AllowDrop = True
        Me.lblErrs.AutoSize = True
        Me.lblErrs.BackColor = System.Drawing.Color.Transparent
        Me.lblErrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrs.Location = New System.Drawing.Point(292, 98)
        Me.lblErrs.Name = "lblErrs"
        Me.lblErrs.Size = New System.Drawing.Size(110, 13)
        Me.lblErrs.TabIndex = 15
        Me.lblErrs.Text = "Data Import &Errors"
        '
        'dataErrs
        '
        Me.dataErrs.AccessibleName = "Data Import Errors"
        Me.dataErrs.AllowUserToAddRows = False
        Me.dataErrs.AllowUserToDeleteRows = False
        Me.dataErrs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dataErrs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dataErrs.Location = New System.Drawing.Point(296, 114)
        Me.dataErrs.Name = "dataErrs"
        Me.dataErrs.Size = New System.Drawing.Size(245, 164)
        Me.dataErrs.TabIndex = 16
        Me.dataErrs.Tag = "LkAccess lblErrs"
        '
        'grpAnlyType
        '
        Me.grpAnlyType.Location = New System.Drawing.Point(7, 286)
        Me.grpAnlyType.Name = "grpAnlyType"
        Me.grpAnlyType.Size = New System.Drawing.Size(266, 139)
        Me.grpAnlyType.TabIndex = 49
        Me.grpAnlyType.TabStop = False
        Me.grpAnlyType.Text = "Analysis Type"
        Me.grpAnlyType.Visible = False
        '
        'grpInput
        '
        Me.grpInput.AccessibleName = "Input Data Group"
        Me.grpInput.Controls.Add(Me.ImpFileButton)
        Me.grpInput.Controls.Add(Me.ImportFile)
        Me.grpInput.Controls.Add(Me.ImpFileLabel)
        Me.grpInput.Controls.Add(Me.chkSamples)
        Me.grpInput.Location = New System.Drawing.Point(7, 40)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(536, 54)
        Me.grpInput.TabIndex = 50
        Me.grpInput.TabStop = False
        Me.grpInput.Text = "&Input Data"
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
        'GuiDescsDataGridView
        '
        Me.GuiDescsDataGridView.AllowUserToAddRows = False
        Me.GuiDescsDataGridView.AutoGenerateColumns = False
        Me.GuiDescsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GuiDescsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.GuiDescsDataGridView.DataSource = Me.GuiDescsBindingSource
        Me.GuiDescsDataGridView.Location = New System.Drawing.Point(281, 331)
        Me.GuiDescsDataGridView.Name = "GuiDescsDataGridView"
        Me.GuiDescsDataGridView.Size = New System.Drawing.Size(267, 63)
        Me.GuiDescsDataGridView.TabIndex = 50
        Me.GuiDescsDataGridView.TabStop = False
        Me.GuiDescsDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "label"
        Me.DataGridViewTextBoxColumn1.HeaderText = "label"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Desc"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Desc"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'UserChoicesBindingSource1
        '
        Me.UserChoicesBindingSource1.DataMember = "UserChoices"
        Me.UserChoicesBindingSource1.DataSource = Me.AlarmThreshDataSet2
        '
        'SrcLeafTextBox
        '
        Me.SrcLeafTextBox.Location = New System.Drawing.Point(510, 489)
        Me.SrcLeafTextBox.Name = "SrcLeafTextBox"
        Me.SrcLeafTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SrcLeafTextBox.TabIndex = 51
        Me.SrcLeafTextBox.TabStop = False
        '
        'lblProcStatus
        '
        Me.lblProcStatus.AccessibleName = "Progress"
        Me.lblProcStatus.AutoSize = True
        Me.lblProcStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcStatus.Location = New System.Drawing.Point(13, 435)
        Me.lblProcStatus.Name = "lblProcStatus"
        Me.lblProcStatus.Size = New System.Drawing.Size(56, 13)
        Me.lblProcStatus.TabIndex = 28
        Me.lblProcStatus.Text = "Progress"
        '
        'prgProcess
        '
        Me.prgProcess.AccessibleName = "Progress bar"
        Me.prgProcess.Location = New System.Drawing.Point(75, 435)
        Me.prgProcess.Name = "prgProcess"
        Me.prgProcess.Size = New System.Drawing.Size(466, 23)
        Me.prgProcess.TabIndex = 10
        '
        'MainMenu
        '
        Me.AccessibleName = "Main Menu Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(684, 609)
        Me.Controls.Add(Me.prgProcess)
        Me.Controls.Add(Me.lblProcStatus)
        Me.Controls.Add(lblSourceFacility)
        Me.Controls.Add(Me.SrcLeafTextBox)
        Me.Controls.Add(Me.GuiDescsDataGridView)
        Me.Controls.Add(Me.grpInput)
        Me.Controls.Add(Me.grpAnlyType)
        Me.Controls.Add(Me.lblErrs)
        Me.Controls.Add(Me.dataErrs)
        Me.Controls.Add(Me.chkTstFacility)
        Me.Controls.Add(Me.parseDisplay)
        Me.Controls.Add(Me.ImpFileExtLabel)
        Me.Controls.Add(Me.ImpFileNameLabel)
        Me.Controls.Add(Me.ImpFileDirLabel)
        Me.Controls.Add(Me.InputFileExtension)
        Me.Controls.Add(Me.ImportFileDirectory)
        Me.Controls.Add(Me.FileContentsLabel)
        Me.Controls.Add(Me.ImportFileName)
        Me.Name = "MainMenu"
        Me.Text = "CCS Threshold Determination Tool"
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.grpInfoBox, 0)
        Me.Controls.SetChildIndex(Me.lblSampleLeaf, 0)
        Me.Controls.SetChildIndex(Me.ImportFileName, 0)
        Me.Controls.SetChildIndex(Me.FileContentsLabel, 0)
        Me.Controls.SetChildIndex(Me.ImportFileDirectory, 0)
        Me.Controls.SetChildIndex(Me.InputFileExtension, 0)
        Me.Controls.SetChildIndex(Me.ImpFileDirLabel, 0)
        Me.Controls.SetChildIndex(Me.ImpFileNameLabel, 0)
        Me.Controls.SetChildIndex(Me.ImpFileExtLabel, 0)
        Me.Controls.SetChildIndex(Me.parseDisplay, 0)
        Me.Controls.SetChildIndex(Me.chkTstFacility, 0)
        Me.Controls.SetChildIndex(Me.dataErrs, 0)
        Me.Controls.SetChildIndex(Me.lblErrs, 0)
        Me.Controls.SetChildIndex(Me.grpAnlyType, 0)
        Me.Controls.SetChildIndex(Me.grpInput, 0)
        Me.Controls.SetChildIndex(Me.GuiDescsDataGridView, 0)
        Me.Controls.SetChildIndex(Me.SrcLeafTextBox, 0)
        Me.Controls.SetChildIndex(lblSourceFacility, 0)
        Me.Controls.SetChildIndex(Me.lblProcStatus, 0)
        Me.Controls.SetChildIndex(Me.prgProcess, 0)
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.parseDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dataErrs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInput.ResumeLayout(False)
        Me.grpInput.PerformLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuiDescsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserChoicesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImpFileButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImportFile As System.Windows.Forms.TextBox
    Friend WithEvents ImpFileLabel As System.Windows.Forms.Label
    Friend WithEvents FileContentsLabel As System.Windows.Forms.Label
    Friend WithEvents ImportFileName As System.Windows.Forms.TextBox
    Friend WithEvents ImportFileDirectory As System.Windows.Forms.TextBox
End Class
