<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainAlarm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainAlarm))
        Me.NavPanel = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chkAnlyType = New System.Windows.Forms.CheckBox()
        Me.btnEditDesc = New System.Windows.Forms.Button()
        Me.Reset = New System.Windows.Forms.Button()
        Me.chkRept = New System.Windows.Forms.CheckBox()
        Me.chkThresh = New System.Windows.Forms.CheckBox()
        Me.chkGather = New System.Windows.Forms.CheckBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.WorkPanel = New System.Windows.Forms.Panel()
        Me.HeaderText = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.NavPanel.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavPanel
        '
        Me.NavPanel.BackColor = System.Drawing.Color.CadetBlue
        Me.NavPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NavPanel.Controls.Add(Me.Button2)
        Me.NavPanel.Controls.Add(Me.Button1)
        Me.NavPanel.Controls.Add(Me.chkAnlyType)
        Me.NavPanel.Controls.Add(Me.btnEditDesc)
        Me.NavPanel.Controls.Add(Me.Reset)
        Me.NavPanel.Controls.Add(Me.chkRept)
        Me.NavPanel.Controls.Add(Me.chkThresh)
        Me.NavPanel.Controls.Add(Me.chkGather)
        Me.NavPanel.Location = New System.Drawing.Point(12, 66)
        Me.NavPanel.Name = "NavPanel"
        Me.NavPanel.Size = New System.Drawing.Size(207, 488)
        Me.NavPanel.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(65, 300)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 54
        Me.Button2.TabStop = False
        Me.Button2.Text = "Set Normal Color"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(65, 271)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 53
        Me.Button1.TabStop = False
        Me.Button1.Text = "Set Highlight Color"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'chkAnlyType
        '
        Me.chkAnlyType.AccessibleName = "Set Analysis Type"
        Me.chkAnlyType.AutoCheck = False
        Me.chkAnlyType.BackColor = System.Drawing.Color.Transparent
        Me.chkAnlyType.Location = New System.Drawing.Point(3, 54)
        Me.chkAnlyType.Name = "chkAnlyType"
        Me.chkAnlyType.Padding = New System.Windows.Forms.Padding(3, 2, 2, 2)
        Me.chkAnlyType.Size = New System.Drawing.Size(203, 23)
        Me.chkAnlyType.TabIndex = 1
        Me.chkAnlyType.Text = "Set &Analysis Type"
        Me.chkAnlyType.UseVisualStyleBackColor = False
        '
        'btnEditDesc
        '
        Me.btnEditDesc.Location = New System.Drawing.Point(84, 460)
        Me.btnEditDesc.Name = "btnEditDesc"
        Me.btnEditDesc.Size = New System.Drawing.Size(103, 23)
        Me.btnEditDesc.TabIndex = 52
        Me.btnEditDesc.Text = "Test Thresh"
        Me.btnEditDesc.UseVisualStyleBackColor = True
        Me.btnEditDesc.Visible = False
        '
        'Reset
        '
        Me.Reset.Location = New System.Drawing.Point(3, 460)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(75, 23)
        Me.Reset.TabIndex = 4
        Me.Reset.Text = "&Start Again"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'chkRept
        '
        Me.chkRept.AccessibleName = "Create Report"
        Me.chkRept.AutoCheck = False
        Me.chkRept.BackColor = System.Drawing.Color.Transparent
        Me.chkRept.Location = New System.Drawing.Point(3, 102)
        Me.chkRept.Name = "chkRept"
        Me.chkRept.Padding = New System.Windows.Forms.Padding(3, 2, 2, 2)
        Me.chkRept.Size = New System.Drawing.Size(203, 23)
        Me.chkRept.TabIndex = 3
        Me.chkRept.Text = "Create &Report"
        Me.chkRept.UseVisualStyleBackColor = False
        '
        'chkThresh
        '
        Me.chkThresh.AccessibleName = "Set Thresholds"
        Me.chkThresh.AutoCheck = False
        Me.chkThresh.BackColor = System.Drawing.Color.Transparent
        Me.chkThresh.Location = New System.Drawing.Point(3, 78)
        Me.chkThresh.Name = "chkThresh"
        Me.chkThresh.Padding = New System.Windows.Forms.Padding(3, 2, 2, 2)
        Me.chkThresh.Size = New System.Drawing.Size(203, 23)
        Me.chkThresh.TabIndex = 2
        Me.chkThresh.Text = "Set &Thresholds"
        Me.chkThresh.UseVisualStyleBackColor = False
        '
        'chkGather
        '
        Me.chkGather.AccessibleName = "Gather Data"
        Me.chkGather.AutoCheck = False
        Me.chkGather.BackColor = System.Drawing.Color.Transparent
        Me.chkGather.Location = New System.Drawing.Point(3, 30)
        Me.chkGather.Name = "chkGather"
        Me.chkGather.Padding = New System.Windows.Forms.Padding(3, 2, 2, 2)
        Me.chkGather.Size = New System.Drawing.Size(203, 23)
        Me.chkGather.TabIndex = 0
        Me.chkGather.Text = "&Gather Data"
        Me.chkGather.UseVisualStyleBackColor = False
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.LightBlue
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(740, 43)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(30, 9)
        Me.lblVersion.TabIndex = 3
        Me.lblVersion.Text = "version"
        '
        'WorkPanel
        '
        Me.WorkPanel.BackColor = System.Drawing.SystemColors.Window
        Me.WorkPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WorkPanel.Location = New System.Drawing.Point(225, 66)
        Me.WorkPanel.Name = "WorkPanel"
        Me.WorkPanel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WorkPanel.Size = New System.Drawing.Size(557, 488)
        Me.WorkPanel.TabIndex = 1
        '
        'HeaderText
        '
        Me.HeaderText.BackColor = System.Drawing.Color.CadetBlue
        Me.HeaderText.Font = New System.Drawing.Font("Lucida Sans Unicode", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderText.ForeColor = System.Drawing.Color.Navy
        Me.HeaderText.Location = New System.Drawing.Point(12, 7)
        Me.HeaderText.Name = "HeaderText"
        Me.HeaderText.Size = New System.Drawing.Size(768, 54)
        Me.HeaderText.TabIndex = 2
        Me.HeaderText.Text = "VELRANEX Threshold Analysis Tool"
        Me.HeaderText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "TAT"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Open})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(112, 26)
        '
        'Open
        '
        Me.Open.Name = "Open"
        Me.Open.Size = New System.Drawing.Size(111, 22)
        Me.Open.Text = "Open"
        '
        'MainAlarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(792, 564)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.HeaderText)
        Me.Controls.Add(Me.WorkPanel)
        Me.Controls.Add(Me.NavPanel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainAlarm"
        Me.Text = "Threshold Analysis Tool"
        Me.NavPanel.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NavPanel As System.Windows.Forms.Panel
    Friend WithEvents WorkPanel As System.Windows.Forms.Panel
    Friend WithEvents chkRept As System.Windows.Forms.CheckBox
    Friend WithEvents chkThresh As System.Windows.Forms.CheckBox
    Friend WithEvents chkGather As System.Windows.Forms.CheckBox
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents HeaderText As System.Windows.Forms.Label
    Friend WithEvents btnEditDesc As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents chkAnlyType As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
