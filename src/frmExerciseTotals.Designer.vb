<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExerciseTotals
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtBegin = New System.Windows.Forms.DateTimePicker
        Me.dtEnd = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnByWeek = New System.Windows.Forms.Button
        Me.btnDetails = New System.Windows.Forms.Button
        Me.btnDone = New System.Windows.Forms.Button
        Me.btnRun = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Begin Date"
        '
        'dtBegin
        '
        Me.dtBegin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBegin.Location = New System.Drawing.Point(91, 12)
        Me.dtBegin.Name = "dtBegin"
        Me.dtBegin.Size = New System.Drawing.Size(90, 22)
        Me.dtBegin.TabIndex = 0
        '
        'dtEnd
        '
        Me.dtEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtEnd.Location = New System.Drawing.Point(283, 12)
        Me.dtEnd.Name = "dtEnd"
        Me.dtEnd.Size = New System.Drawing.Size(90, 22)
        Me.dtEnd.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(213, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "End Date"
        '
        'btnByWeek
        '
        Me.btnByWeek.Location = New System.Drawing.Point(12, 72)
        Me.btnByWeek.Name = "btnByWeek"
        Me.btnByWeek.Size = New System.Drawing.Size(358, 31)
        Me.btnByWeek.TabIndex = 3
        Me.btnByWeek.Text = "Display Results by Week"
        Me.btnByWeek.UseVisualStyleBackColor = True
        Me.btnByWeek.Visible = False
        '
        'btnDetails
        '
        Me.btnDetails.Location = New System.Drawing.Point(13, 126)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(358, 31)
        Me.btnDetails.TabIndex = 4
        Me.btnDetails.Text = "Display Details"
        Me.btnDetails.UseVisualStyleBackColor = True
        Me.btnDetails.Visible = False
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(127, 180)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(129, 29)
        Me.btnDone.TabIndex = 5
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(43, 72)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(294, 78)
        Me.btnRun.TabIndex = 2
        Me.btnRun.Text = "Get Totals"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'frmExerciseTotals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(383, 233)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.btnByWeek)
        Me.Controls.Add(Me.dtEnd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtBegin)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmExerciseTotals"
        Me.Text = "Cycling Exercise Totals"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnByWeek As System.Windows.Forms.Button
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents btnRun As System.Windows.Forms.Button
End Class
