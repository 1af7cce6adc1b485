<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.rbMetric = New System.Windows.Forms.RadioButton
        Me.rbImperial = New System.Windows.Forms.RadioButton
        Me.cbNotes = New System.Windows.Forms.CheckBox
        Me.cbRoute = New System.Windows.Forms.CheckBox
        Me.cbCalories = New System.Windows.Forms.CheckBox
        Me.cbBike = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.cbWeather = New System.Windows.Forms.CheckBox
        Me.cbPersonal = New System.Windows.Forms.CheckBox
        Me.cbTerrain = New System.Windows.Forms.CheckBox
        Me.cbPower = New System.Windows.Forms.CheckBox
        Me.cbCadence = New System.Windows.Forms.CheckBox
        Me.cbHR = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rbMale = New System.Windows.Forms.RadioButton
        Me.rbFemale = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbMetric)
        Me.GroupBox1.Controls.Add(Me.rbImperial)
        Me.GroupBox1.Location = New System.Drawing.Point(35, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 47)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Measurement System"
        '
        'rbMetric
        '
        Me.rbMetric.AutoSize = True
        Me.rbMetric.Location = New System.Drawing.Point(98, 18)
        Me.rbMetric.Name = "rbMetric"
        Me.rbMetric.Size = New System.Drawing.Size(62, 20)
        Me.rbMetric.TabIndex = 1
        Me.rbMetric.TabStop = True
        Me.rbMetric.Text = "Metric"
        Me.rbMetric.UseVisualStyleBackColor = True
        '
        'rbImperial
        '
        Me.rbImperial.AutoSize = True
        Me.rbImperial.Checked = True
        Me.rbImperial.Location = New System.Drawing.Point(9, 18)
        Me.rbImperial.Name = "rbImperial"
        Me.rbImperial.Size = New System.Drawing.Size(74, 20)
        Me.rbImperial.TabIndex = 0
        Me.rbImperial.TabStop = True
        Me.rbImperial.Text = "Imperial"
        Me.rbImperial.UseVisualStyleBackColor = True
        '
        'cbNotes
        '
        Me.cbNotes.AutoSize = True
        Me.cbNotes.Location = New System.Drawing.Point(50, 436)
        Me.cbNotes.Name = "cbNotes"
        Me.cbNotes.Size = New System.Drawing.Size(63, 20)
        Me.cbNotes.TabIndex = 10
        Me.cbNotes.Text = "Notes"
        Me.cbNotes.UseVisualStyleBackColor = True
        '
        'cbRoute
        '
        Me.cbRoute.AutoSize = True
        Me.cbRoute.Location = New System.Drawing.Point(50, 400)
        Me.cbRoute.Name = "cbRoute"
        Me.cbRoute.Size = New System.Drawing.Size(63, 20)
        Me.cbRoute.TabIndex = 9
        Me.cbRoute.Text = "Route"
        Me.cbRoute.UseVisualStyleBackColor = True
        '
        'cbCalories
        '
        Me.cbCalories.AutoSize = True
        Me.cbCalories.Location = New System.Drawing.Point(50, 328)
        Me.cbCalories.Name = "cbCalories"
        Me.cbCalories.Size = New System.Drawing.Size(77, 20)
        Me.cbCalories.TabIndex = 7
        Me.cbCalories.Text = "Calories"
        Me.cbCalories.UseVisualStyleBackColor = True
        '
        'cbBike
        '
        Me.cbBike.AutoSize = True
        Me.cbBike.Location = New System.Drawing.Point(50, 364)
        Me.cbBike.Name = "cbBike"
        Me.cbBike.Size = New System.Drawing.Size(94, 20)
        Me.cbBike.TabIndex = 8
        Me.cbBike.Text = "Which Bike"
        Me.cbBike.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 30)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Check all groups below that you want tracked"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSave
        '
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.Location = New System.Drawing.Point(90, 481)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(102, 44)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Save Changes"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(252, 481)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(102, 44)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbWeather
        '
        Me.cbWeather.AutoSize = True
        Me.cbWeather.Location = New System.Drawing.Point(50, 112)
        Me.cbWeather.Name = "cbWeather"
        Me.cbWeather.Size = New System.Drawing.Size(199, 20)
        Me.cbWeather.TabIndex = 1
        Me.cbWeather.Text = "Wind, Weather, Temperature"
        Me.cbWeather.UseVisualStyleBackColor = True
        '
        'cbPersonal
        '
        Me.cbPersonal.AutoSize = True
        Me.cbPersonal.Location = New System.Drawing.Point(50, 148)
        Me.cbPersonal.Name = "cbPersonal"
        Me.cbPersonal.Size = New System.Drawing.Size(321, 20)
        Me.cbPersonal.TabIndex = 2
        Me.cbPersonal.Text = "General Health, Weight, Effort, Resting Heart Rate"
        Me.cbPersonal.UseVisualStyleBackColor = True
        '
        'cbTerrain
        '
        Me.cbTerrain.AutoSize = True
        Me.cbTerrain.Location = New System.Drawing.Point(50, 184)
        Me.cbTerrain.Name = "cbTerrain"
        Me.cbTerrain.Size = New System.Drawing.Size(234, 20)
        Me.cbTerrain.TabIndex = 3
        Me.cbTerrain.Text = "Terrain, Climbing, Descent, Altitude"
        Me.cbTerrain.UseVisualStyleBackColor = True
        '
        'cbPower
        '
        Me.cbPower.AutoSize = True
        Me.cbPower.Location = New System.Drawing.Point(50, 220)
        Me.cbPower.Name = "cbPower"
        Me.cbPower.Size = New System.Drawing.Size(174, 20)
        Me.cbPower.TabIndex = 4
        Me.cbPower.Text = "Average and Max Power"
        Me.cbPower.UseVisualStyleBackColor = True
        '
        'cbCadence
        '
        Me.cbCadence.AutoSize = True
        Me.cbCadence.Location = New System.Drawing.Point(50, 256)
        Me.cbCadence.Name = "cbCadence"
        Me.cbCadence.Size = New System.Drawing.Size(191, 20)
        Me.cbCadence.TabIndex = 5
        Me.cbCadence.Text = "Average and Max Cadence"
        Me.cbCadence.UseVisualStyleBackColor = True
        '
        'cbHR
        '
        Me.cbHR.AutoSize = True
        Me.cbHR.Location = New System.Drawing.Point(50, 292)
        Me.cbHR.Name = "cbHR"
        Me.cbHR.Size = New System.Drawing.Size(345, 20)
        Me.cbHR.TabIndex = 6
        Me.cbHR.Text = "Heart Rate (Average, GT 90%, GT 80%, LT 80%, Max)"
        Me.cbHR.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbFemale)
        Me.GroupBox2.Controls.Add(Me.rbMale)
        Me.GroupBox2.Location = New System.Drawing.Point(231, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 46)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Gender"
        '
        'rbMale
        '
        Me.rbMale.AutoSize = True
        Me.rbMale.Checked = True
        Me.rbMale.Location = New System.Drawing.Point(15, 18)
        Me.rbMale.Name = "rbMale"
        Me.rbMale.Size = New System.Drawing.Size(56, 20)
        Me.rbMale.TabIndex = 0
        Me.rbMale.Text = "Male"
        Me.rbMale.UseVisualStyleBackColor = True
        '
        'rbFemale
        '
        Me.rbFemale.AutoSize = True
        Me.rbFemale.Location = New System.Drawing.Point(93, 18)
        Me.rbFemale.Name = "rbFemale"
        Me.rbFemale.Size = New System.Drawing.Size(72, 20)
        Me.rbFemale.TabIndex = 1
        Me.rbFemale.Text = "Female"
        Me.rbFemale.UseVisualStyleBackColor = True
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(444, 537)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cbNotes)
        Me.Controls.Add(Me.cbHR)
        Me.Controls.Add(Me.cbRoute)
        Me.Controls.Add(Me.cbCadence)
        Me.Controls.Add(Me.cbBike)
        Me.Controls.Add(Me.cbCalories)
        Me.Controls.Add(Me.cbPower)
        Me.Controls.Add(Me.cbTerrain)
        Me.Controls.Add(Me.cbPersonal)
        Me.Controls.Add(Me.cbWeather)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmOptions"
        Me.Text = "Select Bike Log Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMetric As System.Windows.Forms.RadioButton
    Friend WithEvents rbImperial As System.Windows.Forms.RadioButton
    Friend WithEvents cbNotes As System.Windows.Forms.CheckBox
    Friend WithEvents cbRoute As System.Windows.Forms.CheckBox
    Friend WithEvents cbCalories As System.Windows.Forms.CheckBox
    Friend WithEvents cbBike As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbWeather As System.Windows.Forms.CheckBox
    Friend WithEvents cbPersonal As System.Windows.Forms.CheckBox
    Friend WithEvents cbTerrain As System.Windows.Forms.CheckBox
    Friend WithEvents cbPower As System.Windows.Forms.CheckBox
    Friend WithEvents cbCadence As System.Windows.Forms.CheckBox
    Friend WithEvents cbHR As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbMale As System.Windows.Forms.RadioButton
    Friend WithEvents rbFemale As System.Windows.Forms.RadioButton
End Class
