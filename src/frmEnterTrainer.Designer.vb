<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnterTrainer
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbPurpose = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAvgSp = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSS = New System.Windows.Forms.TextBox()
        Me.txtMM = New System.Windows.Forms.TextBox()
        Me.txtHH = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDistance = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtDate = New System.Windows.Forms.DateTimePicker()
        Me.gbPersonal = New System.Windows.Forms.GroupBox()
        Me.cmbEffort = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmbHealth = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.gbHeartRate = New System.Windows.Forms.GroupBox()
        Me.txtHRlt80 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtHR80 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtHR90 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtHRMax = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtHRAvg = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnHR = New System.Windows.Forms.Button()
        Me.txtCalories = New System.Windows.Forms.TextBox()
        Me.btnCalories = New System.Windows.Forms.Button()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtKeyNumber = New System.Windows.Forms.TextBox()
        Me.txtHR80Time = New System.Windows.Forms.TextBox()
        Me.txtHR90Time = New System.Windows.Forms.TextBox()
        Me.gbPersonal.SuspendLayout()
        Me.gbHeartRate.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(417, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 16)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Ride Purpose"
        '
        'cmbPurpose
        '
        Me.cmbPurpose.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPurpose.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPurpose.FormattingEnabled = True
        Me.cmbPurpose.Location = New System.Drawing.Point(400, 27)
        Me.cmbPurpose.Name = "cmbPurpose"
        Me.cmbPurpose.Size = New System.Drawing.Size(124, 24)
        Me.cmbPurpose.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(333, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Avg Sp"
        '
        'txtAvgSp
        '
        Me.txtAvgSp.Location = New System.Drawing.Point(330, 29)
        Me.txtAvgSp.Name = "txtAvgSp"
        Me.txtAvgSp.Size = New System.Drawing.Size(58, 22)
        Me.txtAvgSp.TabIndex = 5
        Me.txtAvgSp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(293, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "ss"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(256, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 16)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(224, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 16)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "hh"
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(291, 29)
        Me.txtSS.MaxLength = 2
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(26, 22)
        Me.txtSS.TabIndex = 4
        Me.txtSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMM
        '
        Me.txtMM.Location = New System.Drawing.Point(258, 29)
        Me.txtMM.MaxLength = 2
        Me.txtMM.Name = "txtMM"
        Me.txtMM.Size = New System.Drawing.Size(26, 22)
        Me.txtMM.TabIndex = 3
        Me.txtMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHH
        '
        Me.txtHH.Location = New System.Drawing.Point(222, 29)
        Me.txtHH.Name = "txtHH"
        Me.txtHH.Size = New System.Drawing.Size(26, 22)
        Me.txtHH.TabIndex = 2
        Me.txtHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(146, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 16)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Distance"
        '
        'txtDistance
        '
        Me.txtDistance.Location = New System.Drawing.Point(145, 28)
        Me.txtDistance.Name = "txtDistance"
        Me.txtDistance.Size = New System.Drawing.Size(63, 22)
        Me.txtDistance.TabIndex = 1
        Me.txtDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Ride Date"
        '
        'dtDate
        '
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDate.Location = New System.Drawing.Point(30, 29)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.Size = New System.Drawing.Size(104, 22)
        Me.dtDate.TabIndex = 0
        '
        'gbPersonal
        '
        Me.gbPersonal.Controls.Add(Me.cmbEffort)
        Me.gbPersonal.Controls.Add(Me.Label12)
        Me.gbPersonal.Controls.Add(Me.cmbHealth)
        Me.gbPersonal.Controls.Add(Me.Label11)
        Me.gbPersonal.Location = New System.Drawing.Point(11, 57)
        Me.gbPersonal.Name = "gbPersonal"
        Me.gbPersonal.Size = New System.Drawing.Size(304, 67)
        Me.gbPersonal.TabIndex = 7
        Me.gbPersonal.TabStop = False
        Me.gbPersonal.Text = "Personal"
        '
        'cmbEffort
        '
        Me.cmbEffort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbEffort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbEffort.FormattingEnabled = True
        Me.cmbEffort.Location = New System.Drawing.Point(162, 35)
        Me.cmbEffort.Name = "cmbEffort"
        Me.cmbEffort.Size = New System.Drawing.Size(113, 24)
        Me.cmbEffort.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(159, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Effort"
        '
        'cmbHealth
        '
        Me.cmbHealth.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbHealth.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbHealth.FormattingEnabled = True
        Me.cmbHealth.Location = New System.Drawing.Point(19, 35)
        Me.cmbHealth.Name = "cmbHealth"
        Me.cmbHealth.Size = New System.Drawing.Size(115, 24)
        Me.cmbHealth.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "General Health"
        '
        'gbHeartRate
        '
        Me.gbHeartRate.Controls.Add(Me.txtHRlt80)
        Me.gbHeartRate.Controls.Add(Me.Label27)
        Me.gbHeartRate.Controls.Add(Me.txtHR80)
        Me.gbHeartRate.Controls.Add(Me.Label26)
        Me.gbHeartRate.Controls.Add(Me.txtHR90)
        Me.gbHeartRate.Controls.Add(Me.Label25)
        Me.gbHeartRate.Controls.Add(Me.txtHRMax)
        Me.gbHeartRate.Controls.Add(Me.Label24)
        Me.gbHeartRate.Controls.Add(Me.txtHRAvg)
        Me.gbHeartRate.Controls.Add(Me.Label23)
        Me.gbHeartRate.Controls.Add(Me.btnHR)
        Me.gbHeartRate.Location = New System.Drawing.Point(12, 139)
        Me.gbHeartRate.Name = "gbHeartRate"
        Me.gbHeartRate.Size = New System.Drawing.Size(572, 48)
        Me.gbHeartRate.TabIndex = 10
        Me.gbHeartRate.TabStop = False
        Me.gbHeartRate.Text = "Heart Rate"
        '
        'txtHRlt80
        '
        Me.txtHRlt80.Location = New System.Drawing.Point(517, 20)
        Me.txtHRlt80.Name = "txtHRlt80"
        Me.txtHRlt80.Size = New System.Drawing.Size(47, 22)
        Me.txtHRlt80.TabIndex = 5
        Me.txtHRlt80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(464, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "LT 80%"
        '
        'txtHR80
        '
        Me.txtHR80.Location = New System.Drawing.Point(407, 20)
        Me.txtHR80.Name = "txtHR80"
        Me.txtHR80.Size = New System.Drawing.Size(47, 22)
        Me.txtHR80.TabIndex = 4
        Me.txtHR80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(354, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "GT 80%"
        '
        'txtHR90
        '
        Me.txtHR90.Location = New System.Drawing.Point(302, 20)
        Me.txtHR90.Name = "txtHR90"
        Me.txtHR90.Size = New System.Drawing.Size(47, 22)
        Me.txtHR90.TabIndex = 3
        Me.txtHR90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(243, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "GT 90%"
        '
        'txtHRMax
        '
        Me.txtHRMax.Location = New System.Drawing.Point(202, 20)
        Me.txtHRMax.Name = "txtHRMax"
        Me.txtHRMax.Size = New System.Drawing.Size(35, 22)
        Me.txtHRMax.TabIndex = 2
        Me.txtHRMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(163, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 16)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Max"
        '
        'txtHRAvg
        '
        Me.txtHRAvg.Location = New System.Drawing.Point(124, 20)
        Me.txtHRAvg.Name = "txtHRAvg"
        Me.txtHRAvg.Size = New System.Drawing.Size(35, 22)
        Me.txtHRAvg.TabIndex = 1
        Me.txtHRAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(89, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Avg"
        '
        'btnHR
        '
        Me.btnHR.Location = New System.Drawing.Point(10, 20)
        Me.btnHR.Name = "btnHR"
        Me.btnHR.Size = New System.Drawing.Size(73, 23)
        Me.btnHR.TabIndex = 0
        Me.btnHR.Text = "Enter HR"
        Me.btnHR.UseVisualStyleBackColor = True
        '
        'txtCalories
        '
        Me.txtCalories.Location = New System.Drawing.Point(511, 94)
        Me.txtCalories.Name = "txtCalories"
        Me.txtCalories.Size = New System.Drawing.Size(65, 22)
        Me.txtCalories.TabIndex = 9
        Me.txtCalories.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnCalories
        '
        Me.btnCalories.Location = New System.Drawing.Point(350, 93)
        Me.btnCalories.Name = "btnCalories"
        Me.btnCalories.Size = New System.Drawing.Size(155, 25)
        Me.btnCalories.TabIndex = 8
        Me.btnCalories.Text = "Compute Calories"
        Me.btnCalories.UseVisualStyleBackColor = True
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(12, 190)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(44, 16)
        Me.lblNotes.TabIndex = 33
        Me.lblNotes.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Location = New System.Drawing.Point(8, 209)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(575, 48)
        Me.txtNotes.TabIndex = 11
        '
        'btnDelete
        '
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnDelete.Location = New System.Drawing.Point(532, 294)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(67, 31)
        Me.btnDelete.TabIndex = 14
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(325, 288)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 32)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(189, 288)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(97, 32)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtKeyNumber
        '
        Me.txtKeyNumber.Location = New System.Drawing.Point(16, 282)
        Me.txtKeyNumber.Name = "txtKeyNumber"
        Me.txtKeyNumber.Size = New System.Drawing.Size(88, 22)
        Me.txtKeyNumber.TabIndex = 34
        Me.txtKeyNumber.Visible = False
        '
        'txtHR80Time
        '
        Me.txtHR80Time.Location = New System.Drawing.Point(91, 303)
        Me.txtHR80Time.Name = "txtHR80Time"
        Me.txtHR80Time.Size = New System.Drawing.Size(66, 22)
        Me.txtHR80Time.TabIndex = 36
        Me.txtHR80Time.Visible = False
        '
        'txtHR90Time
        '
        Me.txtHR90Time.Location = New System.Drawing.Point(22, 303)
        Me.txtHR90Time.Name = "txtHR90Time"
        Me.txtHR90Time.Size = New System.Drawing.Size(66, 22)
        Me.txtHR90Time.TabIndex = 35
        Me.txtHR90Time.Visible = False
        '
        'frmEnterTrainer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(611, 333)
        Me.Controls.Add(Me.txtHR80Time)
        Me.Controls.Add(Me.txtHR90Time)
        Me.Controls.Add(Me.txtKeyNumber)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.txtCalories)
        Me.Controls.Add(Me.btnCalories)
        Me.Controls.Add(Me.gbHeartRate)
        Me.Controls.Add(Me.gbPersonal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbPurpose)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAvgSp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSS)
        Me.Controls.Add(Me.txtMM)
        Me.Controls.Add(Me.txtHH)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDistance)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtDate)
        Me.Name = "frmEnterTrainer"
        Me.Text = "Add/Edit Trainer Session"
        Me.gbPersonal.ResumeLayout(False)
        Me.gbPersonal.PerformLayout()
        Me.gbHeartRate.ResumeLayout(False)
        Me.gbHeartRate.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbPurpose As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAvgSp As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents txtMM As System.Windows.Forms.TextBox
    Friend WithEvents txtHH As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDistance As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbPersonal As System.Windows.Forms.GroupBox
    Friend WithEvents cmbEffort As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbHealth As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents gbHeartRate As System.Windows.Forms.GroupBox
    Friend WithEvents txtHRlt80 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtHR80 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtHR90 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtHRMax As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtHRAvg As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnHR As System.Windows.Forms.Button
    Friend WithEvents txtCalories As System.Windows.Forms.TextBox
    Friend WithEvents btnCalories As System.Windows.Forms.Button
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtKeyNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtHR80Time As System.Windows.Forms.TextBox
    Friend WithEvents txtHR90Time As System.Windows.Forms.TextBox
End Class
