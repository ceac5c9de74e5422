<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnlyType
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
        Me.chkCommonThresh = New System.Windows.Forms.CheckBox
        Me.chkTstFacility = New System.Windows.Forms.CheckBox
        Me.chkTstIsSample = New System.Windows.Forms.CheckBox
        Me.cmbReset = New System.Windows.Forms.ComboBox
        Me.cmbScan = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.prgProcess = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'tplHeader
        '
        Me.tplHeader.Size = New System.Drawing.Size(134, 24)
        Me.tplHeader.Text = "Gather Header"
        '
        'chkCommonThresh
        '
        Me.chkCommonThresh.AccessibleName = "Same Threshold Across Facilties"
        Me.chkCommonThresh.AutoSize = True
        Me.chkCommonThresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCommonThresh.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.chkCommonThresh.Location = New System.Drawing.Point(55, 443)
        Me.chkCommonThresh.Name = "chkCommonThresh"
        Me.chkCommonThresh.Size = New System.Drawing.Size(176, 17)
        Me.chkCommonThresh.TabIndex = 1
        Me.chkCommonThresh.Text = "Same Threshold Across Facilties"
        Me.chkCommonThresh.UseVisualStyleBackColor = True
        '
        'chkTstFacility
        '
        Me.chkTstFacility.AccessibleName = "Test Facility"
        Me.chkTstFacility.AutoSize = True
        Me.chkTstFacility.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTstFacility.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.chkTstFacility.Location = New System.Drawing.Point(55, 405)
        Me.chkTstFacility.Name = "chkTstFacility"
        Me.chkTstFacility.Size = New System.Drawing.Size(66, 17)
        Me.chkTstFacility.TabIndex = 2
        Me.chkTstFacility.Text = "tstFacility"
        Me.chkTstFacility.UseVisualStyleBackColor = True
        '
        'chkTstIsSample
        '
        Me.chkTstIsSample.AccessibleName = "Test Is Sample"
        Me.chkTstIsSample.AutoSize = True
        Me.chkTstIsSample.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkTstIsSample.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.chkTstIsSample.Location = New System.Drawing.Point(156, 405)
        Me.chkTstIsSample.Name = "chkTstIsSample"
        Me.chkTstIsSample.Size = New System.Drawing.Size(77, 17)
        Me.chkTstIsSample.TabIndex = 3
        Me.chkTstIsSample.Text = "tstIsSample"
        Me.chkTstIsSample.UseVisualStyleBackColor = True
        '
        'cmbReset
        '
        Me.cmbReset.FormattingEnabled = True
        Me.cmbReset.Items.AddRange(New Object() {"Reset", "Continuous"})
        Me.cmbReset.Location = New System.Drawing.Point(174, 351)
        Me.cmbReset.Name = "cmbReset"
        Me.cmbReset.Size = New System.Drawing.Size(121, 21)
        Me.cmbReset.TabIndex = 4
        '
        'cmbScan
        '
        Me.cmbScan.FormattingEnabled = True
        Me.cmbScan.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbScan.Location = New System.Drawing.Point(174, 306)
        Me.cmbScan.Name = "cmbScan"
        Me.cmbScan.Size = New System.Drawing.Size(121, 21)
        Me.cmbScan.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Scan Window"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 354)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Reset Type"
        '
        'prgProcess
        '
        Me.prgProcess.AccessibleName = "Progress bar"
        Me.prgProcess.Location = New System.Drawing.Point(55, 250)
        Me.prgProcess.Name = "prgProcess"
        Me.prgProcess.Size = New System.Drawing.Size(466, 23)
        Me.prgProcess.TabIndex = 8
        '
        'AnlyType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 524)
        Me.Controls.Add(Me.prgProcess)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbScan)
        Me.Controls.Add(Me.cmbReset)
        Me.Controls.Add(Me.chkTstIsSample)
        Me.Controls.Add(Me.chkTstFacility)
        Me.Controls.Add(Me.chkCommonThresh)
        Me.Name = "AnlyType"
        Me.Text = "Gather"
        Me.Controls.SetChildIndex(Me.chkCommonThresh, 0)
        Me.Controls.SetChildIndex(Me.tplHeader, 0)
        Me.Controls.SetChildIndex(Me.chkTstFacility, 0)
        Me.Controls.SetChildIndex(Me.chkTstIsSample, 0)
        Me.Controls.SetChildIndex(Me.cmbReset, 0)
        Me.Controls.SetChildIndex(Me.cmbScan, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.prgProcess, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkCommonThresh As System.Windows.Forms.CheckBox
    Friend WithEvents chkTstFacility As System.Windows.Forms.CheckBox
    Friend WithEvents chkTstIsSample As System.Windows.Forms.CheckBox
    Friend WithEvents cmbReset As System.Windows.Forms.ComboBox
    Friend WithEvents cmbScan As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prgProcess As System.Windows.Forms.ProgressBar
End Class
