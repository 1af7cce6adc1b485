<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowseRoutes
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
        Me.dgvRoutes = New System.Windows.Forms.DataGridView
        Me.DateAdded = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Miles = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Route = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblRoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RoutesDataSet = New BL2008.bikelogDataSet
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.TblRoutesTableAdapter = New BL2008.bikelogDataSetTableAdapters.tblRoutesTableAdapter
        Me.btnEdit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.dgvRoutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvRoutes
        '
        Me.dgvRoutes.AllowUserToAddRows = False
        Me.dgvRoutes.AllowUserToDeleteRows = False
        Me.dgvRoutes.AllowUserToOrderColumns = True
        Me.dgvRoutes.AutoGenerateColumns = False
        Me.dgvRoutes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvRoutes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRoutes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateAdded, Me.Miles, Me.Route})
        Me.dgvRoutes.DataSource = Me.TblRoutesBindingSource
        Me.dgvRoutes.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvRoutes.Location = New System.Drawing.Point(0, 0)
        Me.dgvRoutes.MultiSelect = False
        Me.dgvRoutes.Name = "dgvRoutes"
        Me.dgvRoutes.ReadOnly = True
        Me.dgvRoutes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRoutes.Size = New System.Drawing.Size(792, 336)
        Me.dgvRoutes.TabIndex = 0
        '
        'DateAdded
        '
        Me.DateAdded.DataPropertyName = "DateAdded"
        Me.DateAdded.HeaderText = "Date Added"
        Me.DateAdded.Name = "DateAdded"
        Me.DateAdded.ReadOnly = True
        Me.DateAdded.Width = 106
        '
        'Miles
        '
        Me.Miles.DataPropertyName = "Miles"
        Me.Miles.HeaderText = "Miles"
        Me.Miles.Name = "Miles"
        Me.Miles.ReadOnly = True
        Me.Miles.Width = 65
        '
        'Route
        '
        Me.Route.DataPropertyName = "Route"
        Me.Route.HeaderText = "Route"
        Me.Route.Name = "Route"
        Me.Route.ReadOnly = True
        Me.Route.Width = 69
        '
        'TblRoutesBindingSource
        '
        Me.TblRoutesBindingSource.DataMember = "tblRoutes"
        Me.TblRoutesBindingSource.DataSource = Me.RoutesDataSet
        '
        'RoutesDataSet
        '
        Me.RoutesDataSet.DataSetName = "bikelogDataSet"
        Me.RoutesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSelect
        '
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSelect.Location = New System.Drawing.Point(18, 363)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(114, 46)
        Me.btnSelect.TabIndex = 1
        Me.btnSelect.Text = "Select Current Route"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(163, 363)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(114, 46)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add a New Route"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(453, 363)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(114, 46)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete Current Route"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(660, 363)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(114, 46)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'TblRoutesTableAdapter
        '
        Me.TblRoutesTableAdapter.ClearBeforeFill = True
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(308, 363)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(114, 46)
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "Edit Highlighted Route"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 18)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Double click an entry to edi it"
        '
        'frmBrowseRoutes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(792, 421)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgvRoutes)
        Me.Name = "frmBrowseRoutes"
        Me.Text = "Browse Saved Routes"
        CType(Me.dgvRoutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvRoutes As System.Windows.Forms.DataGridView
    Friend WithEvents RoutesDataSet As BL2008.bikelogDataSet
    Friend WithEvents TblRoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblRoutesTableAdapter As BL2008.bikelogDataSetTableAdapters.tblRoutesTableAdapter
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents DateAdded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Miles As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Route As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
