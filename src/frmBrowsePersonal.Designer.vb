<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowsePersonal
    Inherits MyBaseForms.frmBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PersonalDataSet As BL2008.PersonalDataSet
    Friend WithEvents PersonalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PersonalTableAdapter As BL2008.PersonalDataSetTableAdapters.PersonalTableAdapter
    Friend WithEvents PersonalBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents EnterDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Weight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pulse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BloodPressure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KeyOrder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pDoc As System.Drawing.Printing.PrintDocument
    Friend WithEvents pDocPrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowsePersonal))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.EnterDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Weight = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Pulse = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BloodPressure = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KeyOrder = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PersonalDataSet = New BL2008.PersonalDataSet
        Me.PersonalTableAdapter = New BL2008.PersonalDataSetTableAdapters.PersonalTableAdapter
        Me.PersonalBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.pDoc = New System.Drawing.Printing.PrintDocument
        Me.pDocPrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PersonalBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EnterDate, Me.Weight, Me.Pulse, Me.BloodPressure, Me.KeyOrder})
        Me.DataGridView1.DataSource = Me.PersonalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(389, 318)
        Me.DataGridView1.TabIndex = 0
        '
        'EnterDate
        '
        Me.EnterDate.DataPropertyName = "EnterDate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.EnterDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.EnterDate.HeaderText = "Date"
        Me.EnterDate.Name = "EnterDate"
        Me.EnterDate.Width = 62
        '
        'Weight
        '
        Me.Weight.DataPropertyName = "Weight"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N1"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Weight.DefaultCellStyle = DataGridViewCellStyle2
        Me.Weight.HeaderText = "Weight"
        Me.Weight.Name = "Weight"
        Me.Weight.Width = 75
        '
        'Pulse
        '
        Me.Pulse.DataPropertyName = "Pulse"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Pulse.DefaultCellStyle = DataGridViewCellStyle3
        Me.Pulse.HeaderText = "Pulse"
        Me.Pulse.Name = "Pulse"
        Me.Pulse.Width = 67
        '
        'BloodPressure
        '
        Me.BloodPressure.DataPropertyName = "BloodPressure"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.BloodPressure.DefaultCellStyle = DataGridViewCellStyle4
        Me.BloodPressure.HeaderText = "Blood Pressure"
        Me.BloodPressure.Name = "BloodPressure"
        Me.BloodPressure.Width = 115
        '
        'KeyOrder
        '
        Me.KeyOrder.DataPropertyName = "KeyOrder"
        Me.KeyOrder.HeaderText = "KeyOrder"
        Me.KeyOrder.Name = "KeyOrder"
        Me.KeyOrder.Visible = False
        Me.KeyOrder.Width = 90
        '
        'PersonalBindingSource
        '
        Me.PersonalBindingSource.DataMember = "Personal"
        Me.PersonalBindingSource.DataSource = Me.PersonalDataSet
        '
        'PersonalDataSet
        '
        Me.PersonalDataSet.DataSetName = "PersonalDataSet"
        Me.PersonalDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PersonalTableAdapter
        '
        Me.PersonalTableAdapter.ClearBeforeFill = True
        '
        'PersonalBindingNavigator
        '
        Me.PersonalBindingNavigator.AddNewItem = Nothing
        Me.PersonalBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PersonalBindingNavigator.DeleteItem = Nothing
        Me.PersonalBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.btnFilterEntries, Me.btnRemoveFilter})
        Me.PersonalBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PersonalBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PersonalBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PersonalBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PersonalBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PersonalBindingNavigator.Name = "PersonalBindingNavigator"
        Me.PersonalBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PersonalBindingNavigator.Size = New System.Drawing.Size(389, 25)
        Me.PersonalBindingNavigator.TabIndex = 1
        Me.PersonalBindingNavigator.Text = "BindingNavigator1"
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
        Me.btnFilterEntries.Size = New System.Drawing.Size(69, 22)
        Me.btnFilterEntries.Text = "Filter Dates"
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
        Me.Label1.Location = New System.Drawing.Point(0, 349)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 19)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Double Click Entry to Edit"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(234, 392)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(86, 34)
        Me.btnDone.TabIndex = 7
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(133, 392)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(86, 34)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "Edit Row"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(32, 392)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 34)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pDocPrintPreviewDialog1
        '
        Me.pDocPrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.pDocPrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.pDocPrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.pDocPrintPreviewDialog1.Enabled = True
        Me.pDocPrintPreviewDialog1.Icon = CType(resources.GetObject("pDocPrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.pDocPrintPreviewDialog1.Name = "pDocPrintPreviewDialog1"
        Me.pDocPrintPreviewDialog1.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Image = My.Resources.Resources.PrintGif
        Me.btnPrint.Location = New System.Drawing.Point(342, 398)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(47, 40)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmBrowsePersonal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(389, 438)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.PersonalBindingNavigator)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmBrowsePersonal"
        Me.Text = "Track Personal Information"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PersonalBindingNavigator.ResumeLayout(False)
        Me.PersonalBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
