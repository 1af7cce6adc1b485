<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMilesbyYear2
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Me.chtResults = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.btnView = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.lbText = New System.Windows.Forms.ListBox
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.chtResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chtResults
        '
        ChartArea1.Name = "ChartArea1"
        Me.chtResults.ChartAreas.Add(ChartArea1)
        Me.chtResults.Dock = System.Windows.Forms.DockStyle.Top
        Legend1.Name = "Legend1"
        Me.chtResults.Legends.Add(Legend1)
        Me.chtResults.Location = New System.Drawing.Point(0, 0)
        Me.chtResults.Name = "chtResults"
        Me.chtResults.Size = New System.Drawing.Size(740, 423)
        Me.chtResults.TabIndex = 0
        '
        'btnView
        '
        Me.btnView.Location = New System.Drawing.Point(200, 438)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(132, 36)
        Me.btnView.TabIndex = 1
        Me.btnView.Text = "View as Text"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(408, 438)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(132, 36)
        Me.btnDone.TabIndex = 2
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'lbText
        '
        Me.lbText.BackColor = System.Drawing.SystemColors.Info
        Me.lbText.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbText.FormattingEnabled = True
        Me.lbText.ItemHeight = 17
        Me.lbText.Location = New System.Drawing.Point(173, 29)
        Me.lbText.Name = "lbText"
        Me.lbText.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lbText.Size = New System.Drawing.Size(395, 378)
        Me.lbText.TabIndex = 3
        Me.lbText.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = True
        Me.btnPrint.Image = My.Resources.Resources.PrintGif
        Me.btnPrint.Location = New System.Drawing.Point(688, 438)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(40, 40)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'frmMilesbyYear2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(740, 486)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lbText)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.chtResults)
        Me.Name = "frmMilesbyYear2"
        Me.Text = "Miles by Year"
        CType(Me.chtResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chtResults As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents lbText As System.Windows.Forms.ListBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
