Imports System.IO

''' <summary>
''' J14 to J20: the calculators of the Goodies menu.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' Shows a new calculator window, with the program's main window set to imperial or metric
    ''' units first, as the calculators read them from frmStart.cOptions.
    ''' </summary>
    Private Shared Function Open(Of T As {Form, New})(Optional ByVal bImperial As Boolean = True) As T
        ' Setting the option before the form is made means the new form already sees the chosen
        ' units while it is built and loaded. Show raises Load, so the form is fully set up when
        ' it is returned. The caller owns the form and disposes it through Using.
        StartForm().cOptions.Imperial = bImperial
        Dim frm As New T
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub RateTimeDistanceAnswersEachQuestion()
        ' Rate mode hides the second box and asks for a distance and a time. 20 miles in 40
        ' minutes is 20 ÷ (40/60) = 30 mph, shown with two decimals.
        Using frm As frmRTD = Open(Of frmRTD)()
            frm.btnRate.PerformClick()
            Assert.False(frm.txt2.Visible)
            frm.txt1.Text = "20"
            frm.txtMM.Text = "40"
            frm.btnCompute.PerformClick()
            Assert.Equal("You must ride at 30.00 miles per hour", frm.lblAnswer.Text)

            ' Changing mode clears the entry box and hides the previous answer, so a stale result
            ' never sits beside new inputs. Then 30 miles at 20 mph takes 30 ÷ 20 = 1.5 hours,
            ' written as 01:30:00.
            frm.btnTime.PerformClick()
            Assert.Equal("", frm.txt1.Text)
            Assert.False(frm.lblAnswer.Visible)
            frm.txt1.Text = "30"
            frm.txt2.Text = "20"
            frm.btnCompute.PerformClick()
            Assert.Equal("You must ride for 01:30:00 (time in hh:mm:ss)", frm.lblAnswer.Text)

            ' Distance is speed times time: 15 mph for 1 h 30 min gives 15 × 1.5 = 22.5 miles.
            frm.btnDistance.PerformClick()
            frm.txt1.Text = "15"
            frm.txtHH.Text = "1"
            frm.txtMM.Text = "30"
            frm.btnCompute.PerformClick()
            Assert.Equal("You will travel 22.50 miles.", frm.lblAnswer.Text)

            ' ClickAnswering clicks Compute and answers the box captioned Problem that the blank
            ' speed raises.
            frm.txt1.Text = ""
            ClickAnswering(frm.btnCompute, "Problem")
            ' A time box holding other text than a number, and a zero speed, are asked for again.
            frm.txt1.Text = "15"
            frm.txtMM.Text = "3O"
            ClickAnswering(frm.btnCompute, "Problem")
            frm.btnTime.PerformClick()
            frm.txt1.Text = "30"
            frm.txt2.Text = "0"
            ClickAnswering(frm.btnCompute, "Problem")
        End Using
    End Sub

    <Fact>
    Public Sub RateTimeDistanceSpeaksKilometresWhenMetric()
        ' In metric the question and the answer speak of kilometres: 30 km/h for 2 hours is 60.00
        ' km. Only the hour box is filled, so an empty minutes box counts as no minutes.
        Using frm As frmRTD = Open(Of frmRTD)(False)
            frm.btnDistance.PerformClick()
            Assert.Equal("How far will I go at X Kph", frm.lblLine1.Text)
            frm.txt1.Text = "30"
            frm.txtHH.Text = "2"
            frm.btnCompute.PerformClick()
            Assert.Equal("You will travel 60.00 kilometers.", frm.lblAnswer.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GearingTableIsSavedLoadedDeletedAndPrinted()
        ' Each gearing test starts from an empty database, so the saved-bike list and the row
        ' counts below hold exactly.
        NewDatabase()
        Using frm As frmGearing = Open(Of frmGearing)()
            frm.cmbBike.Text = "Road"
            frm.txtWheelSize.Text = "27"
            frm.txtCR1.Text = "53"
            frm.txtCR2.Text = "39"
            frm.txtCR3.Text = "30"
            ' The eleven cog boxes and their tooth counts are paired by index, so the two arrays
            ' must keep the same length and order.
            Dim aCogs() As TextBox = {frm.txtCog1, frm.txtCog2, frm.txtCog3, frm.txtCog4, frm.txtCog5, frm.txtCog6,
                                      frm.txtCog7, frm.txtCog8, frm.txtCog9, frm.txtCog10, frm.txtCog11}
            Dim aTeeth() As String = {"12", "13", "14", "15", "16", "17", "19", "21", "23", "25", "28"}
            For i As Integer = 0 To 10
                aCogs(i).Text = aTeeth(i)
            Next
            ' Gear inches are wheel × chainring ÷ cog. 27 × 53 ÷ 12 = 119.25 shows as 119.3, and
            ' 27 × 39 ÷ 13 = 81.0.
            frm.btnCompute.PerformClick()
            Assert.Equal("119.3", frm.lbl1_1.Text)
            Assert.Equal("81.0", frm.lbl2_2.Text)
            ' The eleventh cog's column is filled for every chainring.
            Assert.Equal("51.1", frm.lbl1_11.Text)
            Assert.Equal("37.6", frm.lbl2_11.Text)
            Assert.Equal("28.9", frm.lbl3_11.Text)
            ' The difference labels match percentage changes. For the chainrings, (39 − 53) ÷ 53 =
            ' −26.4% and (30 − 39) ÷ 39 = −23.1%. For the cogs, 12 ÷ 13 − 1 = −7.7% for the first
            ' step and 25 ÷ 28 − 1 = −10.7% for the tenth.
            Assert.Equal("-26.4", frm.lblCRDiff1.Text)
            Assert.Equal("-23.1", frm.lblCRDiff2.Text)
            Assert.Equal("-7.7", frm.lblCogDiff1.Text)
            Assert.Equal("-10.7", frm.lblCogDiff10.Text)

            ' Save ends in a box captioned Success. The Using then disposes the form before the
            ' stored row is read back.
            ClickAnswering(frm.btnSave, "Success")
        End Using
        ' The expected values are Long because SQLite integers come back as 64-bit values; an
        ' Integer 28 would not compare equal to them.
        Assert.Equal(28L, Sql("SELECT Cog11 FROM tblBikes WHERE bike = ?", "Road"))
        Assert.Equal(30L, Sql("SELECT Chain3 FROM tblBikes WHERE bike = ?", "Road"))

        ' A fresh form loads the saved bikes into the list. Selecting one fills the boxes and the
        ' table, so lbl3_11 shows the earlier 28.9 with no Compute click.
        Using frm As frmGearing = Open(Of frmGearing)()
            Assert.Equal(New Object() {"Road"}, frm.cmbBike.Items.Cast(Of Object).ToArray())
            frm.cmbBike.SelectedIndex = 0
            Assert.Equal("27", frm.txtWheelSize.Text)
            Assert.Equal("28", frm.txtCog11.Text)
            Assert.Equal("28.9", frm.lbl3_11.Text)

            ' Saving under the same name overwrites the row and keeps one entry in the list.
            frm.txtCog11.Text = "32"
            ClickAnswering(frm.btnSave, "Success")
            Assert.Equal(1L, Sql("SELECT COUNT(*) FROM tblBikes"))
            Assert.Equal(32L, Sql("SELECT Cog11 FROM tblBikes WHERE bike = ?", "Road"))
            Assert.Equal(1, frm.cmbBike.Items.Count)

            ' A wheel size that is not a number is asked for again. A save that the database
            ' refuses (as Jet refuses a blank for a number column; here a trigger does) leaves the
            ' stored bike as it was.
            frm.txtWheelSize.Text = "27in"
            ClickAnswering(frm.btnCompute, "Error")
            ' The trigger fires only for an empty WheelSize, so saves that carry a number are
            ' untouched by it.
            Sql("CREATE TRIGGER refuse BEFORE INSERT ON tblBikes WHEN NEW.WheelSize = '' BEGIN SELECT RAISE(ABORT, 'Data type mismatch'); END")
            frm.txtWheelSize.Text = ""
            ' Both boxes are queued in the order they should appear, Error then Problem. Pending
            ' being 0 afterwards shows that the refused save raised both of them.
            Using d As New DialogDriver
                d.Answer("Error", DialogResult.OK)
                d.Answer("Problem", DialogResult.OK)
                frm.btnSave.PerformClick()
                Assert.Equal(0, d.Pending)
            End Using
            Assert.Equal(32L, Sql("SELECT Cog11 FROM tblBikes WHERE bike = ?", "Road"))

            ' Delete asks Confirm first, and answering Yes removes the row. The bike list empties
            ' along with the table.
            Using d As New DialogDriver
                d.Answer("Confirm", DialogResult.Yes)
                d.Answer("Success", DialogResult.OK)
                frm.btnDelete.PerformClick()
                Assert.Equal(0, d.Pending)
            End Using
            Assert.Equal(0L, Sql("SELECT COUNT(*) FROM tblBikes"))
            Assert.Equal(0, frm.cmbBike.Items.Count)

            ' Print goes to the preview here. bPreviewed records that the window was a preview
            ' dialog holding a document. Closing that window ends its ShowDialog, so PerformClick
            ' returns.
            Dim bPreviewed As Boolean = False
            Using d As New DialogDriver
                ' Mono's print preview has no caption, so the step takes the first modal window.
                d.Answer("", Sub(f)
                                 Dim dlg As PrintPreviewDialog = TryCast(f, PrintPreviewDialog)
                                 bPreviewed = dlg IsNot Nothing AndAlso dlg.Document IsNot Nothing
                                 f.Close()
                             End Sub)
                frm.btnPrint.PerformClick()
                Assert.Equal(0, d.Pending)
            End Using
            Assert.True(bPreviewed)
            ' Printing closes the gearing form itself, so it is already disposed before its Using
            ' ends.
            Assert.True(frm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub GearingInMetricShowsMetresOfDevelopment()
        NewDatabase()
        Using frm As frmGearing = Open(Of frmGearing)(False)
            frm.txtWheelSize.Text = "700"
            frm.txtCR1.Text = "53"
            frm.txtCog1.Text = "11"
            ' 700 mm counts as 28 inches, so 28 × 53 ÷ 11 = 134.9 gear inches. π × 134.9 = 423.8
            ' inches travelled per crank turn, which is 10.76 m, shown as 10.8.
            frm.btnCompute.PerformClick()
            ' As Compute Gear Inches shows for 53/11 on a 700 mm wheel.
            Assert.Equal("10.8", frm.lbl1_1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HeartRateZonesFollowTheChosenFormula()
        ' The formula notes lie beside the running program, here the test runner, and the current
        ' folder is another one, as when the program is started from a shortcut.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MaxHR.rtf"), Path.Combine(Application.StartupPath, "MaxHR.rtf"), True)
        ' Starting from an empty database keeps the gender and formula choices at their defaults.
        NewDatabase()
        Using frm As frmHRZoneCalculator = Open(Of frmHRZoneCalculator)()
            ' The gender box starts at Male, and the five maximum labels below depend on it.
            Assert.Equal("Male", frm.cmbGender.Text)
            frm.txtAge.Text = "40"
            frm.txtRHR.Text = "60"
            frm.btnCalc.PerformClick()
            Assert.Equal({"180", "178", "183", "180", "180"},
                         {frm.lblMHR1.Text, frm.lblMHR2.Text, frm.lblMHR3.Text, frm.lblMHR4.Text, frm.lblMHR5.Text})
            ' General: 220 - 40 = 180, working heart rate 180 - 60 = 120.
            Assert.Equal("132", frm.lblWHR60Low.Text)
            Assert.Equal("143", frm.lblWHR60High.Text)
            ' Zones based on working heart rate add the resting rate back: 60 + 0.9 × 120 = 168 at
            ' 90%. Zones based on maximum take a share of 180 alone: 0.6 × 180 = 108.
            Assert.Equal("168", frm.lblWHR90Low.Text)
            Assert.Equal("108", frm.lblMax60Low.Text)
            Assert.Equal("160", frm.lblMax80High.Text)
            Assert.Equal("180", frm.lblMax90High.Text)

            ' Checking another formula recomputes at once, with no Calc click. Miller's maximum is
            ' 183, so 60% of the working rate is 60 + 0.6 × 123 = 133.8, shown as 134.
            frm.rbMiller.Checked = True
            Assert.Equal("183", frm.lblMax90High.Text)
            Assert.Equal("134", frm.lblWHR60Low.Text)

            ' Gender counts only once Calc is clicked again. The fifth formula then gives a female
            ' maximum of 172, and choosing UK carries that figure into the zones.
            frm.cmbGender.Text = "Female"
            frm.btnCalc.PerformClick()
            Assert.Equal("172", frm.lblMHR5.Text)
            frm.rbUK.Checked = True
            Assert.Equal("172", frm.lblMax90High.Text)

            ' An age that is not a number is reported, and so is a resting rate cleared before
            ' another formula is chosen.
            frm.txtAge.Text = "4O"
            ClickAnswering(frm.btnCalc, "Problem")
            frm.txtAge.Text = "40"
            frm.txtRHR.Text = ""
            ' Two answers are queued, but Pending < 2 passes whether the formula change reports
            ' the cleared resting rate once or twice.
            Using d As New DialogDriver
                d.Answer("Problem", DialogResult.OK)
                d.Answer("Problem", DialogResult.OK)
                frm.rbLM.Checked = True
                Assert.True(d.Pending < 2)
            End Using
            ' The resting rate is restored so that the manual step below can only complain about
            ' the missing maximum.
            frm.txtRHR.Text = "60"

            ' Manual with no maximum entered is reported.
            Using d As New DialogDriver
                d.Answer("Problem", DialogResult.OK)
                d.Answer("Problem", DialogResult.OK)
                frm.rbManual.Checked = True
                Assert.True(d.Pending < 2)
            End Using
            ' 19O ends in a letter O, so the manual maximum is refused.
            frm.txtMHRManual.Text = "19O"
            ClickAnswering(frm.btnCalc, "Problem")
            frm.txtMHRManual.Text = "190"
            ' A manual maximum of 190 gives a working rate of 130, and 60 + 0.6 × 130 = 138.
            frm.btnCalc.PerformClick()
            Assert.Equal("190", frm.lblMax90High.Text)
            Assert.Equal("138", frm.lblWHR60Low.Text)

            ' The formula notes are read from the copy placed beside the program. The first Done
            ' only hides them; the second closes the form.
            frm.btnFormulas.PerformClick()
            Assert.True(frm.RichTextBox1.Visible)
            Assert.Contains("Londeree and Moeschberger", frm.RichTextBox1.Text)
            frm.btnDone.PerformClick()
            Assert.False(frm.RichTextBox1.Visible)
            Assert.False(frm.IsDisposed)
            frm.btnDone.PerformClick()
            Assert.True(frm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub GearInchesAndDevelopment()
        ' The result group stays hidden until a compute succeeds.
        Using frm As frmComputeGearInches = Open(Of frmComputeGearInches)()
            Assert.False(frm.gbox.Visible)
            frm.txtWheel.Text = "27"
            frm.txtFront.Text = "53"
            frm.txtRear.Text = "13"
            ' 27 × 53 ÷ 13 = 110.08 gear inches. One crank turn travels π × 110.08 = 345.8 inches,
            ' or 9.6 yards.
            frm.btnCompute.PerformClick()
            Assert.True(frm.gbox.Visible)
            Assert.Equal("110.1", frm.lblGI.Text)
            Assert.Equal("Yards of Developement", frm.lbl2.Text)
            Assert.Equal("9.6", frm.lblMD.Text)

            ' Over 200 is millimetres: 700 mm is taken as 28 inches.
            frm.txtWheel.Text = "700"
            ' 28 × 53 ÷ 13 = 114.15, shown as 114.2.
            frm.btnCompute.PerformClick()
            Assert.Equal("114.2", frm.lblGI.Text)

            ' A blank cog, a zero cog (the divisor) and a wheel size containing letters each raise
            ' Problem.
            frm.txtRear.Text = ""
            ClickAnswering(frm.btnCompute, "Problem")
            frm.txtRear.Text = "0"
            ClickAnswering(frm.btnCompute, "Problem")
            frm.txtRear.Text = "13"
            frm.txtWheel.Text = "27in"
            ClickAnswering(frm.btnCompute, "Problem")
        End Using
        Using frm As frmComputeGearInches = Open(Of frmComputeGearInches)(False)
            frm.txtWheel.Text = "27"
            frm.txtFront.Text = "53"
            frm.txtRear.Text = "13"
            ' In metric the same 345.8 inches per turn are 8.78 metres, shown as 8.8.
            frm.btnCompute.PerformClick()
            Assert.Equal("Meters of Developement", frm.lbl2.Text)
            Assert.Equal("8.8", frm.lblMD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CadenceAndGearInchesGiveSpeed()
        ' With cadence and gear inches given, the speed is 90 × π × 70 = 19,792 inches a minute.
        ' Times 60 and divided by 63,360 inches a mile, that is 18.7 mph.
        Using frm As frmCadenceInchesSpeed = Open(Of frmCadenceInchesSpeed)()
            Assert.Equal("Speed (mph)", frm.lblSpeed.Text)
            frm.txtCadence.Text = "90"
            frm.txtInches.Text = "70"
            frm.btnCompute.PerformClick()
            Assert.Equal("18.7", frm.txtSpeed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GearInchesAndKilometresPerHourGiveCadence()
        ' Gear inches and speed give cadence. 30.2 km/h is 503.3 m a minute, and one turn of 70
        ' gear inches travels 5.585 m, so the cadence is about 90.
        Using frm As frmCadenceInchesSpeed = Open(Of frmCadenceInchesSpeed)(False)
            Assert.Equal("Speed (km/h)", frm.lblSpeed.Text)
            frm.txtInches.Text = "70"
            frm.txtSpeed.Text = "30.2"
            frm.btnCompute.PerformClick()
            Assert.Equal("90", frm.txtCadence.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CadenceAndSpeedGiveGearInches()
        ' Cadence and speed give gear inches. 20 mph is 21,120 inches a minute; divided by 90
        ' turns and by π, that is 74.7.
        Using frm As frmCadenceInchesSpeed = Open(Of frmCadenceInchesSpeed)()
            frm.txtCadence.Text = "90"
            frm.txtSpeed.Text = "20"
            frm.btnCompute.PerformClick()
            Assert.Equal("74.7", frm.txtInches.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CadenceInchesSpeedReportsASecondBlank()
        ' With two of the three boxes blank, the form reports a problem and fills in neither of
        ' the blank boxes.
        Using frm As frmCadenceInchesSpeed = Open(Of frmCadenceInchesSpeed)()
            frm.txtCadence.Text = "90"
            ClickAnswering(frm.btnCompute, "Problem")
            Assert.Equal("", frm.txtInches.Text)
            Assert.Equal("", frm.txtSpeed.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConversionsEachWay()
        Using frm As frmConversions = Open(Of frmConversions)()
            ' Each case holds the mode button, the input, the expected unit label and the expected
            ' answer. For example, 20 mph × 1.609344 = 32.187 km/h, and the reverse button turns
            ' 40 km/h into 24.855 mph.
            Dim aCases() As Tuple(Of Button, String, String, String) = {
                Tuple.Create(frm.btnIn2MM, "2", "Millimeters", "50.8"),
                Tuple.Create(frm.btnIn2Cm, "2", "Centimeters", "5.08"),
                Tuple.Create(frm.btnMi2Km, "1", "Kilometers", "1.609"),
                Tuple.Create(frm.btnMPH2KPH, "20", "Kilometers Per Hour", "32.187"),
                Tuple.Create(frm.btnF2C, "212", "Degrees Celcius", "100"),
                Tuple.Create(frm.btnFP2NM, "10", "Newtons/Meter", "13.558"),
                Tuple.Create(frm.btnMM2In, "700", "Inches", "27.559"),
                Tuple.Create(frm.btnCm2In, "10", "Inches", "3.937"),
                Tuple.Create(frm.btnKm2Mi, "10", "Miles", "6.214"),
                Tuple.Create(frm.btnKPH2MPH, "40", "Miles Per Hour", "24.855"),
                Tuple.Create(frm.btnC2F, "100", "Degrees Farenheit", "212"),
                Tuple.Create(frm.btnNM2FP, "13.558", "Foot Pounds", "10")}
            ' Every mode button hides the answer box again, so its reappearing after Compute shows
            ' that this case produced a result.
            For Each c In aCases
                c.Item1.PerformClick()
                Assert.False(frm.txt2.Visible)
                frm.txt1.Text = c.Item2
                frm.btnCompute.PerformClick()
                Assert.Equal(c.Item3, frm.lbl2.Text)
                Assert.Equal(c.Item4, frm.txt2.Text)
                Assert.True(frm.txt2.Visible)
            Next

            ' A word instead of a number raises a box captioned Error here, not Problem.
            frm.txt1.Text = "ten"
            ClickAnswering(frm.btnCompute, "Error")
        End Using
    End Sub

    <Fact>
    Public Sub HeatIndexInFahrenheitAndCelsius()
        Using frm As frmHeatIndex = Open(Of frmHeatIndex)()
            frm.txtTemp.Text = "90"
            frm.txtHum.Text = "50"
            frm.btnCompute.PerformClick()
            ' 90 °F at 50% humidity reads as 94.6 °F. Editing the humidity clears the label, so a
            ' figure never outlives its inputs.
            Assert.Equal("94.6", frm.lblHI.Text)
            frm.txtHum.Text = "55"
            Assert.Equal("", frm.lblHI.Text)

            ' Below 80 F the answer is still given, with a warning.
            frm.txtTemp.Text = "70"
            frm.txtHum.Text = "50"
            ClickAnswering(frm.btnCompute, "Problem")
            Assert.Equal("76.9", frm.lblHI.Text)

            ' A blank temperature is reported and leaves no figure.
            frm.txtTemp.Text = ""
            ClickAnswering(frm.btnCompute, "Problem")
            Assert.Equal("", frm.lblHI.Text)
        End Using
        ' 35 C is 95 F, which at 50% feels like 105.2 F, or 40.7 C.
        Using frm As frmHeatIndex = Open(Of frmHeatIndex)(False)
            frm.txtTemp.Text = "35"
            frm.txtHum.Text = "50"
            frm.btnCompute.PerformClick()
            Assert.Equal("40.7", frm.lblHI.Text)
        End Using
    End Sub

End Class
