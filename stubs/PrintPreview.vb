' Part of the stand-ins off Windows: the print preview that the PrintForm and Chart stand-ins show. It is here for them because
' Mono's PrintPreviewDialog, which they use, has two faults: it lays every page out portrait,
' and its print button only writes "do print here" to the console.
Namespace Global.Stubs
    Friend Module Preview
        ''' <summary>
        ''' Shows doc in a PrintPreviewDialog whose print button prints it.
        ''' </summary>
        Friend Sub Show(ByVal doc As System.Drawing.Printing.PrintDocument)
            Dim ps As System.Drawing.Printing.PageSettings = doc.DefaultPageSettings
            Dim paper As System.Drawing.Printing.PaperSize = ps.PaperSize
            Dim landscape As Boolean = ps.Landscape
            ' A landscape page is previewed as a portrait one of the paper turned sideways.
            If landscape Then
                ps.Landscape = False
                ps.PaperSize = New System.Drawing.Printing.PaperSize(paper.PaperName, paper.Height, paper.Width)
            End If
            Dim restore = Sub()
                              ps.PaperSize = paper
                              ps.Landscape = landscape
                          End Sub
            ' Mono's preview keeps its own controller in the document; a fresh one lets a second
            ' preview of the same document draw its pages again.
            doc.PrintController = New System.Drawing.Printing.StandardPrintController
            Dim dlg As New PrintPreviewDialog
            ' Mono's preview has no caption; Windows' says this.
            dlg.Text = "Print preview"
            dlg.Document = doc
            For Each c As Control In dlg.Controls
                If TypeOf c Is ToolBar Then
                    ' Mono's print button is the one tagged 0.
                    AddHandler CType(c, ToolBar).ButtonClick,
                        Sub(sender As Object, e As ToolBarButtonClickEventArgs)
                            If Equals(e.Button.Tag, 0) Then
                                restore()
                                doc.PrintController = New System.Drawing.Printing.StandardPrintController
                                doc.Print()
                            End If
                        End Sub
                End If
            Next
            dlg.ShowDialog()
            dlg.Dispose()
            restore()
        End Sub
    End Module
End Namespace
