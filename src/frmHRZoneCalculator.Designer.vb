<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHRZoneCalculator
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
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtRHR = New System.Windows.Forms.TextBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnFormulas = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMHRManual = New System.Windows.Forms.TextBox
        Me.lblMHR5 = New System.Windows.Forms.Label
        Me.lblMHR4 = New System.Windows.Forms.Label
        Me.lblMHR3 = New System.Windows.Forms.Label
        Me.lblMHR2 = New System.Windows.Forms.Label
        Me.lblMHR1 = New System.Windows.Forms.Label
        Me.rbManual = New System.Windows.Forms.RadioButton
        Me.rbUK = New System.Windows.Forms.RadioButton
        Me.rbUSA = New System.Windows.Forms.RadioButton
        Me.rbMiller = New System.Windows.Forms.RadioButton
        Me.rbLM = New System.Windows.Forms.RadioButton
        Me.rbGeneral = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblWHR90High = New System.Windows.Forms.Label
        Me.lblWHR80High = New System.Windows.Forms.Label
        Me.lblWHR70High = New System.Windows.Forms.Label
        Me.lblWHR60High = New System.Windows.Forms.Label
        Me.lblWHR90Low = New System.Windows.Forms.Label
        Me.lblWHR80Low = New System.Windows.Forms.Label
        Me.lblWHR70Low = New System.Windows.Forms.Label
        Me.lblWHR60Low = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblMax90High = New System.Windows.Forms.Label
        Me.lblMax80High = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblMax70High = New System.Windows.Forms.Label
        Me.lblMax60High = New System.Windows.Forms.Label
        Me.lblMax90Low = New System.Windows.Forms.Label
        Me.lblMax80Low = New System.Windows.Forms.Label
        Me.lblMax70Low = New System.Windows.Forms.Label
        Me.lblMax60Low = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.btnDone = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(103, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Age"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(147, 16)
        Me.txtAge.MaxLength = 3
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(46, 22)
        Me.txtAge.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(228, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Gender"
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(298, 15)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(97, 24)
        Me.cmbGender.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(426, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Resting Heart Rate (RHR)"
        '
        'txtRHR
        '
        Me.txtRHR.Location = New System.Drawing.Point(604, 16)
        Me.txtRHR.MaxLength = 3
        Me.txtRHR.Name = "txtRHR"
        Me.txtRHR.Size = New System.Drawing.Size(45, 22)
        Me.txtRHR.TabIndex = 5
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(162, 53)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(193, 33)
        Me.btnCalc.TabIndex = 6
        Me.btnCalc.Text = "Calculate Heart Rates"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnFormulas
        '
        Me.btnFormulas.Location = New System.Drawing.Point(398, 53)
        Me.btnFormulas.Name = "btnFormulas"
        Me.btnFormulas.Size = New System.Drawing.Size(193, 33)
        Me.btnFormulas.TabIndex = 7
        Me.btnFormulas.Text = "See Max HR Formulas"
        Me.btnFormulas.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.GroupBox1.Controls.Add(Me.txtMHRManual)
        Me.GroupBox1.Controls.Add(Me.lblMHR5)
        Me.GroupBox1.Controls.Add(Me.lblMHR4)
        Me.GroupBox1.Controls.Add(Me.lblMHR3)
        Me.GroupBox1.Controls.Add(Me.lblMHR2)
        Me.GroupBox1.Controls.Add(Me.lblMHR1)
        Me.GroupBox1.Controls.Add(Me.rbManual)
        Me.GroupBox1.Controls.Add(Me.rbUK)
        Me.GroupBox1.Controls.Add(Me.rbUSA)
        Me.GroupBox1.Controls.Add(Me.rbMiller)
        Me.GroupBox1.Controls.Add(Me.rbLM)
        Me.GroupBox1.Controls.Add(Me.rbGeneral)
        Me.GroupBox1.Location = New System.Drawing.Point(101, 106)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 128)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Maximum Heart Rate Using Different Calculations (see www.brianmac.co.uk/maxhr.ht" & _
            "m)"
        '
        'txtMHRManual
        '
        Me.txtMHRManual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMHRManual.Location = New System.Drawing.Point(475, 96)
        Me.txtMHRManual.Name = "txtMHRManual"
        Me.txtMHRManual.Size = New System.Drawing.Size(52, 22)
        Me.txtMHRManual.TabIndex = 11
        '
        'lblMHR5
        '
        Me.lblMHR5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMHR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMHR5.Location = New System.Drawing.Point(475, 61)
        Me.lblMHR5.Name = "lblMHR5"
        Me.lblMHR5.Size = New System.Drawing.Size(52, 22)
        Me.lblMHR5.TabIndex = 10
        Me.lblMHR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMHR4
        '
        Me.lblMHR4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMHR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMHR4.Location = New System.Drawing.Point(475, 26)
        Me.lblMHR4.Name = "lblMHR4"
        Me.lblMHR4.Size = New System.Drawing.Size(52, 22)
        Me.lblMHR4.TabIndex = 9
        Me.lblMHR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMHR3
        '
        Me.lblMHR3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMHR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMHR3.Location = New System.Drawing.Point(216, 96)
        Me.lblMHR3.Name = "lblMHR3"
        Me.lblMHR3.Size = New System.Drawing.Size(52, 22)
        Me.lblMHR3.TabIndex = 8
        Me.lblMHR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMHR2
        '
        Me.lblMHR2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMHR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMHR2.Location = New System.Drawing.Point(216, 61)
        Me.lblMHR2.Name = "lblMHR2"
        Me.lblMHR2.Size = New System.Drawing.Size(52, 22)
        Me.lblMHR2.TabIndex = 7
        Me.lblMHR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMHR1
        '
        Me.lblMHR1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMHR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMHR1.Location = New System.Drawing.Point(216, 26)
        Me.lblMHR1.Name = "lblMHR1"
        Me.lblMHR1.Size = New System.Drawing.Size(52, 22)
        Me.lblMHR1.TabIndex = 6
        Me.lblMHR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rbManual
        '
        Me.rbManual.AutoSize = True
        Me.rbManual.Location = New System.Drawing.Point(317, 97)
        Me.rbManual.Name = "rbManual"
        Me.rbManual.Size = New System.Drawing.Size(101, 20)
        Me.rbManual.TabIndex = 5
        Me.rbManual.Text = "Manual Input"
        Me.rbManual.UseVisualStyleBackColor = True
        '
        'rbUK
        '
        Me.rbUK.AutoSize = True
        Me.rbUK.Location = New System.Drawing.Point(317, 62)
        Me.rbUK.Name = "rbUK"
        Me.rbUK.Size = New System.Drawing.Size(125, 20)
        Me.rbUK.TabIndex = 4
        Me.rbUK.Text = "UK Researchers"
        Me.rbUK.UseVisualStyleBackColor = True
        '
        'rbUSA
        '
        Me.rbUSA.AutoSize = True
        Me.rbUSA.Location = New System.Drawing.Point(317, 27)
        Me.rbUSA.Name = "rbUSA"
        Me.rbUSA.Size = New System.Drawing.Size(135, 20)
        Me.rbUSA.TabIndex = 3
        Me.rbUSA.Text = "USA Researchers"
        Me.rbUSA.UseVisualStyleBackColor = True
        '
        'rbMiller
        '
        Me.rbMiller.AutoSize = True
        Me.rbMiller.Location = New System.Drawing.Point(17, 97)
        Me.rbMiller.Name = "rbMiller"
        Me.rbMiller.Size = New System.Drawing.Size(92, 20)
        Me.rbMiller.TabIndex = 2
        Me.rbMiller.Text = "Miller et. al."
        Me.rbMiller.UseVisualStyleBackColor = True
        '
        'rbLM
        '
        Me.rbLM.AutoSize = True
        Me.rbLM.Location = New System.Drawing.Point(17, 62)
        Me.rbLM.Name = "rbLM"
        Me.rbLM.Size = New System.Drawing.Size(175, 20)
        Me.rbLM.TabIndex = 1
        Me.rbLM.Text = "Londeree Moeschberger"
        Me.rbLM.UseVisualStyleBackColor = True
        '
        'rbGeneral
        '
        Me.rbGeneral.AutoSize = True
        Me.rbGeneral.Checked = True
        Me.rbGeneral.Location = New System.Drawing.Point(17, 27)
        Me.rbGeneral.Name = "rbGeneral"
        Me.rbGeneral.Size = New System.Drawing.Size(141, 20)
        Me.rbGeneral.TabIndex = 0
        Me.rbGeneral.TabStop = True
        Me.rbGeneral.Text = "General (220 - Age)"
        Me.rbGeneral.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox2.Controls.Add(Me.lblWHR90High)
        Me.GroupBox2.Controls.Add(Me.lblWHR80High)
        Me.GroupBox2.Controls.Add(Me.lblWHR70High)
        Me.GroupBox2.Controls.Add(Me.lblWHR60High)
        Me.GroupBox2.Controls.Add(Me.lblWHR90Low)
        Me.GroupBox2.Controls.Add(Me.lblWHR80Low)
        Me.GroupBox2.Controls.Add(Me.lblWHR70Low)
        Me.GroupBox2.Controls.Add(Me.lblWHR60Low)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 253)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(355, 163)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Training Zones Using Working Heart Rate (Max - RHR)"
        '
        'lblWHR90High
        '
        Me.lblWHR90High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR90High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR90High.Location = New System.Drawing.Point(274, 128)
        Me.lblWHR90High.Name = "lblWHR90High"
        Me.lblWHR90High.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR90High.TabIndex = 19
        Me.lblWHR90High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR80High
        '
        Me.lblWHR80High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR80High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR80High.Location = New System.Drawing.Point(274, 101)
        Me.lblWHR80High.Name = "lblWHR80High"
        Me.lblWHR80High.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR80High.TabIndex = 18
        Me.lblWHR80High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR70High
        '
        Me.lblWHR70High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR70High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR70High.Location = New System.Drawing.Point(274, 74)
        Me.lblWHR70High.Name = "lblWHR70High"
        Me.lblWHR70High.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR70High.TabIndex = 17
        Me.lblWHR70High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR60High
        '
        Me.lblWHR60High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR60High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR60High.Location = New System.Drawing.Point(274, 47)
        Me.lblWHR60High.Name = "lblWHR60High"
        Me.lblWHR60High.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR60High.TabIndex = 16
        Me.lblWHR60High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR90Low
        '
        Me.lblWHR90Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR90Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR90Low.Location = New System.Drawing.Point(199, 128)
        Me.lblWHR90Low.Name = "lblWHR90Low"
        Me.lblWHR90Low.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR90Low.TabIndex = 15
        Me.lblWHR90Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR80Low
        '
        Me.lblWHR80Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR80Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR80Low.Location = New System.Drawing.Point(199, 101)
        Me.lblWHR80Low.Name = "lblWHR80Low"
        Me.lblWHR80Low.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR80Low.TabIndex = 14
        Me.lblWHR80Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR70Low
        '
        Me.lblWHR70Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR70Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR70Low.Location = New System.Drawing.Point(198, 74)
        Me.lblWHR70Low.Name = "lblWHR70Low"
        Me.lblWHR70Low.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR70Low.TabIndex = 13
        Me.lblWHR70Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWHR60Low
        '
        Me.lblWHR60Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblWHR60Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWHR60Low.Location = New System.Drawing.Point(198, 47)
        Me.lblWHR60Low.Name = "lblWHR60Low"
        Me.lblWHR60Low.Size = New System.Drawing.Size(40, 22)
        Me.lblWHR60Low.TabIndex = 12
        Me.lblWHR60Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(271, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Upper"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(195, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Lower"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Red Line - Over 90%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Anaerobic Zone (LT) 80%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Aerobic Zone 70%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Recovery Zone 60%"
        '
        'lblMax90High
        '
        Me.lblMax90High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax90High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax90High.Location = New System.Drawing.Point(274, 128)
        Me.lblMax90High.Name = "lblMax90High"
        Me.lblMax90High.Size = New System.Drawing.Size(40, 22)
        Me.lblMax90High.TabIndex = 19
        Me.lblMax90High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax80High
        '
        Me.lblMax80High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax80High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax80High.Location = New System.Drawing.Point(274, 101)
        Me.lblMax80High.Name = "lblMax80High"
        Me.lblMax80High.Size = New System.Drawing.Size(40, 22)
        Me.lblMax80High.TabIndex = 18
        Me.lblMax80High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox3.Controls.Add(Me.lblMax90High)
        Me.GroupBox3.Controls.Add(Me.lblMax80High)
        Me.GroupBox3.Controls.Add(Me.lblMax70High)
        Me.GroupBox3.Controls.Add(Me.lblMax60High)
        Me.GroupBox3.Controls.Add(Me.lblMax90Low)
        Me.GroupBox3.Controls.Add(Me.lblMax80Low)
        Me.GroupBox3.Controls.Add(Me.lblMax70Low)
        Me.GroupBox3.Controls.Add(Me.lblMax60Low)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Location = New System.Drawing.Point(379, 253)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(355, 163)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Training Zones Using Maximum Heart Rate"
        '
        'lblMax70High
        '
        Me.lblMax70High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax70High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax70High.Location = New System.Drawing.Point(274, 74)
        Me.lblMax70High.Name = "lblMax70High"
        Me.lblMax70High.Size = New System.Drawing.Size(40, 22)
        Me.lblMax70High.TabIndex = 17
        Me.lblMax70High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax60High
        '
        Me.lblMax60High.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax60High.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax60High.Location = New System.Drawing.Point(274, 47)
        Me.lblMax60High.Name = "lblMax60High"
        Me.lblMax60High.Size = New System.Drawing.Size(40, 22)
        Me.lblMax60High.TabIndex = 16
        Me.lblMax60High.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax90Low
        '
        Me.lblMax90Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax90Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax90Low.Location = New System.Drawing.Point(199, 128)
        Me.lblMax90Low.Name = "lblMax90Low"
        Me.lblMax90Low.Size = New System.Drawing.Size(40, 22)
        Me.lblMax90Low.TabIndex = 15
        Me.lblMax90Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax80Low
        '
        Me.lblMax80Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax80Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax80Low.Location = New System.Drawing.Point(199, 101)
        Me.lblMax80Low.Name = "lblMax80Low"
        Me.lblMax80Low.Size = New System.Drawing.Size(40, 22)
        Me.lblMax80Low.TabIndex = 14
        Me.lblMax80Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax70Low
        '
        Me.lblMax70Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax70Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax70Low.Location = New System.Drawing.Point(198, 74)
        Me.lblMax70Low.Name = "lblMax70Low"
        Me.lblMax70Low.Size = New System.Drawing.Size(40, 22)
        Me.lblMax70Low.TabIndex = 13
        Me.lblMax70Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMax60Low
        '
        Me.lblMax60Low.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMax60Low.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMax60Low.Location = New System.Drawing.Point(198, 47)
        Me.lblMax60Low.Name = "lblMax60Low"
        Me.lblMax60Low.Size = New System.Drawing.Size(40, 22)
        Me.lblMax60Low.TabIndex = 12
        Me.lblMax60Low.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(271, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 16)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Upper"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(195, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 16)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Lower"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 131)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(157, 16)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Lactate (VO2) - Over 90%"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(118, 16)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Aerobic Zone 80%"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(168, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Healthy (Cardio) Zone 70%"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 50)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(129, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Warm-Up Zone 60%"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(285, 430)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(182, 32)
        Me.btnDone.TabIndex = 11
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(30, 10)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(693, 405)
        Me.RichTextBox1.TabIndex = 12
        Me.RichTextBox1.Text = ""
        '
        'frmHRZoneCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(752, 474)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnFormulas)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.txtRHR)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbGender)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAge)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmHRZoneCalculator"
        Me.Text = "Heart Rate Zone Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRHR As System.Windows.Forms.TextBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnFormulas As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbManual As System.Windows.Forms.RadioButton
    Friend WithEvents rbUK As System.Windows.Forms.RadioButton
    Friend WithEvents rbUSA As System.Windows.Forms.RadioButton
    Friend WithEvents rbMiller As System.Windows.Forms.RadioButton
    Friend WithEvents rbLM As System.Windows.Forms.RadioButton
    Friend WithEvents rbGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents txtMHRManual As System.Windows.Forms.TextBox
    Friend WithEvents lblMHR5 As System.Windows.Forms.Label
    Friend WithEvents lblMHR4 As System.Windows.Forms.Label
    Friend WithEvents lblMHR3 As System.Windows.Forms.Label
    Friend WithEvents lblMHR2 As System.Windows.Forms.Label
    Friend WithEvents lblMHR1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWHR60High As System.Windows.Forms.Label
    Friend WithEvents lblWHR90Low As System.Windows.Forms.Label
    Friend WithEvents lblWHR80Low As System.Windows.Forms.Label
    Friend WithEvents lblWHR70Low As System.Windows.Forms.Label
    Friend WithEvents lblWHR60Low As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblWHR90High As System.Windows.Forms.Label
    Friend WithEvents lblWHR80High As System.Windows.Forms.Label
    Friend WithEvents lblWHR70High As System.Windows.Forms.Label
    Friend WithEvents lblMax90High As System.Windows.Forms.Label
    Friend WithEvents lblMax80High As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMax70High As System.Windows.Forms.Label
    Friend WithEvents lblMax60High As System.Windows.Forms.Label
    Friend WithEvents lblMax90Low As System.Windows.Forms.Label
    Friend WithEvents lblMax80Low As System.Windows.Forms.Label
    Friend WithEvents lblMax70Low As System.Windows.Forms.Label
    Friend WithEvents lblMax60Low As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
