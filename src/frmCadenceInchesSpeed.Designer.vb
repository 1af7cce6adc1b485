<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCadenceInchesSpeed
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCadence = New System.Windows.Forms.Label()
        Me.lblInches = New System.Windows.Forms.Label()
        Me.lblSpeed = New System.Windows.Forms.Label()
        Me.txtCadence = New System.Windows.Forms.TextBox()
        Me.txtInches = New System.Windows.Forms.TextBox()
        Me.txtSpeed = New System.Windows.Forms.TextBox()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(14, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 52)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fill in two of cadence, gear inches and speed, leave the third blank, and Compute" & _
            " works it out."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Cadence / Gear Inches / Speed"
        '
        'lblCadence
        '
        Me.lblCadence.AutoSize = True
        Me.lblCadence.Location = New System.Drawing.Point(100, 107)
        Me.lblCadence.Name = "lblCadence"
        Me.lblCadence.Size = New System.Drawing.Size(100, 16)
        Me.lblCadence.TabIndex = 2
        Me.lblCadence.Text = "Cadence (rpm)"
        '
        'lblInches
        '
        Me.lblInches.AutoSize = True
        Me.lblInches.Location = New System.Drawing.Point(100, 139)
        Me.lblInches.Name = "lblInches"
        Me.lblInches.Size = New System.Drawing.Size(80, 16)
        Me.lblInches.TabIndex = 4
        Me.lblInches.Text = "Gear Inches"
        '
        'lblSpeed
        '
        Me.lblSpeed.AutoSize = True
        Me.lblSpeed.Location = New System.Drawing.Point(100, 171)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(48, 16)
        Me.lblSpeed.TabIndex = 6
        Me.lblSpeed.Text = "Speed"
        '
        'txtCadence
        '
        Me.txtCadence.Location = New System.Drawing.Point(222, 104)
        Me.txtCadence.Name = "txtCadence"
        Me.txtCadence.Size = New System.Drawing.Size(50, 22)
        Me.txtCadence.TabIndex = 3
        Me.txtCadence.Tag = "cadence"
        Me.txtCadence.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtInches
        '
        Me.txtInches.Location = New System.Drawing.Point(222, 136)
        Me.txtInches.Name = "txtInches"
        Me.txtInches.Size = New System.Drawing.Size(50, 22)
        Me.txtInches.TabIndex = 5
        Me.txtInches.Tag = "gear inches"
        Me.txtInches.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSpeed
        '
        Me.txtSpeed.Location = New System.Drawing.Point(222, 168)
        Me.txtSpeed.Name = "txtSpeed"
        Me.txtSpeed.Size = New System.Drawing.Size(50, 22)
        Me.txtSpeed.TabIndex = 7
        Me.txtSpeed.Tag = "speed"
        Me.txtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(83, 212)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(90, 30)
        Me.btnCompute.TabIndex = 8
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(205, 212)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(90, 30)
        Me.btnDone.TabIndex = 9
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'frmCadenceInchesSpeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(376, 260)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.txtSpeed)
        Me.Controls.Add(Me.txtInches)
        Me.Controls.Add(Me.txtCadence)
        Me.Controls.Add(Me.lblSpeed)
        Me.Controls.Add(Me.lblInches)
        Me.Controls.Add(Me.lblCadence)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmCadenceInchesSpeed"
        Me.Text = "Cadence / Gear Inches / Speed"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCadence As System.Windows.Forms.Label
    Friend WithEvents lblInches As System.Windows.Forms.Label
    Friend WithEvents lblSpeed As System.Windows.Forms.Label
    Friend WithEvents txtCadence As System.Windows.Forms.TextBox
    Friend WithEvents txtInches As System.Windows.Forms.TextBox
    Friend WithEvents txtSpeed As System.Windows.Forms.TextBox
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
End Class
