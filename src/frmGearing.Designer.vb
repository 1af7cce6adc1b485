<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGearing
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGearing))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbBike = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtWheelSize = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCR1 = New System.Windows.Forms.TextBox()
        Me.txtCR2 = New System.Windows.Forms.TextBox()
        Me.txtCR3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCog1 = New System.Windows.Forms.TextBox()
        Me.txtCog2 = New System.Windows.Forms.TextBox()
        Me.txtCog3 = New System.Windows.Forms.TextBox()
        Me.txtCog4 = New System.Windows.Forms.TextBox()
        Me.txtCog5 = New System.Windows.Forms.TextBox()
        Me.txtCog6 = New System.Windows.Forms.TextBox()
        Me.txtCog7 = New System.Windows.Forms.TextBox()
        Me.txtCog8 = New System.Windows.Forms.TextBox()
        Me.txtCog9 = New System.Windows.Forms.TextBox()
        Me.txtCog10 = New System.Windows.Forms.TextBox()
        Me.txtCog11 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl1_1 = New System.Windows.Forms.Label()
        Me.lbl1_2 = New System.Windows.Forms.Label()
        Me.lbl1_3 = New System.Windows.Forms.Label()
        Me.lbl1_4 = New System.Windows.Forms.Label()
        Me.lbl1_5 = New System.Windows.Forms.Label()
        Me.lbl1_6 = New System.Windows.Forms.Label()
        Me.lbl1_7 = New System.Windows.Forms.Label()
        Me.lbl1_8 = New System.Windows.Forms.Label()
        Me.lbl1_9 = New System.Windows.Forms.Label()
        Me.lbl1_10 = New System.Windows.Forms.Label()
        Me.lbl1_11 = New System.Windows.Forms.Label()
        Me.lbl2_11 = New System.Windows.Forms.Label()
        Me.lbl2_10 = New System.Windows.Forms.Label()
        Me.lbl2_9 = New System.Windows.Forms.Label()
        Me.lbl2_8 = New System.Windows.Forms.Label()
        Me.lbl2_7 = New System.Windows.Forms.Label()
        Me.lbl2_6 = New System.Windows.Forms.Label()
        Me.lbl2_5 = New System.Windows.Forms.Label()
        Me.lbl2_4 = New System.Windows.Forms.Label()
        Me.lbl2_3 = New System.Windows.Forms.Label()
        Me.lbl2_2 = New System.Windows.Forms.Label()
        Me.lbl2_1 = New System.Windows.Forms.Label()
        Me.lbl3_11 = New System.Windows.Forms.Label()
        Me.lbl3_10 = New System.Windows.Forms.Label()
        Me.lbl3_9 = New System.Windows.Forms.Label()
        Me.lbl3_8 = New System.Windows.Forms.Label()
        Me.lbl3_7 = New System.Windows.Forms.Label()
        Me.lbl3_6 = New System.Windows.Forms.Label()
        Me.lbl3_5 = New System.Windows.Forms.Label()
        Me.lbl3_4 = New System.Windows.Forms.Label()
        Me.lbl3_3 = New System.Windows.Forms.Label()
        Me.lbl3_2 = New System.Windows.Forms.Label()
        Me.lbl3_1 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.lblCRDiff1 = New System.Windows.Forms.Label()
        Me.lblCRDiff2 = New System.Windows.Forms.Label()
        Me.lblCogDiff1 = New System.Windows.Forms.Label()
        Me.lblCogDiff2 = New System.Windows.Forms.Label()
        Me.lblCogDiff3 = New System.Windows.Forms.Label()
        Me.lblCogDiff4 = New System.Windows.Forms.Label()
        Me.lblCogDiff5 = New System.Windows.Forms.Label()
        Me.lblCogDiff6 = New System.Windows.Forms.Label()
        Me.lblCogDiff7 = New System.Windows.Forms.Label()
        Me.lblCogDiff8 = New System.Windows.Forms.Label()
        Me.lblCogDiff9 = New System.Windows.Forms.Label()
        Me.lblCogDiff10 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bike"
        '
        'cmbBike
        '
        Me.cmbBike.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBike.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBike.FormattingEnabled = True
        Me.cmbBike.Location = New System.Drawing.Point(61, 13)
        Me.cmbBike.Name = "cmbBike"
        Me.cmbBike.Size = New System.Drawing.Size(143, 24)
        Me.cmbBike.Sorted = True
        Me.cmbBike.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(241, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Wheel Size"
        '
        'txtWheelSize
        '
        Me.txtWheelSize.Location = New System.Drawing.Point(326, 14)
        Me.txtWheelSize.Name = "txtWheelSize"
        Me.txtWheelSize.Size = New System.Drawing.Size(41, 22)
        Me.txtWheelSize.TabIndex = 1
        Me.txtWheelSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(88, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Chain Rings"
        '
        'txtCR1
        '
        Me.txtCR1.Location = New System.Drawing.Point(185, 61)
        Me.txtCR1.Name = "txtCR1"
        Me.txtCR1.Size = New System.Drawing.Size(33, 22)
        Me.txtCR1.TabIndex = 2
        Me.txtCR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCR2
        '
        Me.txtCR2.Location = New System.Drawing.Point(259, 61)
        Me.txtCR2.Name = "txtCR2"
        Me.txtCR2.Size = New System.Drawing.Size(33, 22)
        Me.txtCR2.TabIndex = 3
        Me.txtCR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCR3
        '
        Me.txtCR3.Location = New System.Drawing.Point(333, 60)
        Me.txtCR3.Name = "txtCR3"
        Me.txtCR3.Size = New System.Drawing.Size(33, 22)
        Me.txtCR3.TabIndex = 4
        Me.txtCR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(2, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(401, 2)
        Me.Label4.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(401, 2)
        Me.Label5.TabIndex = 9
        '
        'txtCog1
        '
        Me.txtCog1.Location = New System.Drawing.Point(104, 113)
        Me.txtCog1.Name = "txtCog1"
        Me.txtCog1.Size = New System.Drawing.Size(33, 22)
        Me.txtCog1.TabIndex = 5
        Me.txtCog1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog2
        '
        Me.txtCog2.Location = New System.Drawing.Point(104, 141)
        Me.txtCog2.Name = "txtCog2"
        Me.txtCog2.Size = New System.Drawing.Size(33, 22)
        Me.txtCog2.TabIndex = 6
        Me.txtCog2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog3
        '
        Me.txtCog3.Location = New System.Drawing.Point(104, 169)
        Me.txtCog3.Name = "txtCog3"
        Me.txtCog3.Size = New System.Drawing.Size(33, 22)
        Me.txtCog3.TabIndex = 7
        Me.txtCog3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog4
        '
        Me.txtCog4.Location = New System.Drawing.Point(104, 197)
        Me.txtCog4.Name = "txtCog4"
        Me.txtCog4.Size = New System.Drawing.Size(33, 22)
        Me.txtCog4.TabIndex = 8
        Me.txtCog4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog5
        '
        Me.txtCog5.Location = New System.Drawing.Point(104, 225)
        Me.txtCog5.Name = "txtCog5"
        Me.txtCog5.Size = New System.Drawing.Size(33, 22)
        Me.txtCog5.TabIndex = 9
        Me.txtCog5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog6
        '
        Me.txtCog6.Location = New System.Drawing.Point(104, 253)
        Me.txtCog6.Name = "txtCog6"
        Me.txtCog6.Size = New System.Drawing.Size(33, 22)
        Me.txtCog6.TabIndex = 10
        Me.txtCog6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog7
        '
        Me.txtCog7.Location = New System.Drawing.Point(104, 281)
        Me.txtCog7.Name = "txtCog7"
        Me.txtCog7.Size = New System.Drawing.Size(33, 22)
        Me.txtCog7.TabIndex = 11
        Me.txtCog7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog8
        '
        Me.txtCog8.Location = New System.Drawing.Point(104, 309)
        Me.txtCog8.Name = "txtCog8"
        Me.txtCog8.Size = New System.Drawing.Size(33, 22)
        Me.txtCog8.TabIndex = 12
        Me.txtCog8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog9
        '
        Me.txtCog9.Location = New System.Drawing.Point(104, 337)
        Me.txtCog9.Name = "txtCog9"
        Me.txtCog9.Size = New System.Drawing.Size(33, 22)
        Me.txtCog9.TabIndex = 13
        Me.txtCog9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog10
        '
        Me.txtCog10.Location = New System.Drawing.Point(104, 365)
        Me.txtCog10.Name = "txtCog10"
        Me.txtCog10.Size = New System.Drawing.Size(33, 22)
        Me.txtCog10.TabIndex = 14
        Me.txtCog10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCog11
        '
        Me.txtCog11.Location = New System.Drawing.Point(104, 393)
        Me.txtCog11.Name = "txtCog11"
        Me.txtCog11.Size = New System.Drawing.Size(33, 22)
        Me.txtCog11.TabIndex = 15
        Me.txtCog11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(26, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 264)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "C a s s e  t    t   e"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl1_1
        '
        Me.lbl1_1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_1.Location = New System.Drawing.Point(179, 113)
        Me.lbl1_1.Name = "lbl1_1"
        Me.lbl1_1.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_1.TabIndex = 22
        Me.lbl1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_2
        '
        Me.lbl1_2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_2.Location = New System.Drawing.Point(179, 141)
        Me.lbl1_2.Name = "lbl1_2"
        Me.lbl1_2.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_2.TabIndex = 23
        Me.lbl1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_3
        '
        Me.lbl1_3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_3.Location = New System.Drawing.Point(179, 169)
        Me.lbl1_3.Name = "lbl1_3"
        Me.lbl1_3.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_3.TabIndex = 24
        Me.lbl1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_4
        '
        Me.lbl1_4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_4.Location = New System.Drawing.Point(179, 197)
        Me.lbl1_4.Name = "lbl1_4"
        Me.lbl1_4.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_4.TabIndex = 25
        Me.lbl1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_5
        '
        Me.lbl1_5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_5.Location = New System.Drawing.Point(179, 225)
        Me.lbl1_5.Name = "lbl1_5"
        Me.lbl1_5.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_5.TabIndex = 26
        Me.lbl1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_6
        '
        Me.lbl1_6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_6.Location = New System.Drawing.Point(179, 253)
        Me.lbl1_6.Name = "lbl1_6"
        Me.lbl1_6.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_6.TabIndex = 27
        Me.lbl1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_7
        '
        Me.lbl1_7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_7.Location = New System.Drawing.Point(179, 281)
        Me.lbl1_7.Name = "lbl1_7"
        Me.lbl1_7.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_7.TabIndex = 28
        Me.lbl1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_8
        '
        Me.lbl1_8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_8.Location = New System.Drawing.Point(179, 309)
        Me.lbl1_8.Name = "lbl1_8"
        Me.lbl1_8.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_8.TabIndex = 29
        Me.lbl1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_9
        '
        Me.lbl1_9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_9.Location = New System.Drawing.Point(179, 337)
        Me.lbl1_9.Name = "lbl1_9"
        Me.lbl1_9.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_9.TabIndex = 30
        Me.lbl1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_10
        '
        Me.lbl1_10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_10.Location = New System.Drawing.Point(179, 365)
        Me.lbl1_10.Name = "lbl1_10"
        Me.lbl1_10.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_10.TabIndex = 31
        Me.lbl1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1_11
        '
        Me.lbl1_11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1_11.Location = New System.Drawing.Point(179, 393)
        Me.lbl1_11.Name = "lbl1_11"
        Me.lbl1_11.Size = New System.Drawing.Size(45, 22)
        Me.lbl1_11.TabIndex = 32
        Me.lbl1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_11
        '
        Me.lbl2_11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_11.Location = New System.Drawing.Point(253, 393)
        Me.lbl2_11.Name = "lbl2_11"
        Me.lbl2_11.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_11.TabIndex = 43
        Me.lbl2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_10
        '
        Me.lbl2_10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_10.Location = New System.Drawing.Point(253, 365)
        Me.lbl2_10.Name = "lbl2_10"
        Me.lbl2_10.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_10.TabIndex = 42
        Me.lbl2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_9
        '
        Me.lbl2_9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_9.Location = New System.Drawing.Point(253, 337)
        Me.lbl2_9.Name = "lbl2_9"
        Me.lbl2_9.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_9.TabIndex = 41
        Me.lbl2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_8
        '
        Me.lbl2_8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_8.Location = New System.Drawing.Point(253, 309)
        Me.lbl2_8.Name = "lbl2_8"
        Me.lbl2_8.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_8.TabIndex = 40
        Me.lbl2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_7
        '
        Me.lbl2_7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_7.Location = New System.Drawing.Point(253, 281)
        Me.lbl2_7.Name = "lbl2_7"
        Me.lbl2_7.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_7.TabIndex = 39
        Me.lbl2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_6
        '
        Me.lbl2_6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_6.Location = New System.Drawing.Point(253, 253)
        Me.lbl2_6.Name = "lbl2_6"
        Me.lbl2_6.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_6.TabIndex = 38
        Me.lbl2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_5
        '
        Me.lbl2_5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_5.Location = New System.Drawing.Point(253, 225)
        Me.lbl2_5.Name = "lbl2_5"
        Me.lbl2_5.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_5.TabIndex = 37
        Me.lbl2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_4
        '
        Me.lbl2_4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_4.Location = New System.Drawing.Point(253, 197)
        Me.lbl2_4.Name = "lbl2_4"
        Me.lbl2_4.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_4.TabIndex = 36
        Me.lbl2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_3
        '
        Me.lbl2_3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_3.Location = New System.Drawing.Point(253, 169)
        Me.lbl2_3.Name = "lbl2_3"
        Me.lbl2_3.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_3.TabIndex = 35
        Me.lbl2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_2
        '
        Me.lbl2_2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_2.Location = New System.Drawing.Point(253, 141)
        Me.lbl2_2.Name = "lbl2_2"
        Me.lbl2_2.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_2.TabIndex = 34
        Me.lbl2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2_1
        '
        Me.lbl2_1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl2_1.Location = New System.Drawing.Point(253, 113)
        Me.lbl2_1.Name = "lbl2_1"
        Me.lbl2_1.Size = New System.Drawing.Size(45, 22)
        Me.lbl2_1.TabIndex = 33
        Me.lbl2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_11
        '
        Me.lbl3_11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_11.Location = New System.Drawing.Point(327, 393)
        Me.lbl3_11.Name = "lbl3_11"
        Me.lbl3_11.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_11.TabIndex = 54
        Me.lbl3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_10
        '
        Me.lbl3_10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_10.Location = New System.Drawing.Point(327, 365)
        Me.lbl3_10.Name = "lbl3_10"
        Me.lbl3_10.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_10.TabIndex = 53
        Me.lbl3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_9
        '
        Me.lbl3_9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_9.Location = New System.Drawing.Point(327, 337)
        Me.lbl3_9.Name = "lbl3_9"
        Me.lbl3_9.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_9.TabIndex = 52
        Me.lbl3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_8
        '
        Me.lbl3_8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_8.Location = New System.Drawing.Point(327, 309)
        Me.lbl3_8.Name = "lbl3_8"
        Me.lbl3_8.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_8.TabIndex = 51
        Me.lbl3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_7
        '
        Me.lbl3_7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_7.Location = New System.Drawing.Point(327, 281)
        Me.lbl3_7.Name = "lbl3_7"
        Me.lbl3_7.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_7.TabIndex = 50
        Me.lbl3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_6
        '
        Me.lbl3_6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_6.Location = New System.Drawing.Point(327, 253)
        Me.lbl3_6.Name = "lbl3_6"
        Me.lbl3_6.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_6.TabIndex = 49
        Me.lbl3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_5
        '
        Me.lbl3_5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_5.Location = New System.Drawing.Point(327, 225)
        Me.lbl3_5.Name = "lbl3_5"
        Me.lbl3_5.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_5.TabIndex = 48
        Me.lbl3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_4
        '
        Me.lbl3_4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_4.Location = New System.Drawing.Point(327, 197)
        Me.lbl3_4.Name = "lbl3_4"
        Me.lbl3_4.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_4.TabIndex = 47
        Me.lbl3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_3
        '
        Me.lbl3_3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_3.Location = New System.Drawing.Point(327, 169)
        Me.lbl3_3.Name = "lbl3_3"
        Me.lbl3_3.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_3.TabIndex = 46
        Me.lbl3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_2
        '
        Me.lbl3_2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_2.Location = New System.Drawing.Point(327, 141)
        Me.lbl3_2.Name = "lbl3_2"
        Me.lbl3_2.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_2.TabIndex = 45
        Me.lbl3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3_1
        '
        Me.lbl3_1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lbl3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl3_1.Location = New System.Drawing.Point(327, 113)
        Me.lbl3_1.Name = "lbl3_1"
        Me.lbl3_1.Size = New System.Drawing.Size(45, 22)
        Me.lbl3_1.TabIndex = 44
        Me.lbl3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(156, 97)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(2, 325)
        Me.Label40.TabIndex = 55
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(10, 450)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(70, 44)
        Me.btnCompute.TabIndex = 16
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(89, 450)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(69, 44)
        Me.btnSave.TabIndex = 17
        Me.btnSave.Text = "Save Bike"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(167, 450)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(69, 44)
        Me.btnDelete.TabIndex = 18
        Me.btnDelete.Text = "Delete Bike"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(245, 450)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(69, 44)
        Me.btnPrint.TabIndex = 19
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(323, 450)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(69, 44)
        Me.btnDone.TabIndex = 20
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'lblCRDiff1
        '
        Me.lblCRDiff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRDiff1.Location = New System.Drawing.Point(219, 52)
        Me.lblCRDiff1.Name = "lblCRDiff1"
        Me.lblCRDiff1.Size = New System.Drawing.Size(41, 19)
        Me.lblCRDiff1.TabIndex = 56
        Me.lblCRDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCRDiff2
        '
        Me.lblCRDiff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCRDiff2.Location = New System.Drawing.Point(293, 52)
        Me.lblCRDiff2.Name = "lblCRDiff2"
        Me.lblCRDiff2.Size = New System.Drawing.Size(41, 19)
        Me.lblCRDiff2.TabIndex = 57
        Me.lblCRDiff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff1
        '
        Me.lblCogDiff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff1.Location = New System.Drawing.Point(58, 127)
        Me.lblCogDiff1.Name = "lblCogDiff1"
        Me.lblCogDiff1.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff1.TabIndex = 58
        Me.lblCogDiff1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff2
        '
        Me.lblCogDiff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff2.Location = New System.Drawing.Point(58, 156)
        Me.lblCogDiff2.Name = "lblCogDiff2"
        Me.lblCogDiff2.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff2.TabIndex = 59
        Me.lblCogDiff2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff3
        '
        Me.lblCogDiff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff3.Location = New System.Drawing.Point(58, 185)
        Me.lblCogDiff3.Name = "lblCogDiff3"
        Me.lblCogDiff3.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff3.TabIndex = 60
        Me.lblCogDiff3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff4
        '
        Me.lblCogDiff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff4.Location = New System.Drawing.Point(58, 212)
        Me.lblCogDiff4.Name = "lblCogDiff4"
        Me.lblCogDiff4.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff4.TabIndex = 61
        Me.lblCogDiff4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff5
        '
        Me.lblCogDiff5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff5.Location = New System.Drawing.Point(58, 240)
        Me.lblCogDiff5.Name = "lblCogDiff5"
        Me.lblCogDiff5.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff5.TabIndex = 62
        Me.lblCogDiff5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff6
        '
        Me.lblCogDiff6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff6.Location = New System.Drawing.Point(58, 269)
        Me.lblCogDiff6.Name = "lblCogDiff6"
        Me.lblCogDiff6.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff6.TabIndex = 63
        Me.lblCogDiff6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff7
        '
        Me.lblCogDiff7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff7.Location = New System.Drawing.Point(58, 297)
        Me.lblCogDiff7.Name = "lblCogDiff7"
        Me.lblCogDiff7.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff7.TabIndex = 64
        Me.lblCogDiff7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff8
        '
        Me.lblCogDiff8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff8.Location = New System.Drawing.Point(58, 325)
        Me.lblCogDiff8.Name = "lblCogDiff8"
        Me.lblCogDiff8.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff8.TabIndex = 65
        Me.lblCogDiff8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff9
        '
        Me.lblCogDiff9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff9.Location = New System.Drawing.Point(58, 352)
        Me.lblCogDiff9.Name = "lblCogDiff9"
        Me.lblCogDiff9.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff9.TabIndex = 66
        Me.lblCogDiff9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCogDiff10
        '
        Me.lblCogDiff10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCogDiff10.Location = New System.Drawing.Point(58, 380)
        Me.lblCogDiff10.Name = "lblCogDiff10"
        Me.lblCogDiff10.Size = New System.Drawing.Size(41, 19)
        Me.lblCogDiff10.TabIndex = 67
        Me.lblCogDiff10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'frmGearing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(402, 516)
        Me.Controls.Add(Me.lblCogDiff10)
        Me.Controls.Add(Me.lblCogDiff9)
        Me.Controls.Add(Me.lblCogDiff8)
        Me.Controls.Add(Me.lblCogDiff7)
        Me.Controls.Add(Me.lblCogDiff6)
        Me.Controls.Add(Me.lblCogDiff5)
        Me.Controls.Add(Me.lblCogDiff4)
        Me.Controls.Add(Me.lblCogDiff3)
        Me.Controls.Add(Me.lblCogDiff2)
        Me.Controls.Add(Me.lblCogDiff1)
        Me.Controls.Add(Me.lblCRDiff2)
        Me.Controls.Add(Me.lblCRDiff1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lbl3_11)
        Me.Controls.Add(Me.lbl3_10)
        Me.Controls.Add(Me.lbl3_9)
        Me.Controls.Add(Me.lbl3_8)
        Me.Controls.Add(Me.lbl3_7)
        Me.Controls.Add(Me.lbl3_6)
        Me.Controls.Add(Me.lbl3_5)
        Me.Controls.Add(Me.lbl3_4)
        Me.Controls.Add(Me.lbl3_3)
        Me.Controls.Add(Me.lbl3_2)
        Me.Controls.Add(Me.lbl3_1)
        Me.Controls.Add(Me.lbl2_11)
        Me.Controls.Add(Me.lbl2_10)
        Me.Controls.Add(Me.lbl2_9)
        Me.Controls.Add(Me.lbl2_8)
        Me.Controls.Add(Me.lbl2_7)
        Me.Controls.Add(Me.lbl2_6)
        Me.Controls.Add(Me.lbl2_5)
        Me.Controls.Add(Me.lbl2_4)
        Me.Controls.Add(Me.lbl2_3)
        Me.Controls.Add(Me.lbl2_2)
        Me.Controls.Add(Me.lbl2_1)
        Me.Controls.Add(Me.lbl1_11)
        Me.Controls.Add(Me.lbl1_10)
        Me.Controls.Add(Me.lbl1_9)
        Me.Controls.Add(Me.lbl1_8)
        Me.Controls.Add(Me.lbl1_7)
        Me.Controls.Add(Me.lbl1_6)
        Me.Controls.Add(Me.lbl1_5)
        Me.Controls.Add(Me.lbl1_4)
        Me.Controls.Add(Me.lbl1_3)
        Me.Controls.Add(Me.lbl1_2)
        Me.Controls.Add(Me.lbl1_1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCog11)
        Me.Controls.Add(Me.txtCog10)
        Me.Controls.Add(Me.txtCog9)
        Me.Controls.Add(Me.txtCog8)
        Me.Controls.Add(Me.txtCog7)
        Me.Controls.Add(Me.txtCog6)
        Me.Controls.Add(Me.txtCog5)
        Me.Controls.Add(Me.txtCog4)
        Me.Controls.Add(Me.txtCog3)
        Me.Controls.Add(Me.txtCog2)
        Me.Controls.Add(Me.txtCog1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCR3)
        Me.Controls.Add(Me.txtCR2)
        Me.Controls.Add(Me.txtCR1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtWheelSize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbBike)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmGearing"
        Me.Text = "Bike Gearing"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBike As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtWheelSize As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCR1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCR3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCog1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog4 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog5 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog6 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog7 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog8 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog9 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog10 As System.Windows.Forms.TextBox
    Friend WithEvents txtCog11 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl1_1 As System.Windows.Forms.Label
    Friend WithEvents lbl1_2 As System.Windows.Forms.Label
    Friend WithEvents lbl1_3 As System.Windows.Forms.Label
    Friend WithEvents lbl1_4 As System.Windows.Forms.Label
    Friend WithEvents lbl1_5 As System.Windows.Forms.Label
    Friend WithEvents lbl1_6 As System.Windows.Forms.Label
    Friend WithEvents lbl1_7 As System.Windows.Forms.Label
    Friend WithEvents lbl1_8 As System.Windows.Forms.Label
    Friend WithEvents lbl1_9 As System.Windows.Forms.Label
    Friend WithEvents lbl1_10 As System.Windows.Forms.Label
    Friend WithEvents lbl1_11 As System.Windows.Forms.Label
    Friend WithEvents lbl2_11 As System.Windows.Forms.Label
    Friend WithEvents lbl2_10 As System.Windows.Forms.Label
    Friend WithEvents lbl2_9 As System.Windows.Forms.Label
    Friend WithEvents lbl2_8 As System.Windows.Forms.Label
    Friend WithEvents lbl2_7 As System.Windows.Forms.Label
    Friend WithEvents lbl2_6 As System.Windows.Forms.Label
    Friend WithEvents lbl2_5 As System.Windows.Forms.Label
    Friend WithEvents lbl2_4 As System.Windows.Forms.Label
    Friend WithEvents lbl2_3 As System.Windows.Forms.Label
    Friend WithEvents lbl2_2 As System.Windows.Forms.Label
    Friend WithEvents lbl2_1 As System.Windows.Forms.Label
    Friend WithEvents lbl3_11 As System.Windows.Forms.Label
    Friend WithEvents lbl3_10 As System.Windows.Forms.Label
    Friend WithEvents lbl3_9 As System.Windows.Forms.Label
    Friend WithEvents lbl3_8 As System.Windows.Forms.Label
    Friend WithEvents lbl3_7 As System.Windows.Forms.Label
    Friend WithEvents lbl3_6 As System.Windows.Forms.Label
    Friend WithEvents lbl3_5 As System.Windows.Forms.Label
    Friend WithEvents lbl3_4 As System.Windows.Forms.Label
    Friend WithEvents lbl3_3 As System.Windows.Forms.Label
    Friend WithEvents lbl3_2 As System.Windows.Forms.Label
    Friend WithEvents lbl3_1 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents lblCRDiff1 As System.Windows.Forms.Label
    Friend WithEvents lblCRDiff2 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff1 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff2 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff3 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff4 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff5 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff6 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff7 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff8 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff9 As System.Windows.Forms.Label
    Friend WithEvents lblCogDiff10 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
