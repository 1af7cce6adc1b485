''' <summary>
''' J1 to J4: first start, options, compacting, About (Exit ends the process, so it is left to a check by hand).
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub FirstStartOpensSetupAndReadsTheSavedOptionsBack()
        NewDatabase()
        Dim frm As frmStart = StartForm()
        Using d As New DialogDriver
            d.Answer("Set up required", DialogResult.OK)
            d.Answer("Select Bike Log Options", Sub(f)
                                                   Dim o As frmOptions = DirectCast(f, frmOptions)
                                                   o.rbMetric.Checked = True
                                                   o.cbWeather.Checked = True
                                                   o.btnSave.PerformClick()
                                               End Sub)
            frm.Show()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.False(frm.cOptions.Imperial)
        Assert.True(frm.cOptions.Weather)
        Assert.False(frm.cOptions.Notes)
        Assert.True(CBool(Sql("SELECT Initialized FROM tblWhat2Show")))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Starts the program on a new database whose options were saved once, as chosen (or the
    ''' defaults).
    ''' </summary>
    Friend Shared Function StartSetUp(Optional ByVal choose As Action(Of frmOptions) = Nothing) As frmStart
        NewDatabase()
        ' Made first, so the options form starts from the defaults and not from the options an
        ' earlier test left in the main window.
        Dim frm As frmStart = StartForm()
        Dim o As New frmOptions
        o.Show()
        If choose IsNot Nothing Then choose(o)
        o.btnSave.PerformClick()
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub OptionsShowWhatIsStoredAndSaveChangesTheRideEntryForm()
        Dim frm As frmStart = StartSetUp(Sub(o)
                                             o.rbMetric.Checked = True
                                             o.cbWeather.Checked = True
                                         End Sub)
        Dim bShown As Boolean
        Using d As New DialogDriver
            d.Answer("Select Bike Log Options", Sub(f)
                                                   Dim o As frmOptions = DirectCast(f, frmOptions)
                                                   bShown = o.rbMetric.Checked AndAlso o.cbWeather.Checked AndAlso Not o.cbNotes.Checked
                                                   o.cbWeather.Checked = False
                                                   o.cbNotes.Checked = True
                                                   o.btnSave.PerformClick()
                                               End Sub)
            frm.SetupBikeLogToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.True(bShown)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM tblWhat2Show"))
        Assert.False(CBool(Sql("SELECT Imperial FROM tblWhat2Show")))
        Assert.False(CBool(Sql("SELECT Weather FROM tblWhat2Show")))
        Assert.True(CBool(Sql("SELECT Notes FROM tblWhat2Show")))
        Assert.True(frm.cOptions.Notes)
        Assert.False(frm.cOptions.Weather)
        ' The ride entry form, opened as the road log's Add opens it, shows the groups chosen.
        Dim r As New frmEnterRide With {.bRoad = True, .bNewRide = True}
        r.Show()
        Assert.False(r.gbWeather.Visible)
        Assert.True(r.txtNotes.Visible)
        r.Close()
        ' So does the road log's grid.
        Dim g As New frmBrowseRoad
        g.Show()
        Assert.False(g.DataGridView1.Columns("Wind").Visible)
        Assert.True(g.DataGridView1.Columns("Notes").Visible)
        g.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub CancelInOptionsChangesNothing()
        Dim frm As frmStart = StartSetUp()
        Using d As New DialogDriver
            d.Answer("Select Bike Log Options", Sub(f)
                                                   Dim o As frmOptions = DirectCast(f, frmOptions)
                                                   o.rbMetric.Checked = True
                                                   o.cbNotes.Checked = True
                                                   o.btnCancel.PerformClick()
                                               End Sub)
            frm.SetupBikeLogToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.True(CBool(Sql("SELECT Imperial FROM tblWhat2Show")))
        Assert.False(CBool(Sql("SELECT Notes FROM tblWhat2Show")))
        Assert.True(frm.cOptions.Imperial)
        Assert.False(frm.cOptions.Notes)
        frm.Close()
    End Sub

    <Fact>
    Public Sub CompactDataBaseKeepsTheRidesInTheProgramFolder()
        ' The program compacts the bikelog.mdb beside the running program, here the test runner's
        ' folder, so this one test keeps its database there and removes it afterwards. Its Kill and
        ' Rename name the files with backslashes, which Mono takes as separators only with
        ' MONO_IOMAP=all; without it the error box would wait unanswered.
        Assert.Equal("all", Environment.GetEnvironmentVariable("MONO_IOMAP"))
        Dim sDir As String = Application.StartupPath
        Dim sMdb As String = IO.Path.Combine(sDir, "bikelog.mdb")
        Dim sNew As String = IO.Path.Combine(sDir, "bikelogNew.mdb")
        Try
            IO.File.Delete(sMdb)
            IO.File.Delete(sNew)
            Dim frm As frmStart = StartSetUp()
            Environment.CurrentDirectory = sDir
            AppDomain.CurrentDomain.SetData("DataDirectory", sDir)
            Dim o As New frmOptions
            o.Show()
            o.btnSave.PerformClick()
            Sql("INSERT INTO tblLogRoad (RideDate, Distance, AvgSpeed, RideTime) VALUES ('2024-03-04 00:00:00', 20, 16, '01:15:00')")
            Using d As New DialogDriver
                d.Answer("Proceed", DialogResult.Yes)
                d.Answer("Success", DialogResult.OK)
                frm.CompactDataBaseToolStripMenuItem.PerformClick()
                Assert.Equal(0, d.Pending)
            End Using
            Assert.False(IO.File.Exists(sNew))
            Assert.Equal(20.0, Sql("SELECT Distance FROM tblLogRoad WHERE RideDate = '2024-03-04 00:00:00'"))
            frm.Close()
        Finally
            IO.File.Delete(sMdb)
            IO.File.Delete(sNew)
        End Try
    End Sub

    <Fact>
    Public Sub AboutOpensFromTheMenuAndTheButton()
        Dim frm As frmStart = StartSetUp()
        Dim sVersion As String = ""
        Using d As New DialogDriver
            d.Answer("About the Bike Log", Sub(f)
                                              sVersion = DirectCast(f, frmAbout).lblVersion.Text
                                              DirectCast(f, frmAbout).btnOK.PerformClick()
                                          End Sub)
            frm.AboutTheToolStripMenuItem.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.Equal("Version " & GetType(frmAbout).Assembly.GetName().Version.ToString, sVersion)
        ' The button opens it modeless.
        frm.btnAbout.PerformClick()
        Dim a As frmAbout = Application.OpenForms.OfType(Of frmAbout).Single()
        Assert.Equal(sVersion, a.lblVersion.Text)
        a.btnOK.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of frmAbout))
        frm.Close()
    End Sub

End Class
