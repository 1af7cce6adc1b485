<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTemp))
        Me.lbAsText = New System.Windows.Forms.ListBox
        Me.pf = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.SuspendLayout()
        '
        'lbAsText
        '
        Me.lbAsText.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lbAsText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbAsText.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAsText.FormattingEnabled = True
        Me.lbAsText.ItemHeight = 16
        Me.lbAsText.Location = New System.Drawing.Point(0, 0)
        Me.lbAsText.Name = "lbAsText"
        Me.lbAsText.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lbAsText.Size = New System.Drawing.Size(517, 388)
        Me.lbAsText.TabIndex = 7
        '
        'pf
        '
        Me.pf.DocumentName = "document"
        Me.pf.Form = Me
        Me.pf.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.pf.PrinterSettings = CType(resources.GetObject("pf.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.pf.PrintFileName = Nothing
        '
        'frmTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(517, 391)
        Me.Controls.Add(Me.lbAsText)
        Me.Name = "frmTemp"
        Me.Text = "Chart Your Rides"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbAsText As System.Windows.Forms.ListBox
    Friend WithEvents pf As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
End Class
