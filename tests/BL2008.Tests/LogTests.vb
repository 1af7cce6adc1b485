''' <summary>
''' J5 to J8: the road, mountain, trainer and personal logs, each driven through its browse form:
''' two entries added, one edited, one deleted from the grid and one from the entry form, a date
''' filter set and removed, and the listing shown in frmPrintWrapper.
''' </summary>
Public Class LogTests

    <Fact>
    Public Sub RoadLogKeepsRidesEnteredInTheRideForm()
        Dim start As frmStart = StartWithEveryOption()
        Dim log As New frmBrowseRoad
        log.Show()
        Dim closed As New List(Of Boolean), offered As Dictionary(Of String, String()) = Nothing
        Dim loaded As Dictionary(Of String, String) = Nothing
        Using d As New DialogDriver
            ' The first ride fills every box; 30 miles in 1:30:00 is 20 an hour.
            Enter(d, "Enter a Road Ride", #5/1/2024#, FirstRide)
            log.btnAdd.PerformClick()
            Assert.Equal(20.0, Sql("SELECT AvgSpeed FROM tblLogRoad"))
            Assert.Equal(Key("tblLogRoad", #5/1/2024#), CurrentKey(log.DataGridView1))

            ' The second is refused with no time, then with no distance, and the form stays open;
            ' its pick lists offer the first ride's words.
            Enter(d, "Enter a Road Ride", #5/8/2024#, Boxes("txtDistance", "24", "txtMM", "30", "cmbPurpose", "Training"),
                  Sub(f)
                      Dim r As frmEnterRide = DirectCast(f, frmEnterRide), bClosed As Boolean
                      AddHandler r.FormClosed, Sub() bClosed = True
                      offered = PickLists.ToDictionary(Function(s) s, Function(s) DirectCast(Find(r, s), ComboBox).Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
                      r.txtDistance.Text = "24"
                      r.btnOK.PerformClick()
                      closed.Add(bClosed)
                      r.txtDistance.Text = ""
                      r.txtHH.Text = "1"
                      r.btnOK.PerformClick()
                      closed.Add(bClosed)
                  End Sub)
            d.Answer("Problem", DialogResult.OK).Answer("Problem", DialogResult.OK)
            log.btnAdd.PerformClick()
            Assert.Equal({False, False}, closed.ToArray())
            For Each s As String In PickLists
                Assert.Contains(FirstRide(s), offered(s))
            Next
            Assert.Equal(16.0, Sql("SELECT AvgSpeed FROM tblLogRoad WHERE RideDate = '2024-05-08 00:00:00'"))
            Assert.Equal(2L, Sql("SELECT COUNT(*) FROM tblLogRoad"))
            Assert.Equal(Key("tblLogRoad", #5/8/2024#), CurrentKey(log.DataGridView1))

            ' Edit shows every field of the first ride; a new distance gives a new speed.
            SelectRow(log.DataGridView1, Key("tblLogRoad", #5/1/2024#))
            Enter(d, "Enter a Road Ride", #5/2/2024#, Boxes("txtDistance", "33"), Sub(f) loaded = Read(f, FirstRide.Keys))
            log.btnEdit.PerformClick()
            Assert.Equal(FirstRide, loaded)
            Assert.Equal(22.0, Sql("SELECT AvgSpeed FROM tblLogRoad WHERE RideDate = '2024-05-02 00:00:00' AND Distance = 33 AND Notes = ?", FirstRide("txtNotes")))

            ' Filtered to the second week, then not; the listing holds both rides.
            FilterToOneOfTwo(d, log.DataGridView1, log.btnFilterEntries, log.btnRemoveFilter, #5/5/2024#, #5/31/2024#)
            Dim listing As String = PrintedListing(d, log.btnPrint)
            Assert.Contains("   33.00  01:30:00   22.00  Training", listing)
            Assert.Contains("   24.00  01:30:00   16.00  Training", listing)

            ' The second ride goes from the grid's navigator, the first from its entry form.
            DeleteFromGridThenForm(d, "Enter a Road Ride", "tblLogRoad", log.DataGridView1, log.BindingNavigatorDeleteItem, log.btnEdit, #5/8/2024#, #5/2/2024#)
            Assert.Equal(0, d.Pending)
        End Using
        log.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' The entry form itself is the road log's (above); this drives the mountain browse form's own
    ''' code, opened from the menu, with two road rides holding the keys the mountain rides get.
    ''' </summary>
    <Fact>
    Public Sub MountainLogKeepsItsRidesApartFromTheRoadLog()
        Dim start As frmStart = StartWithEveryOption()
        For i As Integer = 1 To 2
            Sql("INSERT INTO tblLogRoad (RideDate, Distance, RideTime, AvgSpeed) VALUES ('2024-04-01 00:00:00', 10, '00:30:00', 20)")
        Next
        start.EnterARideToolStripMenuItem1.PerformClick()
        Dim log As frmBrowseMountain = Application.OpenForms.OfType(Of frmBrowseMountain).Single()
        Dim loaded As Dictionary(Of String, String) = Nothing
        Using d As New DialogDriver
            Enter(d, "Enter a Mountain Bike Ride", #6/1/2024#, FirstRide)
            log.btnAdd.PerformClick()
            Enter(d, "Enter a Mountain Bike Ride", #6/8/2024#, Boxes("txtDistance", "12", "txtHH", "1"))
            log.btnAdd.PerformClick()
            Assert.Equal(2, log.DataGridView1.RowCount)
            Assert.Equal(Key("tblLogMountain", #6/8/2024#), CurrentKey(log.DataGridView1))

            SelectRow(log.DataGridView1, Key("tblLogMountain", #6/1/2024#))
            Enter(d, "Enter a Mountain Bike Ride", #6/2/2024#, Boxes("txtDistance", "36"), Sub(f) loaded = Read(f, FirstRide.Keys))
            log.btnEdit.PerformClick()
            Assert.Equal(FirstRide, loaded)
            Assert.Equal(24.0, Sql("SELECT AvgSpeed FROM tblLogMountain WHERE RideDate = '2024-06-02 00:00:00' AND Notes = ?", FirstRide("txtNotes")))

            FilterToOneOfTwo(d, log.DataGridView1, log.btnFilterEntries, log.btnRemoveFilter, #6/5/2024#, #6/30/2024#)
            Dim listing As String = PrintedListing(d, log.btnPrint)
            Assert.Contains("   36.00  01:30:00   24.00  Training", listing)
            Assert.Contains("   12.00  01:00:00   12.00  ", listing)

            DeleteFromGridThenForm(d, "Enter a Mountain Bike Ride", "tblLogMountain", log.DataGridView1, log.BindingNavigatorDeleteItem, log.btnEdit, #6/8/2024#, #6/2/2024#)
            Assert.Equal(2L, Sql("SELECT COUNT(*) FROM tblLogRoad"))
            Assert.Equal(0, d.Pending)
        End Using
        log.Close()
        start.Close()
    End Sub

    <Fact>
    Public Sub TrainerLogKeepsSessions()
        Dim start As frmStart = StartWithEveryOption()
        Dim log As New frmBrowseTrainer
        log.Show()
        Dim first As Dictionary(Of String, String) = Boxes(
            "txtDistance", "15", "txtHH", "0", "txtMM", "45", "txtSS", "0", "cmbPurpose", "Recovery",
            "cmbHealth", "Good", "cmbEffort", "Easy", "txtHRAvg", "120", "txtHRMax", "150",
            "txtHR90", "5", "txtHR80", "20", "txtHRlt80", "75", "txtCalories", "450", "txtNotes", "Rollers")
        Dim closed As Boolean, offered As String() = Nothing, loaded As Dictionary(Of String, String) = Nothing
        Using d As New DialogDriver
            ' 15 miles in 45 minutes is 20 an hour.
            Enter(d, "Add/Edit Trainer Session", #3/1/2024#, first)
            log.btnAdd.PerformClick()
            Assert.Equal(20.0, Sql("SELECT AvgSpeed FROM trainers"))
            Assert.Equal(Key("trainers", #3/1/2024#), CurrentKey(log.dgBrowse))

            ' Refused with no time; the pick lists offer the first session's words.
            Enter(d, "Add/Edit Trainer Session", #3/8/2024#, Boxes("txtMM", "30", "cmbPurpose", "Recovery"),
                  Sub(f)
                      Dim t As frmEnterTrainer = DirectCast(f, frmEnterTrainer), bClosed As Boolean
                      AddHandler t.FormClosed, Sub() bClosed = True
                      offered = {t.cmbPurpose, t.cmbHealth, t.cmbEffort}.SelectMany(Function(c) c.Items.Cast(Of Object)).Select(Function(o) o.ToString()).ToArray()
                      t.txtDistance.Text = "10"
                      t.btnOK.PerformClick()
                      closed = bClosed
                  End Sub)
            d.Answer("Problem", DialogResult.OK)
            log.btnAdd.PerformClick()
            Assert.False(closed)
            Assert.Equal({"Recovery", "Good", "Easy"}, {"Recovery", "Good", "Easy"}.Intersect(offered))
            Assert.Equal(20.0, Sql("SELECT AvgSpeed FROM trainers WHERE RideDate = '2024-03-08 00:00:00'"))

            SelectRow(log.dgBrowse, Key("trainers", #3/1/2024#))
            Enter(d, "Add/Edit Trainer Session", #3/2/2024#, Boxes("txtDistance", "18"), Sub(f) loaded = Read(f, first.Keys))
            log.btnEdit.PerformClick()
            Assert.Equal(first, loaded)
            Assert.Equal(24.0, Sql("SELECT AvgSpeed FROM trainers WHERE RideDate = '2024-03-02 00:00:00' AND Comments = 'Rollers'"))

            FilterToOneOfTwo(d, log.dgBrowse, log.btnFilterEntries, log.btnRemoveFilter, #3/5/2024#, #3/31/2024#)
            Dim listing As String = PrintedListing(d, log.btnPrint)
            Assert.Contains("   18.00  00:45:00   24.00  Recovery", listing)
            Assert.Contains("   10.00  00:30:00   20.00  Recovery", listing)

            ' The grid keeps showing the session left in the table.
            DeleteFromGridThenForm(d, "Add/Edit Trainer Session", "trainers", log.dgBrowse, log.BindingNavigatorDeleteItem, log.btnEdit, #3/8/2024#, #3/2/2024#)
            Assert.Equal(0, d.Pending)
        End Using
        log.Close()
        start.Close()
    End Sub

    <Fact>
    Public Sub PersonalLogKeepsEntries()
        Dim start As frmStart = StartWithEveryOption()
        Dim log As New frmBrowsePersonal
        log.Show()
        Dim first As Dictionary(Of String, String) = Boxes("txtWeight", "172.5", "txtRestPulse", "58", "txtBP", "120/80")
        Dim addButtons As String = Nothing, editButtons As String = Nothing, loaded As Dictionary(Of String, String) = Nothing
        Using d As New DialogDriver
            Enter(d, "Enter Personal Information", #2/1/2024#, first, Sub(f) addButtons = Layout(f))
            log.btnAdd.PerformClick()
            Enter(d, "Enter Personal Information", #2/8/2024#, Boxes("txtWeight", "170", "txtRestPulse", "56", "txtBP", "118/76"))
            log.btnAdd.PerformClick()
            Assert.Equal(Key("personal", #2/8/2024#), CurrentKey(log.DataGridView1))

            SelectRow(log.DataGridView1, Key("personal", #2/1/2024#))
            Enter(d, "Enter Personal Information", #2/2/2024#, Boxes("txtWeight", "171"),
                  Sub(f)
                      editButtons = Layout(f)
                      loaded = Read(f, first.Keys)
                  End Sub)
            log.btnEdit.PerformClick()
            Assert.Equal(first, loaded)
            Assert.Equal(171.0, Sql("SELECT Weight FROM personal WHERE EnterDate = '2024-02-02 00:00:00' AND BloodPressure = '120/80'"))
            ' clsPlaceButtons spreads OK and Cancel (and Delete when editing) evenly along y 219.
            Assert.Equal("btnOK 219, btnCancel 219; gaps even", addButtons)
            Assert.Equal("btnOK 219, btnCancel 219, btnDelete 219; gaps even", editButtons)

            FilterToOneOfTwo(d, log.DataGridView1, log.btnFilterEntries, log.btnRemoveFilter, #2/5/2024#, #2/29/2024#)
            Dim listing As String = PrintedListing(d, log.btnPrint)
            Assert.Contains("171.00     58   120/80", listing)
            Assert.Contains("170.00     56   118/76", listing)

            ' The last entry, so the grid is left empty.
            DeleteFromGridThenForm(d, "Enter Personal Information", "personal", log.DataGridView1, log.BindingNavigatorDeleteItem, log.btnEdit, #2/8/2024#, #2/2/2024#)
            Assert.Equal(0, d.Pending)
        End Using
        log.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' The visible buttons left to right with their tops, and whether the space before, between
    ''' and after them is the same (to the few pixels the division leaves over).
    ''' </summary>
    Private Function Layout(ByVal f As Form) As String
        Dim btns = f.Controls.OfType(Of Button).Where(Function(b) b.Visible).OrderBy(Function(b) b.Left).ToList()
        Dim gaps As New List(Of Integer) From {btns(0).Left}
        For i As Integer = 1 To btns.Count - 1
            gaps.Add(btns(i).Left - btns(i - 1).Right)
        Next
        gaps.Add(f.ClientSize.Width - btns.Last().Right)
        Dim bEven As Boolean = gaps.Max() - gaps.Min() <= btns.Count
        Return String.Join(", ", btns.Select(Function(b) b.Name & " " & b.Top)) & "; gaps " & If(bEven, "even", "uneven: " & String.Join(" ", gaps))
    End Function

End Class

''' <summary>
''' What the log tests share: a started program whose options show every group of boxes, and
''' ways to fill and read an entry form by the names of its boxes.
''' </summary>
Friend Module LogSupport

    ''' <summary>
    ''' A ride with every box of frmEnterRide filled, as the edit form shows it again.
    ''' </summary>
    Friend ReadOnly FirstRide As New Dictionary(Of String, String) From {
        {"txtDistance", "30"}, {"txtHH", "1"}, {"txtMM", "30"}, {"txtSS", "0"},
        {"cmbPurpose", "Training"}, {"txtTemp", "68"}, {"cmbWind", "Calm"}, {"cmbWeather", "Sunny"},
        {"cmbHealth", "Good"}, {"cmbEffort", "Hard"}, {"txtWeight", "165"}, {"txtRHR", "52"},
        {"cmbTerrain", "Hilly"}, {"txtClimbing", "1200"}, {"txtDescend", "1100"}, {"txtAltitude", "800"},
        {"txtPowerAvg", "180"}, {"txtPowerMax", "600"}, {"txtCadenceAvg", "88"}, {"txtCadenceMax", "120"},
        {"txtHRAvg", "140"}, {"txtHRMax", "175"}, {"txtHR90", "10"}, {"txtHR80", "30"}, {"txtHRlt80", "60"},
        {"cmbBike", "Trek"}, {"txtCalories", "900"}, {"txtRoute", "Lake loop"}, {"txtNotes", "Windy coming back"}}

    ''' <summary>
    ''' The ride entry form's pick lists, filled from earlier rides.
    ''' </summary>
    Friend ReadOnly PickLists As String() = {"cmbPurpose", "cmbWind", "cmbWeather", "cmbHealth", "cmbEffort", "cmbTerrain", "cmbBike"}

    ''' <summary>
    ''' A new database whose Bike Log Options have every choice ticked, and the main window
    ''' shown, so frmStart.cOptions holds them.
    ''' </summary>
    Friend Function StartWithEveryOption() As frmStart
        Return ProgramTests.StartSetUp(Sub(o)
                                           For Each cb As CheckBox In {o.cbWeather, o.cbPersonal, o.cbTerrain, o.cbPower, o.cbCadence, o.cbHR, o.cbBike, o.cbCalories, o.cbRoute, o.cbNotes}
                                               cb.Checked = True
                                           Next
                                       End Sub)
    End Function

    Friend Function Find(ByVal f As Form, ByVal sName As String) As Control
        Return f.Controls.Find(sName, True).Single()
    End Function

    ''' <summary>
    ''' Sets the entry form's date and types the given boxes, then tabs into the average speed box
    ''' (where the form has one), which works the speed out.
    ''' </summary>
    Friend Sub Fill(ByVal f As Form, ByVal day As Date, ByVal values As IDictionary(Of String, String))
        DirectCast(Find(f, "dtDate"), DateTimePicker).Value = day
        For Each kv As KeyValuePair(Of String, String) In values
            Find(f, kv.Key).Text = kv.Value
        Next
        Dim avg() As Control = f.Controls.Find("txtAvgSp", True)
        If avg.Length = 1 Then avg(0).Focus()
    End Sub

    ''' <summary>
    ''' The text of the named boxes, as the form shows them.
    ''' </summary>
    Friend Function Read(ByVal f As Form, ByVal names As IEnumerable(Of String)) As Dictionary(Of String, String)
        Return names.ToDictionary(Function(s) s, Function(s) Find(f, s).Text)
    End Function

    ''' <summary>
    ''' Filters the log to the dates from first to last, which hold one of its two entries, then
    ''' removes the filter, answering frmSelect2Dates with the two dates. The filter is set with
    ''' day-first dates (en-GB), as Windows' regional settings may give.
    ''' </summary>
    Friend Sub FilterToOneOfTwo(ByVal d As DialogDriver, ByVal grid As DataGridView, ByVal btnFilter As ToolStripItem, ByVal btnRemove As ToolStripItem, ByVal first As Date, ByVal last As Date)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        d.Answer("Select Two Dates", Sub(f)
                                         Dim s As frmSelect2Dates = DirectCast(f, frmSelect2Dates)
                                         s.dpBeginDate.Value = first
                                         s.dpEndDate.Value = last
                                         s.btnOK.PerformClick()
                                     End Sub)
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            btnFilter.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Equal(1, grid.RowCount)
        btnRemove.PerformClick()
        Assert.Equal(2, grid.RowCount)
    End Sub

    ''' <summary>
    ''' Deletes the entry of day gone with the grid's navigator, leaving the one of day kept, then
    ''' that one with its entry form's Delete, leaving the log empty.
    ''' </summary>
    Friend Sub DeleteFromGridThenForm(ByVal d As DialogDriver, ByVal sCaption As String, ByVal sTable As String, ByVal grid As DataGridView, ByVal navDelete As ToolStripItem, ByVal btnEdit As Button, ByVal gone As Date, ByVal kept As Date)
        SelectRow(grid, Key(sTable, gone))
        d.Answer("Confirm", DialogResult.Yes)
        navDelete.PerformClick()
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM " & sTable & " WHERE " & DateColumn(sTable) & " = ?", kept.ToString("yyyy-MM-dd HH:mm:ss")))
        Assert.Equal(1, grid.RowCount)
        DeleteInForm(d, sCaption)
        btnEdit.PerformClick()
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM " & sTable))
        Assert.Equal(0, grid.RowCount)
    End Sub

    ''' <summary>
    ''' The key of the one entry of a log table on that day.
    ''' </summary>
    Friend Function Key(ByVal sTable As String, ByVal day As Date) As Long
        Return CLng(Sql("SELECT KeyOrder FROM " & sTable & " WHERE " & DateColumn(sTable) & " = ?", day.ToString("yyyy-MM-dd HH:mm:ss")))
    End Function

    Private Function DateColumn(ByVal sTable As String) As String
        Return If(sTable = "personal", "EnterDate", "RideDate")
    End Function

    ''' <summary>
    ''' Makes the grid row holding that key the current one, as a click on it does.
    ''' </summary>
    Friend Sub SelectRow(ByVal grid As DataGridView, ByVal lKey As Long)
        For Each row As DataGridViewRow In grid.Rows
            If CurrentKey(row) = lKey Then
                grid.CurrentCell = row.Cells(0)
                Return
            End If
        Next
        Throw New ArgumentException("No row has key " & lKey)
    End Sub

    Friend Function CurrentKey(ByVal row As DataGridViewRow) As Long
        Return CLng(row.Cells("KeyOrder").Value)
    End Function

    Friend Function CurrentKey(ByVal grid As DataGridView) As Long
        Return CurrentKey(grid.CurrentRow)
    End Function

    ''' <summary>
    ''' Box names and their texts, in pairs.
    ''' </summary>
    Friend Function Boxes(ByVal ParamArray pairs() As String) As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        For i As Integer = 0 To pairs.Length - 2 Step 2
            values.Add(pairs(i), pairs(i + 1))
        Next
        Return values
    End Function

    ''' <summary>
    ''' Answers the next entry form: first whatever look does (read it, try it), then the date and
    ''' the boxes, then OK.
    ''' </summary>
    Friend Sub Enter(ByVal d As DialogDriver, ByVal sCaption As String, ByVal day As Date, ByVal values As IDictionary(Of String, String), Optional ByVal look As Action(Of Form) = Nothing)
        d.Answer(sCaption, Sub(f)
                               If look IsNot Nothing Then look(f)
                               Fill(f, day, values)
                               DirectCast(Find(f, "btnOK"), Button).PerformClick()
                           End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next entry form with its Delete button, and Yes to the question.
    ''' </summary>
    Friend Sub DeleteInForm(ByVal d As DialogDriver, ByVal sCaption As String)
        d.Answer(sCaption, Sub(f) DirectCast(Find(f, "btnDelete"), Button).PerformClick())
        d.Answer("Confirm", DialogResult.Yes)
    End Sub

    ''' <summary>
    ''' Clicks the log's Print button and returns the page frmPrintWrapper shows.
    ''' </summary>
    Friend Function PrintedListing(ByVal d As DialogDriver, ByVal btnPrint As Button) As String
        Dim sPage As String = Nothing
        d.Answer("Print Wrapper", Sub(f)
                                      sPage = DirectCast(f, frmPrintWrapper).txtDisplayPage.Text
                                      DirectCast(f, frmPrintWrapper).btnExit.PerformClick()
                                  End Sub)
        btnPrint.PerformClick()
        Return sPage
    End Function

End Module
