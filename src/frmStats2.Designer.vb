<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStats2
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
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.btnDistance = New System.Windows.Forms.Button()
        Me.btnAvgSp = New System.Windows.Forms.Button()
        Me.btnTime = New System.Windows.Forms.Button()
        Me.btnDays = New System.Windows.Forms.Button()
        Me.btnText = New System.Windows.Forms.Button()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.lbAsText = New System.Windows.Forms.ListBox()
        Me.chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.btnPrint = New System.Windows.Forms.Button()
        CType(Me.chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDistance
        '
        Me.btnDistance.Location = New System.Drawing.Point(12, 412)
        Me.btnDistance.Name = "btnDistance"
        Me.btnDistance.Size = New System.Drawing.Size(95, 33)
        Me.btnDistance.TabIndex = 0
        Me.btnDistance.Text = "Distance"
        Me.btnDistance.UseVisualStyleBackColor = True
        '
        'btnAvgSp
        '
        Me.btnAvgSp.Location = New System.Drawing.Point(135, 412)
        Me.btnAvgSp.Name = "btnAvgSp"
        Me.btnAvgSp.Size = New System.Drawing.Size(95, 33)
        Me.btnAvgSp.TabIndex = 1
        Me.btnAvgSp.Text = "Avg Speed"
        Me.btnAvgSp.UseVisualStyleBackColor = True
        '
        'btnTime
        '
        Me.btnTime.Location = New System.Drawing.Point(258, 412)
        Me.btnTime.Name = "btnTime"
        Me.btnTime.Size = New System.Drawing.Size(95, 33)
        Me.btnTime.TabIndex = 2
        Me.btnTime.Text = "Time"
        Me.btnTime.UseVisualStyleBackColor = True
        '
        'btnDays
        '
        Me.btnDays.Location = New System.Drawing.Point(381, 412)
        Me.btnDays.Name = "btnDays"
        Me.btnDays.Size = New System.Drawing.Size(95, 33)
        Me.btnDays.TabIndex = 3
        Me.btnDays.Text = "Days Rode"
        Me.btnDays.UseVisualStyleBackColor = True
        '
        'btnText
        '
        Me.btnText.Location = New System.Drawing.Point(504, 412)
        Me.btnText.Name = "btnText"
        Me.btnText.Size = New System.Drawing.Size(95, 33)
        Me.btnText.TabIndex = 4
        Me.btnText.Text = "As Text"
        Me.btnText.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(627, 412)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(95, 33)
        Me.btnDone.TabIndex = 5
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'lbAsText
        '
        Me.lbAsText.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lbAsText.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAsText.FormattingEnabled = True
        Me.lbAsText.ItemHeight = 16
        Me.lbAsText.Location = New System.Drawing.Point(21, 74)
        Me.lbAsText.Name = "lbAsText"
        Me.lbAsText.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lbAsText.Size = New System.Drawing.Size(518, 356)
        Me.lbAsText.TabIndex = 6
        Me.lbAsText.Visible = False
        '
        'chart1
        '
        ChartArea2.Name = "ChartArea1"
        Me.chart1.ChartAreas.Add(ChartArea2)
        Me.chart1.Dock = System.Windows.Forms.DockStyle.Top
        Legend2.Name = "Legend1"
        Me.chart1.Legends.Add(Legend2)
        Me.chart1.Location = New System.Drawing.Point(0, 0)
        Me.chart1.Name = "chart1"
        Me.chart1.Size = New System.Drawing.Size(799, 393)
        Me.chart1.TabIndex = 7
        Me.chart1.Text = "Chart1"
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Image = My.Resources.Resources.PrintGif
        Me.btnPrint.Location = New System.Drawing.Point(754, 412)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(40, 40)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmStats2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(799, 457)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.chart1)
        Me.Controls.Add(Me.lbAsText)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnText)
        Me.Controls.Add(Me.btnDays)
        Me.Controls.Add(Me.btnTime)
        Me.Controls.Add(Me.btnAvgSp)
        Me.Controls.Add(Me.btnDistance)
        Me.Name = "frmStats2"
        Me.Text = "Chart Your Rides"
        CType(Me.chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDistance As System.Windows.Forms.Button
    Friend WithEvents btnAvgSp As System.Windows.Forms.Button
    Friend WithEvents btnTime As System.Windows.Forms.Button
    Friend WithEvents btnDays As System.Windows.Forms.Button
    Friend WithEvents btnText As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents lbAsText As System.Windows.Forms.ListBox
    Friend WithEvents chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
