<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowseTrainer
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
        Dim RideDateCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DistanceCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim RideTimeCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim AvgSpeedCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim HrAvgCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim hrMaxCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim HrLT80CellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Hr80CellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Hr90CellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim CaloriesCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowseTrainer))
        Me.dgBrowse = New System.Windows.Forms.DataGridView
        Me.RideDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Distance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RideTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AvgSpeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Purpose = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Health = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Effort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HrAvg = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.hrMax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HrLT80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr80 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr90 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr90Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Hr80Time = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Calories = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KeyOrder = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TrainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrainersDataSet = New BL2008.TrainersDataSet
        Me.TrainersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnFilterEntries = New System.Windows.Forms.ToolStripButton
        Me.btnRemoveFilter = New System.Windows.Forms.ToolStripButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.TrainersTableAdapter = New BL2008.TrainersDataSetTableAdapters.TrainersTableAdapter
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrainersBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgBrowse
        '
        Me.dgBrowse.AllowUserToAddRows = False
        Me.dgBrowse.AutoGenerateColumns = False
        Me.dgBrowse.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgBrowse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBrowse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RideDate, Me.Distance, Me.RideTime, Me.AvgSpeed, Me.Purpose, Me.Health, Me.Effort, Me.HrAvg, Me.hrMax, Me.HrLT80, Me.Hr80, Me.Hr90, Me.Comments, Me.Hr90Time, Me.Hr80Time, Me.Calories, Me.KeyOrder})
        Me.dgBrowse.DataSource = Me.TrainersBindingSource
        Me.dgBrowse.Location = New System.Drawing.Point(0, 26)
        Me.dgBrowse.MultiSelect = False
        Me.dgBrowse.Name = "dgBrowse"
        Me.dgBrowse.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBrowse.Size = New System.Drawing.Size(904, 397)
        Me.dgBrowse.TabIndex = 0
        '
        'RideDate
        '
        Me.RideDate.DataPropertyName = "RideDate"
        RideDateCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        RideDateCellStyle2.Format = "d"
        RideDateCellStyle2.NullValue = Nothing
        Me.RideDate.DefaultCellStyle = RideDateCellStyle2
        Me.RideDate.HeaderText = "Ride Date"
        Me.RideDate.Name = "RideDate"
        Me.RideDate.Width = 94
        '
        'Distance
        '
        Me.Distance.DataPropertyName = "Distance"
        DistanceCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DistanceCellStyle2.Format = "N2"
        DistanceCellStyle2.NullValue = Nothing
        Me.Distance.DefaultCellStyle = DistanceCellStyle2
        Me.Distance.HeaderText = "Distance"
        Me.Distance.Name = "Distance"
        Me.Distance.Width = 86
        '
        'RideTime
        '
        Me.RideTime.DataPropertyName = "RideTime"
        RideTimeCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RideTime.DefaultCellStyle = RideTimeCellStyle2
        Me.RideTime.HeaderText = "Ride Time"
        Me.RideTime.Name = "RideTime"
        Me.RideTime.Width = 96
        '
        'AvgSpeed
        '
        Me.AvgSpeed.DataPropertyName = "AvgSpeed"
        AvgSpeedCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        AvgSpeedCellStyle2.Format = "N2"
        AvgSpeedCellStyle2.NullValue = Nothing
        Me.AvgSpeed.DefaultCellStyle = AvgSpeedCellStyle2
        Me.AvgSpeed.HeaderText = "Avg Sp"
        Me.AvgSpeed.Name = "AvgSpeed"
        Me.AvgSpeed.Width = 77
        '
        'Purpose
        '
        Me.Purpose.DataPropertyName = "Purpose"
        Me.Purpose.HeaderText = "Purpose"
        Me.Purpose.Name = "Purpose"
        Me.Purpose.Width = 84
        '
        'Health
        '
        Me.Health.DataPropertyName = "Health"
        Me.Health.HeaderText = "Health"
        Me.Health.Name = "Health"
        Me.Health.Width = 72
        '
        'Effort
        '
        Me.Effort.DataPropertyName = "Effort"
        Me.Effort.HeaderText = "Effort"
        Me.Effort.Name = "Effort"
        Me.Effort.Width = 63
        '
        'HrAvg
        '
        Me.HrAvg.DataPropertyName = "hrAvg"
        HrAvgCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        HrAvgCellStyle2.Format = "N0"
        HrAvgCellStyle2.NullValue = Nothing
        Me.HrAvg.DefaultCellStyle = HrAvgCellStyle2
        Me.HrAvg.HeaderText = "HR Avg"
        Me.HrAvg.Name = "HrAvg"
        Me.HrAvg.Width = 80
        '
        'hrMax
        '
        Me.hrMax.DataPropertyName = "hrMax"
        hrMaxCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        hrMaxCellStyle.Format = "N0"
        hrMaxCellStyle.NullValue = Nothing
        Me.hrMax.DefaultCellStyle = hrMaxCellStyle
        Me.hrMax.HeaderText = "HR Max"
        Me.hrMax.Name = "hrMax"
        Me.hrMax.Width = 81
        '
        'HrLT80
        '
        Me.HrLT80.DataPropertyName = "hrLT80"
        HrLT80CellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        HrLT80CellStyle.Format = "N0"
        HrLT80CellStyle.NullValue = Nothing
        Me.HrLT80.DefaultCellStyle = HrLT80CellStyle
        Me.HrLT80.HeaderText = "HR<80"
        Me.HrLT80.Name = "HrLT80"
        Me.HrLT80.Width = 74
        '
        'Hr80
        '
        Me.Hr80.DataPropertyName = "hr80"
        Hr80CellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Hr80CellStyle.Format = "N0"
        Hr80CellStyle.NullValue = Nothing
        Me.Hr80.DefaultCellStyle = Hr80CellStyle
        Me.Hr80.HeaderText = "HR>80"
        Me.Hr80.Name = "Hr80"
        Me.Hr80.Width = 74
        '
        'Hr90
        '
        Me.Hr90.DataPropertyName = "hr90"
        Hr90CellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Hr90CellStyle.Format = "N0"
        Hr90CellStyle.NullValue = Nothing
        Me.Hr90.DefaultCellStyle = Hr90CellStyle
        Me.Hr90.HeaderText = "HR>90"
        Me.Hr90.Name = "Hr90"
        Me.Hr90.Width = 74
        '
        'Comments
        '
        Me.Comments.DataPropertyName = "Comments"
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.Width = 97
        '
        'Hr90Time
        '
        Me.Hr90Time.DataPropertyName = "hr90Time"
        Me.Hr90Time.HeaderText = "hr90Time"
        Me.Hr90Time.Name = "Hr90Time"
        Me.Hr90Time.Visible = False
        Me.Hr90Time.Width = 89
        '
        'Hr80Time
        '
        Me.Hr80Time.DataPropertyName = "hr80Time"
        Me.Hr80Time.HeaderText = "hr80Time"
        Me.Hr80Time.Name = "Hr80Time"
        Me.Hr80Time.Visible = False
        Me.Hr80Time.Width = 89
        '
        'Calories
        '
        Me.Calories.DataPropertyName = "Calories"
        CaloriesCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        CaloriesCellStyle.Format = "N0"
        CaloriesCellStyle.NullValue = Nothing
        Me.Calories.DefaultCellStyle = CaloriesCellStyle
        Me.Calories.HeaderText = "Calories"
        Me.Calories.Name = "Calories"
        Me.Calories.Width = 83
        '
        'KeyOrder
        '
        Me.KeyOrder.DataPropertyName = "KeyOrder"
        Me.KeyOrder.HeaderText = "KeyOrder"
        Me.KeyOrder.Name = "KeyOrder"
        Me.KeyOrder.Visible = False
        Me.KeyOrder.Width = 90
        '
        'TrainersBindingSource
        '
        Me.TrainersBindingSource.DataMember = "Trainers"
        Me.TrainersBindingSource.DataSource = Me.TrainersDataSet
        '
        'TrainersDataSet
        '
        Me.TrainersDataSet.DataSetName = "TrainersDataSet"
        Me.TrainersDataSet.EnforceConstraints = False
        Me.TrainersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TrainersBindingNavigator
        '
        Me.TrainersBindingNavigator.AddNewItem = Nothing
        Me.TrainersBindingNavigator.BindingSource = Me.TrainersBindingSource
        Me.TrainersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TrainersBindingNavigator.DeleteItem = Nothing
        Me.TrainersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.btnFilterEntries, Me.btnRemoveFilter})
        Me.TrainersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TrainersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TrainersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TrainersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TrainersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TrainersBindingNavigator.Name = "TrainersBindingNavigator"
        Me.TrainersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TrainersBindingNavigator.Size = New System.Drawing.Size(916, 25)
        Me.TrainersBindingNavigator.TabIndex = 1
        Me.TrainersBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 423)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 19)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Double Click Entry to Edit"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(569, 450)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(141, 46)
        Me.btnDone.TabIndex = 8
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(388, 450)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(141, 46)
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "Edit Highlighted Row"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(207, 450)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(141, 46)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add New Session"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'TrainersTableAdapter
        '
        Me.TrainersTableAdapter.ClearBeforeFill = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.PrintGif
        Me.btnPrint.Location = New System.Drawing.Point(869, 470)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(47, 38)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmBrowseTrainer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(916, 508)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TrainersBindingNavigator)
        Me.Controls.Add(Me.dgBrowse)
        Me.Name = "frmBrowseTrainer"
        Me.Text = "Add/Edit/Browse Trainer Sessions"
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrainersBindingNavigator.ResumeLayout(False)
        Me.TrainersBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgBrowse As System.Windows.Forms.DataGridView
    Friend WithEvents TrainersDataSet As BL2008.TrainersDataSet
    Friend WithEvents TrainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrainersTableAdapter As BL2008.TrainersDataSetTableAdapters.TrainersTableAdapter
    Friend WithEvents TrainersBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents RideDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Distance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RideTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvgSpeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Purpose As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Health As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Effort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HrAvg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents hrMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HrLT80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr90Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Hr80Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Calories As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KeyOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnPrint As System.Windows.Forms.Button

End Class
