''' <summary>
''' Shows the mountain-bike ride log in a grid and lets the user add, edit, delete, filter and print
''' rides. Every change is written to the database, either by the frmEnterRide dialog or by a direct
''' OleDb DELETE, and then the grid is reloaded with TblLogMountainTableAdapter.Fill. After each
''' reload, a grid position saved beforehand is used to put the current cell back near the affected
''' row. Columns are shown or hidden from the shared options object on frmStart, and the filter and
''' print actions work only on the rows the grid and its BindingSource already hold.
''' </summary>
Public Class frmBrowseMountain

    Private Sub frmBrowseMountain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Columns are hidden before the fill, so the grid is first drawn with only the
        ' option-enabled groups.
        AdjustColumns()
        Me.TblLogMountainTableAdapter.Fill(Me.OffRoadDataSet.tblLogMountain)


        ' Selects the last row. With exactly one row r is 0, so the test skips it and the grid
        ' keeps its own default selection.
        Dim r As Integer
        r = Me.DataGridView1.RowCount
        r = r - 1
        If r > 0 Then
            Me.DataGridView1.CurrentCell = DataGridView1.Rows(r).Cells(0)
        End If


        ' The 18 pixels leave room for the form's border so the grid fits inside the client area.
        ' The label is placed directly under the grid.
        DataGridView1.Width = Me.Width - 18
        Label1.Top = DataGridView1.Top + DataGridView1.Height

    End Sub

    Private Sub AdjustColumns()

        ' The options object is the one held by frmStart, so the visibility choices follow
        ' whatever settings that form loaded.
        Dim options As clsOptions
        options = frmStart.cOptions


        If options.Weather = False Then
            ' Names are spelled as the designer's columns, case included, as Mono's lookup does
            ' not ignore it.
            Me.DataGridView1.Columns("Wind").Visible = False
            Me.DataGridView1.Columns("Weather").Visible = False
            Me.DataGridView1.Columns("Tempurature").Visible = False
        End If

        ' Each False flag hides its whole group of columns. Nothing here makes a column visible
        ' again, so the designer's defaults apply when a flag is True.
        If options.Personal = False Then
            Me.DataGridView1.Columns("Health").Visible = False
            Me.DataGridView1.Columns("Weight").Visible = False
            Me.DataGridView1.Columns("Effort").Visible = False
            Me.DataGridView1.Columns("RestHr").Visible = False
        End If

        If options.Terrain = False Then
            Me.DataGridView1.Columns("Terrain").Visible = False
            Me.DataGridView1.Columns("Climb").Visible = False
            Me.DataGridView1.Columns("Descent").Visible = False
            Me.DataGridView1.Columns("Altitude").Visible = False
        End If

        If options.Power = False Then
            Me.DataGridView1.Columns("PowerAvg").Visible = False
            Me.DataGridView1.Columns("PowerMax").Visible = False
        End If

        If options.Cadence = False Then
            Me.DataGridView1.Columns("CadenceAvg").Visible = False
            Me.DataGridView1.Columns("CadenceMax").Visible = False
        End If

        If options.HeartRate = False Then
            Me.DataGridView1.Columns("HrAvg").Visible = False
            Me.DataGridView1.Columns("HrMax").Visible = False
            Me.DataGridView1.Columns("Hr90").Visible = False
            Me.DataGridView1.Columns("Hr80").Visible = False
            Me.DataGridView1.Columns("HrLT80").Visible = False
        End If

        If options.Calories = False Then
            Me.DataGridView1.Columns("Calories").Visible = False
        End If

        If options.Bike = False Then
            Me.DataGridView1.Columns("Bike").Visible = False
        End If

        If options.Route = False Then
            Me.DataGridView1.Columns("Route").Visible = False
        End If

        If options.Notes = False Then
            Me.DataGridView1.Columns("Notes").Visible = False
        End If

        'release memory
        options = Nothing

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        REM this code handles the entry of a new ride

        Dim frmEnterRide As New frmEnterRide
        ' ShowDialog's DialogResult is stored as an Integer and compared with the enum values
        ' below.
        Dim status As Integer
        Dim dt As Date

        REM populate frmEnterRide parameters and call it as a dialog

        frmEnterRide.bRoad = False
        frmEnterRide.bNewRide = True
        ' A new ride has no stored record yet, so the dialog's delete button is hidden.
        frmEnterRide.btnDelete.Visible = False
        status = frmEnterRide.ShowDialog()

        REM if status is OK then a new ride was added!  refresh the data from database
        REM and reposition the current cell onto the newly entered row

        If status = DialogResult.OK Then
            ' The date is read before Close because it is the only way to find the new row after
            ' the reload.
            dt = frmEnterRide.dtDate.Value
            frmEnterRide.Close()
            Me.TblLogMountainTableAdapter.Fill(Me.OffRoadDataSet.tblLogMountain)

            Dim r As Integer

            ' Scans from the bottom and stops at the first match, so if several rides share the
            ' date the lowest one in the grid is selected. If none matches, the selection is left
            ' as Fill set it.
            For r = Me.DataGridView1.RowCount - 1 To 0 Step -1
                If Me.DataGridView1.Rows(r).Cells(0).Value = dt Then
                    Me.DataGridView1.CurrentCell = DataGridView1.Rows(r).Cells(0)
                    Exit For
                End If
            Next

        End If

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click


        REM this code handles the editing of an existing ride entry

        Dim frmEnterRide As New frmEnterRide
        Dim status As Integer
        Dim oldrow As DataGridViewRow
        Dim rowIndex As Integer

        REM populate frmEnterRide parameters and call it as a dialog

        frmEnterRide.bRoad = False
        frmEnterRide.bNewRide = False
        oldrow = DataGridView1.CurrentRow
        ' The row position is saved now because Fill rebuilds the rows and the position is needed
        ' afterwards.
        rowIndex = Me.DataGridView1.CurrentCellAddress.Y


        frmEnterRide.dtDate.Value = oldrow.Cells("RideDate").Value
        frmEnterRide.txtDistance.Text = oldrow.Cells("distance").Value
        ' The single ridetime cell is passed to GetHr, GetMin and GetSec to fill the three
        ' separate time boxes.
        frmEnterRide.txtHH.Text = GetHr(oldrow.Cells("ridetime").Value)
        frmEnterRide.txtMM.Text = GetMin(oldrow.Cells("ridetime").Value)
        frmEnterRide.txtSS.Text = GetSec(oldrow.Cells("ridetime").Value)
        ' Distance, avgSpeed and keyorder are assigned without NoNullString, so these cells are
        ' expected to hold values. The optional columns below go through NoNullString.
        frmEnterRide.txtAvgSp.Text = oldrow.Cells("avgSpeed").Value
        frmEnterRide.cmbPurpose.Text = NoNullString(oldrow.Cells("purpose").Value)
        frmEnterRide.txtTemp.Text = NoNullString(oldrow.Cells("Tempurature").Value)
        frmEnterRide.cmbWind.Text = NoNullString(oldrow.Cells("wind").Value)
        frmEnterRide.cmbWeather.Text = NoNullString(oldrow.Cells("weather").Value)
        frmEnterRide.cmbHealth.Text = NoNullString(oldrow.Cells("health").Value)
        frmEnterRide.cmbEffort.Text = NoNullString(oldrow.Cells("effort").Value)
        frmEnterRide.txtWeight.Text = NoNullString(oldrow.Cells("weight").Value)
        frmEnterRide.txtRHR.Text = NoNullString(oldrow.Cells("restHr").Value)
        frmEnterRide.cmbTerrain.Text = NoNullString(oldrow.Cells("terrain").Value)
        frmEnterRide.txtClimbing.Text = NoNullString(oldrow.Cells("climb").Value)
        frmEnterRide.txtDescend.Text = NoNullString(oldrow.Cells("descent").Value)
        frmEnterRide.txtAltitude.Text = NoNullString(oldrow.Cells("altitude").Value)
        frmEnterRide.txtPowerAvg.Text = NoNullString(oldrow.Cells("powerAvg").Value)
        frmEnterRide.txtPowerMax.Text = NoNullString(oldrow.Cells("powerMax").Value)
        frmEnterRide.txtCadenceAvg.Text = NoNullString(oldrow.Cells("cadenceAvg").Value)
        frmEnterRide.txtCadenceMax.Text = NoNullString(oldrow.Cells("cadenceMax").Value)
        frmEnterRide.txtHRAvg.Text = NoNullString(oldrow.Cells("hrAvg").Value)
        frmEnterRide.txtHRMax.Text = NoNullString(oldrow.Cells("hrMax").Value)
        frmEnterRide.txtHR90.Text = NoNullString(oldrow.Cells("hr90").Value)
        frmEnterRide.txtHR80.Text = NoNullString(oldrow.Cells("hr80").Value)
        frmEnterRide.txtHRlt80.Text = NoNullString(oldrow.Cells("hrLT80").Value)
        frmEnterRide.txtHR90Time.Text = NoNullString(oldrow.Cells("hr90time").Value)
        frmEnterRide.txtHR80Time.Text = NoNullString(oldrow.Cells("hr80time").Value)
        frmEnterRide.cmbBike.Text = NoNullString(oldrow.Cells("bike").Value)
        frmEnterRide.txtCalories.Text = NoNullString(oldrow.Cells("calories").Value)
        frmEnterRide.txtRoute.Text = NoNullString(oldrow.Cells("route").Value)
        frmEnterRide.txtNotes.Text = NoNullString(oldrow.Cells("notes").Value)
        ' The key travels with the form. It is the same KeyOrder value the delete handler uses to
        ' pick out the record.
        frmEnterRide.txtKeyNumber.Text = oldrow.Cells("keyorder").Value

        status = frmEnterRide.ShowDialog()

        REM if status is Cancel then user clicked cancel, do nothing
        REM if status is Abort then a ride was deleted
        REM otherwise a ride was edited - refresh the data from database
        REM and reposition the current cell onto the newly altered row

        If status = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Abort means the dialog deleted the ride, so the selection moves to the last row. If the
        ' table is now empty, rowCount is -1 and the exception from Rows(-1) is caught and
        ' ignored.
        If status = DialogResult.Abort Then
            Me.TblLogMountainTableAdapter.Fill(Me.OffRoadDataSet.tblLogMountain)
            Try
                Dim rowCount As Integer = Me.DataGridView1.RowCount - 1
                DataGridView1.CurrentCell = DataGridView1.Rows(rowCount).Cells(0)
            Catch ex As Exception
            End Try
        Else
            Me.TblLogMountainTableAdapter.Fill(Me.OffRoadDataSet.tblLogMountain)
            ' An edit keeps the same grid position, so the row at the saved index is reselected
            ' after the reload.
            DataGridView1.CurrentCell = DataGridView1.Rows(rowIndex).Cells(0)
        End If

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click reuses the edit handler. The clicked cell is already current, so the edit
        ' works on that row.
        btnEdit_Click(sender, e)
    End Sub


    Private Sub btnFilterEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterEntries.Click

        Dim frm As New frmSelect2Dates
        If frm.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Dates are written in invariant culture (month/day/year) between # marks, because that is
        ' the form the BindingSource filter expression parses whatever the user's locale. Both
        ' bounds are inclusive.
        TblLogMountainBindingSource.Filter = "rideDate >= #" & frm.dpBeginDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) & "# and rideDate <= #" & frm.dpEndDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) & "#"
    End Sub

    Private Sub btnRemoveFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFilter.Click
        ' Clearing the filter shows every loaded row again without going back to the database.
        TblLogMountainBindingSource.RemoveFilter()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim rowIndex As Integer
        Dim oldrow As DataGridViewRow
        Dim connmydb As System.Data.OleDb.OleDbConnection
        Dim sqlstring As String

        Dim varResponse As Integer

        varResponse = MessageBox.Show("You are about to delete the highlighted entry.  Are you sure?", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Only an explicit No cancels, because the box offers only Yes and No.
        If varResponse = DialogResult.No Then
            Exit Sub
        End If

        oldrow = DataGridView1.CurrentRow


        rowIndex = Me.DataGridView1.CurrentCellAddress.Y

        ' OleDb uses positional ? parameters, so only the order of the added parameter matters and
        ' its name is ignored.
        sqlstring = "DELETE KeyOrder FROM tblLogMountain WHERE KeyOrder=?"

        connmydb = New System.Data.OleDb.OleDbConnection(My.Settings.conn)
        connmydb.Open()

        Dim iActions As New System.Data.OleDb.OleDbCommand(sqlstring, connmydb)
        iActions.Parameters.AddWithValue("KeyOrder", oldrow.Cells("keyorder").Value)
        iActions.ExecuteNonQuery()

        connmydb.Close()

        ' The grid is reloaded from the database because the delete bypassed the dataset. The
        ' selection then moves to the row just above the deleted one. When the first row was
        ' deleted rowIndex is 0 and the selection is left as Fill set it.
        Me.TblLogMountainTableAdapter.Fill(Me.OffRoadDataSet.tblLogMountain)
        If rowIndex > 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(rowIndex - 1).Cells(0)
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim printbuffer As New Collection
        Dim frm As frmPrintWrapper
        ' Starting at 60 forces a header before the first row. After a header the counter is 3, so
        ' it rises from 3 to 59 as rows are added, giving 57 data rows per page before the next
        ' header.
        Dim numLines As Integer = 60
        Dim firstPage As Boolean = True
        Dim buffer As String


        Dim r As DataGridViewRow
        For Each r In Me.DataGridView1.Rows
            If numLines = 60 Then
                If firstPage = False Then
                    ' A form-feed character separates pages. The firstPage flag keeps one from
                    ' appearing before the first header.
                    printbuffer.Add(Chr(12))
                End If
                firstPage = False
                buffer = " Ride Date    Dist     Time    AvgSp   Purpose"
                printbuffer.Add(buffer)
                buffer = "----------  -------  --------  ------  ---------------"
                printbuffer.Add(buffer)
                numLines = 3
            End If

            ' RSet pads or cuts each field to its header column width: date 10, distance 7, speed
            ' 6. For example, a distance of 12.5 becomes "12.50" padded to "  12.50".
            buffer = RSet(FormatDateTime(r.Cells("rideDate").Value, DateFormat.ShortDate), 10) & "  "
            buffer = buffer & RSet(FormatNumber(r.Cells("distance").Value, 2), 7) & "  "
            ' rideTime is joined with + as it stands, so its cell is expected to hold text already
            ' formatted to fit the 8-character Time column.
            buffer = buffer + (r.Cells("rideTime").Value + "  ")
            buffer = buffer & RSet(FormatNumber(r.Cells("avgSpeed").Value, 2), 6) & "  "
            buffer = buffer & r.Cells("purpose").Value.ToString

            printbuffer.Add(buffer)

            numLines = numLines + 1
        Next

        frm = New frmPrintWrapper
        ' The finished line collection is handed to frmPrintWrapper, which is shown as a modal
        ' dialog for printing.
        frm.LoadText(printbuffer)
        frm.ShowDialog()
        frm.Close()


    End Sub
    Private Sub frmBrowseMountain_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Only the width follows the form on resize. Label1 stays where Load placed it.
        DataGridView1.Width = Me.Width - 18
    End Sub
End Class
