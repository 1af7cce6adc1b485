<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComputeGearInches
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComputeGearInches))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtWheel = New System.Windows.Forms.TextBox()
        Me.txtFront = New System.Windows.Forms.TextBox()
        Me.txtRear = New System.Windows.Forms.TextBox()
        Me.gbox = New System.Windows.Forms.GroupBox()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblGI = New System.Windows.Forms.Label()
        Me.lblMD = New System.Windows.Forms.Label()
        Me.gbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(14, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 96)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(96, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Compute Gear Inches"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(115, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Wheel Size"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(115, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Front Chainring"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(115, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Rear Cog"
        '
        'txtWheel
        '
        Me.txtWheel.Location = New System.Drawing.Point(222, 154)
        Me.txtWheel.Name = "txtWheel"
        Me.txtWheel.Size = New System.Drawing.Size(39, 22)
        Me.txtWheel.TabIndex = 5
        Me.txtWheel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFront
        '
        Me.txtFront.Location = New System.Drawing.Point(222, 186)
        Me.txtFront.Name = "txtFront"
        Me.txtFront.Size = New System.Drawing.Size(39, 22)
        Me.txtFront.TabIndex = 6
        Me.txtFront.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRear
        '
        Me.txtRear.Location = New System.Drawing.Point(222, 218)
        Me.txtRear.Name = "txtRear"
        Me.txtRear.Size = New System.Drawing.Size(39, 22)
        Me.txtRear.TabIndex = 7
        Me.txtRear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gbox
        '
        Me.gbox.Controls.Add(Me.lblMD)
        Me.gbox.Controls.Add(Me.lblGI)
        Me.gbox.Controls.Add(Me.lbl2)
        Me.gbox.Controls.Add(Me.lbl1)
        Me.gbox.Location = New System.Drawing.Point(72, 255)
        Me.gbox.Name = "gbox"
        Me.gbox.Size = New System.Drawing.Size(238, 79)
        Me.gbox.TabIndex = 8
        Me.gbox.TabStop = False
        Me.gbox.Text = "Results"
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(83, 353)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(90, 30)
        Me.btnCompute.TabIndex = 9
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(205, 353)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(90, 30)
        Me.btnDone.TabIndex = 10
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(6, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(80, 16)
        Me.lbl1.TabIndex = 10
        Me.lbl1.Text = "Gear Inches"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(6, 49)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(148, 16)
        Me.lbl2.TabIndex = 11
        Me.lbl2.Text = "Meter of Developement"
        '
        'lblGI
        '
        Me.lblGI.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblGI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblGI.Location = New System.Drawing.Point(172, 21)
        Me.lblGI.Name = "lblGI"
        Me.lblGI.Size = New System.Drawing.Size(51, 22)
        Me.lblGI.TabIndex = 12
        Me.lblGI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMD
        '
        Me.lblMD.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMD.Location = New System.Drawing.Point(172, 46)
        Me.lblMD.Name = "lblMD"
        Me.lblMD.Size = New System.Drawing.Size(51, 22)
        Me.lblMD.TabIndex = 13
        Me.lblMD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmComputeGearInches
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(376, 401)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.gbox)
        Me.Controls.Add(Me.txtRear)
        Me.Controls.Add(Me.txtFront)
        Me.Controls.Add(Me.txtWheel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmComputeGearInches"
        Me.Text = "Compute Gear Inches"
        Me.gbox.ResumeLayout(False)
        Me.gbox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWheel As System.Windows.Forms.TextBox
    Friend WithEvents txtFront As System.Windows.Forms.TextBox
    Friend WithEvents txtRear As System.Windows.Forms.TextBox
    Friend WithEvents gbox As System.Windows.Forms.GroupBox
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents lblGI As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lblMD As System.Windows.Forms.Label
End Class
