<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRTD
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnRate = New System.Windows.Forms.Button
        Me.btnTime = New System.Windows.Forms.Button
        Me.btnDistance = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnCompute = New System.Windows.Forms.Button
        Me.lblLine1 = New System.Windows.Forms.Label
        Me.lblLine2 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txtSS = New System.Windows.Forms.TextBox
        Me.txtMM = New System.Windows.Forms.TextBox
        Me.txtHH = New System.Windows.Forms.TextBox
        Me.lblAnswer = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(385, 68)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This function will answer those burning questions you have always wanted to answe" & _
            "r.  How far will I go if I ride at x speed for y time, and any combination there" & _
            "of."
        '
        'btnRate
        '
        Me.btnRate.Location = New System.Drawing.Point(25, 100)
        Me.btnRate.Name = "btnRate"
        Me.btnRate.Size = New System.Drawing.Size(70, 33)
        Me.btnRate.TabIndex = 1
        Me.btnRate.Text = "Rate"
        Me.btnRate.UseVisualStyleBackColor = True
        '
        'btnTime
        '
        Me.btnTime.Location = New System.Drawing.Point(121, 100)
        Me.btnTime.Name = "btnTime"
        Me.btnTime.Size = New System.Drawing.Size(70, 33)
        Me.btnTime.TabIndex = 2
        Me.btnTime.Text = "Time"
        Me.btnTime.UseVisualStyleBackColor = True
        '
        'btnDistance
        '
        Me.btnDistance.Location = New System.Drawing.Point(217, 100)
        Me.btnDistance.Name = "btnDistance"
        Me.btnDistance.Size = New System.Drawing.Size(70, 33)
        Me.btnDistance.TabIndex = 3
        Me.btnDistance.Text = "Distance"
        Me.btnDistance.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(313, 100)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(70, 33)
        Me.btnDone.TabIndex = 4
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(158, 283)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(92, 33)
        Me.btnCompute.TabIndex = 5
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'lblLine1
        '
        Me.lblLine1.Location = New System.Drawing.Point(22, 159)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(218, 22)
        Me.lblLine1.TabIndex = 6
        Me.lblLine1.Text = "Label2"
        '
        'lblLine2
        '
        Me.lblLine2.Location = New System.Drawing.Point(22, 193)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(218, 22)
        Me.lblLine2.TabIndex = 7
        Me.lblLine2.Text = "Label2"
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(290, 156)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(63, 22)
        Me.txt1.TabIndex = 8
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(290, 190)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(63, 22)
        Me.txt2.TabIndex = 9
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(323, 190)
        Me.txtSS.MaxLength = 2
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(26, 22)
        Me.txtSS.TabIndex = 12
        Me.txtSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMM
        '
        Me.txtMM.Location = New System.Drawing.Point(290, 190)
        Me.txtMM.MaxLength = 2
        Me.txtMM.Name = "txtMM"
        Me.txtMM.Size = New System.Drawing.Size(26, 22)
        Me.txtMM.TabIndex = 11
        Me.txtMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHH
        '
        Me.txtHH.Location = New System.Drawing.Point(254, 190)
        Me.txtHH.Name = "txtHH"
        Me.txtHH.Size = New System.Drawing.Size(26, 22)
        Me.txtHH.TabIndex = 10
        Me.txtHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnswer
        '
        Me.lblAnswer.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAnswer.Location = New System.Drawing.Point(25, 234)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(359, 32)
        Me.lblAnswer.TabIndex = 13
        Me.lblAnswer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmRTD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(408, 332)
        Me.Controls.Add(Me.lblAnswer)
        Me.Controls.Add(Me.txtSS)
        Me.Controls.Add(Me.txtMM)
        Me.Controls.Add(Me.txtHH)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.lblLine2)
        Me.Controls.Add(Me.lblLine1)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnDistance)
        Me.Controls.Add(Me.btnTime)
        Me.Controls.Add(Me.btnRate)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmRTD"
        Me.Text = "Rate * Time = Distance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRate As System.Windows.Forms.Button
    Friend WithEvents btnTime As System.Windows.Forms.Button
    Friend WithEvents btnDistance As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents txtMM As System.Windows.Forms.TextBox
    Friend WithEvents txtHH As System.Windows.Forms.TextBox
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
End Class
