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
        ' A random tag in each ride's Purpose lets PrintJobs pick this run's PDFs out of any
        ' others in the folder.
        Dim sTag As String = "J9" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The recursive CTE counts from 1 to 115 and inserts one ride a day, each with distance
        ' and average speed i and a time of one hour. A ride's distance therefore doubles as its
        ' position in the listing.
        Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 115) " &
            "INSERT INTO tblLogRoad (RideDate, Distance, RideTime, AvgSpeed, Purpose) " &
            "SELECT datetime('2023-01-01', '+' || i || ' days'), i, '01:00:00', i, ? FROM n", sTag)
        Dim log As New frmBrowseRoad
        log.Show()
        Dim seen As New List(Of String)
        ' Files written before this moment cannot belong to this print.
        Dim printed As DateTime = DateTime.Now
        Using d As New DialogDriver
            ' The wrapper is driven from inside its own modal loop. look records the page number
            ' and the first ride after each button press.
            d.Answer("Print Wrapper", Sub(f)
                                          Dim w As frmPrintWrapper = DirectCast(f, frmPrintWrapper)
                                          ' The page number shown and the distance of the page's first ride.
                                          Dim look As Action = Sub() seen.Add(w.lblCP.Text & ":" & CDbl(w.txtDisplayPage.Lines(2).Substring(12, 7)))
                                          look()
                                          ' From page 1, Next goes to 2 and then 3. Next on 3
                                          ' stays there and raises Last Page. Previous goes to 2,
                                          ' first page to 1, and Previous on 1 stays there and
                                          ' raises First Page. Last page jumps to 3, giving the
                                          ' eight entries checked below.
                                          For Each btn As Button In {w.btnNext, w.btnNext, w.btnNext, w.btnPrevious, w.btn1stPage, w.btnPrevious, w.btnLastPage}
                                              btn.PerformClick()
                                              look()
                                          Next
                                          ' Setup comes before Print so that the landscape choice
                                          ' reaches the print jobs.
                                          w.btnSetup.PerformClick()
                                          w.btnPrint.PerformClick()
                                          w.btnExit.PerformClick()
                                      End Sub)
            ' The chained call queues the First Page answer after Last Page, matching the order in
            ' which the button walk raises the two boxes.
            d.Answer("Last Page", DialogResult.OK).Answer("First Page", DialogResult.OK)
            d.Answer("Page Setup", Sub(f)
                                       ' The page setup dialog's controls are looked up by name,
                                       ' and landscape is chosen before OK closes the dialog.
                                       DirectCast(Find(f, "radio_landscape"), RadioButton).Checked = True
                                       DirectCast(Find(f, "button_ok"), Button).PerformClick()
                                   End Sub)
            d.Answer("Print", DialogResult.OK)
            log.btnPrint.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.Equal({"1:1", "2:58", "3:115", "3:115", "2:58", "1:1", "1:1", "3:115"}, seen)

        ' The three pages begin at rides 1, 58 and 115, which are also their distances.
        Dim jobs As List(Of String()) = PrintJobs(sTag, printed, 3)
        Assert.Equal(3, jobs.Count)
        Dim firstRide() As Integer = {1, 58, 115}
        For i As Integer = 0 To 2
            ' A ride line holds its distance with two decimals followed by the one-hour time, so
            ' group 1 is the ride number. The expected range is Range(first, Min(57, 116 −
            ' first)); page 3 starts at 115, so 116 − 115 = 1 ride.
            Dim rides As Integer() = Regex.Matches(jobs(i)(0), "(\d+)\.00 +01:00:00").Cast(Of Match).Select(Function(m) CInt(m.Groups(1).Value)).ToArray()
            Assert.StartsWith(" Ride Date", jobs(i)(0))
            ' Every ride line of the page lands on its sheets, the first and the last included.
            Assert.Equal(Enumerable.Range(firstRide(i), Math.Min(57, 116 - firstRide(i))), rides)
            ' pdfinfo reports width by height, so a width greater than the height shows a
            ' landscape sheet.
            Dim size As Match = Regex.Match(jobs(i)(1), "Page size: +([\d.]+) x ([\d.]+)")
            Assert.True(CDbl(size.Groups(1).Value) > CDbl(size.Groups(2).Value), "a landscape sheet: " & size.Value)
            ' 57 rides fill two landscape sheets, and the last ride alone fills one.
            Assert.Matches("Pages: +" & If(i < 2, 2, 1), jobs(i)(1))
        Next
        log.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' Male, 40, 176 lb, 150 beats a minute: 15.17 calories a minute, so 910 in an hour's ride
    ''' and 683 in a 45-minute session.
    ''' </summary>
    <Fact>
    Public Sub CaloriesFromHeartRateFillTheRideAndTrainerForms()
        Dim start As frmStart = StartWithEveryOption()
        Dim ride As New frmEnterRide With {.bRoad = True}
        ride.Show()
        ride.txtHH.Text = "1"
        ride.txtHRAvg.Text = "150"
        Dim trainer As New frmEnterTrainer With {.bNewSession = True}
        trainer.Show()
        trainer.txtMM.Text = "45"
        trainer.txtHRAvg.Text = "150"
        Dim shown As New List(Of String)
        Dim answer As Action(Of Form) = Sub(f)
                                            Dim c As frmCaloriesHR = DirectCast(f, frmCaloriesHR)
                                            ' The popup is prefilled from the calling form's time,
                                            ' gender and average rate. The two forms format the
                                            ' time differently, as the expected strings show.
                                            shown.Add(String.Join(" ", c.txtHH.Text, c.txtMM.Text, c.txtSS.Text, c.cmbGender.Text, c.txtAvgHR.Text))
                                            c.txtAge.Text = "40"
                                            c.txtWeight.Text = "176"
                                            c.btnCompute.PerformClick()
                                            ' Done after Compute hands the result back to the
                                            ' calling form's calories box.
                                            c.btnDone.PerformClick()
                                        End Sub
        ' The ride form asks which method to use first, but the trainer form opens the heart-rate
        ' popup directly. So only the ride's clicks queue a Which Method answer, and answers under
        ' one caption are used in the order queued.
        Using d As New DialogDriver
            d.Answer("Which Method to Compute Calories", Sub(f) DirectCast(f, frmWhichCalories).btnAvgHR.PerformClick())
            d.Answer("Calories Burned Based on Average Heart Rate", answer)
            ride.btnCalories.PerformClick()
            d.Answer("Calories Burned Based on Average Heart Rate", answer)
            trainer.btnCalories.PerformClick()
            ' Closed again with no compute, the popup leaves the calories as they were.
            d.Answer("Which Method to Compute Calories", Sub(f) DirectCast(f, frmWhichCalories).btnAvgHR.PerformClick())
            d.Answer("Calories Burned Based on Average Heart Rate", Sub(f) DirectCast(f, frmCaloriesHR).btnDone.PerformClick())
            ride.btnCalories.PerformClick()
            d.Answer("Calories Burned Based on Average Heart Rate", Sub(f) DirectCast(f, frmCaloriesHR).btnDone.PerformClick())
            trainer.btnCalories.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.Equal({"1 00 00 Male 150", "00 45 00 Male 150"}, shown)
        Assert.Equal("910", ride.txtCalories.Text)
        Assert.Equal("683", trainer.txtCalories.Text)
        ride.Close()
        trainer.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' 15 miles at 15 an hour, 170 lb on 30 lb of bike: 673 calories.
    ''' </summary>
    <Fact>
    Public Sub CaloriesFromRideAttributesFillTheRideForm()
        Dim start As frmStart = StartWithEveryOption()
        Dim ride As New frmEnterRide With {.bRoad = True}
        ride.Show()
        ' Fill sets the date and the named boxes. A distance of 15 over one hour gives the 15.00
        ' average that the popup shows.
        Fill(ride, #7/1/2024#, New Dictionary(Of String, String) From {{"txtDistance", "15"}, {"txtHH", "1"}})
        Dim shown As String = Nothing, computed As String = Nothing
        Using d As New DialogDriver
            d.Answer("Which Method to Compute Calories", Sub(f) DirectCast(f, frmWhichCalories).btnRideAttributes.PerformClick())
            d.Answer("Calories Burned Based on Ride Information", Sub(f)
                                                                      Dim c As frmCaloriesRide = DirectCast(f, frmCaloriesRide)
                                                                      shown = String.Join(" ", c.txtTime.Text, c.txtDistance.Text, c.txtAvgSpeed.Text)
                                                                      c.txtWeight.Text = "170"
                                                                      c.txtBikeWeight.Text = "30"
                                                                      c.btnCompute.PerformClick()
                                                                      computed = c.lblCalories.Text
                                                                      c.btnDone.PerformClick()
                                                                  End Sub)
            ride.btnCalories.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        ' The time arrives in minutes with three decimals, the distance as typed, and the speed
        ' with two decimals.
        Assert.Equal("60.000 15 15.00", shown)
        Assert.Equal("673", computed)
        Assert.Equal("673", ride.txtCalories.Text)
        ride.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' In metric the fat burned is in kilograms, at 3500 calories a pound: 911 calories (male,
    ''' 40, 80 kg, an hour at 150) and 673 (the ride above).
    ''' </summary>
    <Fact>
    Public Sub CaloriesInMetricBurnFatInKilograms()
        ' The option is switched to metric before the popups are made, so weight is read as
        ' kilograms.
        StartForm().cOptions.Imperial = False
        Using c As New frmCaloriesHR
            c.Show()
            c.cmbGender.Text = "Male"
            c.txtHH.Text = "1"
            c.txtAvgHR.Text = "150"
            c.txtAge.Text = "40"
            c.txtWeight.Text = "80"
            c.btnCompute.PerformClick()
            ' 80 kg is close to 176 lb, so 911 sits near the imperial test's 910. 911 ÷ 3500 =
            ' 0.260 lb of fat, or 0.118 kg, shown as 0.12.
            Assert.Equal("911", c.lblCalTotal.Text)
            Assert.Equal("0.12", c.lblFat.Text)
            ' A woman's weight lowers the rate: (-20.4022 + 67.08 - 10.104 + 2.96) / 4.184.
            c.cmbGender.Text = "Female"
            c.btnCompute.PerformClick()
            Assert.Equal("9.449", c.lblCalMin.Text)
        End Using
        Using c As New frmCaloriesRide
            c.Show()
            c.txtTime.Text = "60"
            c.txtDistance.Text = "15"
            c.txtAvgSpeed.Text = "15"
            c.txtWeight.Text = "170"
            c.txtBikeWeight.Text = "30"
            ' 673 ÷ 3500 = 0.192 lb of fat, or 0.087 kg, shown as 0.09 kg.
            c.btnCompute.PerformClick()
            Assert.Equal("0.09 kg", c.lblFat.Text)
            ' A zero speed, which the ride time is divided by, counts as missing.
            c.txtAvgSpeed.Text = "0"
            ClickAnswering(c.btnCompute, "Problem")
        End Using
    End Sub

    ''' <summary>
    ''' A quarter of the time over 90% and half between 80% and 90%. The trainer keeps the zone
    ''' times with the session and shows them again when it is edited.
    ''' </summary>
    <Fact>
    Public Sub HeartRateZonesFillTheRideAndTrainerForms()
        Dim start As frmStart = StartWithEveryOption()
        Dim ride As New frmEnterRide With {.bRoad = True}
        ride.Show()
        ' One hour on the ride form: 15 minutes over 90% is 25%, 30 minutes between 80% and 90% is
        ' 50%, and the remaining 15 minutes are 25%.
        ride.txtHH.Text = "1"
        Dim shown As New List(Of String)
        Using d As New DialogDriver
            d.Answer("Enter Heart Rate Information", Sub(f)
                                                         Dim h As frmHR = DirectCast(f, frmHR)
                                                         shown.Add(String.Join(" ", h.txtHH.Text, h.txtMM.Text, h.txtSS.Text))
                                                         h.txt90MM.Text = "15"
                                                         h.txt80MM.Text = "30"
                                                         h.txtAvgHR.Text = "150"
                                                         h.txtMaxHR.Text = "180"
                                                         h.btnOK.PerformClick()
                                                     End Sub)
            ' OK on the popup writes the three shares with one decimal, plus the average and
            ' maximum, into the ride form.
            ride.btnHR.PerformClick()
            Assert.Equal("25.0 50.0 25.0 150 180", String.Join(" ", ride.txtHR90.Text, ride.txtHR80.Text, ride.txtHRlt80.Text, ride.txtHRAvg.Text, ride.txtHRMax.Text))

            ' A session added from the log opens the session form. Its HR button opens the next
            ' queued heart-rate answer, and its OK saves the session.
            Dim log As New frmBrowseTrainer
            log.Show()
            d.Answer("Add/Edit Trainer Session", Sub(f)
                                                     Dim t As frmEnterTrainer = DirectCast(f, frmEnterTrainer)
                                                     ' 40 minutes: 10 ÷ 40 = 25% and 20 ÷ 40 = 50%.
                                                     Fill(t, #3/1/2024#, New Dictionary(Of String, String) From {{"txtDistance", "12"}, {"txtMM", "40"}})
                                                     t.btnHR.PerformClick()
                                                     t.btnOK.PerformClick()
                                                 End Sub)
            d.Answer("Enter Heart Rate Information", Sub(f)
                                                         Dim h As frmHR = DirectCast(f, frmHR)
                                                         shown.Add(String.Join(" ", h.txtHH.Text, h.txtMM.Text, h.txtSS.Text))
                                                         h.txt90MM.Text = "10"
                                                         h.txt80MM.Text = "20"
                                                         h.btnOK.PerformClick()
                                                     End Sub)
            log.btnAdd.PerformClick()
            ' Edit reopens the saved session. Its HR popup shows the stored minutes and
            ' percentages, and both windows are cancelled so nothing changes.
            d.Answer("Add/Edit Trainer Session", Sub(f)
                                                     DirectCast(f, frmEnterTrainer).btnHR.PerformClick()
                                                     DirectCast(f, frmEnterTrainer).btnCancel.PerformClick()
                                                 End Sub)
            d.Answer("Enter Heart Rate Information", Sub(f)
                                                         Dim h As frmHR = DirectCast(f, frmHR)
                                                         shown.Add(String.Join(" ", h.txt90HH.Text, h.txt90MM.Text, h.txt80HH.Text, h.txt80MM.Text, h.txt90Perc.Text, h.txt80Perc.Text, h.txtLT80Perc.Text))
                                                         h.btnCancel.PerformClick()
                                                     End Sub)
            log.btnEdit.PerformClick()
            Assert.Equal(0, d.Pending)
            log.Close()
        End Using
        Assert.Equal({"1 00 00", "00 40 00", "0 10 0 20 25.0% 50.0% 25.0%"}, shown)
        ' The database keeps the zone shares as whole numbers, while the forms show one decimal.
        Assert.Equal("25 50 25", String.Join(" ", Sql("SELECT hr90 FROM trainers"), Sql("SELECT hr80 FROM trainers"), Sql("SELECT hrLT80 FROM trainers")))
        ride.Close()
        start.Close()
    End Sub

    <Fact>
    Public Sub RoutesAreAddedEditedSelectedIntoARideAndDeleted()
        Dim start As frmStart = StartWithEveryOption()
        Dim ride As New frmEnterRide With {.bRoad = True}
        ride.Show()
        ' left starts at −1, so a delete handler that never ran would fail the check below.
        Dim loaded As String = Nothing, left As Integer = -1
        Using d As New DialogDriver
            ' One browse answer drives a whole round. Add and Edit each open Maintain Routes,
            ' answered in queue order, and the last Select returns the route to the ride form.
            d.Answer("Browse Saved Routes", Sub(f)
                                                Dim b As frmBrowseRoutes = DirectCast(f, frmBrowseRoutes)
                                                ' Select with no routes yet selects nothing.
                                                b.btnSelect.PerformClick()
                                                b.btnAdd.PerformClick()
                                                b.btnEdit.PerformClick()
                                                b.btnSelect.PerformClick()
                                            End Sub)
            d.Answer("Maintain Routes", Sub(f)
                                            Dim r As frmRoutes = DirectCast(f, frmRoutes)
                                            r.dtDateAdded.Value = #4/1/2024#
                                            r.txtMiles.Text = "12.5"
                                            r.txtRoute.Text = "Lake loop"
                                            r.btnSave.PerformClick()
                                        End Sub)
            d.Answer("Maintain Routes", Sub(f)
                                            Dim r As frmRoutes = DirectCast(f, frmRoutes)
                                            ' The edit form loads the saved row back, so loaded
                                            ' shows what was stored by the add.
                                            loaded = String.Join(" ", r.dtDateAdded.Value.ToString("yyyy-MM-dd"), r.txtMiles.Text, r.txtRoute.Text)
                                            r.txtMiles.Text = "14.5"
                                            r.txtRoute.Text = "Lake loop long"
                                            r.btnSave.PerformClick()
                                        End Sub)
            ride.btnRoute.PerformClick()
            Assert.Equal("2024-04-01 12.5 Lake loop", loaded)
            Assert.Equal(14.5, Sql("SELECT Miles FROM tblRoutes WHERE Route = 'Lake loop long'"))
            Assert.Equal("Lake loop long", ride.txtRoute.Text)

            d.Answer("Browse Saved Routes", Sub(f)
                                                Dim b As frmBrowseRoutes = DirectCast(f, frmBrowseRoutes)
                                                ' One delete leaves no rows, which shows the edit
                                                ' replaced the added route rather than adding a
                                                ' second one.
                                                b.btnDelete.PerformClick()
                                                left = b.dgvRoutes.RowCount
                                                ' Cancel leaves the ride form's route as it was,
                                                ' even though the route no longer exists in the
                                                ' table.
                                                b.btnCancel.PerformClick()
                                            End Sub)
            ride.btnRoute.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.Equal(0, left)
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM tblRoutes"))
        Assert.Equal("Lake loop long", ride.txtRoute.Text)
        ride.Close()
        start.Close()
    End Sub

    ''' <summary>
    ''' The text and pdfinfo's report of each PDF that the printer wrote (in ~/PDF) since the given
    ''' time holding the tag, in the order of their jobs; waits up to a minute for the given number.
    ''' </summary>
    Private Function PrintJobs(ByVal sTag As String, ByVal since As DateTime, ByVal iCount As Integer) As List(Of String())
        ' The PDFs are looked for in the PDF folder of the user's home.
        Dim sDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim files As New List(Of String)
        Dim limit As DateTime = DateTime.Now.AddSeconds(60)
        ' It sleeps before each look so a job has time to be written. Files are kept if written no
        ' earlier than a second before since, which allows for coarse file times, and if their
        ' text holds the tag. The loop stops at iCount files or after 60 seconds, returning
        ' whatever it has.
        Do
            Threading.Thread.Sleep(1000)
            If Directory.Exists(sDir) Then
                files = Directory.GetFiles(sDir, "*.pdf").Where(Function(s) File.GetLastWriteTime(s) >= since.AddSeconds(-1) AndAlso Run("pdftotext", s, "-").Contains(sTag)).ToList()
            End If
        Loop Until files.Count >= iCount OrElse DateTime.Now > limit
        ' The printer takes one job at a time, so the files are written in the order of the jobs.
        Return files.OrderBy(Function(s) File.GetLastWriteTimeUtc(s)).Select(Function(s) {Run("pdftotext", "-layout", s, "-"), Run("pdfinfo", s)}).ToList()
    End Function

    Private Function Run(ByVal sProgram As String, ByVal ParamArray args() As String) As String
        ' Each argument is wrapped in quotes, so a path with spaces stays one argument.
        Dim info As New ProcessStartInfo(sProgram, String.Join(" ", args.Select(Function(a) """" & a & """"))) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            ' Standard output is read to the end before waiting, so a large output cannot fill the
            ' pipe and stall the child while the parent waits.
            Dim s As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return s
        End Using
    End Function

End Class
