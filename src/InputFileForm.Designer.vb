<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputFileForm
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImportPopUpLabel = New System.Windows.Forms.Label()
        Me.DelimterDropDown = New System.Windows.Forms.ComboBox()
        Me.DelimiterLabel = New System.Windows.Forms.Label()
        Me.HdrLabel = New System.Windows.Forms.Label()
        Me.DateColLabel = New System.Windows.Forms.Label()
        Me.HdrDropDown = New System.Windows.Forms.ComboBox()
        Me.DateColDropDown = New System.Windows.Forms.ComboBox()
        Me.WizardLabel = New System.Windows.Forms.Label()
        Me.TimeColLabel = New System.Windows.Forms.Label()
        Me.TimeColDropDown = New System.Windows.Forms.ComboBox()
        Me.ProcessButton = New System.Windows.Forms.Button()
        Me.FacilityColLabel = New System.Windows.Forms.Label()
        Me.FacilityColDropDown = New System.Windows.Forms.ComboBox()
        Me.dataImportDisplay = New System.Windows.Forms.DataGridView()
        Me.lblImportDisplay = New System.Windows.Forms.Label()
        Me.UpdateButton = New System.Windows.Forms.Button()
        Me.CountColLabel = New System.Windows.Forms.Label()
        Me.CountColDropDown = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblSelDisp = New System.Windows.Forms.Label()
        Me.dataSelDisp = New System.Windows.Forms.DataGridView()
        Me.prgProcess = New System.Windows.Forms.ProgressBar()
        Me.grpFileStruct = New System.Windows.Forms.GroupBox()
        Me.txtInfoBox = New System.Windows.Forms.TextBox()
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.grpInfoBox = New System.Windows.Forms.GroupBox()
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter()
        Me.txtFname = New System.Windows.Forms.Label()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.uxHelpControllName = New System.Windows.Forms.Label()
        CType(Me.dataImportDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dataSelDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFileStruct.SuspendLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfoBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImportPopUpLabel
        '
        Me.ImportPopUpLabel.AutoSize = True
        Me.ImportPopUpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportPopUpLabel.Location = New System.Drawing.Point(179, 9)
        Me.ImportPopUpLabel.Name = "ImportPopUpLabel"
        Me.ImportPopUpLabel.Size = New System.Drawing.Size(126, 18)
        Me.ImportPopUpLabel.TabIndex = 0
        Me.ImportPopUpLabel.Text = " Input File Form"
        Me.ImportPopUpLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DelimterDropDown
        '
        Me.DelimterDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DelimterDropDown.FormattingEnabled = True
        Me.DelimterDropDown.Items.AddRange(New Object() {"Comma", "Tab", "Single Line", "Excel"})
        Me.DelimterDropDown.Location = New System.Drawing.Point(138, 23)
        Me.DelimterDropDown.Name = "DelimterDropDown"
        Me.DelimterDropDown.Size = New System.Drawing.Size(82, 21)
        Me.DelimterDropDown.TabIndex = 1
        Me.DelimterDropDown.Tag = "LkAccess DelimiterLabel"
        '
        'DelimiterLabel
        '
        Me.DelimiterLabel.AutoSize = True
        Me.DelimiterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelimiterLabel.Location = New System.Drawing.Point(4, 25)
        Me.DelimiterLabel.Name = "DelimiterLabel"
        Me.DelimiterLabel.Size = New System.Drawing.Size(82, 13)
        Me.DelimiterLabel.TabIndex = 7
        Me.DelimiterLabel.Text = "&File delimiter:"
        '
        'HdrLabel
        '
        Me.HdrLabel.AutoSize = True
        Me.HdrLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HdrLabel.Location = New System.Drawing.Point(4, 55)
        Me.HdrLabel.Name = "HdrLabel"
        Me.HdrLabel.Size = New System.Drawing.Size(128, 13)
        Me.HdrLabel.TabIndex = 8
        Me.HdrLabel.Text = "&Headers on first row?"
        '
        'DateColLabel
        '
        Me.DateColLabel.AutoSize = True
        Me.DateColLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateColLabel.Location = New System.Drawing.Point(11, 26)
        Me.DateColLabel.Name = "DateColLabel"
        Me.DateColLabel.Size = New System.Drawing.Size(79, 13)
        Me.DateColLabel.TabIndex = 9
        Me.DateColLabel.Text = "Event &dates:"
        '
        'HdrDropDown
        '
        Me.HdrDropDown.AutoCompleteCustomSource.AddRange(New String() {"Yes", "No"})
        Me.HdrDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HdrDropDown.FormattingEnabled = True
        Me.HdrDropDown.Items.AddRange(New Object() {"Yes", "No"})
        Me.HdrDropDown.Location = New System.Drawing.Point(138, 52)
        Me.HdrDropDown.Name = "HdrDropDown"
        Me.HdrDropDown.Size = New System.Drawing.Size(82, 21)
        Me.HdrDropDown.TabIndex = 2
        Me.HdrDropDown.Tag = "LkAccess HdrLabel"
        '
        'DateColDropDown
        '
        Me.DateColDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DateColDropDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateColDropDown.FormattingEnabled = True
        Me.DateColDropDown.Location = New System.Drawing.Point(92, 22)
        Me.DateColDropDown.Name = "DateColDropDown"
        Me.DateColDropDown.Size = New System.Drawing.Size(51, 21)
        Me.DateColDropDown.TabIndex = 15
        Me.DateColDropDown.Tag = "LkAccess DateColLabel"
        '
        'WizardLabel
        '
        Me.WizardLabel.AutoSize = True
        Me.WizardLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WizardLabel.Location = New System.Drawing.Point(24, 32)
        Me.WizardLabel.Name = "WizardLabel"
        Me.WizardLabel.Size = New System.Drawing.Size(0, 13)
        Me.WizardLabel.TabIndex = 12
        '
        'TimeColLabel
        '
        Me.TimeColLabel.AutoSize = True
        Me.TimeColLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeColLabel.Location = New System.Drawing.Point(152, 26)
        Me.TimeColLabel.Name = "TimeColLabel"
        Me.TimeColLabel.Size = New System.Drawing.Size(77, 13)
        Me.TimeColLabel.TabIndex = 13
        Me.TimeColLabel.Text = "Event t&imes:"
        '
        'TimeColDropDown
        '
        Me.TimeColDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TimeColDropDown.FormattingEnabled = True
        Me.TimeColDropDown.Items.AddRange(New Object() {"none"})
        Me.TimeColDropDown.Location = New System.Drawing.Point(238, 22)
        Me.TimeColDropDown.Name = "TimeColDropDown"
        Me.TimeColDropDown.Size = New System.Drawing.Size(51, 21)
        Me.TimeColDropDown.TabIndex = 25
        Me.TimeColDropDown.Tag = "LkAccess TimeColLabel"
        '
        'ProcessButton
        '
        Me.ProcessButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessButton.Location = New System.Drawing.Point(454, 464)
        Me.ProcessButton.Name = "ProcessButton"
        Me.ProcessButton.Size = New System.Drawing.Size(75, 23)
        Me.ProcessButton.TabIndex = 40
        Me.ProcessButton.Text = "&Process"
        Me.ProcessButton.UseVisualStyleBackColor = True
        '
        'FacilityColLabel
        '
        Me.FacilityColLabel.AllowDrop = True
        Me.FacilityColLabel.AutoSize = True
        Me.FacilityColLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FacilityColLabel.Location = New System.Drawing.Point(10, 55)
        Me.FacilityColLabel.Name = "FacilityColLabel"
        Me.FacilityColLabel.Size = New System.Drawing.Size(81, 13)
        Me.FacilityColLabel.TabIndex = 16
        Me.FacilityColLabel.Text = "Spatial &units:"
        '
        'FacilityColDropDown
        '
        Me.FacilityColDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FacilityColDropDown.FormattingEnabled = True
        Me.FacilityColDropDown.Items.AddRange(New Object() {"none"})
        Me.FacilityColDropDown.Location = New System.Drawing.Point(94, 52)
        Me.FacilityColDropDown.Name = "FacilityColDropDown"
        Me.FacilityColDropDown.Size = New System.Drawing.Size(51, 21)
        Me.FacilityColDropDown.TabIndex = 20
        Me.FacilityColDropDown.Tag = "LkAccess FacilityColLabel"
        '
        'dataImportDisplay
        '
        Me.dataImportDisplay.AllowUserToAddRows = False
        Me.dataImportDisplay.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataImportDisplay.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dataImportDisplay.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataImportDisplay.DefaultCellStyle = DataGridViewCellStyle8
        Me.dataImportDisplay.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dataImportDisplay.Location = New System.Drawing.Point(19, 199)
        Me.dataImportDisplay.Name = "dataImportDisplay"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataImportDisplay.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dataImportDisplay.Size = New System.Drawing.Size(512, 108)
        Me.dataImportDisplay.TabIndex = 5
        Me.dataImportDisplay.Tag = "LkAccess lblImportDisplay"
        '
        'lblImportDisplay
        '
        Me.lblImportDisplay.AllowDrop = True
        Me.lblImportDisplay.AutoSize = True
        Me.lblImportDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImportDisplay.Location = New System.Drawing.Point(16, 177)
        Me.lblImportDisplay.Name = "lblImportDisplay"
        Me.lblImportDisplay.Size = New System.Drawing.Size(81, 13)
        Me.lblImportDisplay.TabIndex = 19
        Me.lblImportDisplay.Text = "File Co&ntents"
        '
        'UpdateButton
        '
        Me.UpdateButton.Location = New System.Drawing.Point(454, 171)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(75, 23)
        Me.UpdateButton.TabIndex = 35
        Me.UpdateButton.Text = "&Update"
        Me.UpdateButton.UseVisualStyleBackColor = True
        '
        'CountColLabel
        '
        Me.CountColLabel.AutoSize = True
        Me.CountColLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountColLabel.Location = New System.Drawing.Point(152, 55)
        Me.CountColLabel.Name = "CountColLabel"
        Me.CountColLabel.Size = New System.Drawing.Size(86, 13)
        Me.CountColLabel.TabIndex = 21
        Me.CountColLabel.Text = "Event c&ounts:"
        '
        'CountColDropDown
        '
        Me.CountColDropDown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountColDropDown.FormattingEnabled = True
        Me.CountColDropDown.Items.AddRange(New Object() {"none"})
        Me.CountColDropDown.Location = New System.Drawing.Point(238, 52)
        Me.CountColDropDown.Name = "CountColDropDown"
        Me.CountColDropDown.Size = New System.Drawing.Size(51, 21)
        Me.CountColDropDown.TabIndex = 30
        Me.CountColDropDown.Tag = "LkAccess CountColLabel"
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleName = "Columns Group"
        Me.GroupBox1.Controls.Add(Me.DateColDropDown)
        Me.GroupBox1.Controls.Add(Me.CountColLabel)
        Me.GroupBox1.Controls.Add(Me.CountColDropDown)
        Me.GroupBox1.Controls.Add(Me.DateColLabel)
        Me.GroupBox1.Controls.Add(Me.TimeColDropDown)
        Me.GroupBox1.Controls.Add(Me.TimeColLabel)
        Me.GroupBox1.Controls.Add(Me.FacilityColDropDown)
        Me.GroupBox1.Controls.Add(Me.FacilityColLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(235, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 90)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Columns"
        '
        'lblSelDisp
        '
        Me.lblSelDisp.AllowDrop = True
        Me.lblSelDisp.AutoSize = True
        Me.lblSelDisp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelDisp.Location = New System.Drawing.Point(16, 316)
        Me.lblSelDisp.Name = "lblSelDisp"
        Me.lblSelDisp.Size = New System.Drawing.Size(108, 13)
        Me.lblSelDisp.TabIndex = 25
        Me.lblSelDisp.Text = "Selected Colu&mns"
        '
        'dataSelDisp
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataSelDisp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dataSelDisp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dataSelDisp.DefaultCellStyle = DataGridViewCellStyle11
        Me.dataSelDisp.Location = New System.Drawing.Point(19, 338)
        Me.dataSelDisp.Name = "dataSelDisp"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dataSelDisp.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dataSelDisp.Size = New System.Drawing.Size(512, 108)
        Me.dataSelDisp.TabIndex = 10
        Me.dataSelDisp.Tag = "LkAccess lblSelDisp"
        '
        'prgProcess
        '
        Me.prgProcess.Location = New System.Drawing.Point(19, 464)
        Me.prgProcess.Name = "prgProcess"
        Me.prgProcess.Size = New System.Drawing.Size(431, 23)
        Me.prgProcess.TabIndex = 28
        '
        'grpFileStruct
        '
        Me.grpFileStruct.AccessibleName = "File Structure Group"
        Me.grpFileStruct.Controls.Add(Me.DelimterDropDown)
        Me.grpFileStruct.Controls.Add(Me.DelimiterLabel)
        Me.grpFileStruct.Controls.Add(Me.HdrLabel)
        Me.grpFileStruct.Controls.Add(Me.HdrDropDown)
        Me.grpFileStruct.Location = New System.Drawing.Point(3, 48)
        Me.grpFileStruct.Name = "grpFileStruct"
        Me.grpFileStruct.Size = New System.Drawing.Size(226, 90)
        Me.grpFileStruct.TabIndex = 0
        Me.grpFileStruct.TabStop = False
        Me.grpFileStruct.Text = "&File Structure"
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        Me.txtInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfoBox.Location = New System.Drawing.Point(14, 17)
        Me.txtInfoBox.Multiline = True
        Me.txtInfoBox.Name = "txtInfoBox"
        Me.txtInfoBox.ReadOnly = True
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 150)
        Me.txtInfoBox.TabIndex = 45
        '
        'GuiDescsBindingSource
        '
        Me.GuiDescsBindingSource.DataMember = "guiDescs"
        Me.GuiDescsBindingSource.DataSource = Me.AlarmThreshDataSet2
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpInfoBox
        '
        Me.grpInfoBox.Controls.Add(Me.txtInfoBox)
        Me.grpInfoBox.Location = New System.Drawing.Point(537, 277)
        Me.grpInfoBox.Name = "grpInfoBox"
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 172)
        Me.grpInfoBox.TabIndex = 44
        Me.grpInfoBox.TabStop = False
        Me.grpInfoBox.Text = "Click on Term to see Description &Here:"
        '
        'GuiDescsTableAdapter
        '
        Me.GuiDescsTableAdapter.ClearBeforeFill = True
        '
        'txtFname
        '
        Me.txtFname.AccessibleName = "File name output"
        Me.txtFname.AutoSize = True
        Me.txtFname.Location = New System.Drawing.Point(92, 150)
        Me.txtFname.Name = "txtFname"
        Me.txtFname.Size = New System.Drawing.Size(67, 13)
        Me.txtFname.TabIndex = 10
        Me.txtFname.Tag = "           "
        Me.txtFname.Text = "                    "
        '
        'FileNameLabel
        '
        Me.FileNameLabel.AccessibleName = "File name Label"
        Me.FileNameLabel.AutoSize = True
        Me.FileNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.Location = New System.Drawing.Point(7, 150)
        Me.FileNameLabel.Name = "FileNameLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(65, 13)
        Me.FileNameLabel.TabIndex = 52
        Me.FileNameLabel.Text = "Fil&e name:"
        '
        'uxHelpControllName
        '
        Me.uxHelpControllName.AutoSize = True
        Me.uxHelpControllName.Location = New System.Drawing.Point(664, 469)
        Me.uxHelpControllName.Name = "uxHelpControllName"
        Me.uxHelpControllName.Size = New System.Drawing.Size(96, 13)
        Me.uxHelpControllName.TabIndex = 53
        Me.uxHelpControllName.Text = "Help Control Name"
        '
        'InputFileForm
        '
        Me.AccessibleName = "Input File Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 513)
        Me.Controls.Add(Me.uxHelpControllName)
        Me.Controls.Add(Me.txtFname)
        Me.Controls.Add(Me.grpInfoBox)
        Me.Controls.Add(Me.grpFileStruct)
        Me.Controls.Add(Me.FileNameLabel)
        Me.Controls.Add(Me.prgProcess)
        Me.Controls.Add(Me.lblSelDisp)
        Me.Controls.Add(Me.dataSelDisp)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UpdateButton)
        Me.Controls.Add(Me.lblImportDisplay)
        Me.Controls.Add(Me.dataImportDisplay)
        Me.Controls.Add(Me.ProcessButton)
        Me.Controls.Add(Me.WizardLabel)
        Me.Controls.Add(Me.ImportPopUpLabel)
        Me.Name = "InputFileForm"
        Me.Text = "Input File"
        CType(Me.dataImportDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dataSelDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFileStruct.ResumeLayout(False)
        Me.grpFileStruct.PerformLayout()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImportPopUpLabel As System.Windows.Forms.Label
    Friend WithEvents DelimiterLabel As System.Windows.Forms.Label
    Friend WithEvents HdrLabel As System.Windows.Forms.Label
    Public WithEvents DelimterDropDown As System.Windows.Forms.ComboBox
    Public WithEvents HdrDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents WizardLabel As System.Windows.Forms.Label
    Friend WithEvents TimeColLabel As System.Windows.Forms.Label
    Public WithEvents DateColDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents DateColLabel As System.Windows.Forms.Label
    Public WithEvents TimeColDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents ProcessButton As System.Windows.Forms.Button
    Friend WithEvents FacilityColLabel As System.Windows.Forms.Label
    Public WithEvents FacilityColDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents dataImportDisplay As System.Windows.Forms.DataGridView
    Friend WithEvents lblImportDisplay As System.Windows.Forms.Label
    Friend WithEvents UpdateButton As System.Windows.Forms.Button
    Friend WithEvents CountColLabel As System.Windows.Forms.Label
    Public WithEvents CountColDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSelDisp As System.Windows.Forms.Label
    Friend WithEvents dataSelDisp As System.Windows.Forms.DataGridView
    Friend WithEvents prgProcess As System.Windows.Forms.ProgressBar
    Friend WithEvents grpFileStruct As System.Windows.Forms.GroupBox
    Friend WithEvents txtInfoBox As System.Windows.Forms.TextBox
    Friend WithEvents grpInfoBox As System.Windows.Forms.GroupBox
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents txtFname As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents uxHelpControllName As System.Windows.Forms.Label
End Class
