<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWhichCalories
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
        Me.btnRideAttributes = New System.Windows.Forms.Button
        Me.btnAvgHR = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnRideAttributes
        '
        Me.btnRideAttributes.Location = New System.Drawing.Point(13, 68)
        Me.btnRideAttributes.Name = "btnRideAttributes"
        Me.btnRideAttributes.Size = New System.Drawing.Size(369, 45)
        Me.btnRideAttributes.TabIndex = 0
        Me.btnRideAttributes.Text = "Use ride distance, time and other physical attributes"
        Me.btnRideAttributes.UseVisualStyleBackColor = True
        '
        'btnAvgHR
        '
        Me.btnAvgHR.Location = New System.Drawing.Point(13, 129)
        Me.btnAvgHR.Name = "btnAvgHR"
        Me.btnAvgHR.Size = New System.Drawing.Size(368, 45)
        Me.btnAvgHR.TabIndex = 1
        Me.btnAvgHR.Text = "Use your average heart rate during the ride"
        Me.btnAvgHR.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(366, 41)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "How do you want to compute the calories used for this ride."
        '
        'frmWhichCalories
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(395, 196)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAvgHR)
        Me.Controls.Add(Me.btnRideAttributes)
        Me.Name = "frmWhichCalories"
        Me.Text = "Which Method to Compute Calories"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRideAttributes As System.Windows.Forms.Button
    Friend WithEvents btnAvgHR As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
