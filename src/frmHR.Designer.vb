<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHR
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSS = New System.Windows.Forms.TextBox()
        Me.txtMM = New System.Windows.Forms.TextBox()
        Me.txtHH = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt80SS = New System.Windows.Forms.TextBox()
        Me.txt80MM = New System.Windows.Forms.TextBox()
        Me.txt80HH = New System.Windows.Forms.TextBox()
        Me.txt90SS = New System.Windows.Forms.TextBox()
        Me.txt90MM = New System.Windows.Forms.TextBox()
        Me.txt90HH = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAvgHR = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtMaxHR = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt80Perc = New System.Windows.Forms.Label()
        Me.txt90Perc = New System.Windows.Forms.Label()
        Me.txtLT80Perc = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(145, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total Time"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(304, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 16)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "ss"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(267, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(235, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "hh"
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(302, 26)
        Me.txtSS.MaxLength = 2
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(26, 22)
        Me.txtSS.TabIndex = 2
        Me.txtSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMM
        '
        Me.txtMM.Location = New System.Drawing.Point(269, 26)
        Me.txtMM.MaxLength = 2
        Me.txtMM.Name = "txtMM"
        Me.txtMM.Size = New System.Drawing.Size(26, 22)
        Me.txtMM.TabIndex = 1
        Me.txtMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHH
        '
        Me.txtHH.Location = New System.Drawing.Point(233, 26)
        Me.txtHH.Name = "txtHH"
        Me.txtHH.Size = New System.Drawing.Size(26, 22)
        Me.txtHH.TabIndex = 0
        Me.txtHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 16)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Time between 80% and 89%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 16)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Time over 90%"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(188, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Percentage of time below 80%"
        '
        'txt80SS
        '
        Me.txt80SS.Location = New System.Drawing.Point(301, 79)
        Me.txt80SS.MaxLength = 2
        Me.txt80SS.Name = "txt80SS"
        Me.txt80SS.Size = New System.Drawing.Size(26, 22)
        Me.txt80SS.TabIndex = 5
        Me.txt80SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt80MM
        '
        Me.txt80MM.Location = New System.Drawing.Point(267, 79)
        Me.txt80MM.MaxLength = 2
        Me.txt80MM.Name = "txt80MM"
        Me.txt80MM.Size = New System.Drawing.Size(26, 22)
        Me.txt80MM.TabIndex = 4
        Me.txt80MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt80HH
        '
        Me.txt80HH.Location = New System.Drawing.Point(233, 79)
        Me.txt80HH.Name = "txt80HH"
        Me.txt80HH.Size = New System.Drawing.Size(26, 22)
        Me.txt80HH.TabIndex = 3
        Me.txt80HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt90SS
        '
        Me.txt90SS.Location = New System.Drawing.Point(301, 117)
        Me.txt90SS.MaxLength = 2
        Me.txt90SS.Name = "txt90SS"
        Me.txt90SS.Size = New System.Drawing.Size(26, 22)
        Me.txt90SS.TabIndex = 8
        Me.txt90SS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt90MM
        '
        Me.txt90MM.Location = New System.Drawing.Point(267, 117)
        Me.txt90MM.MaxLength = 2
        Me.txt90MM.Name = "txt90MM"
        Me.txt90MM.Size = New System.Drawing.Size(26, 22)
        Me.txt90MM.TabIndex = 7
        Me.txt90MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt90HH
        '
        Me.txt90HH.Location = New System.Drawing.Point(233, 117)
        Me.txt90HH.Name = "txt90HH"
        Me.txt90HH.Size = New System.Drawing.Size(26, 22)
        Me.txt90HH.TabIndex = 6
        Me.txt90HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(352, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 16)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Percent"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 196)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 16)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Average Heart Rate"
        '
        'txtAvgHR
        '
        Me.txtAvgHR.Location = New System.Drawing.Point(233, 193)
        Me.txtAvgHR.MaxLength = 3
        Me.txtAvgHR.Name = "txtAvgHR"
        Me.txtAvgHR.Size = New System.Drawing.Size(49, 22)
        Me.txtAvgHR.TabIndex = 9
        Me.txtAvgHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(100, 294)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(91, 35)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(236, 294)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 35)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtMaxHR
        '
        Me.txtMaxHR.Location = New System.Drawing.Point(233, 234)
        Me.txtMaxHR.MaxLength = 3
        Me.txtMaxHR.Name = "txtMaxHR"
        Me.txtMaxHR.Size = New System.Drawing.Size(49, 22)
        Me.txtMaxHR.TabIndex = 10
        Me.txtMaxHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(21, 237)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 16)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Maximum Heart Rate"
        '
        'txt80Perc
        '
        Me.txt80Perc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt80Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt80Perc.Location = New System.Drawing.Point(355, 80)
        Me.txt80Perc.Name = "txt80Perc"
        Me.txt80Perc.Size = New System.Drawing.Size(49, 20)
        Me.txt80Perc.TabIndex = 38
        Me.txt80Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt90Perc
        '
        Me.txt90Perc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt90Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt90Perc.Location = New System.Drawing.Point(355, 118)
        Me.txt90Perc.Name = "txt90Perc"
        Me.txt90Perc.Size = New System.Drawing.Size(49, 20)
        Me.txt90Perc.TabIndex = 39
        Me.txt90Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLT80Perc
        '
        Me.txtLT80Perc.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtLT80Perc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLT80Perc.Location = New System.Drawing.Point(355, 156)
        Me.txtLT80Perc.Name = "txtLT80Perc"
        Me.txtLT80Perc.Size = New System.Drawing.Size(49, 20)
        Me.txtLT80Perc.TabIndex = 40
        Me.txtLT80Perc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmHR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(426, 341)
        Me.Controls.Add(Me.txtLT80Perc)
        Me.Controls.Add(Me.txt90Perc)
        Me.Controls.Add(Me.txt80Perc)
        Me.Controls.Add(Me.txtMaxHR)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtAvgHR)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt90SS)
        Me.Controls.Add(Me.txt90MM)
        Me.Controls.Add(Me.txt90HH)
        Me.Controls.Add(Me.txt80SS)
        Me.Controls.Add(Me.txt80MM)
        Me.Controls.Add(Me.txt80HH)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSS)
        Me.Controls.Add(Me.txtMM)
        Me.Controls.Add(Me.txtHH)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmHR"
        Me.Text = "Enter Heart Rate Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents txtMM As System.Windows.Forms.TextBox
    Friend WithEvents txtHH As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt80SS As System.Windows.Forms.TextBox
    Friend WithEvents txt80MM As System.Windows.Forms.TextBox
    Friend WithEvents txt80HH As System.Windows.Forms.TextBox
    Friend WithEvents txt90SS As System.Windows.Forms.TextBox
    Friend WithEvents txt90MM As System.Windows.Forms.TextBox
    Friend WithEvents txt90HH As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtAvgHR As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtMaxHR As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt80Perc As System.Windows.Forms.Label
    Friend WithEvents txt90Perc As System.Windows.Forms.Label
    Friend WithEvents txtLT80Perc As System.Windows.Forms.Label
End Class
