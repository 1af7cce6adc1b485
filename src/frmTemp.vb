' Copies the strings held in aHold into a list box, sends the form's client area to a print
' preview, then closes.
Imports System.Drawing.Printing
Imports MyBaseForms
Public Class frmTemp
    Inherits frmBaseForm
    ''' <summary>
    ''' Must be filled before the form is shown, because Load reads it only once.
    ''' </summary>
    Public aHold As New ArrayList
    Private Sub frmTemp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To ahold.count - 1
            lbAsText.Items.Add(ahold.Item(i))
        Next
        pf.PrintAction = PrintAction.PrintToPreview
        pf.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

        Me.Close()
    End Sub
End Class
