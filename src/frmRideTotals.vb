''' <summary>
''' Totals the rides logged between two dates on the form, reading from tblLogRoad when bRoad is
''' True and from tblLogMountain otherwise. On load, the range is set to run from January 1 of the
''' current year to now. On OK, it reads the matching rides in date order and adds up their
''' distance, speed and time parts. It then shows the total distance, the mean speed, the number of
''' distinct ride days and the total time as h:mm:ss.
''' </summary>
Public Class frmRideTotals
    Public bRoad As Boolean = True

    Private Sub frmRideTotals_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtTo.Value = Now
        ' Month and day are both 1, so CDate gives January 1 whichever date order the culture
        ' uses.
        Dim sD As String = "1/1/" + Now.Year.ToString
        dtFrom.Value = CDate(sD)

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If dtTo.Value < dtFrom.Value Then
            eMess("Your end date is earlier than the from date.  Please correct")
            Exit Sub
        End If

        '1 get all rides between dates 
        Dim sSql As String = "SELECT RideDate, Distance, AvgSpeed, RideTime FROM " + IIf(bRoad, "tblLogRoad", "tblLogMountain")
        sSql += " WHERE RideDate >= ?"
        sSql += " AND RideDate <= ?"
        sSql += " ORDER BY RideDate;"

        Dim cmd As OleDb.OleDbCommand
        Dim cn As New OleDb.OleDbConnection(My.Settings.conn)
        cn.Open()
        cmd = New OleDb.OleDbCommand(sSql, cn)
        ' OleDb parameters are matched by position, so these two Adds must stay in the order of
        ' the ? marks.
        cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = dtFrom.Value.Date
        cmd.Parameters.Add("?", OleDb.OleDbType.Date).Value = dtTo.Value.Date
        Dim rs As OleDb.OleDbDataReader = cmd.ExecuteReader
        '2 loop through rides and count, sum
        Dim iDays As Integer = 0
        Dim iCount As Integer = 0
        Dim dDistance As Double = 0
        Dim dAvgSp As Double = 0
        Dim dRideTime As Double = 0
        Dim Hrs As Long = 0
        Dim mins As Long = 0
        Dim secs As Long = 0
        Dim dPrevDt As Date = CDate("1/1/1954")
        While rs.Read
            iCount += 1
            ' Rows come sorted by date, so equal dates sit together: dates 3, 3, 5 give iDays 2.
            ' The 1954 start value makes the first row count.
            If rs("rideDate") <> dPrevDt Then
                dPrevDt = rs("rideDate")
                iDays += 1
            End If
            dDistance += rs("distance")
            dAvgSp += rs("avgSpeed")
            Hrs += GetHr(rs("rideTime"))
            mins += GetMin(rs("rideTime"))
            secs += GetSec(rs("rideTime"))

        End While
        rs.Close()
        cn.Close()
        ' Returning here also keeps the average below from dividing by zero.
        If iCount < 1 Then
            eMess("No rides found between these dates")
            Exit Sub
        End If

        '3 calculate averages
        dAvgSp /= iCount

        '4 display totals
        Dim sTime As String
        ' Riding time is the sum of the ride times, in seconds, e.g. 1:00:00 and 0:30:45 give 5445.
        dRideTime = (Hrs * 3600) + (mins * 60) + secs
        Hrs = Int(dRideTime / 3600)
        mins = Int((dRideTime - (Hrs * 3600)) / 60)
        ' Whole seconds left after hours and minutes: 5445 seconds gives 1, 30 and 45, shown as
        ' 1:30:45.
        secs = dRideTime - (Hrs * 3600) - (mins * 60)
        ' Hours are not padded and can exceed 24. FormatNumber may add grouping, as in 1,234.
        sTime = FormatNumber(Hrs, 0) + ":"
        sTime += Format(mins, "00") + ":"
        sTime += Format(secs, "00")

        lblDistance.Text = FormatNumber(dDistance, 2)
        ' This is the mean of each ride's average speed, not distance divided by time.
        lblAvgSp.Text = FormatNumber(dAvgSp, 2)
        lblDays.Text = FormatNumber(iDays, 0)
        lblTime.Text = sTime
    End Sub

End Class
