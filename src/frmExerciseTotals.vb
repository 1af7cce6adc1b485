' Totals ride log entries from three tables between two dates, widened to whole weeks, and builds
' two paged text reports: one line per ride and one line per week. btnRun does all the work: it
' builds per-week date arrays, runs one UNION query, adds each row into its week's totals, then
' fills cDetail and cWeek with headers, rows and form feeds. The two view buttons pass those
' collections to frmPrintWrapper. Changing either date picker clears the arrays and collections
' and hides the view buttons until the next run.
Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Data.OleDb

Public Class frmExerciseTotals
    ''' <summary>
    ''' Per-week accumulators indexed by week number, where slot 0 is the week starting at dBegin;
    ''' btnRun sizes them and ClearData shrinks them back to one slot.
    ''' </summary>
    Private aDist(), aTime() As Double
    Private aDispTime() As String
    Private aRideDays(), aRides() As Integer
    ''' <summary>
    ''' Report lines, one string per printed line; btnRun appends to them and ClearData empties
    ''' them.
    ''' </summary>
    Private cDetail As New Collection
    Private cWeek As New Collection
    Private clsDates As New clsDateFunctions

    Private Sub btnDone_Click(ByVal sender As Object, _
    ByVal e As EventArgs) _
    Handles btnDone.Click
        Close()
    End Sub

    Private Sub btnByWeek_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnByWeek.Click
        Dim frmP As New frmPrintWrapper
        ' ShowDialog blocks until the preview is dismissed, so Close runs only afterwards.
        frmP.LoadText(cWeek)
        frmP.ShowDialog()
        frmP.Close()

    End Sub

    Private Sub btnDetails_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDetails.Click
        Dim frmP As New frmPrintWrapper
        frmP.LoadText(cDetail)
        frmP.ShowDialog()
        frmP.Close()
    End Sub
    
    Private Sub btnRun_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRun.Click
        Dim dBegin, dEnd As Date
        ' The ToShortDateString and CDate round trip drops the time of day, so the date filters
        ' and week bounds cover whole days.
        dEnd = CDate(clsDates.LDOW(dtEnd.Value).ToShortDateString)
        dBegin = CDate(clsDates.BOW(dtBegin.Value).ToShortDateString)

        If dBegin > dEnd Then
            Call eMess("Beginning date is later than the end date")
            Exit Sub
        End If

        Dim sOddSQL As String
        Dim sTemp As String
        sOddSQL = "SELECT RideDate, RideTime, Distance, 'On-Road' AS ExType "
        sOddSQL &= "From tblLogRoad "
        ' Each SELECT has its own pair of date placeholders, so six parameters are needed in
        ' total.
        sOddSQL &= "GROUP BY RideDate, RideTime, Distance, 'On-Road' "   ' may have multi riders but only want 1 entry
        sOddSQL &= "HAVING RideDate>=? And RideDate<=? "
        sOddSQL &= "ORDER BY RideDate "
        sOddSQL &= "Union "
        sOddSQL &= "SELECT RideDate, RideTime, Distance, 'Off-Road' AS ExType "
        sOddSQL &= "From tblLogMountain "
        sOddSQL &= "GROUP BY RideDate, RideTime, Distance, 'Off-Road' "
        sOddSQL &= "HAVING RideDate>=? And RideDate<=? "
        sOddSQL &= "ORDER BY RideDate "
        sOddSQL &= "Union "
        sOddSQL &= "SELECT RideDate, RideTime, Distance, 'Trainer' AS ExType "
        sOddSQL &= "From Trainers "
        sOddSQL &= "GROUP BY RideDate, RideTime, Distance, 'Trainer' "
        sOddSQL &= "HAVING RideDate>=? And RideDate<=? "
        sOddSQL &= "ORDER BY RideDate "

        ' Same-week dates give a DateDiff of 0 and an iWeeks of 1, so each week of the span has a
        ' slot and none lies past it.
        Dim iWeeks As Integer = CInt(DateDiff(DateInterval.WeekOfYear, dBegin, dEnd, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1)
        ' Example: dBegin Sunday Jan 5 and dEnd Saturday Jan 18 cross one Sunday, so DateDiff is
        ' 1, iWeeks is 2, and the arrays use indexes 0 and 1.
        Dim dtBOW(iWeeks - 1), dtEOW(iWeeks - 1) As Date   'array for beginning and ending days for each week

        dtBOW(0) = dBegin
        dtEOW(0) = clsDates.LDOW(dBegin)

        ' Set the beginning and ending days for each week and store in arrays for future reference

        Dim k As Integer
        
        For k = 1 To iWeeks - 1
            ' Each week's bounds are the previous week's plus seven days.
            dtBOW(k) = CDate(DateAdd(DateInterval.Day, 7, dtBOW(k - 1)).ToShortDateString)
            dtEOW(k) = CDate(DateAdd(DateInterval.Day, 7, dtEOW(k - 1)).ToShortDateString)

        Next

        ' After the loop k equals iWeeks (it is 1 when the loop never ran), so these arrays get
        ' one more slot than dtBOW.
        ReDim aDist(k), aTime(k) ' now can redim as we have the # of weeks
        ReDim aDispTime(k), aRideDays(k), aRides(k)

        For k = 0 To aDist.Count - 1
            aDist(k) = 0
            aTime(k) = 0
            aDispTime(k) = ""
            aRideDays(k) = 0
            aRides(k) = 0
        Next

        ' can now run the query and save the data until we have done everything, e.g. calculated times, formated to print, etc

        Dim cnMDB As New OleDbConnection(My.Settings.conn)
        cnMDB.Open()

        Dim cmd As New OleDbCommand(sOddSQL, cnMDB)
        For iPart As Integer = 1 To 3
            ' OleDb placeholders are positional, so these begin/end pairs must stay in the same
            ' order as the three HAVING clauses.
            cmd.Parameters.Add("?", OleDbType.Date).Value = dBegin
            cmd.Parameters.Add("?", OleDbType.Date).Value = dEnd
        Next
        Dim dr As OleDbDataReader = cmd.ExecuteReader()

        Dim cResults As New Collection

        ' aRideDays counts changes of RideDate between consecutive rows, so several rides on one
        ' day count once when they arrive together.
        Dim dtPrevDate As Date = "#1/1/1954#"

        Dim c As Integer = 0

        While dr.Read
            c += 1

            ' Padding widths of 10, 8, 9 and 8 characters plus two-space gaps line up with the
            ' dashed header.
            sTemp = RSet(FormatDateTime(CDate(dr("rideDate")), DateFormat.ShortDate), 10) & "  "
            sTemp &= RSet(CStr(dr("exType")), 8) & "  "
            sTemp &= RSet(CStr(dr("rideTime")), 9) & "  "
            sTemp &= RSet(FormatNumber(dr("distance").ToString, 2), 8)
            cResults.Add(sTemp)

            ' If a date fits no week, k ends at dtBOW.Count and the row lands in the extra slot
            ' made at the ReDim.
            For k = 0 To dtBOW.Count - 1
                If dr("rideDate") >= dtBOW(k) And dr("rideDate") <= dtEOW(k) Then Exit For
            Next

            ' Looped through Date arrays and found which beginning/ending days it belongs
            aDist(k) += dr("Distance")
            ' Time2Hrs results are summed here and later multiplied by 3600 to get seconds, so
            ' aTime holds hours.
            aTime(k) += Time2Hrs(CStr(dr("rideTime")))
            If dr.Item("RideDate") <> dtPrevDate Then
                aRideDays(k) += 1
                dtPrevDate = CDate(dr("rideDate"))
            End If

        End While

        dr.Close()
        cnMDB.Close()

        ' With no rows, both report collections stay empty and the buttons are left unchanged.
        If c = 0 Then
            Call eMess("Nothing found for the dates provided")
            Exit Sub

        End If

        'Format necessary things so we can print below

        For k = 0 To dtBOW.Count - 1
            If aTime(k) > 0 Then
                aDispTime(k) = Sec2Time(CLng(aTime(k) * 3600))
            Else
                aDispTime(k) = "00:00:00"
            End If

        Next

        Dim i As Integer
        ' Starting lc at 60 forces a header before the first row. Each header resets lc to 5, so a
        ' page holds 55 rows before the next form feed and header.
        Dim lc As Integer = 60
        Dim bFirstTime As Boolean = True
        For i = 1 To cResults.Count
            If lc = 60 Then
                If bFirstTime Then
                    bFirstTime = False
                Else
                    cDetail.Add(vbFormFeed)
                End If

                cDetail.Add("Exercise Result Details")
                cDetail.Add(" ")
                cDetail.Add("   Date     Ex. Type     Time    Distance")
                cDetail.Add("----------  --------  ---------  --------")
                lc = 5
            End If

            cDetail.Add(cResults(i))
            lc += 1

        Next

        ' so following preps data for weekly printout, 
        '    same but just loops through results we saved in prior two arrays

        lc = 60
        bFirstTime = True
        For k = 0 To dtBOW.Count - 1
            If lc = 60 Then
                If bFirstTime Then
                    bFirstTime = False
                Else
                    cWeek.Add(vbFormFeed)
                End If

                cWeek.Add("Exercise Results by Week")
                cWeek.Add(" ")
                cWeek.Add("Week Begin   Week End   Days  Tot. Time  Distance")
                cWeek.Add("----------  ----------  ----  ---------  --------")

                lc = 5


            End If

            sTemp = RSet(FormatDateTime(dtBOW(k), DateFormat.ShortDate), 10) & "  "
            sTemp &= RSet(FormatDateTime(dtEOW(k), DateFormat.ShortDate), 10) & "  "
            sTemp &= RSet(CStr(aRideDays(k)), 3) & "  "
            sTemp &= RSet(CStr(aDispTime(k)), 9) & "  "
            ' Weekly distance is printed with CStr, unlike the two-decimal FormatNumber used for
            ' details.
            sTemp &= RSet(CStr(aDist(k)), 8)
            cWeek.Add(sTemp)
            lc += 1

        Next

        ' Showing the view buttons and hiding Run makes a second run impossible until a date
        ' changes. That change also clears the collections.
        btnByWeek.Visible = True
        btnDetails.Visible = True
        btnRun.Visible = False
    End Sub

    

    Private Sub frmExerciseTotals_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Set default values

        Dim dtDefaultDateCriterion As Date = DateAdd(DateInterval.Month, -3, Now)
        ' The default start is three months back, moved to the beginning of that week.
        dtBegin.Value = clsDates.BOW(dtDefaultDateCriterion)

    End Sub

    Private Sub dtBegin_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtBegin.ValueChanged
        ' Any date change makes the built reports stale, so they are discarded and Run is offered
        ' again.
        btnRun.Visible = True
        btnByWeek.Visible = False
        btnDetails.Visible = False
        Call ClearData()
    End Sub

    Private Sub dtEnd_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtEnd.ValueChanged
        btnRun.Visible = True
        btnByWeek.Visible = False
        btnDetails.Visible = False
        Call ClearData()
    End Sub

    Private Sub ClearData()
        ' ReDim without Preserve discards the totals; btnRun sizes the arrays again before using
        ' them.
        ReDim aDist(0), aTime(0)
        ReDim aDispTime(0), aRideDays(0), aRides(0)
        cDetail.Clear()
        cWeek.Clear()

    End Sub
End Class
