<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileDelimiterForm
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
        Me.UserDelimLabel = New System.Windows.Forms.Label()
        Me.UserDelimDropDown = New System.Windows.Forms.ComboBox()
        Me.DelimInstrLabel = New System.Windows.Forms.Label()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.txtFname = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'UserDelimLabel
        '
        Me.UserDelimLabel.AutoSize = True
        Me.UserDelimLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserDelimLabel.Location = New System.Drawing.Point(13, 38)
        Me.UserDelimLabel.Name = "UserDelimLabel"
        Me.UserDelimLabel.Size = New System.Drawing.Size(56, 13)
        Me.UserDelimLabel.TabIndex = 0
        Me.UserDelimLabel.Text = "Delimiter"
        '
        'UserDelimDropDown
        '
        Me.UserDelimDropDown.FormattingEnabled = True
        Me.UserDelimDropDown.Items.AddRange(New Object() {"Comma", "Tab", "Single Line", "Excel"})
        Me.UserDelimDropDown.Location = New System.Drawing.Point(94, 35)
        Me.UserDelimDropDown.Name = "UserDelimDropDown"
        Me.UserDelimDropDown.Size = New System.Drawing.Size(121, 21)
        Me.UserDelimDropDown.TabIndex = 1
        '
        'DelimInstrLabel
        '
        Me.DelimInstrLabel.AutoSize = True
        Me.DelimInstrLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelimInstrLabel.Location = New System.Drawing.Point(16, 13)
        Me.DelimInstrLabel.Name = "DelimInstrLabel"
        Me.DelimInstrLabel.Size = New System.Drawing.Size(120, 13)
        Me.DelimInstrLabel.TabIndex = 2
        Me.DelimInstrLabel.Text = "Select File Delimiter"
        '
        'FileNameLabel
        '
        Me.FileNameLabel.AutoSize = True
        Me.FileNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.Location = New System.Drawing.Point(6, 71)
        Me.FileNameLabel.Name = "FileNameLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(63, 13)
        Me.FileNameLabel.TabIndex = 3
        Me.FileNameLabel.Text = "File Name"
        '
        'txtFname
        '
        Me.txtFname.AutoSize = True
        Me.txtFname.Location = New System.Drawing.Point(91, 71)
        Me.txtFname.Name = "txtFname"
        Me.txtFname.Size = New System.Drawing.Size(67, 13)
        Me.txtFname.TabIndex = 4
        Me.txtFname.Tag = "           "
        Me.txtFname.Text = "                    "
        '
        'FileDelimiterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 115)
        Me.Controls.Add(Me.txtFname)
        Me.Controls.Add(Me.FileNameLabel)
        Me.Controls.Add(Me.DelimInstrLabel)
        Me.Controls.Add(Me.UserDelimDropDown)
        Me.Controls.Add(Me.UserDelimLabel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FileDelimiterForm"
        Me.Text = "File Delimiter"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UserDelimLabel As System.Windows.Forms.Label
    Friend WithEvents UserDelimDropDown As System.Windows.Forms.ComboBox
    Friend WithEvents DelimInstrLabel As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents txtFname As System.Windows.Forms.Label
End Class
