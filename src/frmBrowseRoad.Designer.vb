<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowseRoad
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowseRoad))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RideDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RideTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Distance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvgSpeed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purpose = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tempurature = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weather = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Health = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Effort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RestHr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Terrain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Climb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Altitude = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PowerAvg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PowerMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CadenceAvg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CadenceMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HrAvg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HrMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hr90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hr80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HrLT80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hr80Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hr90Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bike = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Calories = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Route = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KeyOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblLogRoadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RoadDataSet = New BL2008.RoadDataSet()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.btnFilterEntries = New System.Windows.Forms.ToolStripButton()
        Me.btnRemoveFilter = New System.Windows.Forms.ToolStripButton()
        Me.TblLogRoadTableAdapter = New BL2008.RoadDataSetTableAdapters.tblLogRoadTableAdapter()
        Me.btnPrint = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblLogRoadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RideDate, Me.RideTime, Me.Distance, Me.AvgSpeed, Me.Purpose, Me.Tempurature, Me.Wind, Me.Weather, Me.Health, Me.Effort, Me.Weight, Me.RestHr, Me.Terrain, Me.Climb, Me.Descent, Me.Altitude, Me.PowerAvg, Me.PowerMax, Me.CadenceAvg, Me.CadenceMax, Me.HrAvg, Me.HrMax, Me.Hr90, Me.Hr80, Me.HrLT80, Me.Hr80Time, Me.Hr90Time, Me.Bike, Me.Calories, Me.Route, Me.Notes, Me.KeyOrder})
        Me.DataGridView1.DataSource = Me.TblLogRoadBindingSource
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DataGridView1.Location = New System.Drawing.Point(0, 24)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(916, 397)
        Me.DataGridView1.TabIndex = 0
        '
        'RideDate
        '
        Me.RideDate.DataPropertyName = "RideDate"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "d"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.RideDate.DefaultCellStyle = DataGridViewCellStyle25
        Me.RideDate.HeaderText = "Ride Date"
        Me.RideDate.Name = "RideDate"
        Me.RideDate.ReadOnly = True
        Me.RideDate.Width = 94
        '
        'RideTime
        '
        Me.RideTime.DataPropertyName = "RideTime"
        Me.RideTime.HeaderText = "Time"
        Me.RideTime.Name = "RideTime"
        Me.RideTime.ReadOnly = True
        Me.RideTime.Width = 64
        '
        'Distance
        '
        Me.Distance.DataPropertyName = "Distance"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.Distance.DefaultCellStyle = DataGridViewCellStyle26
        Me.Distance.HeaderText = "Distance"
        Me.Distance.Name = "Distance"
        Me.Distance.ReadOnly = True
        Me.Distance.Width = 86
        '
        'AvgSpeed
        '
        Me.AvgSpeed.DataPropertyName = "AvgSpeed"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.AvgSpeed.DefaultCellStyle = DataGridViewCellStyle27
        Me.AvgSpeed.HeaderText = "Avg Sp"
        Me.AvgSpeed.Name = "AvgSpeed"
        Me.AvgSpeed.ReadOnly = True
        Me.AvgSpeed.Width = 77
        '
        'Purpose
        '
        Me.Purpose.DataPropertyName = "Purpose"
        Me.Purpose.HeaderText = "Purpose"
        Me.Purpose.Name = "Purpose"
        Me.Purpose.ReadOnly = True
        Me.Purpose.Width = 84
        '
        'Tempurature
        '
        Me.Tempurature.DataPropertyName = "Tempurature"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Tempurature.DefaultCellStyle = DataGridViewCellStyle28
        Me.Tempurature.HeaderText = "Temp."
        Me.Tempurature.Name = "Tempurature"
        Me.Tempurature.ReadOnly = True
        Me.Tempurature.Width = 72
        '
        'Wind
        '
        Me.Wind.DataPropertyName = "Wind"
        Me.Wind.HeaderText = "Wind"
        Me.Wind.Name = "Wind"
        Me.Wind.ReadOnly = True
        Me.Wind.Width = 64
        '
        'Weather
        '
        Me.Weather.DataPropertyName = "Weather"
        Me.Weather.HeaderText = "Weather"
        Me.Weather.Name = "Weather"
        Me.Weather.ReadOnly = True
        Me.Weather.Width = 84
        '
        'Health
        '
        Me.Health.DataPropertyName = "Health"
        Me.Health.HeaderText = "Health"
        Me.Health.Name = "Health"
        Me.Health.ReadOnly = True
        Me.Health.Width = 72
        '
        'Effort
        '
        Me.Effort.DataPropertyName = "Effort"
        Me.Effort.HeaderText = "Effort"
        Me.Effort.Name = "Effort"
        Me.Effort.ReadOnly = True
        Me.Effort.Width = 63
        '
        'Weight
        '
        Me.Weight.DataPropertyName = "Weight"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Format = "N1"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.Weight.DefaultCellStyle = DataGridViewCellStyle29
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        Me.Weight.ReadOnly = True
        Me.Weight.Width = 75
        '
        'RestHr
        '
        Me.RestHr.DataPropertyName = "RestHr"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RestHr.DefaultCellStyle = DataGridViewCellStyle30
        Me.RestHr.HeaderText = "Rest Hr"
        Me.RestHr.Name = "RestHr"
        Me.RestHr.ReadOnly = True
        Me.RestHr.Width = 78
        '
        'Terrain
        '
        Me.Terrain.DataPropertyName = "Terrain"
        Me.Terrain.HeaderText = "Terrain"
        Me.Terrain.Name = "Terrain"
        Me.Terrain.ReadOnly = True
        Me.Terrain.Width = 76
        '
        'Climb
        '
        Me.Climb.DataPropertyName = "Climb"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N0"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.Climb.DefaultCellStyle = DataGridViewCellStyle31
        Me.Climb.HeaderText = "Climb"
        Me.Climb.Name = "Climb"
        Me.Climb.ReadOnly = True
        Me.Climb.Width = 67
        '
        'Descent
        '
        Me.Descent.DataPropertyName = "Descent"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N0"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.Descent.DefaultCellStyle = DataGridViewCellStyle32
        Me.Descent.HeaderText = "Descent"
        Me.Descent.Name = "Descent"
        Me.Descent.ReadOnly = True
        Me.Descent.Width = 83
        '
        'Altitude
        '
        Me.Altitude.DataPropertyName = "Altitude"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N0"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.Altitude.DefaultCellStyle = DataGridViewCellStyle33
        Me.Altitude.HeaderText = "Altitude"
        Me.Altitude.Name = "Altitude"
        Me.Altitude.ReadOnly = True
        Me.Altitude.Width = 77
        '
        'PowerAvg
        '
        Me.PowerAvg.DataPropertyName = "PowerAvg"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N0"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.PowerAvg.DefaultCellStyle = DataGridViewCellStyle34
        Me.PowerAvg.HeaderText = "Power Avg"
        Me.PowerAvg.Name = "PowerAvg"
        Me.PowerAvg.ReadOnly = True
        Me.PowerAvg.Width = 98
        '
        'PowerMax
        '
        Me.PowerMax.DataPropertyName = "PowerMax"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "N0"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.PowerMax.DefaultCellStyle = DataGridViewCellStyle35
        Me.PowerMax.HeaderText = "Power Max"
        Me.PowerMax.Name = "PowerMax"
        Me.PowerMax.ReadOnly = True
        Me.PowerMax.Width = 99
        '
        'CadenceAvg
        '
        Me.CadenceAvg.DataPropertyName = "CadenceAvg"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N0"
        DataGridViewCellStyle36.NullValue = Nothing
        Me.CadenceAvg.DefaultCellStyle = DataGridViewCellStyle36
        Me.CadenceAvg.HeaderText = "Cadence Avg"
        Me.CadenceAvg.Name = "CadenceAvg"
        Me.CadenceAvg.ReadOnly = True
        Me.CadenceAvg.Width = 115
        '
        'CadenceMax
        '
        Me.CadenceMax.DataPropertyName = "CadenceMax"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Format = "N0"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.CadenceMax.DefaultCellStyle = DataGridViewCellStyle37
        Me.CadenceMax.HeaderText = "Cadence Max"
        Me.CadenceMax.Name = "CadenceMax"
        Me.CadenceMax.ReadOnly = True
        Me.CadenceMax.Width = 116
        '
        'HrAvg
        '
        Me.HrAvg.DataPropertyName = "hrAvg"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.Format = "N0"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.HrAvg.DefaultCellStyle = DataGridViewCellStyle38
        Me.HrAvg.HeaderText = "HR Avg"
        Me.HrAvg.Name = "HrAvg"
        Me.HrAvg.ReadOnly = True
        Me.HrAvg.Width = 80
        '
        'HrMax
        '
        Me.HrMax.DataPropertyName = "hrMax"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Format = "N0"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.HrMax.DefaultCellStyle = DataGridViewCellStyle39
        Me.HrMax.HeaderText = "HR Max"
        Me.HrMax.Name = "HrMax"
        Me.HrMax.ReadOnly = True
        Me.HrMax.Width = 81
        '
        'Hr90
        '
        Me.Hr90.DataPropertyName = "hr90"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.Format = "N0"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.Hr90.DefaultCellStyle = DataGridViewCellStyle40
        Me.Hr90.HeaderText = "HR >90%"
        Me.Hr90.Name = "Hr90"
        Me.Hr90.ReadOnly = True
        Me.Hr90.Width = 89
        '
        'Hr80
        '
        Me.Hr80.DataPropertyName = "hr80"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.Format = "N0"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.Hr80.DefaultCellStyle = DataGridViewCellStyle41
        Me.Hr80.HeaderText = "HR >80%"
        Me.Hr80.Name = "Hr80"
        Me.Hr80.ReadOnly = True
        Me.Hr80.Width = 89
        '
        'HrLT80
        '
        Me.HrLT80.DataPropertyName = "hrLT80"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle42.Format = "N0"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.HrLT80.DefaultCellStyle = DataGridViewCellStyle42
        Me.HrLT80.HeaderText = "HR LT 80%"
        Me.HrLT80.Name = "HrLT80"
        Me.HrLT80.ReadOnly = True
        Me.HrLT80.Width = 101
        '
        'Hr80Time
        '
        Me.Hr80Time.DataPropertyName = "hr80Time"
        Me.Hr80Time.HeaderText = "hr80Time"
        Me.Hr80Time.Name = "Hr80Time"
        Me.Hr80Time.ReadOnly = True
        Me.Hr80Time.Visible = False
        Me.Hr80Time.Width = 76
        '
        'Hr90Time
        '
        Me.Hr90Time.DataPropertyName = "hr90Time"
        Me.Hr90Time.HeaderText = "hr90Time"
        Me.Hr90Time.Name = "Hr90Time"
        Me.Hr90Time.ReadOnly = True
        Me.Hr90Time.Visible = False
        Me.Hr90Time.Width = 76
        '
        'Bike
        '
        Me.Bike.DataPropertyName = "Bike"
        Me.Bike.HeaderText = "Bike"
        Me.Bike.Name = "Bike"
        Me.Bike.ReadOnly = True
        Me.Bike.Width = 60
        '
        'Calories
        '
        Me.Calories.DataPropertyName = "Calories"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.Format = "N0"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.Calories.DefaultCellStyle = DataGridViewCellStyle43
        Me.Calories.HeaderText = "Calories"
        Me.Calories.Name = "Calories"
        Me.Calories.ReadOnly = True
        Me.Calories.Width = 83
        '
        'Route
        '
        Me.Route.DataPropertyName = "Route"
        Me.Route.HeaderText = "Route"
        Me.Route.Name = "Route"
        Me.Route.ReadOnly = True
        Me.Route.Width = 69
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        Me.Notes.Width = 69
        '
        'KeyOrder
        '
        Me.KeyOrder.DataPropertyName = "KeyOrder"
        Me.KeyOrder.HeaderText = "KeyOrder"
        Me.KeyOrder.Name = "KeyOrder"
        Me.KeyOrder.ReadOnly = True
        Me.KeyOrder.Visible = False
        Me.KeyOrder.Width = 76
        '
        'TblLogRoadBindingSource
        '
        Me.TblLogRoadBindingSource.DataMember = "tblLogRoad"
        Me.TblLogRoadBindingSource.DataSource = Me.RoadDataSet
        '
        'RoadDataSet
        '
        Me.RoadDataSet.DataSetName = "RoadDataSet"
        Me.RoadDataSet.EnforceConstraints = False
        Me.RoadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(207, 450)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(141, 46)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add New Ride"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(388, 450)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(141, 46)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "Edit Highlighted Row"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(569, 450)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(141, 46)
        Me.btnDone.TabIndex = 3
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 424)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Double Click Entry to Edit"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TblLogRoadBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.btnFilterEntries, Me.btnRemoveFilter})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(916, 25)
        Me.BindingNavigator1.TabIndex = 6
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'btnFilterEntries
        '
        Me.btnFilterEntries.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnFilterEntries.Image = CType(resources.GetObject("btnFilterEntries.Image"), System.Drawing.Image)
        Me.btnFilterEntries.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFilterEntries.Name = "btnFilterEntries"
        Me.btnFilterEntries.Size = New System.Drawing.Size(123, 22)
        Me.btnFilterEntries.Text = "Filter Ride Dates View"
        '
        'btnRemoveFilter
        '
        Me.btnRemoveFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRemoveFilter.Image = CType(resources.GetObject("btnRemoveFilter.Image"), System.Drawing.Image)
        Me.btnRemoveFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRemoveFilter.Name = "btnRemoveFilter"
        Me.btnRemoveFilter.Size = New System.Drawing.Size(83, 22)
        Me.btnRemoveFilter.Text = "Remove Filter"
        Me.btnRemoveFilter.ToolTipText = "Remove Filter"
        '
        'TblLogRoadTableAdapter
        '
        Me.TblLogRoadTableAdapter.ClearBeforeFill = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.PrintGif
        Me.btnPrint.Location = New System.Drawing.Point(869, 471)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(47, 38)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmBrowseRoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(916, 508)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmBrowseRoad"
        Me.Text = "Add/Edit/Browse Road Rides"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblLogRoadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RoadDataSet As BL2008.RoadDataSet
    Friend WithEvents TblLogRoadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblLogRoadTableAdapter As BL2008.RoadDataSetTableAdapters.tblLogRoadTableAdapter
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnFilterEntries As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRemoveFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents RideDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RideTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Distance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvgSpeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Purpose As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tempurature As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weather As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Health As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Effort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RestHr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Terrain As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Climb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Altitude As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PowerAvg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PowerMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CadenceAvg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CadenceMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HrAvg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HrMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HrLT80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr80Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr90Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bike As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Calories As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Route As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KeyOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
