' Main menu form that loads the display options when it opens and then launches the log, totals,
' graph, calculator and maintenance forms from menu items and matching buttons. On Load it checks
' the initialized flag in tblWhat2Show and sends the user to frmOptions first if setup was never
' done. After that it copies the first row of tblWhat2Show into cOptions. Road and mountain
' variants of the same form share one class and are told apart by setting bRoad before showing it.
' A menu item also compacts bikelog.mdb beside the executable by writing a new file and swapping
' it in.
Imports System.Data.OleDb
Public Class frmStart
    ''' <summary>
    ''' Holds the display switches read from tblWhat2Show; public so they can be read through this
    ''' form instance. They are filled only in Load, so options changed later through the setup menu
    ''' are not reloaded here.
    ''' </summary>
    Public cOptions As clsOptions = New clsOptions
    ''' <summary>
    ''' Initialized flag, taken from the database or from frmOptions after setup; when already True,
    ''' Load skips the check query.
    ''' </summary>
    Dim bInit As Boolean = False
    Private Sub frmStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Opens with display options set
        Dim cn As New OleDbConnection(My.Settings.conn)
        Dim cmd As New OleDb.OleDbCommand
        cmd.Connection = cn
        Dim rdr As OleDbDataReader
        'Test for initialized
        If Not bInit Then
            'must test for initialization
            cn.Open()
            cmd.CommandText = "SELECT initialized FROM tblWhat2Show;"
            ' ExecuteScalar returns the first column of the first row; an empty table gives
            ' Nothing, which Convert.ToBoolean turns into False, so setup is demanded.
            bInit = Convert.ToBoolean(cmd.ExecuteScalar)
            cn.Close()
            If Not bInit Then
                MessageBox.Show("System has not been set up yet.  Going there now.", "Set up required", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim frm As New frmOptions
                frm.ShowDialog()
                ' Cancelling setup leaves Load early, before any options are read, so cOptions
                ' keeps the values it was constructed with.
                If frm.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
                ' The flag now comes from frmOptions, but the read below runs whatever value it
                ' holds.
                bInit = frm.bInit
            End If
        End If
        'Now can be initialized
        cn.Open()
        cmd.CommandText = "SELECT * FROM tblWhat2Show"
        rdr = cmd.ExecuteReader()
        ' Only the first row is used; each field is read by column name and converted late-bound
        ' to the type of the matching cOptions property on assignment.
        rdr.Read()
        cOptions.Imperial = rdr("Imperial")
        cOptions.Gender = rdr("Gender")
        cOptions.Weather = rdr("Weather")
        cOptions.Personal = rdr("Personal")
        cOptions.Terrain = rdr("Terrain")
        cOptions.Power = rdr("Power")
        cOptions.Cadence = rdr("Cadence")
        cOptions.HeartRate = rdr("HeartRate")
        cOptions.Bike = rdr("Bike")
        cOptions.Calories = rdr("Calories")
        cOptions.Route = rdr("Route")
        cOptions.Notes = rdr("Notes")

        ' The reader is closed before the connection it uses.
        rdr.Close()
        cn.Close()
    End Sub

    Private Sub SetupBikeLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupBikeLogToolStripMenuItem.Click
        'Calls the options screen
        Dim frm As New frmOptions
        frm.ShowDialog()
        ' ShowDialog blocks until the options form is dismissed; Close then releases it. Modal
        ' forms in this class follow this show-then-close pattern, while forms opened with Show
        ' return at once and stay open alongside this one.
        frm.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'quits the program
        Me.Close()
        End
    End Sub

    Private Sub EnterARideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterARideToolStripMenuItem.Click
        'Enter a road riding log item
        Dim frm As New frmBrowseRoad
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub EnterARideToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterARideToolStripMenuItem1.Click
        'Enter a mountain riding log item
        Dim frm As New frmBrowseMountain
        ' Unlike the road log, the mountain log opens modeless, so several can be open at once.
        frm.Show()
    End Sub

    Private Sub AboutTheToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutTheToolStripMenuItem.Click
        'Shows the about screen
        Dim frm As New frmAbout
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub LogTotalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogTotalsToolStripMenuItem.Click
        'shows ride totals (Road)
        Dim frm As New frmRideTotals
        ' bRoad must be set before Show, because it chooses road (True) or mountain (False) data
        ' for the shared totals form.
        frm.bRoad = True
        frm.Show()
    End Sub

    Private Sub LogTotalsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogTotalsToolStripMenuItem1.Click
        'Shows ride totals (Mount)
        Dim frm As New frmRideTotals
        frm.bRoad = False
        frm.Show()
    End Sub

    Private Sub MileageByYearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MileageByYearToolStripMenuItem.Click
        'shows mileage by year (road)
        Dim frm As New frmMilesByYear1
        frm.bRoad = True

        frm.Show()
    End Sub

    Private Sub MileageByYearToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MileageByYearToolStripMenuItem1.Click
        'Show mileage by year (Mountain)
        Dim frm As New frmMilesByYear1
        ' Same form as the road mileage item, switched to mountain data by bRoad = False.
        frm.bRoad = False
        frm.Show()
    End Sub

    Private Sub GraphRidesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphRidesToolStripMenuItem1.Click
        'Show the MountainGraph
        Dim frm As New frmStats1
        ' Graphs are modal, so the menu is blocked until the graph form closes.
        frm.bRoad = False
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub GraphRidesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GraphRidesToolStripMenuItem.Click
        'show the graphs
        Dim frm As New frmStats1
        frm.bRoad = True
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub EnterATrainerSessionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterATrainerSessionToolStripMenuItem.Click
        'enter a trainer session
        Dim frm As New frmBrowseTrainer
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub EnterPersonalInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterPersonalInformationToolStripMenuItem.Click
        'Enter personal information
        Dim frm As New frmBrowsePersonal
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Enter exercise information
        Dim frm As New frmExerciseTotals
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub RateTimeDistanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RateTimeDistanceToolStripMenuItem.Click
        'Run the Rate * Time = Distance code
        Dim frm As New frmRTD
        frm.Show()
    End Sub

    Private Sub HeartRateCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeartRateCalculatorToolStripMenuItem.Click
        'Calculate the Heart Rate Zones
        Dim frm As New frmHRZoneCalculator
        frm.Show()
    End Sub

    Private Sub ComputeGearInchesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputeGearInchesToolStripMenuItem.Click
        'Compute Gear Inches
        Dim frm As New frmComputeGearInches
        frm.Show()
    End Sub

    Private Sub CadenceInchesSpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadenceInchesSpeedToolStripMenuItem.Click
        'compute cadence, gears and speed
        Dim frm As New frmCadenceInchesSpeed
        frm.Show()
    End Sub

    Private Sub EnglishMetricConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishMetricConversionsToolStripMenuItem.Click
        'Show the unit conversions
        Dim frm As New frmConversions
        frm.Show()
    End Sub

    Private Sub TempuratureHumidityIndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempuratureHumidityIndexToolStripMenuItem.Click
        'calculates the heat index
        Dim frm As New frmHeatIndex
        frm.Show()
    End Sub

    Private Sub CalorieCalculatorUsingAvgHeartRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalorieCalculatorUsingAvgHeartRateToolStripMenuItem.Click
        'Calculate # of calories
        Dim frm As New frmCaloriesHR
        frm.Show()
    End Sub

    Private Sub BicycleGearingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BicycleGearingToolStripMenuItem.Click
        'calculate gears
        Dim frm As New frmGearing
        frm.Show()
    End Sub

    Private Sub CompactDataBaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompactDataBaseToolStripMenuItem.Click
        'Compacts the bikelog.mdb database
        Dim sWarn As String
        sWarn = "This will compact and repair the bicycle log database.  "
        sWarn &= "Please ensure no other windows are open in the program." & vbCrLf & vbCrLf
        sWarn &= "Do you want to proceed now?"
        ' Answering No leaves before any file is touched.
        If MessageBox.Show(sWarn, "Proceed", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No _
            Then Exit Sub

        ' The database is expected in the executable's folder, not in the path held in
        ' My.Settings.conn.
        Dim strpath As String = Application.StartupPath
        Dim strProvider As String
        ' The prefix ends with a backslash so a bare file name can be appended to build both the
        ' source and destination connection strings.
        strProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strpath & "\"
        Try
            Dim objJetEngine As JRO.JetEngine = New JRO.JetEngineClass
            ' JRO compacts into a separate file; Engine Type=5 selects the Jet 4.0 format for the
            ' new file. The compaction needs exclusive access, hence the warning to close other
            ' windows first.
            objJetEngine.CompactDatabase(strProvider & "bikelog.mdb", strProvider & "bikelogNew.mdb;Jet OLEDB:Engine Type=5")
            ' The original is deleted only after compaction succeeds, then the new file takes its
            ' name. If Kill fails, the original stays in place and the new file remains beside it.
            Kill(strpath & "\bikelog.mdb")
            Rename(strpath & "\bikelogNew.mdb", strpath & "\bikelog.mdb")
            MessageBox.Show("Finished compacting and repairing the bikelog.mdb database.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any failure in compacting, deleting or renaming lands here; the exception itself is
            ' not passed on.
            eMess("Error compacting the database")
        End Try

    End Sub

    ''' <summary>
    ''' The buttons repeat the menu items and open the same forms with the same modal or modeless
    ''' choice, except About.
    ''' </summary>
    Private Sub btnRoadLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoadLog.Click
        'Enter a road riding log item
        Dim frm As New frmBrowseRoad
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnRoadTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoadTotals.Click
        'shows ride totals (Road)
        Dim frm As New frmRideTotals
        ' Totals for road rides, the same as the road totals menu item.
        frm.bRoad = True

        frm.Show()
    End Sub

    Private Sub btnRoadGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoadGraph.Click
        'show the graphs
        Dim frm As New frmStats1
        ' Road graph, opened modally like its menu item.
        frm.bRoad = True
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnRoadMilage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoadMilage.Click
        'shows mileage by year (road)
        Dim frm As New frmMilesByYear1
        ' Mileage by year for road rides.
        frm.bRoad = True

        frm.Show()
    End Sub

    Private Sub btnOffRoadLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffRoadLog.Click
        'Enter a mountain riding log item
        Dim frm As New frmBrowseMountain
        ' Modeless, like the mountain log menu item.
        frm.Show()
    End Sub

    Private Sub btnOffRoadGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffRoadGraph.Click
        'Show the MountainGraph
        Dim frm As New frmStats1
        ' Mountain graph, modal.
        frm.bRoad = False
        frm.ShowDialog()
        frm.Close()
    End Sub
    Private Sub btnOffRoadTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffRoadTotals.Click
        'Shows ride totals (Mount)
        Dim frm As New frmRideTotals
        ' Mountain totals on the shared totals form.
        frm.bRoad = False
        frm.Show()
    End Sub
    Private Sub btnOffRoadMilage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffRoadMilage.Click
        'Show mileage by year (Mountain)
        Dim frm As New frmMilesByYear1
        ' Mountain mileage by year.
        frm.bRoad = False
        frm.Show()
    End Sub

    Private Sub btnTrainerLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrainerLog.Click
        'enter a trainer session
        Dim frm As New frmBrowseTrainer
        ' Modal trainer log; the menu waits until it closes.
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnPersonalLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalLog.Click
        'Enter personal information
        Dim frm As New frmBrowsePersonal
        ' Modal personal-information form.
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnExerciseTotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExerciseTotals.Click
        'Enter exercise information
        Dim frm As New frmExerciseTotals
        ' Modal exercise totals.
        frm.ShowDialog()
        frm.Close()
    End Sub

    Private Sub btnGoodies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoodies.Click
        'Go to the goodies
        Dim frm As New frmGoodiesMenu
        ' Goodies menu opens modeless, leaving this menu usable.
        frm.Show()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'leave program
        Application.Exit()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        'Shows the about screen
        Dim frm As New frmAbout
        ' About opens modeless here but modally from the menu item.
        frm.Show()
    End Sub

End Class
