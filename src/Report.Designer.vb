<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report
    Inherits WorkTemplate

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
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
        Me.Button1 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.lblNameFileStatus = New System.Windows.Forms.Label
        Me.lblNameFileLocation = New System.Windows.Forms.Label
        Me.txtFileLocation = New System.Windows.Forms.TextBox
        Me.UserChoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserChoicesTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
        Me.txtFileStatus = New System.Windows.Forms.TextBox
        Me.grpInfoBox.SuspendLayout()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSampleLeaf
        '
        Me.lblSampleLeaf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserChoicesBindingSource, "srcLeaf", True))
        '
        'grpInfoBox
        '
        Me.grpInfoBox.TabIndex = 50
        '
        'txtInfoBox
        '
        Me.txtInfoBox.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        '
        'tplHeader
        '
        Me.tplHeader.Size = New System.Drawing.Size(218, 24)
        Me.tplHeader.Text = "Threshold Report Output"
        '
        'AlarmThreshDataSet2
        '
        Me.AlarmThreshDataSet2.DataSetName = "AlarmThreshDataSet2"
        Me.AlarmThreshDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Button1
        '
        Me.Button1.AccessibleName = "Save File(s) As Button"
        Me.Button1.Location = New System.Drawing.Point(40, 82)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Save &File(s) As...."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblNameFileStatus
        '
        Me.lblNameFileStatus.AccessibleName = "File status"
        Me.lblNameFileStatus.AutoSize = True
        Me.lblNameFileStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameFileStatus.Location = New System.Drawing.Point(37, 135)
        Me.lblNameFileStatus.Name = "lblNameFileStatus"
        Me.lblNameFileStatus.Size = New System.Drawing.Size(69, 13)
        Me.lblNameFileStatus.TabIndex = 5
        Me.lblNameFileStatus.Text = "F&ile status:"
        '
        'lblNameFileLocation
        '
        Me.lblNameFileLocation.AccessibleName = "File location"
        Me.lblNameFileLocation.AutoSize = True
        Me.lblNameFileLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNameFileLocation.Location = New System.Drawing.Point(37, 163)
        Me.lblNameFileLocation.Name = "lblNameFileLocation"
        Me.lblNameFileLocation.Size = New System.Drawing.Size(80, 13)
        Me.lblNameFileLocation.TabIndex = 10
        Me.lblNameFileLocation.Text = "File &location:"
        '
        'txtFileLocation
        '
        Me.txtFileLocation.AccessibleName = "File location output"
        Me.txtFileLocation.Location = New System.Drawing.Point(123, 160)
        Me.txtFileLocation.Name = "txtFileLocation"
        Me.txtFileLocation.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtFileLocation.Size = New System.Drawing.Size(262, 20)
        Me.txtFileLocation.TabIndex = 11
        Me.txtFileLocation.Tag = "LkAccess lblNameFileLocation"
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
        'txtFileStatus
        '
        Me.txtFileStatus.AccessibleName = "File status output"
        Me.txtFileStatus.Location = New System.Drawing.Point(123, 135)
        Me.txtFileStatus.Name = "txtFileStatus"
        Me.txtFileStatus.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtFileStatus.Size = New System.Drawing.Size(262, 20)
        Me.txtFileStatus.TabIndex = 6
        Me.txtFileStatus.Tag = "LkAccess lblNameFileStatus"
        '
        'Report
        '
        Me.AccessibleName = "Report Form"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(555, 524)
        Me.Controls.Add(Me.txtFileStatus)
        Me.Controls.Add(Me.txtFileLocation)
        Me.Controls.Add(Me.lblNameFileLocation)
        Me.Controls.Add(Me.lblNameFileStatus)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Report"
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.lblSampleLeaf, 0)
        Me.Controls.SetChildIndex(Me.grpInfoBox, 0)
        Me.Controls.SetChildIndex(Me.lblNameFileStatus, 0)
        Me.Controls.SetChildIndex(Me.lblNameFileLocation, 0)
        Me.Controls.SetChildIndex(Me.txtFileLocation, 0)
        Me.Controls.SetChildIndex(Me.txtFileStatus, 0)
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserChoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblNameFileStatus As System.Windows.Forms.Label
    Friend WithEvents lblNameFileLocation As System.Windows.Forms.Label
    Friend WithEvents txtFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents UserChoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserChoicesTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.UserChoicesTableAdapter
    Friend WithEvents txtFileStatus As System.Windows.Forms.TextBox
End Class
