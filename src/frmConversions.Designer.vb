<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConversions
    Inherits MyBaseForms.frmBaseForm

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
        Me.btnIn2MM = New System.Windows.Forms.Button
        Me.btnIn2Cm = New System.Windows.Forms.Button
        Me.btnMi2Km = New System.Windows.Forms.Button
        Me.btnMPH2KPH = New System.Windows.Forms.Button
        Me.btnF2C = New System.Windows.Forms.Button
        Me.btnFP2NM = New System.Windows.Forms.Button
        Me.btnNM2FP = New System.Windows.Forms.Button
        Me.btnC2F = New System.Windows.Forms.Button
        Me.btnKPH2MPH = New System.Windows.Forms.Button
        Me.btnKm2Mi = New System.Windows.Forms.Button
        Me.btnCm2In = New System.Windows.Forms.Button
        Me.btnMM2In = New System.Windows.Forms.Button
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnIn2MM
        '
        Me.btnIn2MM.Location = New System.Drawing.Point(21, 16)
        Me.btnIn2MM.Name = "btnIn2MM"
        Me.btnIn2MM.Size = New System.Drawing.Size(149, 36)
        Me.btnIn2MM.TabIndex = 0
        Me.btnIn2MM.Text = "Inches to Millimeters"
        Me.btnIn2MM.UseVisualStyleBackColor = True
        '
        'btnIn2Cm
        '
        Me.btnIn2Cm.Location = New System.Drawing.Point(21, 64)
        Me.btnIn2Cm.Name = "btnIn2Cm"
        Me.btnIn2Cm.Size = New System.Drawing.Size(149, 36)
        Me.btnIn2Cm.TabIndex = 1
        Me.btnIn2Cm.Text = "Inches to Centimeters"
        Me.btnIn2Cm.UseVisualStyleBackColor = True
        '
        'btnMi2Km
        '
        Me.btnMi2Km.Location = New System.Drawing.Point(21, 112)
        Me.btnMi2Km.Name = "btnMi2Km"
        Me.btnMi2Km.Size = New System.Drawing.Size(149, 36)
        Me.btnMi2Km.TabIndex = 2
        Me.btnMi2Km.Text = "Miles to Kilometers"
        Me.btnMi2Km.UseVisualStyleBackColor = True
        '
        'btnMPH2KPH
        '
        Me.btnMPH2KPH.Location = New System.Drawing.Point(21, 160)
        Me.btnMPH2KPH.Name = "btnMPH2KPH"
        Me.btnMPH2KPH.Size = New System.Drawing.Size(149, 36)
        Me.btnMPH2KPH.TabIndex = 3
        Me.btnMPH2KPH.Text = "MPH to KPH"
        Me.btnMPH2KPH.UseVisualStyleBackColor = True
        '
        'btnF2C
        '
        Me.btnF2C.Location = New System.Drawing.Point(21, 208)
        Me.btnF2C.Name = "btnF2C"
        Me.btnF2C.Size = New System.Drawing.Size(149, 36)
        Me.btnF2C.TabIndex = 4
        Me.btnF2C.Text = "Farenheit to Celcius"
        Me.btnF2C.UseVisualStyleBackColor = True
        '
        'btnFP2NM
        '
        Me.btnFP2NM.Location = New System.Drawing.Point(21, 256)
        Me.btnFP2NM.Name = "btnFP2NM"
        Me.btnFP2NM.Size = New System.Drawing.Size(149, 36)
        Me.btnFP2NM.TabIndex = 5
        Me.btnFP2NM.Text = "Foot Pounds to N/M"
        Me.btnFP2NM.UseVisualStyleBackColor = True
        '
        'btnNM2FP
        '
        Me.btnNM2FP.Location = New System.Drawing.Point(219, 256)
        Me.btnNM2FP.Name = "btnNM2FP"
        Me.btnNM2FP.Size = New System.Drawing.Size(149, 36)
        Me.btnNM2FP.TabIndex = 11
        Me.btnNM2FP.Text = "N/M to Foot Pounds"
        Me.btnNM2FP.UseVisualStyleBackColor = True
        '
        'btnC2F
        '
        Me.btnC2F.Location = New System.Drawing.Point(219, 208)
        Me.btnC2F.Name = "btnC2F"
        Me.btnC2F.Size = New System.Drawing.Size(149, 36)
        Me.btnC2F.TabIndex = 10
        Me.btnC2F.Text = "Celcius to Farenheit"
        Me.btnC2F.UseVisualStyleBackColor = True
        '
        'btnKPH2MPH
        '
        Me.btnKPH2MPH.Location = New System.Drawing.Point(219, 160)
        Me.btnKPH2MPH.Name = "btnKPH2MPH"
        Me.btnKPH2MPH.Size = New System.Drawing.Size(149, 36)
        Me.btnKPH2MPH.TabIndex = 9
        Me.btnKPH2MPH.Text = "KPH to MPH"
        Me.btnKPH2MPH.UseVisualStyleBackColor = True
        '
        'btnKm2Mi
        '
        Me.btnKm2Mi.Location = New System.Drawing.Point(219, 112)
        Me.btnKm2Mi.Name = "btnKm2Mi"
        Me.btnKm2Mi.Size = New System.Drawing.Size(149, 36)
        Me.btnKm2Mi.TabIndex = 8
        Me.btnKm2Mi.Text = "Kilometers to Miles"
        Me.btnKm2Mi.UseVisualStyleBackColor = True
        '
        'btnCm2In
        '
        Me.btnCm2In.Location = New System.Drawing.Point(219, 64)
        Me.btnCm2In.Name = "btnCm2In"
        Me.btnCm2In.Size = New System.Drawing.Size(149, 36)
        Me.btnCm2In.TabIndex = 7
        Me.btnCm2In.Text = "Centimeters to Inches"
        Me.btnCm2In.UseVisualStyleBackColor = True
        '
        'btnMM2In
        '
        Me.btnMM2In.Location = New System.Drawing.Point(219, 16)
        Me.btnMM2In.Name = "btnMM2In"
        Me.btnMM2In.Size = New System.Drawing.Size(149, 36)
        Me.btnMM2In.TabIndex = 6
        Me.btnMM2In.Text = "Millimeters to Inches"
        Me.btnMM2In.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(88, 402)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(91, 36)
        Me.btnCompute.TabIndex = 12
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(210, 402)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(91, 36)
        Me.btnDone.TabIndex = 13
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'lbl1
        '
        Me.lbl1.Location = New System.Drawing.Point(18, 319)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(175, 23)
        Me.lbl1.TabIndex = 14
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(18, 355)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(175, 23)
        Me.lbl2.TabIndex = 15
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(210, 319)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(67, 22)
        Me.txt1.TabIndex = 16
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt1.Visible = False
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(210, 354)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(67, 22)
        Me.txt2.TabIndex = 17
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt2.Visible = False
        '
        'frmConversions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(389, 450)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnNM2FP)
        Me.Controls.Add(Me.btnC2F)
        Me.Controls.Add(Me.btnKPH2MPH)
        Me.Controls.Add(Me.btnKm2Mi)
        Me.Controls.Add(Me.btnCm2In)
        Me.Controls.Add(Me.btnMM2In)
        Me.Controls.Add(Me.btnFP2NM)
        Me.Controls.Add(Me.btnF2C)
        Me.Controls.Add(Me.btnMPH2KPH)
        Me.Controls.Add(Me.btnMi2Km)
        Me.Controls.Add(Me.btnIn2Cm)
        Me.Controls.Add(Me.btnIn2MM)
        Me.Name = "frmConversions"
        Me.Text = "Conversions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIn2MM As System.Windows.Forms.Button
    Friend WithEvents btnIn2Cm As System.Windows.Forms.Button
    Friend WithEvents btnMi2Km As System.Windows.Forms.Button
    Friend WithEvents btnMPH2KPH As System.Windows.Forms.Button
    Friend WithEvents btnF2C As System.Windows.Forms.Button
    Friend WithEvents btnFP2NM As System.Windows.Forms.Button
    Friend WithEvents btnNM2FP As System.Windows.Forms.Button
    Friend WithEvents btnC2F As System.Windows.Forms.Button
    Friend WithEvents btnKPH2MPH As System.Windows.Forms.Button
    Friend WithEvents btnKm2Mi As System.Windows.Forms.Button
    Friend WithEvents btnCm2In As System.Windows.Forms.Button
    Friend WithEvents btnMM2In As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
End Class
