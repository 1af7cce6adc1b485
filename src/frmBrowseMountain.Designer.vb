<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowseMountain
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowseMountain))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.RideDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RideTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Distance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvgSpeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purpose = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tempurature = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Wind = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Weather = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Health = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Effort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RestHr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Terrain = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Climb = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Descent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Altitude = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PowerAvg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PowerMax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CadenceAvg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CadenceMax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HrAvg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HrMax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr90 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HrLT80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr80Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr90Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bike = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Calories = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Route = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KeyOrder = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblLogMountainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OffRoadDataSet = New BL2008.OffRoadDataSet
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.btnFilterEntries = New System.Windows.Forms.ToolStripButton
        Me.btnRemoveFilter = New System.Windows.Forms.ToolStripButton
        Me.TblLogMountainTableAdapter = New BL2008.OffRoadDataSetTableAdapters.tblLogMountainTableAdapter
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblLogMountainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OffRoadDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 425)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 18)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Double Click Entry to Edit"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(569, 456)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(141, 46)
        Me.btnDone.TabIndex = 10
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(388, 456)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(141, 46)
        Me.btnEdit.TabIndex = 9
        Me.btnEdit.Text = "Edit Highlighted Row"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(207, 456)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(141, 46)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "Add New Ride"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RideDate, Me.RideTime, Me.Distance, Me.AvgSpeed, Me.Purpose, Me.Tempurature, Me.Wind, Me.Weather, Me.Health, Me.Effort, Me.Weight, Me.RestHr, Me.Terrain, Me.Climb, Me.Descent, Me.Altitude, Me.PowerAvg, Me.PowerMax, Me.CadenceAvg, Me.CadenceMax, Me.HrAvg, Me.HrMax, Me.Hr90, Me.Hr80, Me.HrLT80, Me.Hr80Time, Me.Hr90Time, Me.Bike, Me.Calories, Me.Route, Me.Notes, Me.KeyOrder})
        Me.DataGridView1.DataSource = Me.TblLogMountainBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DataGridView1.Location = New System.Drawing.Point(0, 29)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(916, 397)
        Me.DataGridView1.TabIndex = 7
        '
        'RideDate
        '
        Me.RideDate.DataPropertyName = "RideDate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.RideDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.RideDate.HeaderText = "Ride Date"
        Me.RideDate.Name = "RideDate"
        Me.RideDate.ReadOnly = True
        Me.RideDate.Width = 94
        '
        'RideTime
        '
        Me.RideTime.DataPropertyName = "RideTime"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RideTime.DefaultCellStyle = DataGridViewCellStyle13
        Me.RideTime.HeaderText = "Time"
        Me.RideTime.Name = "RideTime"
        Me.RideTime.ReadOnly = True
        Me.RideTime.Width = 64
        '
        'Distance
        '
        Me.Distance.DataPropertyName = "Distance"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Distance.DefaultCellStyle = DataGridViewCellStyle2
        Me.Distance.HeaderText = "Distance"
        Me.Distance.Name = "Distance"
        Me.Distance.ReadOnly = True
        Me.Distance.Width = 86
        '
        'AvgSpeed
        '
        Me.AvgSpeed.DataPropertyName = "AvgSpeed"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.AvgSpeed.DefaultCellStyle = DataGridViewCellStyle14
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Tempurature.DefaultCellStyle = DataGridViewCellStyle3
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
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N1"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Weight.DefaultCellStyle = DataGridViewCellStyle9
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        Me.Weight.ReadOnly = True
        Me.Weight.Width = 75
        '
        'RestHr
        '
        Me.RestHr.DataPropertyName = "RestHr"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RestHr.DefaultCellStyle = DataGridViewCellStyle10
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Climb.DefaultCellStyle = DataGridViewCellStyle11
        Me.Climb.HeaderText = "Climb"
        Me.Climb.Name = "Climb"
        Me.Climb.ReadOnly = True
        Me.Climb.Width = 67
        '
        'Descent
        '
        Me.Descent.DataPropertyName = "Descent"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Descent.DefaultCellStyle = DataGridViewCellStyle4
        Me.Descent.HeaderText = "Descent"
        Me.Descent.Name = "Descent"
        Me.Descent.ReadOnly = True
        Me.Descent.Width = 83
        '
        'Altitude
        '
        Me.Altitude.DataPropertyName = "Altitude"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Altitude.DefaultCellStyle = DataGridViewCellStyle12
        Me.Altitude.HeaderText = "Altitude"
        Me.Altitude.Name = "Altitude"
        Me.Altitude.ReadOnly = True
        Me.Altitude.Width = 77
        '
        'PowerAvg
        '
        Me.PowerAvg.DataPropertyName = "PowerAvg"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N1"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.PowerAvg.DefaultCellStyle = DataGridViewCellStyle5
        Me.PowerAvg.HeaderText = "Power Avg"
        Me.PowerAvg.Name = "PowerAvg"
        Me.PowerAvg.ReadOnly = True
        Me.PowerAvg.Width = 98
        '
        'PowerMax
        '
        Me.PowerMax.DataPropertyName = "PowerMax"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N1"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.PowerMax.DefaultCellStyle = DataGridViewCellStyle6
        Me.PowerMax.HeaderText = "Power Max"
        Me.PowerMax.Name = "PowerMax"
        Me.PowerMax.ReadOnly = True
        Me.PowerMax.Width = 99
        '
        'CadenceAvg
        '
        Me.CadenceAvg.DataPropertyName = "CadenceAvg"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.CadenceAvg.DefaultCellStyle = DataGridViewCellStyle15
        Me.CadenceAvg.HeaderText = "Cadence Avg"
        Me.CadenceAvg.Name = "CadenceAvg"
        Me.CadenceAvg.ReadOnly = True
        Me.CadenceAvg.Width = 115
        '
        'CadenceMax
        '
        Me.CadenceMax.DataPropertyName = "CadenceMax"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.CadenceMax.DefaultCellStyle = DataGridViewCellStyle16
        Me.CadenceMax.HeaderText = "Cadence Max"
        Me.CadenceMax.Name = "CadenceMax"
        Me.CadenceMax.ReadOnly = True
        Me.CadenceMax.Width = 116
        '
        'HrAvg
        '
        Me.HrAvg.DataPropertyName = "hrAvg"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.HrAvg.DefaultCellStyle = DataGridViewCellStyle7
        Me.HrAvg.HeaderText = "Hr Avg"
        Me.HrAvg.Name = "HrAvg"
        Me.HrAvg.ReadOnly = True
        Me.HrAvg.Width = 74
        '
        'HrMax
        '
        Me.HrMax.DataPropertyName = "hrMax"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.HrMax.DefaultCellStyle = DataGridViewCellStyle17
        Me.HrMax.HeaderText = "Hr Max"
        Me.HrMax.Name = "HrMax"
        Me.HrMax.ReadOnly = True
        Me.HrMax.Width = 75
        '
        'Hr90
        '
        Me.Hr90.DataPropertyName = "hr90"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Format = "N0"
        Me.Hr90.DefaultCellStyle = DataGridViewCellStyle18
        Me.Hr90.HeaderText = "Hr >90%"
        Me.Hr90.Name = "Hr90"
        Me.Hr90.ReadOnly = True
        Me.Hr90.Width = 83
        '
        'Hr80
        '
        Me.Hr80.DataPropertyName = "hr80"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "N0"
        Me.Hr80.DefaultCellStyle = DataGridViewCellStyle19
        Me.Hr80.HeaderText = "Hr >80%"
        Me.Hr80.Name = "Hr80"
        Me.Hr80.ReadOnly = True
        Me.Hr80.Width = 83
        '
        'HrLT80
        '
        Me.HrLT80.DataPropertyName = "hrLT80"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Format = "N0"
        Me.HrLT80.DefaultCellStyle = DataGridViewCellStyle20
        Me.HrLT80.HeaderText = "Hr <80%"
        Me.HrLT80.Name = "HrLT80"
        Me.HrLT80.ReadOnly = True
        Me.HrLT80.Width = 83
        '
        'Hr80Time
        '
        Me.Hr80Time.DataPropertyName = "hr80Time"
        Me.Hr80Time.HeaderText = "hr80Time"
        Me.Hr80Time.Name = "Hr80Time"
        Me.Hr80Time.ReadOnly = True
        Me.Hr80Time.Visible = False
        Me.Hr80Time.Width = 89
        '
        'Hr90Time
        '
        Me.Hr90Time.DataPropertyName = "hr90Time"
        Me.Hr90Time.HeaderText = "hr90Time"
        Me.Hr90Time.Name = "Hr90Time"
        Me.Hr90Time.ReadOnly = True
        Me.Hr90Time.Visible = False
        Me.Hr90Time.Width = 89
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
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "N0"
        Me.Calories.DefaultCellStyle = DataGridViewCellStyle21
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
        Me.KeyOrder.Width = 90
        '
        'TblLogMountainBindingSource
        '
        Me.TblLogMountainBindingSource.DataMember = "tblLogMountain"
        Me.TblLogMountainBindingSource.DataSource = Me.OffRoadDataSet
        '
        'OffRoadDataSet
        '
        Me.OffRoadDataSet.DataSetName = "OffRoadDataSet"
        Me.OffRoadDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.TblLogMountainBindingSource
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
        Me.BindingNavigator1.TabIndex = 12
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
        'TblLogMountainTableAdapter
        '
        Me.TblLogMountainTableAdapter.ClearBeforeFill = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.PrintGif
        Me.btnPrint.Location = New System.Drawing.Point(869, 473)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(47, 38)
        Me.btnPrint.TabIndex = 13
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmBrowseMountain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(916, 510)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "frmBrowseMountain"
        Me.Text = "Add/Edit/Browse Off-Road Rides"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblLogMountainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OffRoadDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFilterEntries As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRemoveFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents OffRoadDataSet As BL2008.OffRoadDataSet
    Friend WithEvents TblLogMountainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblLogMountainTableAdapter As BL2008.OffRoadDataSetTableAdapters.tblLogMountainTableAdapter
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
