''' <summary>
''' Browses the road-ride log table in a grid, fills it from tblLogRoad through the table adapter,
''' and keeps the current cell on a sensible row after each reload. Adding and editing both go
''' through a frmEnterRide dialog whose DialogResult decides whether the grid is refilled and where
''' the selection lands. Deletion from the navigator runs its own OleDb DELETE and then refills,
''' because the dataset itself is never changed. The start-up options hide unused column groups, a
''' date-range dialog filters the binding source, and printing turns the visible rows into paged
''' fixed-width text lines for frmPrintWrapper.
''' </summary>
Public Class frmBrowseRoad

    Private Sub frmBrowseRoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LastRow As Integer

        'remove columns not being used
        AdjustColumns()
        ' Columns are hidden before the fill, so the hidden state is already set when the rows
        ' arrive.
        Me.TblLogRoadTableAdapter.Fill(Me.RoadDataSet.tblLogRoad)

        'set focus to bottom
        LastRow = Me.DataGridView1.RowCount - 1
        ' A grid with only one row is already at row 0, so only LastRow of 1 or more needs moving;
        ' with no rows LastRow is -1 and Rows(-1) would throw.
        If LastRow > 0 Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(LastRow).Cells(0)
        End If
        ' make the datagridview width = width of the form, set the label position
        Me.DataGridView1.Width = Me.Width - 18
        ' The label is placed just under the grid's bottom edge, and only here; the Resize handler
        ' changes only the width.
        Me.Label1.Top = Me.DataGridView1.Top + Me.DataGridView1.Height
    End Sub

    ''' <summary>
    ''' Each option flag on frmStart.cOptions that is False hides its whole group of grid columns,
    ''' for example Power off hides both PowerAvg and PowerMax. Columns are only ever hidden here,
    ''' never shown again.
    ''' </summary>
    Private Sub AdjustColumns()
        Dim options As clsOptions
        options = frmStart.cOptions
        If Not options.Weather Then
            ' Names must match a column Name from the designer, case included, as Mono's lookup
            ' does not ignore it. A name that matches no column returns Nothing, and setting
            ' Visible on it throws.
            Me.DataGridView1.Columns("Wind").Visible = False
            Me.DataGridView1.Columns("Weather").Visible = False
            Me.DataGridView1.Columns("Tempurature").Visible = False
        End If
        If Not options.Personal Then
            Me.DataGridView1.Columns("Health").Visible = False
            Me.DataGridView1.Columns("Weight").Visible = False
            Me.DataGridView1.Columns("Effort").Visible = False
            Me.DataGridView1.Columns("RestHr").Visible = False
        End If
        If Not options.Terrain Then
            Me.DataGridView1.Columns("Terrain").Visible = False
            Me.DataGridView1.Columns("Climb").Visible = False
            Me.DataGridView1.Columns("Descent").Visible = False
            Me.DataGridView1.Columns("Altitude").Visible = False
        End If
        If Not options.Power Then
            Me.DataGridView1.Columns("PowerAvg").Visible = False
            Me.DataGridView1.Columns("PowerMax").Visible = False
        End If
        If Not options.Cadence Then
            Me.DataGridView1.Columns("CadenceAvg").Visible = False
            Me.DataGridView1.Columns("CadenceMax").Visible = False
        End If
        If Not options.HeartRate Then
            Me.DataGridView1.Columns("HrAvg").Visible = False
            Me.DataGridView1.Columns("HrMax").Visible = False
            Me.DataGridView1.Columns("Hr90").Visible = False
            Me.DataGridView1.Columns("Hr80").Visible = False
            Me.DataGridView1.Columns("HrLT80").Visible = False
        End If
        If Not options.Calories Then
            Me.DataGridView1.Columns("Calories").Visible = False
        End If
        If Not options.Bike Then
            Me.DataGridView1.Columns("Bike").Visible = False
        End If
        If Not options.Route Then
            Me.DataGridView1.Columns("Route").Visible = False
        End If
        If Not options.Notes Then
            Me.DataGridView1.Columns("Notes").Visible = False
        End If
        ' Clearing the local reference does not touch frmStart.cOptions itself.
        options = Nothing
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the entry dialog in road, new-ride mode with Delete hidden, and only refreshes the
    ''' grid when the dialog returns OK.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim frm As frmEnterRide
        Dim rc As Integer
        Dim dt As Date
        Dim I As Integer

        frm = New frmEnterRide
        frm.bRoad = True
        frm.bNewRide = True   'a new ride starts on today's date and is saved with an INSERT
        frm.btnDelete.Visible = False

        rc = frm.ShowDialog()
        If rc = DialogResult.OK Then  'this will be if you did a save because it is an add
            ' The date is read before Close so the new row can be found again after the refill.
            dt = frm.dtDate.Value
            frm.Close()
            Me.TblLogRoadTableAdapter.Fill(Me.RoadDataSet.tblLogRoad)
            'set focus to new item, make sure it is visible
            For I = Me.DataGridView1.RowCount - 1 To 0 Step -1
                If Me.DataGridView1.Rows(I).Cells(0).Value = dt Then
                    Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(I).Cells(0)
                    Exit For
                End If
            Next I
        End If
    End Sub

    ''' <summary>
    ''' Copies every field of the current grid row into a frmEnterRide dialog, then reloads and
    ''' repositions according to the result code: Cancel does nothing, Abort means the ride was
    ''' deleted, and anything else is treated as a save.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim frm As frmEnterRide
        Dim rc As Integer
        Dim row As DataGridViewRow
        Dim rowPos As Integer
        Dim li As Integer

        frm = New frmEnterRide

        frm.bRoad = True
        frm.bNewRide = False

        row = Me.DataGridView1.CurrentRow
        ' The row index is kept so that the same position can be reselected after the refill in
        ' the save branch.
        rowPos = Me.DataGridView1.CurrentCellAddress.Y

        frm.dtDate.Value = CDate(row.Cells("RideDate").Value)
        frm.txtDistance.Text = CStr(row.Cells("distance").Value)
        ' The ridetime text is split into hours, minutes and seconds by GetHr, GetMin and GetSec
        ' to fill the three separate boxes.
        frm.txtHH.Text = CStr(GetHr(CStr(row.Cells("ridetime").Value)))
        frm.txtMM.Text = CStr(GetMin(CStr(row.Cells("ridetime").Value)))
        frm.txtSS.Text = CStr(GetSec(CStr(row.Cells("ridetime").Value)))
        frm.txtAvgSp.Text = CStr(row.Cells("avgSpeed").Value)

        frm.cmbPurpose.Text = NoNullString(row.Cells("purpose").Value)
        frm.txtTemp.Text = NoNullString(row.Cells("Tempurature").Value)
        frm.cmbWind.Text = NoNullString(row.Cells("wind").Value)
        frm.cmbWeather.Text = NoNullString(row.Cells("weather").Value)
        frm.cmbHealth.Text = NoNullString(row.Cells("health").Value)
        frm.cmbEffort.Text = NoNullString(row.Cells("effort").Value)
        frm.txtWeight.Text = NoNullString(row.Cells("weight").Value)
        frm.txtRHR.Text = NoNullString(row.Cells("restHr").Value)
        frm.cmbTerrain.Text = NoNullString(row.Cells("terrain").Value)
        frm.txtClimbing.Text = NoNullString(row.Cells("climb").Value)
        frm.txtDescend.Text = NoNullString(row.Cells("descent").Value)
        frm.txtAltitude.Text = NoNullString(row.Cells("altitude").Value)
        frm.txtPowerAvg.Text = NoNullString(row.Cells("powerAvg").Value)
        frm.txtPowerMax.Text = NoNullString(row.Cells("powerMax").Value)
        frm.txtCadenceAvg.Text = NoNullString(row.Cells("cadenceAvg").Value)
        frm.txtCadenceMax.Text = NoNullString(row.Cells("cadenceMax").Value)
        frm.txtHRAvg.Text = NoNullString(row.Cells("hrAvg").Value)
        frm.txtHRMax.Text = NoNullString(row.Cells("hrMax").Value)
        frm.txtHR90.Text = NoNullString(row.Cells("hr90").Value)
        frm.txtHR80.Text = NoNullString(row.Cells("hr80").Value)
        frm.txtHRlt80.Text = NoNullString(row.Cells("hrLT80").Value)
        frm.txtHR90Time.Text = NoNullString(row.Cells("hr90time").Value)
        frm.txtHR80Time.Text = NoNullString(row.Cells("hr80time").Value)
        frm.cmbBike.Text = NoNullString(row.Cells("bike").Value)
        frm.txtCalories.Text = NoNullString(row.Cells("calories").Value)
        frm.txtRoute.Text = NoNullString(row.Cells("route").Value)
        frm.txtNotes.Text = NoNullString(row.Cells("notes").Value)
        ' The row's keyorder value travels to the dialog through txtKeyNumber.
        frm.txtKeyNumber.Text = CStr(row.Cells("keyorder").Value)

        rc = frm.ShowDialog()
        If rc = DialogResult.Cancel Then
            Exit Sub
        ElseIf rc = DialogResult.Abort Then  ' Abort is delete, move to last row
            Me.TblLogRoadTableAdapter.Fill(Me.RoadDataSet.tblLogRoad)
            ' After a delete the grid may be empty, leaving li at -1; the exception from Rows(-1)
            ' is swallowed so the form stays open.
            Try
                li = Me.DataGridView1.RowCount - 1
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(li).Cells(0)
            Catch ex As Exception

            End Try
        Else   'return code for save is OK
            Me.TblLogRoadTableAdapter.Fill(Me.RoadDataSet.tblLogRoad)
            ' Reselecting by index assumes the edited ride keeps its position after the refill; if
            ' a changed date moves it, a different row ends up selected.
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(rowPos).Cells(0)
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click reuses the Edit handler, which acts on CurrentRow rather than on the
        ' clicked cell's indices.
        btnEdit_Click(sender, e)
    End Sub

    Private Sub btnFilterEntries_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilterEntries.Click
        Dim frm As frmSelect2Dates

        frm = New frmSelect2Dates
        If frm.ShowDialog() <> DialogResult.OK Then Exit Sub

        '  get start&end dates , build filter string to apply to the binding source
        Me.TblLogRoadBindingSource.Filter = "rideDate >= #" + frm.dpBeginDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) + "# and rideDate <= #" + frm.dpEndDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) + "#"
        frm.Close()

    End Sub

    Private Sub btnRemoveFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveFilter.Click
        ' The filter lives only on the binding source, so removing it shows every row of the
        ' dataset again without a refill.
        Me.TblLogRoadBindingSource.RemoveFilter()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim row As DataGridViewRow
        Dim OleDbConnection1 As OleDb.OleDbConnection
        Dim command As OleDb.OleDbCommand
        Dim rowPos As Integer
        Dim strSQL As String

        If MessageBox.Show("You are about to delete the highlighted entry.  Are you sure?", _
               "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        row = Me.DataGridView1.CurrentRow
        rowPos = Me.DataGridView1.CurrentCellAddress.Y


        ' OLE DB binds ? parameters by position, so the @KeyOrder name in the next call is only a
        ' label.
        strSQL = "DELETE KeyOrder FROM tblLogRoad WHERE KeyOrder=?"
        OleDbConnection1 = New OleDb.OleDbConnection(My.Settings.conn)
        OleDbConnection1.Open()
        command = New OleDb.OleDbCommand(strSQL, OleDbConnection1)
        command.Parameters.AddWithValue("@KeyOrder", row.Cells("keyorder").Value)
        command.ExecuteNonQuery()
        OleDbConnection1.Close()


        ' The delete went straight to the database, so the dataset still holds the old row until
        ' it is refilled.
        Me.TblLogRoadTableAdapter.Fill(Me.RoadDataSet.tblLogRoad)
        ' The selection moves to the row above the deleted one; when the first row was deleted,
        ' the grid keeps its default selection.
        If rowPos > 0 Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(rowPos - 1).Cells(0)
        End If

    End Sub

    Private Sub frmBrowseRoad_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize       ' make the datagridview width = width of the form
        Me.DataGridView1.Width = Me.Width - 18
    End Sub

    ''' <summary>
    ''' Builds the printout as a Collection of text lines, one per grid row, with a two-line header
    ''' at the start of each page and a form feed between pages.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim row As DataGridViewRow
        Dim line As String
        Dim col As Collection
        Dim frmPrint As frmPrintWrapper
        Dim LineCount As Integer
        Dim bFirstTime As Boolean

        col = New Collection
        ' LineCount starts at 60 so that the first row triggers the header. Tracing it: the header
        ' sets the count to 3, each data row adds 1, and after 57 rows it reaches 60 again, so the
        ' next row starts a new page.
        LineCount = 60

        bFirstTime = True
        For Each row In Me.DataGridView1.Rows
            If LineCount = 60 Then 'new page , start with header
                If Not bFirstTime Then 'if first page, dont add the form feed
                    col.Add(vbFormFeed)
                End If
                bFirstTime = False
                line = " Ride Date    Dist     Time    AvgSp   Purpose"
                col.Add(line)
                line = "----------  -------  --------  ------  ---------------"
                col.Add(line)
                LineCount = 3
            End If
            ' RSet right-justifies each value within the width of its header dash run: 10 for the
            ' date, 7 for the distance and 6 for the speed.
            line = RSet(FormatDateTime(CDate(row.Cells("rideDate").Value), DateFormat.ShortDate), 10) + "  "
            line = line + RSet(FormatNumber(row.Cells("distance").Value, 2), 7) + "  "
            ' The ride time is appended as stored, without padding, so its column lines up only
            ' when every time has the same length.
            line = line + (row.Cells("rideTime").Value + "  ")
            line = line + RSet(FormatNumber(row.Cells("avgSpeed").Value, 2), 6) + "  "
            line = line + row.Cells("purpose").Value.ToString
            col.Add(line)
            LineCount = LineCount + 1
        Next row

        frmPrint = New frmPrintWrapper
        frmPrint.LoadText(col)
        ' The wrapper is shown modally, so Close runs only after the user has dismissed the print
        ' preview.
        frmPrint.ShowDialog()
        frmPrint.Close()
    End Sub
End Class
