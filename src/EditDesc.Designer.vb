<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditDesc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditDesc))
        Me.txtInfoBox = New System.Windows.Forms.TextBox()
        Me.GuiDescsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlarmThreshDataSet2 = New AlarmThresh.AlarmThreshDataSet2()
        Me.grpInfoBox = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GuiDescsTableAdapter = New AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter()
        Me.TableAdapterManager = New AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager()
        Me.GuiDescsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GuiDescsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GuiDescsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInfoBox.SuspendLayout()
        CType(Me.GuiDescsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GuiDescsBindingNavigator.SuspendLayout()
        CType(Me.GuiDescsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInfoBox
        '
        Me.txtInfoBox.AcceptsReturn = True
        Me.txtInfoBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfoBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "Desc", True))
        Me.txtInfoBox.Location = New System.Drawing.Point(14, 17)
        Me.txtInfoBox.Multiline = True
        Me.txtInfoBox.Name = "txtInfoBox"
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 150)
        Me.txtInfoBox.TabIndex = 47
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
        Me.grpInfoBox.Location = New System.Drawing.Point(187, 45)
        Me.grpInfoBox.Name = "grpInfoBox"
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 172)
        Me.grpInfoBox.TabIndex = 49
        Me.grpInfoBox.TabStop = False
        Me.grpInfoBox.Text = "Description"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuiDescsBindingSource, "label", True))
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "lblLabelName"
        '
        'GuiDescsTableAdapter
        '
        Me.GuiDescsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.alrmDateFacsTableAdapter = Nothing
        Me.TableAdapterManager.alrmDatesTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.calcThreshFacsTableAdapter = Nothing
        Me.TableAdapterManager.facDisambiguationTableAdapter = Nothing
        Me.TableAdapterManager.guiDescsTableAdapter = Me.GuiDescsTableAdapter
        Me.TableAdapterManager.rptDatesTableAdapter = Nothing
        Me.TableAdapterManager.rtpDateFacsTableAdapter = Nothing
        Me.TableAdapterManager.sourceHeadingsTableAdapter = Nothing
        Me.TableAdapterManager.sourceTypeTableAdapter = Nothing
        Me.TableAdapterManager.threshFacsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserChoicesTableAdapter = Nothing
        '
        'GuiDescsBindingNavigator
        '
        Me.GuiDescsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.GuiDescsBindingNavigator.BindingSource = Me.GuiDescsBindingSource
        Me.GuiDescsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GuiDescsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GuiDescsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.GuiDescsBindingNavigatorSaveItem})
        Me.GuiDescsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.GuiDescsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GuiDescsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GuiDescsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GuiDescsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GuiDescsBindingNavigator.Name = "GuiDescsBindingNavigator"
        Me.GuiDescsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.GuiDescsBindingNavigator.Size = New System.Drawing.Size(454, 25)
        Me.GuiDescsBindingNavigator.TabIndex = 50
        Me.GuiDescsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'GuiDescsBindingNavigatorSaveItem
        '
        Me.GuiDescsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GuiDescsBindingNavigatorSaveItem.Image = CType(resources.GetObject("GuiDescsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.GuiDescsBindingNavigatorSaveItem.Name = "GuiDescsBindingNavigatorSaveItem"
        Me.GuiDescsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.GuiDescsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GuiDescsDataGridView
        '
        Me.GuiDescsDataGridView.AutoGenerateColumns = False
        Me.GuiDescsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GuiDescsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.GuiDescsDataGridView.DataSource = Me.GuiDescsBindingSource
        Me.GuiDescsDataGridView.Location = New System.Drawing.Point(53, 223)
        Me.GuiDescsDataGridView.Name = "GuiDescsDataGridView"
        Me.GuiDescsDataGridView.Size = New System.Drawing.Size(300, 321)
        Me.GuiDescsDataGridView.TabIndex = 50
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
        'EditDesc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(454, 572)
        Me.Controls.Add(Me.GuiDescsDataGridView)
        Me.Controls.Add(Me.GuiDescsBindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grpInfoBox)
        Me.Name = "EditDesc"
        Me.Text = "Edit Description"
        CType(Me.GuiDescsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlarmThreshDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        CType(Me.GuiDescsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GuiDescsBindingNavigator.ResumeLayout(False)
        Me.GuiDescsBindingNavigator.PerformLayout()
        CType(Me.GuiDescsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtInfoBox As System.Windows.Forms.TextBox
    Friend WithEvents grpInfoBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AlarmThreshDataSet2 As AlarmThresh.AlarmThreshDataSet2
    Friend WithEvents GuiDescsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuiDescsTableAdapter As AlarmThresh.AlarmThreshDataSet2TableAdapters.guiDescsTableAdapter
    Friend WithEvents TableAdapterManager As AlarmThresh.AlarmThreshDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents GuiDescsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuiDescsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuiDescsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
