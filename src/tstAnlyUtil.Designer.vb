<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tstAnlyUtil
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
        Me.btnfillPercs = New System.Windows.Forms.Button
        Me.btnxbar = New System.Windows.Forms.Button
        Me.btngetStdDev = New System.Windows.Forms.Button
        Me.btnFillStdDevs1 = New System.Windows.Forms.Button
        Me.btnfillPercsTbl = New System.Windows.Forms.Button
        Me.btn3Updates = New System.Windows.Forms.Button
        Me.btnFillAll = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.btnLinqConsist = New System.Windows.Forms.Button
        Me.btnAlarms = New System.Windows.Forms.Button
        Me.btnInsCalcThreshFacs = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnfillPercs
        '
        Me.btnfillPercs.Location = New System.Drawing.Point(58, 35)
        Me.btnfillPercs.Name = "btnfillPercs"
        Me.btnfillPercs.Size = New System.Drawing.Size(75, 23)
        Me.btnfillPercs.TabIndex = 0
        Me.btnfillPercs.Text = "fillPercs1"
        Me.btnfillPercs.UseVisualStyleBackColor = True
        '
        'btnxbar
        '
        Me.btnxbar.Location = New System.Drawing.Point(58, 64)
        Me.btnxbar.Name = "btnxbar"
        Me.btnxbar.Size = New System.Drawing.Size(75, 23)
        Me.btnxbar.TabIndex = 1
        Me.btnxbar.Text = "xbar"
        Me.btnxbar.UseVisualStyleBackColor = True
        '
        'btngetStdDev
        '
        Me.btngetStdDev.Location = New System.Drawing.Point(58, 93)
        Me.btngetStdDev.Name = "btngetStdDev"
        Me.btngetStdDev.Size = New System.Drawing.Size(75, 23)
        Me.btngetStdDev.TabIndex = 2
        Me.btngetStdDev.Text = "getStdDev1"
        Me.btngetStdDev.UseVisualStyleBackColor = True
        '
        'btnFillStdDevs1
        '
        Me.btnFillStdDevs1.Location = New System.Drawing.Point(58, 122)
        Me.btnFillStdDevs1.Name = "btnFillStdDevs1"
        Me.btnFillStdDevs1.Size = New System.Drawing.Size(124, 23)
        Me.btnFillStdDevs1.TabIndex = 3
        Me.btnFillStdDevs1.Text = "filllStdDevsNoArgs"
        Me.btnFillStdDevs1.UseVisualStyleBackColor = True
        '
        'btnfillPercsTbl
        '
        Me.btnfillPercsTbl.Location = New System.Drawing.Point(58, 162)
        Me.btnfillPercsTbl.Name = "btnfillPercsTbl"
        Me.btnfillPercsTbl.Size = New System.Drawing.Size(75, 23)
        Me.btnfillPercsTbl.TabIndex = 4
        Me.btnfillPercsTbl.Text = "fillPercs Tbl"
        Me.btnfillPercsTbl.UseVisualStyleBackColor = True
        '
        'btn3Updates
        '
        Me.btn3Updates.Location = New System.Drawing.Point(58, 191)
        Me.btn3Updates.Name = "btn3Updates"
        Me.btn3Updates.Size = New System.Drawing.Size(152, 23)
        Me.btn3Updates.TabIndex = 5
        Me.btn3Updates.Text = "fill percsstdevminRecurr"
        Me.btn3Updates.UseVisualStyleBackColor = True
        '
        'btnFillAll
        '
        Me.btnFillAll.Location = New System.Drawing.Point(58, 220)
        Me.btnFillAll.Name = "btnFillAll"
        Me.btnFillAll.Size = New System.Drawing.Size(75, 23)
        Me.btnFillAll.TabIndex = 6
        Me.btnFillAll.Text = "fill All"
        Me.btnFillAll.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(58, 278)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Button8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'btnLinqConsist
        '
        Me.btnLinqConsist.Location = New System.Drawing.Point(58, 249)
        Me.btnLinqConsist.Name = "btnLinqConsist"
        Me.btnLinqConsist.Size = New System.Drawing.Size(152, 23)
        Me.btnLinqConsist.TabIndex = 8
        Me.btnLinqConsist.Text = "Consistent perc/stddev etc"
        Me.btnLinqConsist.UseVisualStyleBackColor = True
        '
        'btnAlarms
        '
        Me.btnAlarms.Location = New System.Drawing.Point(272, 25)
        Me.btnAlarms.Name = "btnAlarms"
        Me.btnAlarms.Size = New System.Drawing.Size(151, 23)
        Me.btnAlarms.TabIndex = 9
        Me.btnAlarms.Text = "update rtpDateFacs"
        Me.btnAlarms.UseVisualStyleBackColor = True
        '
        'btnInsCalcThreshFacs
        '
        Me.btnInsCalcThreshFacs.Location = New System.Drawing.Point(272, 64)
        Me.btnInsCalcThreshFacs.Name = "btnInsCalcThreshFacs"
        Me.btnInsCalcThreshFacs.Size = New System.Drawing.Size(151, 23)
        Me.btnInsCalcThreshFacs.TabIndex = 10
        Me.btnInsCalcThreshFacs.Text = "update calcThreshFacs"
        Me.btnInsCalcThreshFacs.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(272, 93)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(272, 122)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(272, 151)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(272, 180)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(272, 209)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(272, 238)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(272, 267)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'tstAnlyUtil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(555, 432)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.btnInsCalcThreshFacs)
        Me.Controls.Add(Me.btnAlarms)
        Me.Controls.Add(Me.btnLinqConsist)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.btnFillAll)
        Me.Controls.Add(Me.btn3Updates)
        Me.Controls.Add(Me.btnfillPercsTbl)
        Me.Controls.Add(Me.btnFillStdDevs1)
        Me.Controls.Add(Me.btngetStdDev)
        Me.Controls.Add(Me.btnxbar)
        Me.Controls.Add(Me.btnfillPercs)
        Me.Name = "tstAnlyUtil"
        Me.Text = "tstAnlyUtil"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnfillPercs As System.Windows.Forms.Button
    Friend WithEvents btnxbar As System.Windows.Forms.Button
    Friend WithEvents btngetStdDev As System.Windows.Forms.Button
    Friend WithEvents btnFillStdDevs1 As System.Windows.Forms.Button
    Friend WithEvents btnfillPercsTbl As System.Windows.Forms.Button
    Friend WithEvents btn3Updates As System.Windows.Forms.Button
    Friend WithEvents btnFillAll As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents btnLinqConsist As System.Windows.Forms.Button
    Friend WithEvents btnAlarms As System.Windows.Forms.Button
    Friend WithEvents btnInsCalcThreshFacs As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
