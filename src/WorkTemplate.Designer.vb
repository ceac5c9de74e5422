<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkTemplate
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
        Me.components = New System.ComponentModel.Container
        Me.tplHeader = New System.Windows.Forms.Label
        Me.lblSampleLeaf = New System.Windows.Forms.Label
        Me.lblFixedSample = New System.Windows.Forms.Label
        Me.grpInfoBox = New System.Windows.Forms.GroupBox
        Me.txtInfoBox = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.uxHelpControllName = New System.Windows.Forms.Label
        Me.grpInfoBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'tplHeader
        '
        Me.tplHeader.AutoSize = True
        Me.tplHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tplHeader.Location = New System.Drawing.Point(127, 13)
        Me.tplHeader.Name = "tplHeader"
        Me.tplHeader.Size = New System.Drawing.Size(157, 24)
        Me.tplHeader.TabIndex = 0
        Me.tplHeader.Text = "Template Header"
        '
        'lblSampleLeaf
        '
        Me.lblSampleLeaf.AccessibleName = "Sample Leaf Name"
        Me.lblSampleLeaf.AutoSize = True
        Me.lblSampleLeaf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSampleLeaf.Location = New System.Drawing.Point(107, 463)
        Me.lblSampleLeaf.Name = "lblSampleLeaf"
        Me.lblSampleLeaf.Size = New System.Drawing.Size(163, 20)
        Me.lblSampleLeaf.TabIndex = 45
        Me.lblSampleLeaf.Text = "<Sample Leaf Name>"
        '
        'lblFixedSample
        '
        Me.lblFixedSample.AccessibleName = ""
        Me.lblFixedSample.AutoSize = True
        Me.lblFixedSample.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFixedSample.Location = New System.Drawing.Point(7, 463)
        Me.lblFixedSample.Name = "lblFixedSample"
        Me.lblFixedSample.Size = New System.Drawing.Size(103, 20)
        Me.lblFixedSample.TabIndex = 44
        Me.lblFixedSample.Text = "Sample file:"
        Me.ToolTip1.SetToolTip(Me.lblFixedSample, "Shows the currently selected Sample's name.")
        '
        'grpInfoBox
        '
        Me.grpInfoBox.AccessibleName = "Help/Description Label"
        Me.grpInfoBox.Controls.Add(Me.txtInfoBox)
        Me.grpInfoBox.Location = New System.Drawing.Point(296, 286)
        Me.grpInfoBox.Name = "grpInfoBox"
        Me.grpInfoBox.Size = New System.Drawing.Size(247, 172)
        Me.grpInfoBox.TabIndex = 48
        Me.grpInfoBox.TabStop = False
        Me.grpInfoBox.Text = "Click on Term to see Description &Here:"
        '
        'txtInfoBox
        '
        Me.txtInfoBox.AccessibleName = "Help/Description"
        Me.txtInfoBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfoBox.Location = New System.Drawing.Point(18, 16)
        Me.txtInfoBox.Multiline = True
        Me.txtInfoBox.Name = "txtInfoBox"
        Me.txtInfoBox.ReadOnly = True
        Me.txtInfoBox.Size = New System.Drawing.Size(209, 150)
        Me.txtInfoBox.TabIndex = 51
        '
        'uxHelpControllName
        '
        Me.uxHelpControllName.AutoSize = True
        Me.uxHelpControllName.Location = New System.Drawing.Point(298, 468)
        Me.uxHelpControllName.Name = "uxHelpControllName"
        Me.uxHelpControllName.Size = New System.Drawing.Size(96, 13)
        Me.uxHelpControllName.TabIndex = 49
        Me.uxHelpControllName.Text = "Help Control Name"
        '
        'WorkTemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(555, 524)
        Me.ControlBox = False
        Me.Controls.Add(Me.uxHelpControllName)
        Me.Controls.Add(Me.grpInfoBox)
        Me.Controls.Add(Me.lblSampleLeaf)
        Me.Controls.Add(Me.lblFixedSample)
        Me.Controls.Add(Me.tplHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "WorkTemplate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "WorkTemplate"
        Me.grpInfoBox.ResumeLayout(False)
        Me.grpInfoBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected Friend WithEvents lblSampleLeaf As System.Windows.Forms.Label
    Friend WithEvents lblFixedSample As System.Windows.Forms.Label
    Protected Friend WithEvents grpInfoBox As System.Windows.Forms.GroupBox
    Protected Friend WithEvents txtInfoBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Protected WithEvents tplHeader As System.Windows.Forms.Label
    Friend WithEvents uxHelpControllName As System.Windows.Forms.Label
End Class
