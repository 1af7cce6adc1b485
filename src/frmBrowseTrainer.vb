' Lists trainer sessions from the Trainers table in a grid and lets the user add, edit, delete,
' filter and print them. Add and edit open the entry form as a dialog, then reload the table with
' TrainersTableAdapter.Fill and reposition the current cell, because the refill rebuilds the grid
' rows. Delete runs its own OleDb command against the connection string in settings before the
' same reload. Filtering works only on the binding source and leaves the loaded data unchanged.
Imports System.Data.OleDb
Public Class frmBrowseTrainer

    Private Sub frmBrowseTrainer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lastRowIndex As Integer
        Me.TrainersTableAdapter.Fill(Me.TrainersDataSet.Trainers)
        ' The selection moves to the last row only when there are at least two rows, since an
        ' index of 0 fails the test below.
        lastRowIndex = dgBrowse.RowCount - 1
        If lastRowIndex > 0 Then
            dgBrowse.CurrentCell = dgBrowse.Rows(lastRowIndex).Cells(0)
        End If

        'resize datagrid

        Me.dgBrowse.Width = Me.Width - 18
        ' The label is placed directly under the grid's bottom edge.
        Me.Label1.Top = Me.dgBrowse.Top + Me.dgBrowse.Height
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim ret As Integer
        Dim sessionDate As Date

        Dim frm As New frmEnterTrainer
        ' bNewSession tells the entry form it is creating a session, and Delete is hidden since
        ' there is nothing to remove yet.
        frm.bNewSession = True
        frm.btnDelete.Visible = False
        ret = frm.ShowDialog()

        ' The date is read before Close.
        If ret = DialogResult.OK Then
            sessionDate = frm.dtDate.Value
            frm.Close()
            Me.TrainersTableAdapter.Fill(Me.TrainersDataSet.Trainers)
            ' The scan runs from the bottom, so if several rows share the new date, the lowest one
            ' in the grid is selected.
            For i As Integer = Me.dgBrowse.RowCount - 1 To 0 Step -1
                If Me.dgBrowse.Rows(i).Cells(0).Value = sessionDate Then
                    Me.dgBrowse.CurrentCell = dgBrowse.Rows(i).Cells(0)
                    Exit For
                End If
            Next

        End If

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim ret As Integer
        Dim lastRowIndex As Integer

        Dim frm As New frmEnterTrainer
        frm.bNewSession = False
        Dim rw As DataGridViewRow
        rw = Me.dgBrowse.CurrentRow
        Dim curRowNumber As Integer
        ' The row index is saved before the dialog opens, because Fill rebuilds the rows and the
        ' current cell is lost.
        curRowNumber = Me.dgBrowse.CurrentCellAddress.Y

        frm.dtDate.Value = rw.Cells("RideDate").Value
        frm.txtDistance.Text = rw.Cells("distance").Value
        ' The single ridetime value is split into three fields for hours, minutes and seconds.
        frm.txtHH.Text = GetHr(rw.Cells("ridetime").Value)
        frm.txtMM.Text = GetMin(rw.Cells("ridetime").Value)
        frm.txtSS.Text = GetSec(rw.Cells("ridetime").Value)
        frm.txtAvgSp.Text = rw.Cells("avgSpeed").Value
        frm.cmbPurpose.Text = NoNullString(rw.Cells("purpose").Value)
        frm.cmbHealth.Text = NoNullString(rw.Cells("health").Value)
        frm.cmbEffort.Text = NoNullString(rw.Cells("effort").Value)
        frm.txtHRAvg.Text = NoNullString(rw.Cells("hrAvg").Value)
        frm.txtHRMax.Text = NoNullString(rw.Cells("hrMax").Value)
        frm.txtHR90.Text = NoNullString(rw.Cells("hr90").Value)
        frm.txtHR80.Text = NoNullString(rw.Cells("hr80").Value)
        frm.txtHRlt80.Text = NoNullString(rw.Cells("hrLT80").Value)
        frm.txtHR90Time.Text = NoNullString(rw.Cells("hr90time").Value)
        frm.txtHR80Time.Text = NoNullString(rw.Cells("hr80time").Value)
        frm.txtCalories.Text = NoNullString(rw.Cells("calories").Value)
        frm.txtNotes.Text = NoNullString(rw.Cells("comments").Value)
        ' keyorder is passed to the entry form to identify the row being edited.
        frm.txtKeyNumber.Text = rw.Cells("keyorder").Value
        ret = frm.ShowDialog()
        If ret = DialogResult.Cancel Then
            Exit Sub
        End If
        ' The entry form returns Abort on delete. The row count
        ' has changed, so the last row is selected.
        If ret = DialogResult.Abort Then  'deleted session
            Me.TrainersTableAdapter.Fill(Me.TrainersDataSet.Trainers)
            lastRowIndex = dgBrowse.RowCount - 1
            If lastRowIndex > 0 Then
                dgBrowse.CurrentCell = dgBrowse.Rows(lastRowIndex).Cells(0)
            End If
        Else
            Me.TrainersTableAdapter.Fill(Me.TrainersDataSet.Trainers)

            ' After a plain save the same row position is reselected, which is the edited row
            ' unless the refill changed the row order.
            Me.dgBrowse.CurrentCell = dgBrowse.Rows(curRowNumber).Cells(0)
        End If


    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnFilterEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterEntries.Click
        Dim frmFltr As New frmSelect2Dates
        ' Any result other than OK, including closing the window, leaves the current filter
        ' unchanged.
        If frmFltr.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Both bounds are inclusive. The dates go into the expression as #...# literals, which are
        ' read month first whatever the regional settings.
        Me.TrainersBindingSource.Filter = "rideDate >= #" & frmFltr.dpBeginDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) & "# and rideDate <= #" & frmFltr.dpEndDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) & "#"
        frmFltr.Close()
    End Sub

    Private Sub btnRemoveFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFilter.Click
        ' Removing the filter shows every loaded row again; the data is not refilled.
        Me.TrainersBindingSource.RemoveFilter()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MessageBox.Show("You are about to delete the highlighted entry.  Are you sure?", _
           "Confirm", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        'delete existing entry
        Dim sql2 As String
        Dim cnn2 As System.Data.OleDb.OleDbConnection
        Dim cmd As System.Data.OleDb.OleDbCommand

        Dim rw As DataGridViewRow
        Dim curRowNumber As Integer
        rw = Me.dgBrowse.CurrentRow
        curRowNumber = Me.dgBrowse.CurrentCellAddress.Y
        ' OleDb binds ? placeholders by position, so the parameter name below does not affect the
        ' binding.
        sql2 = "DELETE KeyOrder FROM trainers WHERE KeyOrder=?"
        cnn2 = New System.Data.OleDb.OleDbConnection(My.Settings.conn)
        cnn2.Open()
        cmd = New OleDb.OleDbCommand(sql2, cnn2)
        ' Rows are matched on the keyorder of the highlighted grid row, not on its date.
        cmd.Parameters.AddWithValue("KeyOrder", rw.Cells("keyorder").Value)
        cmd.ExecuteNonQuery()
        cnn2.Close()

        'reload data
        Me.TrainersTableAdapter.Fill(Me.TrainersDataSet.Trainers)
        If Me.dgBrowse.RowCount > 0 Then
            ' Selects the row above the deleted one, or the first row. For example, deleting at
            ' index 5 selects index 4, and deleting at index 0 selects index 0.
            Me.dgBrowse.CurrentCell = dgBrowse.Rows(Math.Max(curRowNumber - 1, 0)).Cells(0)
        End If
    End Sub

    Private Sub dgBrowse_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBrowse.CellDoubleClick
        ' Double-clicking any cell runs the same edit path on the current row.
        btnEdit_Click(sender, e)
    End Sub

    Private Sub frmBrowseTrainer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.dgBrowse.Width = Me.Width - 18
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim rw As DataGridViewRow
        Dim col As New Collection
        Dim frmPrint As frmPrintWrapper
        ' cnt starts at 60 so that the first row triggers a heading.
        Dim cnt As Integer = 60
        Dim firstPage As Boolean = True
        Dim s As String

        For Each rw In dgBrowse.Rows

            ' After a heading cnt is 3, so each page takes rows while cnt runs from 3 to 59, which
            ' is 57 rows. A form feed goes before every heading except the first.
            If cnt = 60 Then
                If Not firstPage Then
                    col.Add(vbFormFeed)
                End If
                firstPage = False
                'Heading here
                s = " Ride Date    Dist     Time    AvgSp   Purpose"
                col.Add(s)
                s = "----------  -------  --------  ------  ---------------"
                col.Add(s)
                cnt = 3
            End If

            ' RSet right-aligns each value in a fixed width: 10 for the date, 7 for the distance
            ' and 6 for the speed, so the columns line up under the heading.
            s = RSet(FormatDateTime(rw.Cells("rideDate").Value, _
            vbShortDate), 10) & "  "
            s = s & RSet(FormatNumber(rw.Cells("distance").Value, 2), 7) & "  "
            ' rideTime is added without padding, so it stays aligned only when every value has the
            ' same length.
            s += rw.Cells("rideTime").Value + "  "
            s = s & RSet(FormatNumber(rw.Cells("avgSpeed").Value, 2), 6) & "  "
            s = s & rw.Cells("purpose").Value.ToString

            col.Add(s)

            cnt += 1
        Next

        frmPrint = New frmPrintWrapper
        ' The collected lines, including the form-feed markers, are given to the print form as one
        ' collection.
        frmPrint.LoadText(col)
        frmPrint.ShowDialog()
        frmPrint.Close()

    End Sub

End Class
