' Builds a yearly distance report for road or mountain rides, chosen by bRoad. On load it fills
' the start and end year lists and the purpose filter from the table's data, and closes the form
' if the table has no rides. btnOK sums distance per year within the chosen range, optionally for
' one purpose, and counts the distinct ride dates in each of those years. It then copies the
' parallel year, distance and day lists into frmMilesbyYear2 and shows that form.
Imports BL2008.modBLProcs
Imports System.Data.OleDb

Public Class frmMilesByYear1
    ''' <summary>
    ''' Every query reads this flag: True picks tblLogRoad and False picks tblLogMountain, so a
    ''' caller must set it before the form loads.
    ''' </summary>
    Public bRoad As Boolean = True
    Private Sub frmMilesByYear1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New OleDbConnection(My.Settings.conn)
        conn.Open()
        Dim cmd As New OleDbCommand
        cmd.Connection = conn
        Dim rs As OleDbDataReader
        ' The years come back grouped and ascending, so index 0 is the earliest year and the last
        ' index is the latest; the defaults set below rely on this.
        Dim sFilt As String = "SELECT Year(RideDate) AS Yr " & _
            "FROM " & IIf(bRoad, "tblLogRoad", "tblLogMountain") & " " & _
            "GROUP BY Year(RideDate) ORDER BY Year(RideDate);"
        cmd.CommandText = sFilt
        rs = cmd.ExecuteReader
        Do While rs.Read
            cmbStart.Items.Add(rs.Item("yr").ToString)
            cmbEnd.Items.Add(rs.Item("yr").ToString)
        Loop
        ' The reader is closed before the command runs again, because an OleDb connection allows
        ' only one open reader at a time.
        rs.Close()
        If cmbStart.Items.Count = 0 Then
            eMess("No data to report on")
            conn.Close()
            Me.Close()
            Exit Sub
        End If
        cmbStart.SelectedIndex = 0
        cmbEnd.SelectedIndex = cmbEnd.Items.Count - 1
        sFilt = "SELECT Purpose " & _
                "FROM " & IIf(bRoad, "tblLogRoad", "tblLogMountain") & " " & _
                "GROUP BY Purpose ORDER BY Purpose;"
        cmd.CommandText = sFilt
        rs = cmd.ExecuteReader
        ' "No Filter" sits at index 0, and btnOK compares against this exact text.
        cmbFilter.Items.Add("No Filter")
        Do While rs.Read
            cmbFilter.Items.Add(rs.Item("purpose").ToString)
        Loop
        cmbFilter.SelectedIndex = 0
        rs.Close()
        conn.Close()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sSQL As String
        ' The filtered query groups by year and purpose and uses HAVING with a positional ? to
        ' keep only the chosen purpose.
        If cmbFilter.Text.ToString = "No Filter" Then
            sSQL = "SELECT Year(RideDate) AS RideYear, Sum(Distance) AS SumOfDISTANCE "
            sSQL &= "FROM " & IIf(bRoad, "tblLogRoad ", "tblLogMountain ")
            sSQL &= "GROUP BY Year(RideDate) ORDER BY Year(RideDate);"
        Else
            sSQL = "SELECT Year(RideDate) AS RideYear, Sum(Distance) AS SumOfDISTANCE, Purpose "
            sSQL &= "FROM " & IIf(bRoad, "tblLogRoad ", "tblLogMountain ")
            sSQL &= "GROUP BY Year(RideDate), Purpose "
            sSQL &= "Having Purpose = ? "
            sSQL &= "ORDER BY Year(RideDate);"
        End If
        Dim conn As New OleDbConnection(My.Settings.conn)
        conn.Open()
        Dim cmd As New OleDbCommand(sSQL, conn)
        If cmbFilter.Text.ToString <> "No Filter" Then
            ' OleDb binds parameters by position and ignores the name. The parameter stays on cmd,
            ' so it also fills the ? in the day-count query below.
            cmd.Parameters.AddWithValue("@Purpose", cmbFilter.Text.ToString)
        End If
        Dim rs As OleDbDataReader = cmd.ExecuteReader
        Dim aYears As New ArrayList
        Dim aMiles As New ArrayList
        Dim i As Integer
        Do While rs.Read
            ' Only the years from the Start Year to the End Year are reported.
            If CInt(rs.Item("RideYear")) >= CInt(cmbStart.Text) And CInt(rs.Item("RideYear")) <= CInt(cmbEnd.Text) Then
                aYears.Add(rs.Item("RideYear").ToString)
                aMiles.Add(rs.Item("sumOfDistance").ToString)
            End If
        Loop
        rs.Close()
        ' When the range holds no rows, the message is shown and the form stays open so the user
        ' can change the choice.
        If aYears.Count = 0 Then
            conn.Close()
            eMess("Nothing found for your criteria")
            Exit Sub
        End If
        'find how many days in each year
        If cmbFilter.Text = "No Filter" Then
            ' Grouping by RideDate gives one row per distinct date. For example, two rides on one
            ' May day and one ride two days later count as 2 days for that year.
            sSQL = "SELECT RideDate "
            sSQL &= "FROM " & IIf(bRoad, "tblLogRoad ", "tblLogMountain ")
            sSQL &= "GROUP BY RideDate;"
        Else
            sSQL = "SELECT RideDate, Purpose "
            sSQL &= "FROM " & IIf(bRoad, "tblLogRoad ", "tblLogMountain ")
            sSQL &= "GROUP BY RideDate, PURPOSE "
            sSQL &= "HAVING Purpose=? "
        End If
        cmd.CommandText = sSQL
        rs = cmd.ExecuteReader
        ' Each aDays slot uses the same index as the matching year in aYears.
        Dim aDays(aYears.Count) As Integer
        'now, cycle through - aYears should be sorted
        Do While rs.Read
            ' BinarySearch needs aYears ascending, which ORDER BY gives; four-digit year strings
            ' sort like numbers. A date of a year outside the chosen ones is not found, and
            ' passed over.
            i = aYears.BinarySearch(Year(rs!rideDate).ToString)
            If i >= 0 Then aDays(i) += 1
        Loop
        rs.Close()
        conn.Close()
        ' The second form reads these public fields in its Load event, so they must be filled
        ' before ShowDialog.
        Dim f As New frmMilesbyYear2
        ReDim f.aDays(aDays.Count)
        For i = 0 To aYears.Count - 1
            f.aYrs.Add(aYears.Item(i))
            f.aMiles.Add(aMiles.Item(i))
            f.aDays(i) = aDays(i)
        Next
        f.bRoad = bRoad
        f.sFilt = cmbFilter.Text
        f.ShowDialog()
    End Sub
 End Class
