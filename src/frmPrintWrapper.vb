''' <summary>
''' Shows a list of text lines one page at a time and prints them. An item equal to a form feed
''' counts as a page break. LoadText must run first: it keeps the collection in TxtIn, counts pages
''' into iLastPage, builds the full text in t2p and shows page one. The navigation buttons move
''' iCurrentPage and rebuild the shown page by rescanning TxtIn for form feeds. Printing sends each
''' page through its own pDocument.Print call, and the PrintPage handler draws and consumes whatever
''' t2p holds.
''' </summary>
Public Class frmPrintWrapper

    ''' <summary>
    ''' Text shown when the first or last page is displayed; btn1stPage_Click and btnLastPage_Click
    ''' clear it before refilling.
    ''' </summary>
    Private txt2print As String = ""
    ''' <summary>
    ''' One-based number of the page in the text box; the Next and Previous buttons keep it within 1
    ''' to iLastPage.
    ''' </summary>
    Private iCurrentPage As Integer = 1
    Private iLastPage As Integer = 0
    Private TxtIn As Collection
    ''' <summary>
    ''' After LoadText, all lines joined with CRLF, with a bare form feed between pages; during
    ''' printing, only the current page's unprinted remainder.
    ''' </summary>
    Private t2p As String = ""

    ''' <summary>
    ''' Only an item that equals vbFormFeed is a break, not a line that merely contains one.
    ''' Example: items "A", "B", form feed, "C" give iLastPage 2, t2p "A\r\nB\r\n\fC\r\n" and page
    ''' one "A\r\nB\r\n".
    ''' </summary>
    Public Sub LoadText(ByVal LoadTxt As Collection)
        Dim x As Integer
        Dim z As Integer
        For z = 1 To LoadTxt.Count
            If LoadTxt(z) = vbFormFeed Then
                iLastPage = iLastPage + 1
                t2p = t2p + vbFormFeed
            Else
                t2p += LoadTxt(z) + vbCrLf
            End If
        Next
        ' The last page has no form feed after it, so it is counted here; a collection without
        ' breaks gives one page.
        iLastPage = iLastPage + 1
        For x = 1 To LoadTxt.Count
            If LoadTxt(x) = vbFormFeed Then Exit For
            txt2print += LoadTxt(x) + vbCrLf
        Next
        ' Kept so the navigation and print handlers can rescan the items by page.
        TxtIn = LoadTxt
        txtDisplayPage.Text = txt2print
        lblCP.Text = FormatNumber(iCurrentPage, 0)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim tempt2p As String
        If pDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The print loop reuses t2p page by page and the PrintPage handler cuts it down, so
            ' the full text is saved and put back afterwards.
            tempt2p = t2p
            t2p = ""
            Dim z As Integer
            For z = 1 To TxtIn.Count
                If TxtIn(z) = vbFormFeed Then
                    ' A form feed ends a page, so the lines gathered since the last break are
                    ' printed as one job before t2p is cleared.
                    pDocument.Print()
                    t2p = ""
                Else
                    t2p += TxtIn(z) + vbCrLf
                End If
            Next
            ' Prints the lines after the last form feed, or the whole text when there was no
            ' break.
            pDocument.Print()
            t2p = tempt2p
        End If
    End Sub

    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click
        ' The dialog opens on the document's current settings, and they change only if the user
        ' confirms with OK.
        pSetup.PageSettings = pDocument.DefaultPageSettings
        If pSetup.ShowDialog() = Windows.Forms.DialogResult.OK Then _
            pDocument.DefaultPageSettings = pSetup.PageSettings
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim x As Integer
        Dim iCPage As Integer
        Dim sPrintText As String
        Dim z As Integer

        iCurrentPage = iCurrentPage + 1
        If iCurrentPage > iLastPage Then
            iCurrentPage = iCurrentPage - 1
            MessageBox.Show("At the last page", "Last Page", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            iCPage = 1
            For x = 1 To TxtIn.Count
                If TxtIn(x) = vbFormFeed Then iCPage = iCPage + 1
                ' Page 2 is reached at the first form feed. With items A, B, form feed, C, this
                ' happens at x = 3, and the increment below skips the form feed so the copy starts
                ' at C.
                If iCPage = iCurrentPage Then
                    x = x + 1
                    Exit For
                End If
            Next
            sPrintText = ""
            ' If the scan ran to the end, x is Count + 1 and this loop copies nothing.
            For z = x To TxtIn.Count
                If TxtIn(z) = vbFormFeed Then Exit For
                sPrintText += TxtIn(z) + vbCrLf
            Next
            txtDisplayPage.Text = sPrintText
            lblCP.Text = FormatNumber(iCurrentPage, 0)
        End If
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        Dim x As Integer = 1
        Dim z As Integer
        Dim sPrintText As String

        iCurrentPage = iCurrentPage - 1
        If iCurrentPage < 1 Then
            iCurrentPage = 1
            MessageBox.Show("Already at the first page", "First Page", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Dim q As Integer = 1
            ' Page 1 has no form feed before it, so x keeps its starting value of 1.
            If iCurrentPage > 1 Then
                For x = 1 To TxtIn.Count
                    If TxtIn(x) = vbFormFeed Then
                        q = q + 1
                        If q = iCurrentPage Then
                            x = x + 1
                            Exit For
                        End If
                    End If
                Next
            End If
            sPrintText = ""
            For z = x To TxtIn.Count
                If TxtIn(z) = vbFormFeed Then Exit For
                sPrintText += TxtIn(z) + vbCrLf
            Next
            txtDisplayPage.Text = sPrintText
            lblCP.Text = FormatNumber(iCurrentPage, 0)
        End If
    End Sub

    Private Sub btn1stPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1stPage.Click
        Dim x As Integer
        txt2print = ""
        For x = 1 To TxtIn.Count
            If TxtIn(x) = vbFormFeed Then Exit For
            txt2print += TxtIn(x) + vbCrLf
        Next
        txtDisplayPage.Text = txt2print
        lblCP.Text = FormatNumber(iCurrentPage, 0)
        ' The page number is reset after the first page's text has been rebuilt.
        iCurrentPage = 1
        lblCP.Text = FormatNumber(iCurrentPage, 0)
    End Sub

    Private Sub btnLastPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastPage.Click
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer = TxtIn.Count
        ' Searches backward for the last form feed, for example items A, form feed, C, D give y =
        ' 3 and the page shows C and D.
        If iLastPage > 1 Then
            For x = z To 1 Step -1
                If TxtIn(x) = vbFormFeed Then
                    y = x + 1
                    Exit For
                End If
            Next
            iCurrentPage = iLastPage
        Else
            y = 1
            iCurrentPage = 1
        End If
        txt2print = ""
        ' No stop at form feeds is needed, since y lies past the last one.
        For x = y To z
            txt2print += TxtIn(x) + vbCrLf
        Next
        txtDisplayPage.Text = txt2print
        lblCP.Text = FormatNumber(iCurrentPage, 0)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmPrintWrapper_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the text box 72 less than the form's height as the form is resized.
        txtDisplayPage.Height = Me.Height - 72
    End Sub

    Private Function PreparePrintDocument() As Printing.PrintDocument
        ' Builds a new document wired to the same PrintPage handler, which still reads pDocument's
        ' settings and t2p.
        Dim pd As Printing.PrintDocument = New Printing.PrintDocument()
        AddHandler pd.PrintPage, AddressOf pDocument_PrintPage
        Return pd
    End Function

    ''' <summary>
    ''' Each Print call prints one page of the listing. LineLimit draws only whole lines; when the
    ''' page's lines do not all fit between the margins (a large font, a short or landscape sheet),
    ''' the rest goes on to further sheets of the same job, so no line is lost.
    ''' </summary>
    Private Sub pDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pDocument.PrintPage
        Dim charsFittedOnPage As Integer
        Dim linesFilled As Integer
        Dim printFont As Font = New Font("Courier New", 10, FontStyle.Regular)
        Dim printRectangle As RectangleF
        Dim strFormat As StringFormat
        Dim pDocumentPaperHeight As Integer
        Dim pDocumentPaperWidth As Integer
        Dim pDocumentMarginLeft As Integer
        Dim pDocumentMarginTop As Integer
        Dim landscapeWidth As Integer

        With pDocument.DefaultPageSettings
            ' Page settings are in hundredths of an inch. Example: an 850 by 1100 sheet with 100
            ' margins gives a 650 by 900 area, which becomes 468 by 648 points below.
            pDocumentPaperHeight = .PaperSize.Height _
                                    - .Margins.Top - .Margins.Bottom
            pDocumentPaperWidth = .PaperSize.Width _
                                    - .Margins.Left - .Margins.Right
            pDocumentMarginLeft = .Margins.Left
            pDocumentMarginTop = .Margins.Top
        End With

        ' Paper size is given as portrait, so in landscape the printable width and height trade
        ' places.
        If pDocument.DefaultPageSettings.Landscape Then
            landscapeWidth = pDocumentPaperHeight
            pDocumentPaperHeight = pDocumentPaperWidth
            pDocumentPaperWidth = landscapeWidth
        End If


        ' The page is drawn in points, so that text lands where it is measured on every printer;
        ' 0.72 turns the hundredths of an inch above into points.
        e.Graphics.PageUnit = GraphicsUnit.Point
        printRectangle = New RectangleF(pDocumentMarginLeft * 0.72F, pDocumentMarginTop * 0.72F, pDocumentPaperWidth * 0.72F, pDocumentPaperHeight * 0.72F)
        strFormat = New StringFormat(StringFormatFlags.LineLimit)
        e.Graphics.MeasureString(t2p, printFont, _
            printRectangle.Size, strFormat, _
            charsFittedOnPage, linesFilled)

        e.Graphics.DrawString(t2p, _
                          printFont, Brushes.Black, printRectangle, strFormat)

        ' What did not fit is kept for the next sheet; btnPrint_Click sets t2p anew for each page.
        t2p = t2p.Substring(charsFittedOnPage)
        ' A page ends its job once only whitespace is left; requiring charsFittedOnPage above 0
        ' stops endless empty pages when no line fits the rectangle.
        e.HasMorePages = charsFittedOnPage > 0 AndAlso t2p.Trim().Length > 0

    End Sub

End Class
