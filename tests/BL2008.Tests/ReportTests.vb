''' <summary>
''' J10 to J13: ride totals, graphs by week or month, mileage by year, exercise totals.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Stores a ride as the OleDb stand-in stores one, the date as text yyyy-MM-dd HH:mm:ss.
    ''' </summary>
    Private Shared Sub Ride(ByVal sTable As String, ByVal sDate As String, ByVal dDistance As Double, ByVal sTime As String, ByVal dAvgSpeed As Double, Optional ByVal sPurpose As String = "Commute")
        ' The ride date is stored as text with a midnight time appended, and the values are bound
        ' to the ? marks in order, so the argument order must match the column list.
        Sql("INSERT INTO " & sTable & " (RideDate, Distance, RideTime, AvgSpeed, Purpose) VALUES (?, ?, ?, ?, ?)", sDate & " 00:00:00", dDistance, sTime, dAvgSpeed, sPurpose)
    End Sub

    ''' <summary>
    ''' The blank-separated fields of a listing line.
    ''' </summary>
    Private Shared Function Fields(ByVal sLine As Object) As String()
        ' RemoveEmptyEntries drops the empty strings that runs of padding blanks would give, so "a
        ' b" yields {"a", "b"} and columns can be compared by position.
        Return CStr(sLine).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' Answers frmStats1 with the period that pick gives and the two dates, then Graph and Done,
    ''' clicked from the dialog's own loop, so the chart that Graph opens is answered too.
    ''' </summary>
    Private Shared Sub ChartData(ByVal d As DialogDriver, ByVal pick As Func(Of frmStats1, RadioButton), ByVal dBegin As Date, ByVal dEnd As Date)
        ' The action is queued on the driver and runs only once a modal form whose caption starts
        ' with "Chart Data" is open and every earlier step has been taken.
        d.Answer("Chart Data", Sub(f)
                                   Dim s1 As frmStats1 = DirectCast(f, frmStats1)
                                   ' pick chooses the period button, for example rbWeek or
                                   ' rbMonth, on the dialog that was found.
                                   pick(s1).Checked = True
                                   s1.dtBegin.Value = dBegin
                                   s1.dtEnd.Value = dEnd
                                   ' Deferring the clicks lets this action return first. Graph
                                   ' then runs from the dialog's message loop, where the next
                                   ' queued step can answer the modal chart it opens. Done runs
                                   ' only after that chart has closed.
                                   s1.BeginInvoke(Sub()
                                                      s1.btnGraph.PerformClick()
                                                      s1.btnDone.PerformClick()
                                                  End Sub)
                               End Sub)
    End Sub

    ''' <summary>
    ''' The text of a message box (Mono's message box form keeps it in msgbox_text).
    ''' </summary>
    Private Shared Function MessageText(ByVal f As Form) As String
        ' The text is read by reflection from a non-public instance field, so the form passed must
        ' be the message box form that declares msgbox_text.
        Return CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
    End Function

    <Fact>
    Public Sub RideTotalsSumTheRidesBetweenTwoDatesAndRefuseAnEndBeforeTheStart()
        Dim frm As frmStart = ProgramTests.StartSetUp()
        ' Between 4 and 6 March the road totals are 20 + 10 + 12 = 42 miles, on days 4 and 6 (2
        ' days), in 1:00 + 0:40 + 0:45 = 2:25. The average is the mean of the ride speeds, (20 +
        ' 15 + 16) / 3 = 17.00. The rides on 3 and 7 March fall outside the range, and the
        ' mountain ride is in the other table.
        Ride("tblLogRoad", "2024-03-03", 50, "02:00:00", 25)
        Ride("tblLogRoad", "2024-03-04", 20, "01:00:00", 20)
        Ride("tblLogRoad", "2024-03-04", 10, "00:40:00", 15)
        Ride("tblLogRoad", "2024-03-06", 12, "00:45:00", 16)
        Ride("tblLogRoad", "2024-03-07", 50, "02:00:00", 25)
        Ride("tblLogMountain", "2024-03-05", 8, "00:48:00", 10)
        frm.btnRoadTotals.PerformClick()
        Dim t As frmRideTotals = Application.OpenForms.OfType(Of frmRideTotals).Single()
        t.dtFrom.Value = #3/4/2024#
        t.dtTo.Value = #3/6/2024#
        t.btnOK.PerformClick()
        ' Two rides on one day make one day; the time is the sum of the ride times.
        Assert.Equal({"42.00", "17.00", "2", "2:25:00"}, {t.lblDistance.Text, t.lblAvgSp.Text, t.lblDays.Text, t.lblTime.Text})
        ' A from date of 7 March against a to date of 6 March puts the end before the start.
        t.dtFrom.Value = #3/7/2024#
        Dim sMessage As String = ""
        ' Using makes Dispose throw any failure the driver recorded, such as an unanswered dialog.
        Using d As New DialogDriver
            d.Answer("Problem", Sub(f)
                                    sMessage = MessageText(f)
                                    f.DialogResult = DialogResult.OK
                                End Sub)
            t.btnOK.PerformClick()
            ' A Pending count of 0 proves the Problem box was actually shown and answered.
            Assert.Equal(0, d.Pending)
        End Using
        Assert.StartsWith("Your end date is earlier than the from date", sMessage)
        ' The refused run leaves the earlier totals on the labels.
        Assert.Equal("42.00", t.lblDistance.Text)
        t.Close()
        ' t is closed first so that Single finds only the new off-road window. Only the 5 March
        ' mountain ride counts: 8 miles at 10 mph in 0:48.
        frm.btnOffRoadTotals.PerformClick()
        t = Application.OpenForms.OfType(Of frmRideTotals).Single()
        t.dtFrom.Value = #3/4/2024#
        t.dtTo.Value = #3/6/2024#
        t.btnOK.PerformClick()
        Assert.Equal({"8.00", "10.00", "1", "0:48:00"}, {t.lblDistance.Text, t.lblAvgSp.Text, t.lblDays.Text, t.lblTime.Text})
        t.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub GraphByWeekTotalsWholeSundayToSaturdayWeeksAndPrintsTheText()
        Dim frm As frmStart = ProgramTests.StartSetUp()
        ' The range is widened to whole Sunday-to-Saturday weeks, 3 to 23 March, so the 100-mile
        ' rides on 2 and 24 March must not appear. Week of 3 March: 7.25 + 10.25 = 17.5 miles on 2
        ' days. Week of 10 March: 5.5. Week of 17 March: 12, from the ride on Saturday 23 March.
        Ride("tblLogRoad", "2024-03-02", 100, "05:00:00", 20)
        Ride("tblLogRoad", "2024-03-03", 7.25, "00:30:00", 14.5)
        Ride("tblLogRoad", "2024-03-09", 10.25, "00:30:00", 20.5)
        Ride("tblLogRoad", "2024-03-10", 5.5, "00:30:00", 11)
        Ride("tblLogRoad", "2024-03-23", 12, "00:45:00", 16)
        Ride("tblLogRoad", "2024-03-24", 100, "05:00:00", 20)
        Dim aDistance(), aDays() As Double
        Dim sTitle As String = ""
        Dim aLines As New List(Of String)
        Using d As New DialogDriver
            ' A Wednesday to a Tuesday: whole weeks 3 to 9, 10 to 16, 17 to 23 March.
            ChartData(d, Function(s1) s1.rbWeek, #3/6/2024#, #3/19/2024#)
            ' This step answers the chart that Graph opens from the Chart Data step.
            d.Answer("Chart Your Rides", Sub(f)
                                             Dim s2 As frmStats2 = DirectCast(f, frmStats2)
                                             aDistance = s2.chart1.Series("Miles").Points.Select(Function(p) p.YValue).ToArray()
                                             ' btnDays refills the same "Miles" series with day
                                             ' counts, so it is read again under that name.
                                             s2.btnDays.PerformClick()
                                             aDays = s2.chart1.Series("Miles").Points.Select(Function(p) p.YValue).ToArray()
                                             sTitle = s2.chart1.Titles(0).Text
                                             s2.btnText.PerformClick()
                                             aLines = s2.lbAsText.Items.Cast(Of String).ToList()
                                             ' Print opens a modal preview, so it is deferred to
                                             ' the message loop, where the "Print preview" step
                                             ' can cancel it before Done closes the chart.
                                             s2.BeginInvoke(Sub()
                                                                s2.btnPrint.PerformClick()
                                                                s2.btnDone.PerformClick()
                                                            End Sub)
                                         End Sub)
            ' The text prints through frmTemp's preview.
            d.Answer("Print preview", DialogResult.Cancel)
            ' Every queued dialog opens and is answered inside this one click, because each modal
            ' loop nests in the one before.
            frm.btnRoadGraph.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        ' The fractions of each week's distance are kept.
        Assert.Equal({17.5, 5.5, 12}, aDistance)
        Assert.Equal({2.0, 1, 1}, aDays)
        Assert.Equal("Road Bike Days Rode - by Week", sTitle)
        ' Two lines come before the week rows, so the weeks are at indices 2 to 4.
        Assert.Equal(5, aLines.Count)
        ' The speed column is the mean of the ride speeds, (14.5 + 20.5) / 2 = 17.50, and the time
        ' column is their sum, 00:30 + 00:30 = 01:00:00.
        Assert.Equal({#3/3/2024#.ToShortDateString, "17.50", "17.50", "01:00:00", "2"}, Fields(aLines(2)))
        Assert.Equal({#3/10/2024#.ToShortDateString, "5.50", "11.00", "00:30:00", "1"}, Fields(aLines(3)))
        Assert.Equal({#3/17/2024#.ToShortDateString, "12.00", "16.00", "00:45:00", "1"}, Fields(aLines(4)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub GraphByMonthTakesWholeMonthsOffRoad()
        Dim frm As frmStart = ProgramTests.StartSetUp()
        ' The range 15 January to 10 February widens to whole months. January is 5 + 6 = 11 miles,
        ' with a mean speed of 11. February, including the leap day, is 7 + 8 = 15 miles, with a
        ' mean speed of 15. The rides on 31 December and 1 March stay out.
        Ride("tblLogMountain", "2023-12-31", 100, "05:00:00", 20)
        Ride("tblLogMountain", "2024-01-01", 5, "00:30:00", 10)
        Ride("tblLogMountain", "2024-01-31", 6, "00:30:00", 12)
        Ride("tblLogMountain", "2024-02-01", 7, "00:30:00", 14)
        Ride("tblLogMountain", "2024-02-29", 8, "00:30:00", 16)
        Ride("tblLogMountain", "2024-03-01", 100, "05:00:00", 20)
        Dim sTitle As String = ""
        Dim aLines As New List(Of String)
        Using d As New DialogDriver
            ' A begin date in a later month than the end date is refused.
            ChartData(d, Function(s1) s1.rbMonth, #3/1/2024#, #2/10/2024#)
            ' Graph shows the Problem box instead of a chart, then the deferred Done closes the
            ' dialog.
            d.Answer("Problem", DialogResult.OK)
            frm.btnOffRoadGraph.PerformClick()
            ' Steps for the second run are queued on the same driver after the first click has
            ' returned.
            ChartData(d, Function(s1) s1.rbMonth, #1/15/2024#, #2/10/2024#)
            d.Answer("Chart Your Rides", Sub(f)
                                             Dim s2 As frmStats2 = DirectCast(f, frmStats2)
                                             sTitle = s2.chart1.Titles(0).Text
                                             ' The list is read without clicking Text, so it is
                                             ' already filled when the chart form opens.
                                             aLines = s2.lbAsText.Items.Cast(Of String).ToList()
                                             s2.btnDone.PerformClick()
                                         End Sub)
            frm.btnOffRoadGraph.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.Equal("Off-Road Bike Miles - by Month", sTitle)
        ' Two lines come before the month rows, January and February.
        Assert.Equal(4, aLines.Count)
        Assert.Equal({#1/1/2024#.ToShortDateString, "11.00", "11.00", "01:00:00", "2"}, Fields(aLines(2)))
        Assert.Equal({#2/1/2024#.ToShortDateString, "15.00", "15.00", "01:00:00", "2"}, Fields(aLines(3)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub MileageByYearForAllAndForOnePurposeWithChartPrint()
        Dim frm As frmStart = ProgramTests.StartSetUp()
        ' In 2023 there are 10 + 5 miles on one day plus 20 "Fun" miles: 35 miles on 2 days. 2024
        ' has 7.6 miles and 2025 has 10.
        Ride("tblLogRoad", "2023-05-01", 10, "00:40:00", 15)
        Ride("tblLogRoad", "2023-05-01", 5, "00:20:00", 15)
        Ride("tblLogRoad", "2023-06-01", 20, "01:00:00", 20, "Fun")
        Ride("tblLogRoad", "2024-04-02", 7.6, "00:30:00", 15.2)
        Ride("tblLogRoad", "2025-01-03", 10, "00:30:00", 20)
        frm.btnRoadMilage.PerformClick()
        Dim y1 As frmMilesByYear1 = Application.OpenForms.OfType(Of frmMilesByYear1).Single()
        ' The year lists hold only years that have rides, oldest first.
        Assert.Equal({"2023", "2024", "2025"}, y1.cmbStart.Items.Cast(Of String))
        ' "No Filter" comes first, then each purpose found in the rides.
        Assert.Equal({"No Filter", "Commute", "Fun"}, y1.cmbFilter.Items.Cast(Of String))
        Dim aAll, aCommute As New List(Of String)
        Dim iPoints As Integer
        Dim bText As Boolean
        Using d As New DialogDriver
            d.Answer("Miles by Year", Sub(f)
                                          aAll = DirectCast(f, frmMilesbyYear2).lbText.Items.Cast(Of String).ToList()
                                          f.DialogResult = DialogResult.OK
                                      End Sub)
            ' 2023 to 2024, then 2024 to 2025: the other year is left out.
            y1.cmbEnd.SelectedItem = "2024"
            y1.btnOK.PerformClick()
            ' The Commute filter drops the 20-mile "Fun" ride. The range becomes 2024 to 2025.
            y1.cmbFilter.SelectedItem = "Commute"
            y1.cmbStart.SelectedItem = "2024"
            y1.cmbEnd.SelectedItem = "2025"
            d.Answer("Miles by Year", Sub(f)
                                          Dim y2 As frmMilesbyYear2 = DirectCast(f, frmMilesbyYear2)
                                          aCommute = y2.lbText.Items.Cast(Of String).ToList()
                                          ' The chart has one point for each year in the range.
                                          iPoints = y2.chtResults.Series("Miles").Points.Count
                                          ' Print opens a modal preview, so it is deferred and the
                                          ' "Print preview" step can cancel it. View is clicked
                                          ' after it, and bText records whether the text list is
                                          ' then visible.
                                          y2.BeginInvoke(Sub()
                                                             y2.btnPrint.PerformClick()
                                                             y2.btnView.PerformClick()
                                                             bText = y2.lbText.Visible
                                                             y2.btnDone.PerformClick()
                                                         End Sub)
                                      End Sub)
            ' The chart prints through its preview.
            d.Answer("Print preview", DialogResult.Cancel)
            y1.btnOK.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        ' Newest year first; two rides on one day are one riding day.
        Assert.Equal({"Road Bike Miles by Year (No Filter)", " ", "2024   " & RSet("8 Miles", 12) & " - 1 days", "2023   " & RSet("35 Miles", 12) & " - 2 days"}, aAll)
        Assert.Equal({"Road Bike Miles by Year (Commute)", " ", "2025   " & RSet("10 Miles", 12) & " - 1 days", "2024   " & RSet("8 Miles", 12) & " - 1 days"}, aCommute)
        Assert.Equal(2, iPoints)
        Assert.True(bText)
        y1.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub ExerciseTotalsListRoadOffRoadAndTrainerRidesInDetailAndByWeek()
        Dim frm As frmStart = ProgramTests.StartSetUp()
        ' From Tuesday 5 to Tuesday 12 March the range widens to the weeks of 3 and 10 March. The
        ' rides on 2 and 17 March stay out, while 4 March, from the road table, is listed.
        Ride("tblLogRoad", "2024-03-02", 9, "00:30:00", 18)
        Ride("tblLogRoad", "2024-03-04", 10, "00:40:00", 15)
        Ride("tblLogMountain", "2024-03-05", 5, "00:30:00", 10)
        Ride("trainers", "2024-03-12", 12, "00:45:00", 16)
        Ride("tblLogRoad", "2024-03-17", 30, "01:30:00", 20)
        Dim aPages As New List(Of String)
        Using d As New DialogDriver
            d.Answer("Cycling Exercise Totals", Sub(f)
                                                    Dim x As frmExerciseTotals = DirectCast(f, frmExerciseTotals)
                                                    ' Tuesday to Tuesday: the weeks of 3 and 10 March.
                                                    x.dtBegin.Value = #3/5/2024#
                                                    x.dtEnd.Value = #3/12/2024#
                                                    x.btnRun.PerformClick()
                                                    x.BeginInvoke(Sub()
                                                                      x.btnDetails.PerformClick()
                                                                      x.btnByWeek.PerformClick()
                                                                      x.btnDone.PerformClick()
                                                                  End Sub)
                                                End Sub)
            ' Details and By Week each open a Print Wrapper, so two steps are queued, one for each
            ' page.
            For i As Integer = 1 To 2
                d.Answer("Print Wrapper", Sub(f)
                                              aPages.Add(DirectCast(f, frmPrintWrapper).txtDisplayPage.Text)
                                              f.DialogResult = DialogResult.Cancel
                                          End Sub)
            Next
            frm.btnExerciseTotals.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        ' StringSplitOptions.None keeps empty lines, so the blank line at index 7 marks the end of
        ' the detail rows.
        Dim aDetail() As String = aPages(0).Split(New String() {vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Exercise Result Details", aDetail(0))
        ' Detail rows start at index 4 and run in date order across the road, mountain and trainer
        ' tables.
        Assert.Equal({#3/4/2024#.ToShortDateString, "On-Road", "00:40:00", "10.00"}, Fields(aDetail(4)))
        Assert.Equal({#3/5/2024#.ToShortDateString, "Off-Road", "00:30:00", "5.00"}, Fields(aDetail(5)))
        Assert.Equal({#3/12/2024#.ToShortDateString, "Trainer", "00:45:00", "12.00"}, Fields(aDetail(6)))
        Assert.Equal("", aDetail(7))
        Dim aWeek() As String = aPages(1).Split(New String() {vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Exercise Results by Week", aWeek(0))
        ' The week of 3 March holds 10 road miles and 5 off-road miles: 2 rides, 00:40 + 00:30 =
        ' 01:10:00, and 15 miles shown without decimals.
        Assert.Equal({#3/3/2024#.ToShortDateString, #3/9/2024#.ToShortDateString, "2", "01:10:00", "15"}, Fields(aWeek(4)))
        Assert.Equal({#3/10/2024#.ToShortDateString, #3/16/2024#.ToShortDateString, "1", "00:45:00", "12"}, Fields(aWeek(5)))
        frm.Close()
    End Sub

End Class
