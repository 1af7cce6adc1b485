' Stand-in for the Visual Basic Power Packs PrintForm component
' (Microsoft.VisualBasic.PowerPacks.Printing.PrintForm). The Power Packs are Windows-only and
' not to be had off Windows, so this takes their place when the program is built for Mono.
' It has only the members frmGearing and frmTemp use: it prints a picture of the form's client
' area through a PrintDocument, to the printer or into a print preview.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            ClientAreaOnly
        End Enum

        Public Property DocumentName As String
        ' Set by the designers; Print is handed the form to print.
        Public Property Form As System.Windows.Forms.Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        ' Nothing keeps the default printer.
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Prints an image of the client area of frm, shrunk to fit the page margins if it
        ''' is larger. PrintToPreview shows it in a preview dialog; any other action prints it.
        ''' </summary>
        Public Sub Print(ByVal frm As System.Windows.Forms.Form, ByVal printFormOption As PrintOption)
            Dim img As New Bitmap(frm.ClientSize.Width, frm.ClientSize.Height)
            frm.DrawToBitmap(img, New Rectangle(0, 0, img.Width, img.Height))
            DrawChildren(frm, img, Point.Empty)
            Dim doc As New System.Drawing.Printing.PrintDocument
            doc.DocumentName = DocumentName
            If PrinterSettings IsNot Nothing Then doc.PrinterSettings = PrinterSettings
            AddHandler doc.PrintPage,
                Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                    ' One pixel is drawn as 1/100 inch, the page's unit.
                    Dim m As Rectangle = e.MarginBounds
                    Dim scale As Double = Math.Min(1, Math.Min(m.Width / img.Width, m.Height / img.Height))
                    e.Graphics.DrawImage(img, m.Left, m.Top, CInt(img.Width * scale), CInt(img.Height * scale))
                End Sub
            If PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview Then
                Global.Stubs.Preview.Show(doc)
            Else
                doc.Print()
            End If
            doc.Dispose()
            img.Dispose()
        End Sub

        ' Mono's DrawToBitmap paints the control alone, so its children are painted over it
        ' here, the back of the z-order first.
        Private Sub DrawChildren(ByVal parent As System.Windows.Forms.Control, ByVal img As Bitmap, ByVal origin As Point)
            Dim i As Integer
            For i = parent.Controls.Count - 1 To 0 Step -1
                Dim c As System.Windows.Forms.Control = parent.Controls(i)
                If c.Visible Then
                    Dim at As New Point(origin.X + c.Left, origin.Y + c.Top)
                    c.DrawToBitmap(img, New Rectangle(at, c.Size))
                    DrawChildren(c, img, at)
                End If
            Next
        End Sub
    End Class
End Namespace
