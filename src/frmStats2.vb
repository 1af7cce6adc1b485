' Reads rides from the road or mountain log table, chosen by bRoad, and totals them into periods
' given by the caller's aBDate and aEDate arrays. The caller must set those arrays, bRoad and
' bByMonth before the form loads. The two arrays run in parallel, one index per period, with the
' first period earliest and the last latest, because the query range is taken from those two ends.
' Load does all querying and totalling, fills the text table in lbAsText and draws the distance
' chart. Each chart button then redraws chart1 from the module-level arrays that Load filled.
Imports System.Data.OleDb
Public Class frmStats2
    ''' <summary>
    ''' bRoad picks both the table and the chart titles, while bByMonth only changes the title
    ''' wording "by Month" or "by Week".
    ''' </summary>
    Public bRoad, bByMonth As Boolean       'road vs offroad
    ''' <summary>
    ''' aBDate(i) and aEDate(i) bound period i, and both ends are inclusive when rides are matched
    ''' to periods.
    ''' </summary>
    Public aBDate() As Date  'for beginning date of each month/week
    Public aEDate() As Date 'for ending date of each month/week
    Dim aDist() As Double
    Dim aAvgSp() As Double
    ''' <summary>
    ''' Each ride adds its Distance divided by its AvgSpeed, so the total is in decimal hours.
    ''' </summary>
    Dim aTime() As Double ' in hours
    ''' <summary>
    ''' Holds a display string per period, built from aTime converted to seconds.
    ''' </summary>
    Dim aDispTime() As String
    ''' <summary>
    ''' Counts distinct ride dates per period, whereas aRides counts every record.
    ''' </summary>
    Dim aRideDays() As Long
    Dim aRides() As Long
    Private Sub frmStats2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' accept date array and fill the arrays with totals for each month
        ' then chart each array
        Dim iCtr As Integer = 0
        Dim conRide As OleDbConnection
        Dim cmdRide As OleDbCommand
        Dim readRide As OleDbDataReader
        Dim sSQL As String
        Dim i As Integer
        ' Early sentinel date, so the first record read normally counts as a new riding day.
        Dim dLastRide As Date = CDate("#1/1/1954#")
        'sets up variables

        ReDim aDist(aBDate.Count - 1)
        ReDim aAvgSp(aBDate.Count - 1)
        ReDim aTime(aBDate.Count - 1)
        ReDim aDispTime(aBDate.Count - 1)
        ReDim aRideDays(aBDate.Count - 1)
        ReDim aRides(aBDate.Count - 1)

        lbAsText.Top = 24
        lbAsText.Left = 140

        For i = 0 To aDist.Count - 1 ' start with distance
            aDist(i) = 0
            aAvgSp(i) = 0
            aTime(i) = 0
            aRideDays(i) = 0
            aRides(i) = 0
        Next i

        '     now put together the data for the arrays

        conRide = New OleDbConnection(My.Settings.conn)
        conRide.Open()
        sSQL = "SELECT RideDate, Distance, AvgSpeed FROM "
        ' The table name is spliced into the SQL text, but the dates go in as ? placeholders.
        ' OleDb binds these by position, so the two Add calls below must stay in begin-then-end
        ' order.
        sSQL += IIf(bRoad, "tblLogRoad", "tblLogMountain") + " "
        sSQL &= "WHERE RideDate >= ? "
        sSQL &= "AND RideDate <= ? "
        sSQL &= "ORDER BY RideDate;"
        cmdRide = New OleDbCommand(sSQL, conRide)
        ' .Date drops the time of day, so the range runs from the first period's start to the last
        ' period's end.
        cmdRide.Parameters.Add("@BegDate", OleDbType.Date).Value = aBDate(0).Date
        cmdRide.Parameters.Add("@EndDate", OleDbType.Date).Value = aEDate(aEDate.Count - 1).Date
        iCtr = 0
        readRide = cmdRide.ExecuteReader
        ' Rows arrive sorted by RideDate, and the distinct-day test below depends on that order.
        Do While readRide.Read
            iCtr += 1 ' total rides found
            For i = 0 To aBDate.Count - 1 'set w/in date range
                ' Exit For leaves i at the first period whose inclusive bounds contain the ride,
                ' and that index receives all the totals below.
                If readRide("rideDate") >= aBDate(i) And readRide("rideDate") <= aEDate(i) Then Exit For
            Next
            aRides(i) += 1
            aDist(i) += readRide("Distance")
            aAvgSp(i) += readRide("AvgSpeed")
            ' Example: 23.3 distance at 11.2 average speed adds about 2.08 hours.
            aTime(i) += (readRide("Distance") / readRide("AvgSpeed"))
            ' Equal dates are adjacent because of the ORDER BY, so comparing with the previous row
            ' counts each date once. Two rides on one day add 2 to aRides but only 1 to aRideDays.
            If readRide("RideDate") <> dLastRide Then
                aRideDays(i) += 1
                dLastRide = CDate(readRide("rideDate"))
            End If
        Loop
        readRide.Close()
        conRide.Close()

        ' No rows in the whole range means there is nothing to show, so the form closes instead of
        ' displaying empty charts.
        If iCtr = 0 Then
            eMess("Nothing found between the selected dates")
            Me.Close()
            Exit Sub
        End If

        For i = 0 To aBDate.Count - 1
            ' The result is the mean of the per-ride averages, not total distance over total time.
            ' Rides at 10 and 20 give 15 whatever their lengths. The > 0 test skips empty periods,
            ' so there is no division by zero rides.
            If aAvgSp(i) > 0 Then
                aAvgSp(i) = aAvgSp(i) / aRides(i)
            End If
            If aTime(i) > 0 Then
                ' Sec2Time takes seconds, hence hours times 3600.
                aDispTime(i) = Sec2Time(aTime(i) * 3600)
            Else
                aDispTime(i) = "00:00:00"
            End If

        Next i

        'now fill listbox envision something like the following
        ' date      distance     avgSp      Time      rides  days rode
        ' 10/01/07     23.30      11.2     02:04:17     12         4

        Dim sHold As String

        ' Column widths here match the RSet widths below: 10, 10, 7, 9 and 9, joined by two
        ' spaces.
        sHold = " Beg Date    Distance    Avg Sp     Time    Days Rode"
        lbAsText.Items.Add(sHold)
        sHold = "----------  ----------  -------  ---------  ---------"
        lbAsText.Items.Add(sHold)

        For i = 0 To aBDate.Count - 1
            ' RSet right-aligns each value in a fixed width so the columns line up. Ride counts
            ' are not shown in the text view.
            sHold = RSet(aBDate(i).ToShortDateString, 10) & "  "
            sHold &= RSet(FormatNumber(aDist(i), 2), 10) & "  "
            sHold &= RSet(FormatNumber(aAvgSp(i), 2), 7) & "  "
            sHold &= RSet(aDispTime(i), 9) & "  "
            sHold &= RSet(FormatNumber(aRideDays(i), 0), 9)
            lbAsText.Items.Add(sHold)
        Next i
        ' The distance chart is the view shown first.
        ChartDistance()
    End Sub

    Private Sub btnText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnText.Click
        ' just set it up as a toggle
        If btnText.Text = "As Text" Then
            lbAsText.Visible = True
            chart1.Visible = False
            btnText.Text = "As Chart"
        Else
            lbAsText.Visible = False
            chart1.Visible = True
            btnText.Text = "As Text"
        End If

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnDistance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDistance.Click
        ChartDistance()
    End Sub

    Private Sub btnAvgSp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvgSp.Click
        Dim i As Integer
        chart1.Series.Clear()
        chart1.Titles.Clear()
        chart1.Legends.Clear()
        ' The chart area must be named ChartArea1, and an interval of 1 puts a label on every
        ' period.
        chart1.ChartAreas("ChartArea1").AxisX.Interval = 1

        ' Every metric reuses a series named "Miles". Its points are bound in aBDate order, so
        ' Points(i) gets period i's label.
        chart1.Series.Add("Miles")
        chart1.Series("Miles").Points.DataBindY(aAvgSp)
        For i = 0 To aBDate.Count - 1
            chart1.Series("Miles").Points(i).AxisLabel = aBDate(i).ToShortDateString
        Next i

        chart1.ChartAreas("ChartArea1").AxisX.Title = "Period Beginning"
        chart1.ChartAreas("ChartArea1").AxisY.Title = "Average Speed"

        If bRoad Then
            ' Both branches give the same title because the speed title names no unit.
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Road Bike Average Speed - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Road Bike Average Speed - " + IIf(bByMonth, "by Month", "by Week"))
            End If
        Else
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Off-Road Bike Average Speed - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Off-Road Bike Average Speed - " + IIf(bByMonth, "by Month", "by Week"))

            End If
        End If
        ' Titles(0) is the single title just added, since Clear ran at the start.
        chart1.Titles(0).Font = New Font("Times New Roman", 12, FontStyle.Bold)
    End Sub

    Private Sub btnTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTime.Click
        Dim i As Integer
        chart1.Series.Clear()
        chart1.Titles.Clear()
        chart1.Legends.Clear()
        chart1.ChartAreas("ChartArea1").AxisX.Interval = 1

        chart1.Series.Add("Miles")
        ' This binds the decimal hours in aTime, not the formatted aDispTime strings.
        chart1.Series("Miles").Points.DataBindY(aTime)
        For i = 0 To aBDate.Count - 1
            chart1.Series("Miles").Points(i).AxisLabel = aBDate(i).ToShortDateString
        Next i

        chart1.ChartAreas("ChartArea1").AxisX.Title = "Period Beginning"
        chart1.ChartAreas("ChartArea1").AxisY.Title = "Time in Hours"

        If bRoad Then
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Road Bike Time in Hours - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Road Bike Time in Hours - " + IIf(bByMonth, "by Month", "by Week"))
            End If
        Else
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Off-Road Bike Time in Hours - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Off-Road Bike Time in Hours - " + IIf(bByMonth, "by Month", "by Week"))

            End If
        End If
        chart1.Titles(0).Font = New Font("Times New Roman", 12, FontStyle.Bold)
    End Sub

    Private Sub btnDays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDays.Click
        Dim i As Integer
        chart1.Series.Clear()
        chart1.Titles.Clear()
        chart1.Legends.Clear()
        chart1.ChartAreas("ChartArea1").AxisX.Interval = 1

        chart1.Series.Add("Miles")
        chart1.Series("Miles").Points.DataBindY(aRideDays)
        For i = 0 To aBDate.Count - 1
            chart1.Series("Miles").Points(i).AxisLabel = aBDate(i).ToShortDateString
        Next i

        chart1.ChartAreas("ChartArea1").AxisX.Title = "Period Beginning"
        chart1.ChartAreas("ChartArea1").AxisY.Title = "Days Rode"

        If bRoad Then
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Road Bike Days Rode - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Road Bike Days Rode - " + IIf(bByMonth, "by Month", "by Week"))
            End If
        Else
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Off-Road Bike Days Rode - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Off-Road Bike Days Rode - " + IIf(bByMonth, "by Month", "by Week"))

            End If
        End If
        chart1.Titles(0).Font = New Font("Times New Roman", 12, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Shared by Load and btnDistance. Only this chart's title changes with the Imperial option,
    ''' showing Miles or Kilometers.
    ''' </summary>
    Private Sub ChartDistance()
        Dim i As Integer
        chart1.Series.Clear()
        chart1.Titles.Clear()

        chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        chart1.Series.Add("Miles")
        chart1.Series("Miles").Points.DataBindY(aDist)
        For i = 0 To aBDate.Count - 1
            chart1.Series("Miles").Points(i).AxisLabel = aBDate(i).ToShortDateString
        Next i
        ' Clearing legends keeps the lone series name "Miles" off the chart.
        chart1.Legends.Clear()

        chart1.ChartAreas("ChartArea1").AxisX.Title = "Period Beginning"
        chart1.ChartAreas("ChartArea1").AxisY.Title = "Distance"

        If bRoad Then
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Road Bike Miles - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Road Bike Kilometers - " + IIf(bByMonth, "by Month", "by Week"))
            End If
        Else
            If frmStart.cOptions.Imperial Then
                chart1.Titles.Add("Off-Road Bike Miles - " + IIf(bByMonth, "by Month", "by Week"))
            Else
                chart1.Titles.Add("Off-Road Bike Kilometers - " + IIf(bByMonth, "by Month", "by Week"))

            End If
        End If
        chart1.Titles(0).Font = New Font("Times New Roman", 12, FontStyle.Bold)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' use the packaged print code in chart1 if not text

        Dim i As Integer
        ' Prints whichever view is visible, as set by the btnText toggle.
        If lbAsText.Visible = False Then
            ' Landscape is set before the preview so that the preview and the printout both use
            ' it.
            chart1.Printing.PrintDocument.DefaultPageSettings.Landscape = True
            chart1.Printing.PrintPreview()
        Else
            ' Copies each text line into the aHold collection of a new frmTemp, shows it modally,
            ' then closes it.
            Dim fTemp As New frmTemp
            For i = 0 To lbAsText.Items.Count - 1
                fTemp.aHold.Add(lbAsText.Items(i))
            Next
            fTemp.ShowDialog()
            fTemp.Close()
        End If


    End Sub
End Class
