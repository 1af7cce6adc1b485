<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintWrapper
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
        Me.pDocument = New System.Drawing.Printing.PrintDocument()
        Me.pSetup = New System.Windows.Forms.PageSetupDialog()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSetup = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btn1stPage = New System.Windows.Forms.Button()
        Me.btnLastPage = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.txtDisplayPage = New System.Windows.Forms.TextBox()
        Me.pDialog = New System.Windows.Forms.PrintDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCP = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'pSetup
        '
        Me.pSetup.Document = Me.pDocument
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(369, 5)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 25)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnSetup
        '
        Me.btnSetup.Location = New System.Drawing.Point(465, 4)
        Me.btnSetup.Name = "btnSetup"
        Me.btnSetup.Size = New System.Drawing.Size(95, 25)
        Me.btnSetup.TabIndex = 4
        Me.btnSetup.Text = "PageSetup"
        Me.btnSetup.UseVisualStyleBackColor = True
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(48, 6)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(43, 23)
        Me.btnPrevious.TabIndex = 5
        Me.btnPrevious.Text = "<"
        Me.btnPrevious.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(90, 6)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(43, 23)
        Me.btnNext.TabIndex = 6
        Me.btnNext.Text = ">"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btn1stPage
        '
        Me.btn1stPage.Location = New System.Drawing.Point(6, 6)
        Me.btn1stPage.Name = "btn1stPage"
        Me.btn1stPage.Size = New System.Drawing.Size(43, 23)
        Me.btn1stPage.TabIndex = 7
        Me.btn1stPage.Text = "<<"
        Me.btn1stPage.UseVisualStyleBackColor = True
        '
        'btnLastPage
        '
        Me.btnLastPage.Location = New System.Drawing.Point(132, 6)
        Me.btnLastPage.Name = "btnLastPage"
        Me.btnLastPage.Size = New System.Drawing.Size(43, 23)
        Me.btnLastPage.TabIndex = 8
        Me.btnLastPage.Text = ">>"
        Me.btnLastPage.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(576, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(95, 25)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'txtDisplayPage
        '
        Me.txtDisplayPage.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtDisplayPage.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplayPage.Location = New System.Drawing.Point(0, 36)
        Me.txtDisplayPage.Multiline = True
        Me.txtDisplayPage.Name = "txtDisplayPage"
        Me.txtDisplayPage.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDisplayPage.Size = New System.Drawing.Size(828, 489)
        Me.txtDisplayPage.TabIndex = 10
        '
        'pDialog
        '
        Me.pDialog.Document = Me.pDocument
        Me.pDialog.UseEXDialog = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(192, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Current Page"
        '
        'lblCP
        '
        Me.lblCP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblCP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCP.Location = New System.Drawing.Point(284, 8)
        Me.lblCP.Name = "lblCP"
        Me.lblCP.Size = New System.Drawing.Size(46, 17)
        Me.lblCP.TabIndex = 12
        Me.lblCP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPrintWrapper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.ClientSize = New System.Drawing.Size(828, 525)
        Me.Controls.Add(Me.lblCP)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDisplayPage)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnLastPage)
        Me.Controls.Add(Me.btn1stPage)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnSetup)
        Me.Controls.Add(Me.btnPrint)
        Me.Name = "frmPrintWrapper"
        Me.Text = "Print Wrapper"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents pSetup As System.Windows.Forms.PageSetupDialog
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnSetup As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btn1stPage As System.Windows.Forms.Button
    Friend WithEvents btnLastPage As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtDisplayPage As System.Windows.Forms.TextBox
    Friend WithEvents pDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCP As System.Windows.Forms.Label
End Class
