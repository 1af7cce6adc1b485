<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCaloriesHR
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtAvgHR = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtSS = New System.Windows.Forms.TextBox
        Me.txtMM = New System.Windows.Forms.TextBox
        Me.txtHH = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblMaxHR = New System.Windows.Forms.Label
        Me.lblPercMaxHR = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblCalMin = New System.Windows.Forms.Label
        Me.lblCalTotal = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblFat = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnInfo = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtAvgHR)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtSS)
        Me.GroupBox1.Controls.Add(Me.txtMM)
        Me.GroupBox1.Controls.Add(Me.txtHH)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbGender)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtWeight)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtAge)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(427, 165)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inputs"
        '
        'txtAvgHR
        '
        Me.txtAvgHR.Location = New System.Drawing.Point(157, 122)
        Me.txtAvgHR.MaxLength = 3
        Me.txtAvgHR.Name = "txtAvgHR"
        Me.txtAvgHR.Size = New System.Drawing.Size(48, 22)
        Me.txtAvgHR.TabIndex = 17
        Me.txtAvgHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Average Heart Rate"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(228, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "ss"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(191, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "mm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(159, 60)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "hh"
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(226, 79)
        Me.txtSS.MaxLength = 2
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(26, 22)
        Me.txtSS.TabIndex = 12
        Me.txtSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMM
        '
        Me.txtMM.Location = New System.Drawing.Point(193, 79)
        Me.txtMM.MaxLength = 2
        Me.txtMM.Name = "txtMM"
        Me.txtMM.Size = New System.Drawing.Size(26, 22)
        Me.txtMM.TabIndex = 11
        Me.txtMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHH
        '
        Me.txtHH.Location = New System.Drawing.Point(157, 79)
        Me.txtHH.Name = "txtHH"
        Me.txtHH.Size = New System.Drawing.Size(26, 22)
        Me.txtHH.TabIndex = 10
        Me.txtHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Exercise Duration"
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(317, 26)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(94, 24)
        Me.cmbGender.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(258, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Gender"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(187, 27)
        Me.txtWeight.MaxLength = 3
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(56, 22)
        Me.txtWeight.TabIndex = 3
        Me.txtWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(131, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Weight"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(60, 27)
        Me.txtAge.MaxLength = 3
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(48, 22)
        Me.txtAge.TabIndex = 1
        Me.txtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Age"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(30, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(121, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Computed Max HR"
        '
        'lblMaxHR
        '
        Me.lblMaxHR.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMaxHR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMaxHR.Location = New System.Drawing.Point(157, 180)
        Me.lblMaxHR.Name = "lblMaxHR"
        Me.lblMaxHR.Size = New System.Drawing.Size(58, 25)
        Me.lblMaxHR.TabIndex = 2
        Me.lblMaxHR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPercMaxHR
        '
        Me.lblPercMaxHR.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblPercMaxHR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPercMaxHR.Location = New System.Drawing.Point(359, 180)
        Me.lblPercMaxHR.Name = "lblPercMaxHR"
        Me.lblPercMaxHR.Size = New System.Drawing.Size(58, 25)
        Me.lblPercMaxHR.TabIndex = 4
        Me.lblPercMaxHR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(234, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 16)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Percent of Max HR"
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(13, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(424, 2)
        Me.Label10.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(112, 233)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(147, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Calories Burned/Minute"
        '
        'lblCalMin
        '
        Me.lblCalMin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCalMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalMin.Location = New System.Drawing.Point(276, 229)
        Me.lblCalMin.Name = "lblCalMin"
        Me.lblCalMin.Size = New System.Drawing.Size(58, 25)
        Me.lblCalMin.TabIndex = 7
        Me.lblCalMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCalTotal
        '
        Me.lblCalTotal.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCalTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalTotal.Location = New System.Drawing.Point(276, 265)
        Me.lblCalTotal.Name = "lblCalTotal"
        Me.lblCalTotal.Size = New System.Drawing.Size(58, 25)
        Me.lblCalTotal.TabIndex = 9
        Me.lblCalTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(112, 269)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 16)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Total Calories Burned"
        '
        'lblFat
        '
        Me.lblFat.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblFat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFat.Location = New System.Drawing.Point(276, 301)
        Me.lblFat.Name = "lblFat"
        Me.lblFat.Size = New System.Drawing.Size(58, 25)
        Me.lblFat.TabIndex = 11
        Me.lblFat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(112, 305)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(139, 16)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Equivalent Fat Burned"
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(112, 346)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(96, 34)
        Me.btnCompute.TabIndex = 12
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(239, 346)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(96, 34)
        Me.btnDone.TabIndex = 13
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnInfo
        '
        Me.btnInfo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnInfo.Image = My.Resources.Resources.HELP
        Me.btnInfo.Location = New System.Drawing.Point(406, 354)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(28, 26)
        Me.btnInfo.TabIndex = 14
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'frmCaloriesHR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(446, 392)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.lblFat)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblCalTotal)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblCalMin)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblPercMaxHR)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblMaxHR)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmCaloriesHR"
        Me.Text = "Calories Burned Based on Average Heart Rate"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents txtMM As System.Windows.Forms.TextBox
    Friend WithEvents txtHH As System.Windows.Forms.TextBox
    Friend WithEvents txtAvgHR As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblMaxHR As System.Windows.Forms.Label
    Friend WithEvents lblPercMaxHR As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblCalMin As System.Windows.Forms.Label
    Friend WithEvents lblCalTotal As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblFat As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnInfo As System.Windows.Forms.Button
End Class
