<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetupBikeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompactDataBaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoadRidingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterARideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogTotalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GraphRidesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MileageByYearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MountainBikingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterARideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.LogTotalsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GraphRidesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MileageByYearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterATrainerSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PersonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterPersonalInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoodiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RateTimeDistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BicycleGearingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HeartRateCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComputeGearInchesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CadenceInchesSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnglishMetricConversionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TempuratureHumidityIndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalorieCalculatorUsingAvgHeartRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutTheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnRoadMilage = New System.Windows.Forms.Button
        Me.btnRoadTotals = New System.Windows.Forms.Button
        Me.btnRoadGraph = New System.Windows.Forms.Button
        Me.btnRoadLog = New System.Windows.Forms.Button
        Me.btnOffRoadMilage = New System.Windows.Forms.Button
        Me.btnOffRoadTotals = New System.Windows.Forms.Button
        Me.btnOffRoadGraph = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnOffRoadLog = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnGoodies = New System.Windows.Forms.Button
        Me.btnExerciseTotals = New System.Windows.Forms.Button
        Me.btnPersonalLog = New System.Windows.Forms.Button
        Me.btnTrainerLog = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnAbout = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RoadRidingToolStripMenuItem, Me.MountainBikingToolStripMenuItem, Me.TrainersToolStripMenuItem, Me.PersonalToolStripMenuItem, Me.GoodiesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(737, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetupBikeLogToolStripMenuItem, Me.CompactDataBaseToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SetupBikeLogToolStripMenuItem
        '
        Me.SetupBikeLogToolStripMenuItem.Name = "SetupBikeLogToolStripMenuItem"
        Me.SetupBikeLogToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SetupBikeLogToolStripMenuItem.Text = "Bike Log Options"
        '
        'CompactDataBaseToolStripMenuItem
        '
        Me.CompactDataBaseToolStripMenuItem.Name = "CompactDataBaseToolStripMenuItem"
        Me.CompactDataBaseToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CompactDataBaseToolStripMenuItem.Text = "Compact DataBase"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'RoadRidingToolStripMenuItem
        '
        Me.RoadRidingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterARideToolStripMenuItem, Me.LogTotalsToolStripMenuItem, Me.GraphRidesToolStripMenuItem, Me.MileageByYearToolStripMenuItem})
        Me.RoadRidingToolStripMenuItem.Name = "RoadRidingToolStripMenuItem"
        Me.RoadRidingToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.RoadRidingToolStripMenuItem.Text = "Road Riding"
        '
        'EnterARideToolStripMenuItem
        '
        Me.EnterARideToolStripMenuItem.Name = "EnterARideToolStripMenuItem"
        Me.EnterARideToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.EnterARideToolStripMenuItem.Text = "Enter a ride"
        '
        'LogTotalsToolStripMenuItem
        '
        Me.LogTotalsToolStripMenuItem.Name = "LogTotalsToolStripMenuItem"
        Me.LogTotalsToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.LogTotalsToolStripMenuItem.Text = "Log Totals"
        '
        'GraphRidesToolStripMenuItem
        '
        Me.GraphRidesToolStripMenuItem.Name = "GraphRidesToolStripMenuItem"
        Me.GraphRidesToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.GraphRidesToolStripMenuItem.Text = "Graph Rides by Week/Month"
        '
        'MileageByYearToolStripMenuItem
        '
        Me.MileageByYearToolStripMenuItem.Name = "MileageByYearToolStripMenuItem"
        Me.MileageByYearToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.MileageByYearToolStripMenuItem.Text = "Mileage by Year"
        '
        'MountainBikingToolStripMenuItem
        '
        Me.MountainBikingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterARideToolStripMenuItem1, Me.LogTotalsToolStripMenuItem1, Me.GraphRidesToolStripMenuItem1, Me.MileageByYearToolStripMenuItem1})
        Me.MountainBikingToolStripMenuItem.Name = "MountainBikingToolStripMenuItem"
        Me.MountainBikingToolStripMenuItem.Size = New System.Drawing.Size(107, 20)
        Me.MountainBikingToolStripMenuItem.Text = "Mountain Biking"
        '
        'EnterARideToolStripMenuItem1
        '
        Me.EnterARideToolStripMenuItem1.Name = "EnterARideToolStripMenuItem1"
        Me.EnterARideToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.EnterARideToolStripMenuItem1.Text = "Enter a Ride"
        '
        'LogTotalsToolStripMenuItem1
        '
        Me.LogTotalsToolStripMenuItem1.Name = "LogTotalsToolStripMenuItem1"
        Me.LogTotalsToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.LogTotalsToolStripMenuItem1.Text = "Log Totals"
        '
        'GraphRidesToolStripMenuItem1
        '
        Me.GraphRidesToolStripMenuItem1.Name = "GraphRidesToolStripMenuItem1"
        Me.GraphRidesToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.GraphRidesToolStripMenuItem1.Text = "Graph Rides by Week/Month"
        '
        'MileageByYearToolStripMenuItem1
        '
        Me.MileageByYearToolStripMenuItem1.Name = "MileageByYearToolStripMenuItem1"
        Me.MileageByYearToolStripMenuItem1.Size = New System.Drawing.Size(226, 22)
        Me.MileageByYearToolStripMenuItem1.Text = "Mileage by Year"
        '
        'TrainersToolStripMenuItem
        '
        Me.TrainersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterATrainerSessionToolStripMenuItem})
        Me.TrainersToolStripMenuItem.Name = "TrainersToolStripMenuItem"
        Me.TrainersToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.TrainersToolStripMenuItem.Text = "Trainers"
        '
        'EnterATrainerSessionToolStripMenuItem
        '
        Me.EnterATrainerSessionToolStripMenuItem.Name = "EnterATrainerSessionToolStripMenuItem"
        Me.EnterATrainerSessionToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EnterATrainerSessionToolStripMenuItem.Text = "Enter a Trainer Session"
        '
        'PersonalToolStripMenuItem
        '
        Me.PersonalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EnterPersonalInformationToolStripMenuItem})
        Me.PersonalToolStripMenuItem.Name = "PersonalToolStripMenuItem"
        Me.PersonalToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.PersonalToolStripMenuItem.Text = "Personal Info"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(215, 22)
        Me.ToolStripMenuItem1.Text = "Exercise Totals"
        '
        'EnterPersonalInformationToolStripMenuItem
        '
        Me.EnterPersonalInformationToolStripMenuItem.Name = "EnterPersonalInformationToolStripMenuItem"
        Me.EnterPersonalInformationToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.EnterPersonalInformationToolStripMenuItem.Text = "Enter Personal Information"
        '
        'GoodiesToolStripMenuItem
        '
        Me.GoodiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RateTimeDistanceToolStripMenuItem, Me.BicycleGearingToolStripMenuItem, Me.HeartRateCalculatorToolStripMenuItem, Me.ComputeGearInchesToolStripMenuItem, Me.CadenceInchesSpeedToolStripMenuItem, Me.EnglishMetricConversionsToolStripMenuItem, Me.TempuratureHumidityIndexToolStripMenuItem, Me.CalorieCalculatorUsingAvgHeartRateToolStripMenuItem})
        Me.GoodiesToolStripMenuItem.Name = "GoodiesToolStripMenuItem"
        Me.GoodiesToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.GoodiesToolStripMenuItem.Text = "Goodies"
        '
        'RateTimeDistanceToolStripMenuItem
        '
        Me.RateTimeDistanceToolStripMenuItem.Name = "RateTimeDistanceToolStripMenuItem"
        Me.RateTimeDistanceToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.RateTimeDistanceToolStripMenuItem.Text = "Rate * Time = Distance"
        '
        'BicycleGearingToolStripMenuItem
        '
        Me.BicycleGearingToolStripMenuItem.Name = "BicycleGearingToolStripMenuItem"
        Me.BicycleGearingToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.BicycleGearingToolStripMenuItem.Text = "Bicycle Gearing"
        '
        'HeartRateCalculatorToolStripMenuItem
        '
        Me.HeartRateCalculatorToolStripMenuItem.Name = "HeartRateCalculatorToolStripMenuItem"
        Me.HeartRateCalculatorToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.HeartRateCalculatorToolStripMenuItem.Text = "Heart Rate Calculator"
        '
        'ComputeGearInchesToolStripMenuItem
        '
        Me.ComputeGearInchesToolStripMenuItem.Name = "ComputeGearInchesToolStripMenuItem"
        Me.ComputeGearInchesToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ComputeGearInchesToolStripMenuItem.Text = "Compute Gear Inches"
        '
        'CadenceInchesSpeedToolStripMenuItem
        '
        Me.CadenceInchesSpeedToolStripMenuItem.Name = "CadenceInchesSpeedToolStripMenuItem"
        Me.CadenceInchesSpeedToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.CadenceInchesSpeedToolStripMenuItem.Text = "Cadence/Inches/Speed"
        '
        'EnglishMetricConversionsToolStripMenuItem
        '
        Me.EnglishMetricConversionsToolStripMenuItem.Name = "EnglishMetricConversionsToolStripMenuItem"
        Me.EnglishMetricConversionsToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.EnglishMetricConversionsToolStripMenuItem.Text = "English/Metric Conversions"
        '
        'TempuratureHumidityIndexToolStripMenuItem
        '
        Me.TempuratureHumidityIndexToolStripMenuItem.Name = "TempuratureHumidityIndexToolStripMenuItem"
        Me.TempuratureHumidityIndexToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.TempuratureHumidityIndexToolStripMenuItem.Text = "How Hot Does It Feel"
        '
        'CalorieCalculatorUsingAvgHeartRateToolStripMenuItem
        '
        Me.CalorieCalculatorUsingAvgHeartRateToolStripMenuItem.Name = "CalorieCalculatorUsingAvgHeartRateToolStripMenuItem"
        Me.CalorieCalculatorUsingAvgHeartRateToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.CalorieCalculatorUsingAvgHeartRateToolStripMenuItem.Text = "Calorie Calculator Using Avg. Heart Rate"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutTheToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.AboutToolStripMenuItem.Text = " About"
        '
        'AboutTheToolStripMenuItem
        '
        Me.AboutTheToolStripMenuItem.Name = "AboutTheToolStripMenuItem"
        Me.AboutTheToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AboutTheToolStripMenuItem.Text = "About the Bike Log"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.btnRoadMilage)
        Me.GroupBox1.Controls.Add(Me.btnRoadTotals)
        Me.GroupBox1.Controls.Add(Me.btnRoadGraph)
        Me.GroupBox1.Controls.Add(Me.btnRoadLog)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(713, 198)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Road"
        '
        'btnRoadMilage
        '
        Me.btnRoadMilage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRoadMilage.Location = New System.Drawing.Point(480, 110)
        Me.btnRoadMilage.Name = "btnRoadMilage"
        Me.btnRoadMilage.Size = New System.Drawing.Size(165, 48)
        Me.btnRoadMilage.TabIndex = 4
        Me.btnRoadMilage.Text = "Milage by Year"
        Me.btnRoadMilage.UseVisualStyleBackColor = False
        '
        'btnRoadTotals
        '
        Me.btnRoadTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRoadTotals.Location = New System.Drawing.Point(480, 31)
        Me.btnRoadTotals.Name = "btnRoadTotals"
        Me.btnRoadTotals.Size = New System.Drawing.Size(165, 48)
        Me.btnRoadTotals.TabIndex = 3
        Me.btnRoadTotals.Text = "Ride Totals"
        Me.btnRoadTotals.UseVisualStyleBackColor = False
        '
        'btnRoadGraph
        '
        Me.btnRoadGraph.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRoadGraph.Location = New System.Drawing.Point(261, 110)
        Me.btnRoadGraph.Name = "btnRoadGraph"
        Me.btnRoadGraph.Size = New System.Drawing.Size(165, 48)
        Me.btnRoadGraph.TabIndex = 2
        Me.btnRoadGraph.Text = "Graph Rides"
        Me.btnRoadGraph.UseVisualStyleBackColor = False
        '
        'btnRoadLog
        '
        Me.btnRoadLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnRoadLog.Location = New System.Drawing.Point(261, 31)
        Me.btnRoadLog.Name = "btnRoadLog"
        Me.btnRoadLog.Size = New System.Drawing.Size(165, 48)
        Me.btnRoadLog.TabIndex = 1
        Me.btnRoadLog.Text = "Ride Log"
        Me.btnRoadLog.UseVisualStyleBackColor = False
        '
        'btnOffRoadMilage
        '
        Me.btnOffRoadMilage.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOffRoadMilage.Location = New System.Drawing.Point(480, 110)
        Me.btnOffRoadMilage.Name = "btnOffRoadMilage"
        Me.btnOffRoadMilage.Size = New System.Drawing.Size(165, 48)
        Me.btnOffRoadMilage.TabIndex = 4
        Me.btnOffRoadMilage.Text = "Milage by Year"
        Me.btnOffRoadMilage.UseVisualStyleBackColor = False
        '
        'btnOffRoadTotals
        '
        Me.btnOffRoadTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOffRoadTotals.Location = New System.Drawing.Point(480, 31)
        Me.btnOffRoadTotals.Name = "btnOffRoadTotals"
        Me.btnOffRoadTotals.Size = New System.Drawing.Size(165, 48)
        Me.btnOffRoadTotals.TabIndex = 3
        Me.btnOffRoadTotals.Text = "Ride Totals"
        Me.btnOffRoadTotals.UseVisualStyleBackColor = False
        '
        'btnOffRoadGraph
        '
        Me.btnOffRoadGraph.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOffRoadGraph.Location = New System.Drawing.Point(261, 110)
        Me.btnOffRoadGraph.Name = "btnOffRoadGraph"
        Me.btnOffRoadGraph.Size = New System.Drawing.Size(165, 48)
        Me.btnOffRoadGraph.TabIndex = 2
        Me.btnOffRoadGraph.Text = "Graph Rides"
        Me.btnOffRoadGraph.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.btnOffRoadMilage)
        Me.GroupBox2.Controls.Add(Me.btnOffRoadTotals)
        Me.GroupBox2.Controls.Add(Me.btnOffRoadGraph)
        Me.GroupBox2.Controls.Add(Me.btnOffRoadLog)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 242)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(713, 198)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Off-Road"
        '
        'btnOffRoadLog
        '
        Me.btnOffRoadLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOffRoadLog.Location = New System.Drawing.Point(261, 31)
        Me.btnOffRoadLog.Name = "btnOffRoadLog"
        Me.btnOffRoadLog.Size = New System.Drawing.Size(165, 48)
        Me.btnOffRoadLog.TabIndex = 1
        Me.btnOffRoadLog.Text = "Ride Log"
        Me.btnOffRoadLog.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Teal
        Me.GroupBox3.Controls.Add(Me.btnGoodies)
        Me.GroupBox3.Controls.Add(Me.btnExerciseTotals)
        Me.GroupBox3.Controls.Add(Me.btnPersonalLog)
        Me.GroupBox3.Controls.Add(Me.btnTrainerLog)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 446)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(713, 82)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Other Stuff"
        '
        'btnGoodies
        '
        Me.btnGoodies.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnGoodies.Location = New System.Drawing.Point(533, 21)
        Me.btnGoodies.Name = "btnGoodies"
        Me.btnGoodies.Size = New System.Drawing.Size(159, 48)
        Me.btnGoodies.TabIndex = 5
        Me.btnGoodies.Text = "Other Goodies"
        Me.btnGoodies.UseVisualStyleBackColor = False
        '
        'btnExerciseTotals
        '
        Me.btnExerciseTotals.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExerciseTotals.Location = New System.Drawing.Point(361, 21)
        Me.btnExerciseTotals.Name = "btnExerciseTotals"
        Me.btnExerciseTotals.Size = New System.Drawing.Size(159, 48)
        Me.btnExerciseTotals.TabIndex = 4
        Me.btnExerciseTotals.Text = "Exercise Totals"
        Me.btnExerciseTotals.UseVisualStyleBackColor = False
        '
        'btnPersonalLog
        '
        Me.btnPersonalLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnPersonalLog.Location = New System.Drawing.Point(189, 21)
        Me.btnPersonalLog.Name = "btnPersonalLog"
        Me.btnPersonalLog.Size = New System.Drawing.Size(159, 48)
        Me.btnPersonalLog.TabIndex = 3
        Me.btnPersonalLog.Text = "Personal Log"
        Me.btnPersonalLog.UseVisualStyleBackColor = False
        '
        'btnTrainerLog
        '
        Me.btnTrainerLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnTrainerLog.Location = New System.Drawing.Point(17, 21)
        Me.btnTrainerLog.Name = "btnTrainerLog"
        Me.btnTrainerLog.Size = New System.Drawing.Size(159, 48)
        Me.btnTrainerLog.TabIndex = 2
        Me.btnTrainerLog.Text = "Trainer Log"
        Me.btnTrainerLog.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(286, 538)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(165, 48)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Algerian", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(8, 552)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 20)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Written by Sam Rider"
        '
        'btnAbout
        '
        Me.btnAbout.BackColor = System.Drawing.Color.SkyBlue
        Me.btnAbout.Image = My.Resources.Resources.QUESTION
        Me.btnAbout.Location = New System.Drawing.Point(678, 543)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(47, 41)
        Me.btnAbout.TabIndex = 7
        Me.btnAbout.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.MtBike
        Me.PictureBox2.Location = New System.Drawing.Point(14, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(193, 163)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.RoadBike
        Me.PictureBox1.Location = New System.Drawing.Point(14, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(193, 163)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(737, 596)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmStart"
        Me.Text = "Ye Olde Bicycle Log"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupBikeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompactDataBaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoadRidingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterARideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountainBikingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterARideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoodiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RateTimeDistanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BicycleGearingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeartRateCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputeGearInchesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadenceInchesSpeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishMetricConversionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TempuratureHumidityIndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalorieCalculatorUsingAvgHeartRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutTheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogTotalsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphRidesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MileageByYearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogTotalsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphRidesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MileageByYearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterATrainerSessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterPersonalInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRoadMilage As System.Windows.Forms.Button
    Friend WithEvents btnRoadTotals As System.Windows.Forms.Button
    Friend WithEvents btnRoadGraph As System.Windows.Forms.Button
    Friend WithEvents btnRoadLog As System.Windows.Forms.Button
    Friend WithEvents btnOffRoadMilage As System.Windows.Forms.Button
    Friend WithEvents btnOffRoadTotals As System.Windows.Forms.Button
    Friend WithEvents btnOffRoadGraph As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOffRoadLog As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGoodies As System.Windows.Forms.Button
    Friend WithEvents btnExerciseTotals As System.Windows.Forms.Button
    Friend WithEvents btnPersonalLog As System.Windows.Forms.Button
    Friend WithEvents btnTrainerLog As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
