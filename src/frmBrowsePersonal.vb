''' <summary>
''' Shows the Personal table in a grid and lets the user filter it by a date range, add, edit,
''' delete and print its entries. Each change refills PersonalDataSet.Personal through
''' PersonalTableAdapter and then sets the current cell again, because the refill rebinds the grid.
''' Adding and editing go through the frmEnterPersonal dialog. Deleting runs its own OleDb DELETE on
''' the My.Settings.conn connection before the refill. Printing builds a collection of fixed-width
''' text lines and passes it to frmPrintWrapper.
''' </summary>
Public Class frmBrowsePersonal
    Dim txt2print As String

    Private Sub frmBrowsePersonal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.PersonalTableAdapter.Fill(Me.PersonalDataSet.Personal)

        Dim row As Integer
        ' The last row's index is -1 for an empty grid and 0 for a single row, and in both cases
        ' the test below skips the selection.
        row = Me.DataGridView1.RowCount - 1

        If row > 0 Then
            Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(row).Cells(0)
        End If

        DataGridView1.Width = Me.Width - 18

        ' Places Label1 directly below the grid's bottom edge.
        Label1.Top = DataGridView1.Top + DataGridView1.Height

    End Sub

    Private Sub btnFilterEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterEntries.Click

        Dim frm As New frmSelect2Dates
        If frm.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Dates are written as #...# literals in the invariant culture, so the filter expression
        ' parses the same under any user locale. Both bounds are inclusive and are compared
        ' against the full picker values.
        Me.PersonalBindingSource.Filter = "enterDate >= #" & frm.dpBeginDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) & "# and enterDate <= #" & frm.dpEndDate.Value.ToString(Globalization.CultureInfo.InvariantCulture) & "#"

        frm.Close()

    End Sub

    Private Sub btnRemoveFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveFilter.Click

        Me.PersonalBindingSource.RemoveFilter()

    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

        Me.Close()

    End Sub

    Private Sub frmBrowsePersonal_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        DataGridView1.Width = Me.Width - 18

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim frm As New frmEnterPersonal
        Dim iResult As Integer
        Dim dt As Date

        frm.bNew = True
        iResult = frm.ShowDialog

        If iResult = DialogResult.OK Then
            ' The date is read before the dialog is closed, and it is used afterwards to find the
            ' new entry again.
            dt = frm.dtDate.Value
            frm.Close()
            Me.PersonalTableAdapter.Fill(Me.PersonalDataSet.Personal)
            ' Searches from the bottom, so when several entries share the date, the lowest
            ' matching row gets selected.
            For i = DataGridView1.RowCount - 1 To 0 Step -1
                If DataGridView1.Rows(i).Cells(0).Value = dt Then
                    DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                    Exit For
                End If
            Next
        End If

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Dim frm As New frmEnterPersonal
        Dim row As DataGridViewRow
        Dim rownumber, iResult As Integer

        row = DataGridView1.CurrentRow
        If row Is Nothing Then
            Exit Sub
        End If
        ' The index is saved before the refill and reused afterwards. It points at the edited
        ' entry only if the refill keeps the same row order.
        rownumber = DataGridView1.CurrentCellAddress.Y
        ' Fills the dialog's fields from the current row's cells, looked up by column name.
        frm.dtDate.Value = row.Cells("EnterDate").Value
        frm.txtWeight.Text = row.Cells("weight").Value
        frm.txtRestPulse.Text = row.Cells("pulse").Value
        frm.txtBP.Text = row.Cells("bloodPressure").Value
        frm.txtKeyNumber.Text = row.Cells("keyOrder").Value
        iResult = frm.ShowDialog
        ' Cancel leaves the grid untouched. Every other result refills the table.
        If iResult = DialogResult.Cancel Then
            Exit Sub
        End If
        Dim lastRow As Integer
        ' Abort, returned on delete, selects the last row instead of the edited one.
        If iResult = DialogResult.Abort Then
            Me.PersonalTableAdapter.Fill(Me.PersonalDataSet.Personal)
            lastRow = DataGridView1.RowCount - 1
            ' Deleting the only entry leaves no row to select.
            If lastRow >= 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows(lastRow).Cells(0)
            End If
        Else
            Me.PersonalTableAdapter.Fill(Me.PersonalDataSet.Personal)
            DataGridView1.CurrentCell = DataGridView1.Rows(rownumber).Cells(0)
        End If

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' Answering No stops the delete. Only Yes continues.
        If MessageBox.Show("You are about to delete the highlighted entry.  Are you sure?", "Confirm", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                    Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim myCommand As System.Data.OleDb.OleDbCommand
        Dim myconn As System.Data.OleDb.OleDbConnection
        Dim selectedRow As DataGridViewRow
        Dim rownumber As Integer
        Dim msql As String

        selectedRow = DataGridView1.CurrentRow
        rownumber = DataGridView1.CurrentCellAddress.Y
        ' OleDb binds ? placeholders by position, so the parameter name given below is not used
        ' for matching.
        msql = "DELETE KeyOrder FROM personal WHERE KeyOrder=?"
        myconn = New System.Data.OleDb.OleDbConnection(My.Settings.conn)
        myconn.Open()
        myCommand = New System.Data.OleDb.OleDbCommand(msql, myconn)
        myCommand.Parameters.AddWithValue("KeyOrder", selectedRow.Cells("keyorder").Value)
        myCommand.ExecuteNonQuery()
        myconn.Close()
        Me.PersonalTableAdapter.Fill(Me.PersonalDataSet.Personal)
        ' After the refill, the row above the deleted one is selected. Deleting the first row
        ' leaves the selection to the grid.
        If rownumber > 0 Then
            Me.DataGridView1.CurrentCell = DataGridView1.Rows(rownumber - 1).Cells(0)
        End If

    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

        ' A double-click on the grid opens the same edit dialog as the Edit button.
        btnEdit_Click(sender, e)

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim newPage As Boolean
        Dim tmpLine As New Collection
        Dim frm As frmPrintWrapper
        ' Starting at 60 makes the first row write the header.
        Dim counter As Integer = 60

        newPage = True
        Dim line As String
        Dim row As DataGridViewRow
        For Each row In DataGridView1.Rows
            ' The header adds two lines and resets the counter to 3, so a page holds 57 data rows:
            ' 3 + 57 = 60 triggers the next page.
            If counter = 60 Then
                If newPage = False Then
                    ' A form feed separates pages. The newPage flag keeps one from appearing
                    ' before the first page.
                    tmpLine.Add(Chr(12))
                End If
                newPage = False
                line = "  Date      Weight  Pulse    BP"
                tmpLine.Add(line)
                line = "----------  ------  -----  -------"
                tmpLine.Add(line)
                counter = 3
            End If
            ' RSet right-aligns each value in a fixed width of 10, 6, 5 or 7 characters, matching
            ' the dash groups under the header.
            line = RSet(FormatDateTime(row.Cells("EnterDate").Value, DateFormat.ShortDate), 10) + "  "
            line = line + RSet(FormatNumber(row.Cells("weight").Value, 2), 6) + "  "
            line = line + RSet(CType(row.Cells("pulse").Value, String), 5) + "  "
            line += RSet(CType(row.Cells("bloodpressure").Value, String), 7)
            tmpLine.Add(line)
            counter = counter + 1
        Next

        frm = New frmPrintWrapper
        frm.LoadText(tmpLine)
        frm.ShowDialog()
        frm.Close()

    End Sub
End Class
