<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnterRide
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
        Me.components = New System.ComponentModel.Container
        Me.dtDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDistance = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtHH = New System.Windows.Forms.TextBox
        Me.txtMM = New System.Windows.Forms.TextBox
        Me.txtSS = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAvgSp = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbPurpose = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.gbWeather = New System.Windows.Forms.GroupBox
        Me.cmbWeather = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbWind = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTemp = New System.Windows.Forms.TextBox
        Me.gbPersonal = New System.Windows.Forms.GroupBox
        Me.txtRHR = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbEffort = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbHealth = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmbTerrain = New System.Windows.Forms.ComboBox()
        Me.cmbBike = New System.Windows.Forms.ComboBox()
        Me.gbTerrain = New System.Windows.Forms.GroupBox()
        Me.txtAltitude = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtDescend = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtClimbing = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.gbPower = New System.Windows.Forms.GroupBox()
        Me.txtPowerMax = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPowerAvg = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtCadenceMax = New System.Windows.Forms.TextBox()
        Me.gbCadence = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCadenceAvg = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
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
        Me.lblBike = New System.Windows.Forms.Label()
        Me.btnCalories = New System.Windows.Forms.Button()
        Me.txtCalories = New System.Windows.Forms.TextBox()
        Me.txtRoute = New System.Windows.Forms.TextBox()
        Me.lblRoute = New System.Windows.Forms.Label()
        Me.btnRoute = New System.Windows.Forms.Button()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblNotes = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.picBox = New System.Windows.Forms.PictureBox
        Me.txtHR90Time = New System.Windows.Forms.TextBox()
        Me.txtHR80Time = New System.Windows.Forms.TextBox()
        Me.txtKeyNumber = New System.Windows.Forms.TextBox()
        Me.gbWeather.SuspendLayout()
        Me.gbPersonal.SuspendLayout()
        Me.gbTerrain.SuspendLayout()
        Me.gbPower.SuspendLayout()
        Me.gbCadence.SuspendLayout()
        Me.gbHeartRate.SuspendLayout()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtDate
        '
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDate.Location = New System.Drawing.Point(12, 32)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.Size = New System.Drawing.Size(104, 22)
        Me.dtDate.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ride Date"
        '
        'txtDistance
        '
        Me.txtDistance.Location = New System.Drawing.Point(127, 31)
        Me.txtDistance.Name = "txtDistance"
        Me.txtDistance.Size = New System.Drawing.Size(63, 22)
        Me.txtDistance.TabIndex = 1
        Me.txtDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(128, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Distance"
        '
        'txtHH
        '
        Me.txtHH.Location = New System.Drawing.Point(204, 32)
        Me.txtHH.Name = "txtHH"
        Me.txtHH.Size = New System.Drawing.Size(26, 22)
        Me.txtHH.TabIndex = 2
        Me.txtHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMM
        '
        Me.txtMM.Location = New System.Drawing.Point(240, 32)
        Me.txtMM.MaxLength = 2
        Me.txtMM.Name = "txtMM"
        Me.txtMM.Size = New System.Drawing.Size(26, 22)
        Me.txtMM.TabIndex = 3
        Me.txtMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(273, 32)
        Me.txtSS.MaxLength = 2
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(26, 22)
        Me.txtSS.TabIndex = 4
        Me.txtSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(206, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "hh"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(238, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "mm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(275, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "ss"
        '
        'txtAvgSp
        '
        Me.txtAvgSp.Location = New System.Drawing.Point(312, 32)
        Me.txtAvgSp.Name = "txtAvgSp"
        Me.txtAvgSp.Size = New System.Drawing.Size(58, 22)
        Me.txtAvgSp.TabIndex = 5
        Me.txtAvgSp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(315, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Avg Sp"
        '
        'cmbPurpose
        '
        Me.cmbPurpose.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPurpose.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPurpose.FormattingEnabled = True
        Me.cmbPurpose.Location = New System.Drawing.Point(382, 30)
        Me.cmbPurpose.Name = "cmbPurpose"
        Me.cmbPurpose.Size = New System.Drawing.Size(124, 24)
        Me.cmbPurpose.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(399, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Ride Purpose"
        '
        'gbWeather
        '
        Me.gbWeather.Controls.Add(Me.cmbWeather)
        Me.gbWeather.Controls.Add(Me.Label10)
        Me.gbWeather.Controls.Add(Me.cmbWind)
        Me.gbWeather.Controls.Add(Me.Label9)
        Me.gbWeather.Controls.Add(Me.Label8)
        Me.gbWeather.Controls.Add(Me.txtTemp)
        Me.gbWeather.Location = New System.Drawing.Point(14, 72)
        Me.gbWeather.Name = "gbWeather"
        Me.gbWeather.Size = New System.Drawing.Size(574, 43)
        Me.gbWeather.TabIndex = 7
        Me.gbWeather.TabStop = False
        Me.gbWeather.Text = "Weather"
        Me.gbWeather.Visible = False
        '
        'cmbWeather
        '
        Me.cmbWeather.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbWeather.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWeather.FormattingEnabled = True
        Me.cmbWeather.Location = New System.Drawing.Point(408, 14)
        Me.cmbWeather.Name = "cmbWeather"
        Me.cmbWeather.Size = New System.Drawing.Size(148, 24)
        Me.cmbWeather.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmbWeather, "e.g. Sunny, Cloudy, Rain, Snow")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(343, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Weather"
        '
        'cmbWind
        '
        Me.cmbWind.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbWind.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbWind.FormattingEnabled = True
        Me.cmbWind.Location = New System.Drawing.Point(204, 14)
        Me.cmbWind.Name = "cmbWind"
        Me.cmbWind.Size = New System.Drawing.Size(120, 24)
        Me.cmbWind.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmbWind, "e.g. Calm, Light, Windy, Hurricane")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(159, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Wind"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Temperature"
        '
        'txtTemp
        '
        Me.txtTemp.Location = New System.Drawing.Point(108, 15)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(32, 22)
        Me.txtTemp.TabIndex = 0
        Me.txtTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbPersonal
        '
        Me.gbPersonal.Controls.Add(Me.txtRHR)
        Me.gbPersonal.Controls.Add(Me.Label14)
        Me.gbPersonal.Controls.Add(Me.txtWeight)
        Me.gbPersonal.Controls.Add(Me.Label13)
        Me.gbPersonal.Controls.Add(Me.cmbEffort)
        Me.gbPersonal.Controls.Add(Me.Label12)
        Me.gbPersonal.Controls.Add(Me.cmbHealth)
        Me.gbPersonal.Controls.Add(Me.Label11)
        Me.gbPersonal.Location = New System.Drawing.Point(14, 116)
        Me.gbPersonal.Name = "gbPersonal"
        Me.gbPersonal.Size = New System.Drawing.Size(573, 67)
        Me.gbPersonal.TabIndex = 8
        Me.gbPersonal.TabStop = False
        Me.gbPersonal.Text = "Personal"
        Me.gbPersonal.Visible = False
        '
        'txtRHR
        '
        Me.txtRHR.Location = New System.Drawing.Point(387, 37)
        Me.txtRHR.Name = "txtRHR"
        Me.txtRHR.Size = New System.Drawing.Size(54, 22)
        Me.txtRHR.TabIndex = 3
        Me.txtRHR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(384, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(122, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Resting Heart Rate"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(300, 37)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(50, 22)
        Me.txtWeight.TabIndex = 2
        Me.txtWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(297, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Weight"
        '
        'cmbEffort
        '
        Me.cmbEffort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbEffort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbEffort.FormattingEnabled = True
        Me.cmbEffort.Location = New System.Drawing.Point(162, 37)
        Me.cmbEffort.Name = "cmbEffort"
        Me.cmbEffort.Size = New System.Drawing.Size(113, 24)
        Me.cmbEffort.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmbEffort, "e.g. Easy, Moderate, Hard, Insane")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(159, 18)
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
        Me.cmbHealth.Location = New System.Drawing.Point(19, 37)
        Me.cmbHealth.Name = "cmbHealth"
        Me.cmbHealth.Size = New System.Drawing.Size(115, 24)
        Me.cmbHealth.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbHealth, "e.g. Good, Fair, Poor, Sick")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "General Health"
        '
        'cmbTerrain
        '
        Me.cmbTerrain.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTerrain.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTerrain.FormattingEnabled = True
        Me.cmbTerrain.Location = New System.Drawing.Point(67, 16)
        Me.cmbTerrain.Name = "cmbTerrain"
        Me.cmbTerrain.Size = New System.Drawing.Size(107, 24)
        Me.cmbTerrain.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbTerrain, "e.g. Flat, Rolling, Gentle, Hilly")
        '
        'cmbBike
        '
        Me.cmbBike.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBike.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBike.FormattingEnabled = True
        Me.cmbBike.Location = New System.Drawing.Point(61, 338)
        Me.cmbBike.Name = "cmbBike"
        Me.cmbBike.Size = New System.Drawing.Size(222, 24)
        Me.cmbBike.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmbBike, "e.g. Trek Road, Giant Mountain")
        Me.cmbBike.Visible = False
        '
        'gbTerrain
        '
        Me.gbTerrain.Controls.Add(Me.txtAltitude)
        Me.gbTerrain.Controls.Add(Me.Label18)
        Me.gbTerrain.Controls.Add(Me.txtDescend)
        Me.gbTerrain.Controls.Add(Me.Label17)
        Me.gbTerrain.Controls.Add(Me.txtClimbing)
        Me.gbTerrain.Controls.Add(Me.Label16)
        Me.gbTerrain.Controls.Add(Me.cmbTerrain)
        Me.gbTerrain.Controls.Add(Me.Label15)
        Me.gbTerrain.Location = New System.Drawing.Point(16, 183)
        Me.gbTerrain.Name = "gbTerrain"
        Me.gbTerrain.Size = New System.Drawing.Size(571, 44)
        Me.gbTerrain.TabIndex = 9
        Me.gbTerrain.TabStop = False
        Me.gbTerrain.Text = "Terrain"
        Me.gbTerrain.Visible = False
        '
        'txtAltitude
        '
        Me.txtAltitude.Location = New System.Drawing.Point(506, 17)
        Me.txtAltitude.Name = "txtAltitude"
        Me.txtAltitude.Size = New System.Drawing.Size(49, 22)
        Me.txtAltitude.TabIndex = 3
        Me.txtAltitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(448, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Altitude"
        '
        'txtDescend
        '
        Me.txtDescend.Location = New System.Drawing.Point(386, 17)
        Me.txtDescend.Name = "txtDescend"
        Me.txtDescend.Size = New System.Drawing.Size(49, 22)
        Me.txtDescend.TabIndex = 2
        Me.txtDescend.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(299, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 16)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Descending"
        '
        'txtClimbing
        '
        Me.txtClimbing.Location = New System.Drawing.Point(244, 17)
        Me.txtClimbing.Name = "txtClimbing"
        Me.txtClimbing.Size = New System.Drawing.Size(49, 22)
        Me.txtClimbing.TabIndex = 1
        Me.txtClimbing.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(180, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Climbing"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Terrain"
        '
        'gbPower
        '
        Me.gbPower.Controls.Add(Me.txtPowerMax)
        Me.gbPower.Controls.Add(Me.Label20)
        Me.gbPower.Controls.Add(Me.txtPowerAvg)
        Me.gbPower.Controls.Add(Me.Label19)
        Me.gbPower.Location = New System.Drawing.Point(16, 286)
        Me.gbPower.Name = "gbPower"
        Me.gbPower.Size = New System.Drawing.Size(259, 46)
        Me.gbPower.TabIndex = 11
        Me.gbPower.TabStop = False
        Me.gbPower.Text = "Power"
        Me.gbPower.Visible = False
        '
        'txtPowerMax
        '
        Me.txtPowerMax.Location = New System.Drawing.Point(195, 15)
        Me.txtPowerMax.Name = "txtPowerMax"
        Me.txtPowerMax.Size = New System.Drawing.Size(47, 22)
        Me.txtPowerMax.TabIndex = 1
        Me.txtPowerMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(159, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 16)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Max"
        '
        'txtPowerAvg
        '
        Me.txtPowerAvg.Location = New System.Drawing.Point(91, 15)
        Me.txtPowerAvg.Name = "txtPowerAvg"
        Me.txtPowerAvg.Size = New System.Drawing.Size(47, 22)
        Me.txtPowerAvg.TabIndex = 0
        Me.txtPowerAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(25, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Average"
        '
        'txtCadenceMax
        '
        Me.txtCadenceMax.Location = New System.Drawing.Point(195, 15)
        Me.txtCadenceMax.Name = "txtCadenceMax"
        Me.txtCadenceMax.Size = New System.Drawing.Size(47, 22)
        Me.txtCadenceMax.TabIndex = 1
        Me.txtCadenceMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbCadence
        '
        Me.gbCadence.Controls.Add(Me.txtCadenceMax)
        Me.gbCadence.Controls.Add(Me.Label21)
        Me.gbCadence.Controls.Add(Me.txtCadenceAvg)
        Me.gbCadence.Controls.Add(Me.Label22)
        Me.gbCadence.Location = New System.Drawing.Point(281, 286)
        Me.gbCadence.Name = "gbCadence"
        Me.gbCadence.Size = New System.Drawing.Size(259, 46)
        Me.gbCadence.TabIndex = 12
        Me.gbCadence.TabStop = False
        Me.gbCadence.Text = "Cadence"
        Me.gbCadence.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(159, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Max"
        '
        'txtCadenceAvg
        '
        Me.txtCadenceAvg.Location = New System.Drawing.Point(91, 15)
        Me.txtCadenceAvg.Name = "txtCadenceAvg"
        Me.txtCadenceAvg.Size = New System.Drawing.Size(47, 22)
        Me.txtCadenceAvg.TabIndex = 0
        Me.txtCadenceAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Average"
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
        Me.gbHeartRate.Location = New System.Drawing.Point(16, 233)
        Me.gbHeartRate.Name = "gbHeartRate"
        Me.gbHeartRate.Size = New System.Drawing.Size(572, 48)
        Me.gbHeartRate.TabIndex = 10
        Me.gbHeartRate.TabStop = False
        Me.gbHeartRate.Text = "Heart Rate"
        Me.gbHeartRate.Visible = False
        '
        'txtHRlt80
        '
        Me.txtHRlt80.Location = New System.Drawing.Point(519, 19)
        Me.txtHRlt80.Name = "txtHRlt80"
        Me.txtHRlt80.Size = New System.Drawing.Size(47, 22)
        Me.txtHRlt80.TabIndex = 10
        Me.txtHRlt80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(466, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "LT 80%"
        '
        'txtHR80
        '
        Me.txtHR80.Location = New System.Drawing.Point(409, 19)
        Me.txtHR80.Name = "txtHR80"
        Me.txtHR80.Size = New System.Drawing.Size(47, 22)
        Me.txtHR80.TabIndex = 8
        Me.txtHR80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(356, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "GT 80%"
        '
        'txtHR90
        '
        Me.txtHR90.Location = New System.Drawing.Point(304, 19)
        Me.txtHR90.Name = "txtHR90"
        Me.txtHR90.Size = New System.Drawing.Size(47, 22)
        Me.txtHR90.TabIndex = 6
        Me.txtHR90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(245, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "GT 90%"
        '
        'txtHRMax
        '
        Me.txtHRMax.Location = New System.Drawing.Point(204, 19)
        Me.txtHRMax.Name = "txtHRMax"
        Me.txtHRMax.Size = New System.Drawing.Size(35, 22)
        Me.txtHRMax.TabIndex = 4
        Me.txtHRMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(165, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 16)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "Max"
        '
        'txtHRAvg
        '
        Me.txtHRAvg.Location = New System.Drawing.Point(126, 19)
        Me.txtHRAvg.Name = "txtHRAvg"
        Me.txtHRAvg.Size = New System.Drawing.Size(35, 22)
        Me.txtHRAvg.TabIndex = 2
        Me.txtHRAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(91, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Avg"
        '
        'btnHR
        '
        Me.btnHR.Location = New System.Drawing.Point(12, 19)
        Me.btnHR.Name = "btnHR"
        Me.btnHR.Size = New System.Drawing.Size(73, 23)
        Me.btnHR.TabIndex = 0
        Me.btnHR.Text = "Enter HR"
        Me.btnHR.UseVisualStyleBackColor = True
        '
        'lblBike
        '
        Me.lblBike.AutoSize = True
        Me.lblBike.Location = New System.Drawing.Point(20, 342)
        Me.lblBike.Name = "lblBike"
        Me.lblBike.Size = New System.Drawing.Size(35, 16)
        Me.lblBike.TabIndex = 20
        Me.lblBike.Text = "Bike"
        Me.lblBike.Visible = False
        '
        'btnCalories
        '
        Me.btnCalories.Location = New System.Drawing.Point(307, 338)
        Me.btnCalories.Name = "btnCalories"
        Me.btnCalories.Size = New System.Drawing.Size(155, 25)
        Me.btnCalories.TabIndex = 14
        Me.btnCalories.Text = "Compute Calories"
        Me.btnCalories.UseVisualStyleBackColor = True
        Me.btnCalories.Visible = False
        '
        'txtCalories
        '
        Me.txtCalories.Location = New System.Drawing.Point(468, 339)
        Me.txtCalories.Name = "txtCalories"
        Me.txtCalories.Size = New System.Drawing.Size(65, 22)
        Me.txtCalories.TabIndex = 15
        Me.txtCalories.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCalories.Visible = False
        '
        'txtRoute
        '
        Me.txtRoute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRoute.Location = New System.Drawing.Point(16, 396)
        Me.txtRoute.Multiline = True
        Me.txtRoute.Name = "txtRoute"
        Me.txtRoute.Size = New System.Drawing.Size(575, 57)
        Me.txtRoute.TabIndex = 16
        Me.txtRoute.Visible = False
        '
        'lblRoute
        '
        Me.lblRoute.AutoSize = True
        Me.lblRoute.Location = New System.Drawing.Point(20, 377)
        Me.lblRoute.Name = "lblRoute"
        Me.lblRoute.Size = New System.Drawing.Size(44, 16)
        Me.lblRoute.TabIndex = 25
        Me.lblRoute.Text = "Route"
        Me.lblRoute.Visible = False
        '
        'btnRoute
        '
        Me.btnRoute.Location = New System.Drawing.Point(71, 373)
        Me.btnRoute.Name = "btnRoute"
        Me.btnRoute.Size = New System.Drawing.Size(118, 25)
        Me.btnRoute.TabIndex = 21
        Me.btnRoute.Text = "Select Route"
        Me.btnRoute.UseVisualStyleBackColor = True
        Me.btnRoute.Visible = False
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Location = New System.Drawing.Point(16, 478)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(575, 48)
        Me.txtNotes.TabIndex = 17
        Me.txtNotes.Visible = False
        '
        'lblNotes
        '
        Me.lblNotes.AutoSize = True
        Me.lblNotes.Location = New System.Drawing.Point(20, 459)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(44, 16)
        Me.lblNotes.TabIndex = 28
        Me.lblNotes.Text = "Notes"
        Me.lblNotes.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(190, 543)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(97, 32)
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(326, 543)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 32)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.btnDelete.Location = New System.Drawing.Point(524, 547)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(67, 31)
        Me.btnDelete.TabIndex = 20
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'picBox
        '
        Me.picBox.Location = New System.Drawing.Point(522, 10)
        Me.picBox.Name = "picBox"
        Me.picBox.Size = New System.Drawing.Size(82, 56)
        Me.picBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBox.TabIndex = 32
        Me.picBox.TabStop = False
        '
        'txtHR90Time
        '
        Me.txtHR90Time.Location = New System.Drawing.Point(13, 540)
        Me.txtHR90Time.Name = "txtHR90Time"
        Me.txtHR90Time.Size = New System.Drawing.Size(66, 22)
        Me.txtHR90Time.TabIndex = 33
        Me.txtHR90Time.Visible = False
        '
        'txtHR80Time
        '
        Me.txtHR80Time.Location = New System.Drawing.Point(82, 540)
        Me.txtHR80Time.Name = "txtHR80Time"
        Me.txtHR80Time.Size = New System.Drawing.Size(66, 22)
        Me.txtHR80Time.TabIndex = 34
        Me.txtHR80Time.Visible = False
        '
        'txtKeyNumber
        '
        Me.txtKeyNumber.Location = New System.Drawing.Point(10, 556)
        Me.txtKeyNumber.Name = "txtKeyNumber"
        Me.txtKeyNumber.Size = New System.Drawing.Size(66, 22)
        Me.txtKeyNumber.TabIndex = 35
        Me.txtKeyNumber.Visible = False
        '
        'frmEnterRide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(613, 590)
        Me.Controls.Add(Me.txtKeyNumber)
        Me.Controls.Add(Me.txtHR80Time)
        Me.Controls.Add(Me.txtHR90Time)
        Me.Controls.Add(Me.picBox)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.btnRoute)
        Me.Controls.Add(Me.lblRoute)
        Me.Controls.Add(Me.txtRoute)
        Me.Controls.Add(Me.txtCalories)
        Me.Controls.Add(Me.btnCalories)
        Me.Controls.Add(Me.cmbBike)
        Me.Controls.Add(Me.lblBike)
        Me.Controls.Add(Me.gbHeartRate)
        Me.Controls.Add(Me.gbCadence)
        Me.Controls.Add(Me.gbPower)
        Me.Controls.Add(Me.gbTerrain)
        Me.Controls.Add(Me.gbPersonal)
        Me.Controls.Add(Me.gbWeather)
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
        Me.Name = "frmEnterRide"
        Me.Text = "Enter a ride"
        Me.gbWeather.ResumeLayout(False)
        Me.gbWeather.PerformLayout()
        Me.gbPersonal.ResumeLayout(False)
        Me.gbPersonal.PerformLayout()
        Me.gbTerrain.ResumeLayout(False)
        Me.gbTerrain.PerformLayout()
        Me.gbPower.ResumeLayout(False)
        Me.gbPower.PerformLayout()
        Me.gbCadence.ResumeLayout(False)
        Me.gbCadence.PerformLayout()
        Me.gbHeartRate.ResumeLayout(False)
        Me.gbHeartRate.PerformLayout()
        CType(Me.picBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDistance As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHH As System.Windows.Forms.TextBox
    Friend WithEvents txtMM As System.Windows.Forms.TextBox
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAvgSp As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbPurpose As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gbWeather As System.Windows.Forms.GroupBox
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbWind As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeather As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents gbPersonal As System.Windows.Forms.GroupBox
    Friend WithEvents cmbHealth As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtRHR As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbEffort As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbTerrain As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbTerrain As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAltitude As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtDescend As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtClimbing As System.Windows.Forms.TextBox
    Friend WithEvents gbPower As System.Windows.Forms.GroupBox
    Friend WithEvents txtPowerMax As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPowerAvg As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtCadenceMax As System.Windows.Forms.TextBox
    Friend WithEvents gbCadence As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtCadenceAvg As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents gbHeartRate As System.Windows.Forms.GroupBox
    Friend WithEvents txtHR80 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtHR90 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtHRMax As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtHRAvg As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnHR As System.Windows.Forms.Button
    Friend WithEvents txtHRlt80 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblBike As System.Windows.Forms.Label
    Friend WithEvents cmbBike As System.Windows.Forms.ComboBox
    Friend WithEvents btnCalories As System.Windows.Forms.Button
    Friend WithEvents txtCalories As System.Windows.Forms.TextBox
    Friend WithEvents txtRoute As System.Windows.Forms.TextBox
    Friend WithEvents lblRoute As System.Windows.Forms.Label
    Friend WithEvents btnRoute As System.Windows.Forms.Button
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents picBox As System.Windows.Forms.PictureBox
    Friend WithEvents txtHR90Time As System.Windows.Forms.TextBox
    Friend WithEvents txtHR80Time As System.Windows.Forms.TextBox
    Friend WithEvents txtKeyNumber As System.Windows.Forms.TextBox
End Class
