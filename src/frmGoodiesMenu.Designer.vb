<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoodiesMenu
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
        Me.btnRTD = New System.Windows.Forms.Button
        Me.btnGearing = New System.Windows.Forms.Button
        Me.btnHR = New System.Windows.Forms.Button
        Me.btnGearInches = New System.Windows.Forms.Button
        Me.btnCGS = New System.Windows.Forms.Button
        Me.btnConversions = New System.Windows.Forms.Button
        Me.btnHowHot = New System.Windows.Forms.Button
        Me.btnCalories = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(9, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(666, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This menu provides access to what I hope are some things that most cyclists would" & _
            " want every once in a while."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRTD
        '
        Me.btnRTD.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnRTD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRTD.ForeColor = System.Drawing.Color.Yellow
        Me.btnRTD.Location = New System.Drawing.Point(27, 72)
        Me.btnRTD.Name = "btnRTD"
        Me.btnRTD.Size = New System.Drawing.Size(304, 40)
        Me.btnRTD.TabIndex = 1
        Me.btnRTD.Text = "Rate * Time = Distance"
        Me.btnRTD.UseVisualStyleBackColor = False
        '
        'btnGearing
        '
        Me.btnGearing.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnGearing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGearing.ForeColor = System.Drawing.Color.Yellow
        Me.btnGearing.Location = New System.Drawing.Point(27, 139)
        Me.btnGearing.Name = "btnGearing"
        Me.btnGearing.Size = New System.Drawing.Size(304, 40)
        Me.btnGearing.TabIndex = 2
        Me.btnGearing.Text = "Bicycle Gearing"
        Me.btnGearing.UseVisualStyleBackColor = False
        '
        'btnHR
        '
        Me.btnHR.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnHR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHR.ForeColor = System.Drawing.Color.Yellow
        Me.btnHR.Location = New System.Drawing.Point(27, 206)
        Me.btnHR.Name = "btnHR"
        Me.btnHR.Size = New System.Drawing.Size(304, 40)
        Me.btnHR.TabIndex = 3
        Me.btnHR.Text = "Heart Rate Calculator"
        Me.btnHR.UseVisualStyleBackColor = False
        '
        'btnGearInches
        '
        Me.btnGearInches.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnGearInches.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGearInches.ForeColor = System.Drawing.Color.Yellow
        Me.btnGearInches.Location = New System.Drawing.Point(27, 273)
        Me.btnGearInches.Name = "btnGearInches"
        Me.btnGearInches.Size = New System.Drawing.Size(304, 40)
        Me.btnGearInches.TabIndex = 4
        Me.btnGearInches.Text = "Compute Gear Inches"
        Me.btnGearInches.UseVisualStyleBackColor = False
        '
        'btnCGS
        '
        Me.btnCGS.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnCGS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCGS.ForeColor = System.Drawing.Color.Yellow
        Me.btnCGS.Location = New System.Drawing.Point(353, 72)
        Me.btnCGS.Name = "btnCGS"
        Me.btnCGS.Size = New System.Drawing.Size(304, 40)
        Me.btnCGS.TabIndex = 5
        Me.btnCGS.Text = "Cadence / Gear Inches / Speed"
        Me.btnCGS.UseVisualStyleBackColor = False
        '
        'btnConversions
        '
        Me.btnConversions.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnConversions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConversions.ForeColor = System.Drawing.Color.Yellow
        Me.btnConversions.Location = New System.Drawing.Point(353, 139)
        Me.btnConversions.Name = "btnConversions"
        Me.btnConversions.Size = New System.Drawing.Size(304, 40)
        Me.btnConversions.TabIndex = 6
        Me.btnConversions.Text = "English / Metric Conversions"
        Me.btnConversions.UseVisualStyleBackColor = False
        '
        'btnHowHot
        '
        Me.btnHowHot.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnHowHot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHowHot.ForeColor = System.Drawing.Color.Yellow
        Me.btnHowHot.Location = New System.Drawing.Point(353, 206)
        Me.btnHowHot.Name = "btnHowHot"
        Me.btnHowHot.Size = New System.Drawing.Size(304, 40)
        Me.btnHowHot.TabIndex = 7
        Me.btnHowHot.Text = "How Hot Does It Feel"
        Me.btnHowHot.UseVisualStyleBackColor = False
        '
        'btnCalories
        '
        Me.btnCalories.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnCalories.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalories.ForeColor = System.Drawing.Color.Yellow
        Me.btnCalories.Location = New System.Drawing.Point(353, 273)
        Me.btnCalories.Name = "btnCalories"
        Me.btnCalories.Size = New System.Drawing.Size(304, 40)
        Me.btnCalories.TabIndex = 8
        Me.btnCalories.Text = "Calorie Calculator Using Avg Heart Rate"
        Me.btnCalories.UseVisualStyleBackColor = False
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.DarkSlateGray
        Me.btnDone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.ForeColor = System.Drawing.Color.Yellow
        Me.btnDone.Location = New System.Drawing.Point(216, 349)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(253, 40)
        Me.btnDone.TabIndex = 9
        Me.btnDone.Text = "Close this menu"
        Me.btnDone.UseVisualStyleBackColor = False
        '
        'frmGoodiesMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.ClientSize = New System.Drawing.Size(684, 421)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnCalories)
        Me.Controls.Add(Me.btnHowHot)
        Me.Controls.Add(Me.btnConversions)
        Me.Controls.Add(Me.btnCGS)
        Me.Controls.Add(Me.btnGearInches)
        Me.Controls.Add(Me.btnHR)
        Me.Controls.Add(Me.btnGearing)
        Me.Controls.Add(Me.btnRTD)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmGoodiesMenu"
        Me.Text = "Biking Goodies"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRTD As System.Windows.Forms.Button
    Friend WithEvents btnGearing As System.Windows.Forms.Button
    Friend WithEvents btnHR As System.Windows.Forms.Button
    Friend WithEvents btnGearInches As System.Windows.Forms.Button
    Friend WithEvents btnCGS As System.Windows.Forms.Button
    Friend WithEvents btnConversions As System.Windows.Forms.Button
    Friend WithEvents btnHowHot As System.Windows.Forms.Button
    Friend WithEvents btnCalories As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
End Class
