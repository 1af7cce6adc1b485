<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHeatIndex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHeatIndex))
        Me.txtTemp = New System.Windows.Forms.TextBox
        Me.txtHum = New System.Windows.Forms.TextBox
        Me.lblHI = New System.Windows.Forms.Label
        Me.btnCompute = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnDone = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtTemp
        '
        Me.txtTemp.Location = New System.Drawing.Point(228, 140)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(85, 22)
        Me.txtTemp.TabIndex = 0
        Me.txtTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHum
        '
        Me.txtHum.Location = New System.Drawing.Point(228, 186)
        Me.txtHum.Name = "txtHum"
        Me.txtHum.Size = New System.Drawing.Size(85, 22)
        Me.txtHum.TabIndex = 1
        Me.txtHum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblHI
        '
        Me.lblHI.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblHI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHI.Location = New System.Drawing.Point(228, 234)
        Me.lblHI.Name = "lblHI"
        Me.lblHI.Size = New System.Drawing.Size(91, 22)
        Me.lblHI.TabIndex = 2
        Me.lblHI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCompute
        '
        Me.btnCompute.Location = New System.Drawing.Point(65, 295)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(103, 38)
        Me.btnCompute.TabIndex = 3
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(13, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(342, 107)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(50, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enter the tempurature"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(50, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Enter the relative humidity"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(50, 235)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "It really feels like:"
        '
        'btnDone
        '
        Me.btnDone.Location = New System.Drawing.Point(200, 295)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(103, 38)
        Me.btnDone.TabIndex = 8
        Me.btnDone.Text = "Done"
        Me.btnDone.UseVisualStyleBackColor = True
        '
        'frmHeatIndex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(368, 354)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.lblHI)
        Me.Controls.Add(Me.txtHum)
        Me.Controls.Add(Me.txtTemp)
        Me.Name = "frmHeatIndex"
        Me.Text = "How hot does it feel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtHum As System.Windows.Forms.TextBox
    Friend WithEvents lblHI As System.Windows.Forms.Label
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDone As System.Windows.Forms.Button
End Class
