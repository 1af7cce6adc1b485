<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCaloriesRide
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.txtBikeWeight = New System.Windows.Forms.TextBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.txtDistance = New System.Windows.Forms.TextBox
        Me.txtAvgSpeed = New System.Windows.Forms.TextBox
        Me.lblCalories = New System.Windows.Forms.Label
        Me.lblFat = New System.Windows.Forms.Label
        Me.btnCompute = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(316, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Calories Burned Based on Ride Information"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Your Weight"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(204, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Weight of Bicycle and Equipment"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Time in Minutes"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Distance"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 205)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Average Speed"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(59, 243)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Calories Burned"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(59, 281)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Fat Equivalent Burned"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(262, 50)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(57, 22)
        Me.txtWeight.TabIndex = 0
        Me.txtWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBikeWeight
        '
        Me.txtBikeWeight.Location = New System.Drawing.Point(262, 88)
        Me.txtBikeWeight.Name = "txtBikeWeight"
        Me.txtBikeWeight.Size = New System.Drawing.Size(57, 22)
        Me.txtBikeWeight.TabIndex = 1
        Me.txtBikeWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(262, 126)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(57, 22)
        Me.txtTime.TabIndex = 2
        Me.txtTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDistance
        '
        Me.txtDistance.Location = New System.Drawing.Point(262, 164)
        Me.txtDistance.Name = "txtDistance"
        Me.txtDistance.Size = New System.Drawing.Size(57, 22)
        Me.txtDistance.TabIndex = 3
        Me.txtDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAvgSpeed
        '
        Me.txtAvgSpeed.Location = New System.Drawing.Point(262, 202)
        Me.txtAvgSpeed.Name = "txtAvgSpeed"
        Me.txtAvgSpeed.Size = New System.Drawing.Size(57, 22)
        Me.txtAvgSpeed.TabIndex = 4
        Me.txtAvgSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCalories
        '
        Me.lblCalories.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCalories.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCalories.Location = New System.Drawing.Point(222, 239)
        Me.lblCalories.Name = "lblCalories"
        Me.lblCalories.Size = New System.Drawing.Size(70, 25)
        Me.lblCalories.TabIndex = 13
        Me.lblCalories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFat
        '
        Me.lblFat.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblFat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFat.Location = New System.Drawing.Point(222, 277)
        Me.lblFat.Name = "lblFat"
        Me.lblFat.Size = New System.Drawing.Size(70, 25)
        Me.lblFat.TabIndex = 14
        Me.lblFat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(67, 335)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(92, 37)
        Me.btnCompute.TabIndex = 5
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(200, 335)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(92, 37)
        Me.btnDone.TabIndex = 6
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'frmCaloriesRide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(351, 387)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.lblFat)
        Me.Controls.Add(Me.lblCalories)
        Me.Controls.Add(Me.txtAvgSpeed)
        Me.Controls.Add(Me.txtDistance)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.txtBikeWeight)
        Me.Controls.Add(Me.txtWeight)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmCaloriesRide"
        Me.Text = "Calories Burned Based on Ride Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtBikeWeight As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents txtDistance As System.Windows.Forms.TextBox
    Friend WithEvents txtAvgSpeed As System.Windows.Forms.TextBox
    Friend WithEvents lblCalories As System.Windows.Forms.Label
    Friend WithEvents lblFat As System.Windows.Forms.Label
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
End Class
