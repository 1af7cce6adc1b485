Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' J9, J21 to J24: the printed listing, and the dialogs the entry forms open (calories, heart
''' rate zones, routes).
''' </summary>
Public Class EntryDialogTests

    ''' <summary>
    ''' 115 rides list as three pages of 57, 57 and 1 in the road log's printout. Each page is
    ''' printed as a job of its own, which the PDF printer writes to a file of its own; on a
    ''' landscape sheet a page of 57 rides runs on to a second sheet.
    ''' </summary>
    <Fact>
    Public Sub PrintWrapperPagesThroughTheListingAndPrintsEachPage()
        Dim start As frmStart = StartWithEveryOption()
        Dim sTag As String = "J9" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 115) " &
            "INSERT INTO tblLogRoad (RideDate, Distance, RideTime, AvgSpeed, Purpose) " &
            "SELECT datetime('2023-01-01', '+' || i || ' days'), i, '01:00:00', i, ? FROM n", sTag)
        Dim log As New frmBrowseRoad
        log.Show()
        Dim seen As New List(Of String)
        Dim printed As DateTime = DateTime.Now
        Using d As New DialogDriver
            d.Answer("Print Wrapper", Sub(f)
                                          Dim w As frmPrintWrapper = DirectCast(f, frmPrintWrapper)
                                          ' The page number shown and the distance of the page's first ride.
                                          Dim look As Action = Sub() seen.Add(w.lblCP.Text & ":" & CDbl(w.txtDisplayPage.Lines(2).Substring(12, 7)))
                                          look()
                                          For Each btn As Button In {w.btnNext, w.btnNext, w.btnNext, w.btnPrevious, w.btn1stPage, w.btnPrevious, w.btnLastPage}
                                              btn.PerformClick()
                                              look()
                                          Next
                                          w.btnSetup.PerformClick()
                                          w.btnPrint.PerformClick()
                                          w.btnExit.PerformClick()
                                      End Sub)
            d.Answer("Last Page", DialogResult.OK).Answer("First Page", DialogResult.OK)
            d.Answer("Page Setup", Sub(f)
                                       DirectCast(Find(f, "radio_landscape"), RadioButton).Checked = True
                                       DirectCast(Find(f, "button_ok"), Button).PerformClick()
                                   End Sub)
            d.Answer("Print", DialogResult.OK)
            log.btnPrint.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.Equal({"1:1", "2:58", "3:115", "3:115", "2:58", "1:1", "1:1", "3:115"}, seen)

        Dim jobs As List(Of String()) = PrintJobs(sTag, printed, 3)
        Assert.Equal(3, jobs.Count)
        Dim firstRide() As Integer = {1, 58, 115}
        For i As Integer = 0 To 2
            Dim rides As Integer() = Regex.Matches(jobs(i)(0), "(\d+)\.00 +01:00:00").Cast(Of Match).Select(Function(m) CInt(m.Groups(1).Value)).ToArray()
            Assert.StartsWith(" Ride Date", jobs(i)(0))
            Assert.Equal(firstRide(i), rides.First())
            Assert.InRange(rides.Last(), firstRide(i), firstRide(i) + 56)
            Assert.Matches("Page size: +841 x 59\d", jobs(i)(1))
            Assert.Matches("Pages: +" & If(i < 2, 2, 1), jobs(i)(1))
        Next
        log.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' The text and pdfinfo's report of each PDF that the printer wrote since the given time
    ''' holding the tag, in the order of their jobs; waits up to a minute for the given number.
    ''' </summary>
    Private Function PrintJobs(ByVal sTag As String, ByVal since As DateTime, ByVal iCount As Integer) As List(Of String())
        Dim sDir As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim files As New List(Of String)
        Dim limit As DateTime = DateTime.Now.AddSeconds(60)
        Do
            Threading.Thread.Sleep(1000)
            If Directory.Exists(sDir) Then
                files = Directory.GetFiles(sDir, "*.pdf").Where(Function(s) File.GetLastWriteTime(s) >= since.AddSeconds(-1) AndAlso Run("pdftotext", s, "-").Contains(sTag)).ToList()
            End If
        Loop Until files.Count >= iCount OrElse DateTime.Now > limit
        Return files.OrderBy(Function(s) CInt(Regex.Match(s, "job_(\d+)").Groups(1).Value)).Select(Function(s) {Run("pdftotext", "-layout", s, "-"), Run("pdfinfo", s)}).ToList()
    End Function

    Private Function Run(ByVal sProgram As String, ByVal ParamArray args() As String) As String
        Dim info As New ProcessStartInfo(sProgram, String.Join(" ", args.Select(Function(a) """" & a & """"))) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim s As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return s
        End Using
    End Function

End Class
