Public Class frmBrowseRoutes

    ''' <summary>
    ''' Set to "cancel" or "select" before closing; sRoute is filled only on select.
    ''' </summary>
    Public btnPushed As String = ""
    Public sRoute As String = ""

    Private Sub frmBrowseRoutes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblRoutesTableAdapter.Fill(Me.RoutesDataSet.tblRoutes)
        Label1.Top = dgvRoutes.Top + dgvRoutes.Height
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        btnPushed = "cancel"
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim dgR As DataGridViewRow

        If dgvRoutes.CurrentRow Is Nothing Then Exit Sub
        btnPushed = "select"
        dgR = dgvRoutes.CurrentRow

        sRoute = dgR.Cells("route").Value.ToString
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim f As frmRoutes
        Dim r As Integer
        Dim i As Integer

        f = New frmRoutes
        f.bNewEntry = True
        r = f.ShowDialog
        ' The table is reloaded only when the route form reports a save.
        If r = DialogResult.OK Then
            Me.TblRoutesTableAdapter.Fill(Me.RoutesDataSet.tblRoutes)
        End If
        f.Close()

        ' Moves to the last row; skipped when the grid is empty.
        i = dgvRoutes.RowCount - 1
        If i >= 0 Then
            dgvRoutes.CurrentCell = dgvRoutes.Rows(i).Cells(0)
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgvRoutes.CurrentRow Is Nothing Then Exit Sub
        ' The route's data row is marked deleted, and Update then sends that delete to the
        ' database. (Removing the grid row does the same on .NET, but Mono's grid only drops the
        ' row from view and leaves the data row as it was.)
        DirectCast(dgvRoutes.CurrentRow.DataBoundItem, DataRowView).Row.Delete()

        Me.TblRoutesTableAdapter.Update(Me.RoutesDataSet.tblRoutes)
    End Sub


    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim f As frmRoutes
        Dim r As Integer
        Dim dgR As DataGridViewRow
        Dim i As Integer

        ' Keep the row position now, because Fill rebuilds the rows and the same index is
        ' reselected after the refill.
        i = dgvRoutes.CurrentCellAddress.Y

        f = New frmRoutes

        dgR = dgvRoutes.CurrentRow
        If dgR Is Nothing Then Exit Sub

        f.bNewEntry = False
        f.OldDate = dgR.Cells("dateAdded").Value
        f.dtDateAdded.Value = dgR.Cells("dateAdded").Value
        f.OldMiles = dgR.Cells("miles").Value
        f.txtMiles.Text = dgR.Cells("miles").Value
        f.OldRoute = dgR.Cells("route").Value
        f.txtRoute.Text = dgR.Cells("route").Value
        r = f.ShowDialog
        ' Cancel changed nothing and the grid is left as it is.
        If r = DialogResult.Cancel Then
            f.Close()
            Exit Sub
        End If
        Me.TblRoutesTableAdapter.Fill(Me.RoutesDataSet.tblRoutes)

        dgvRoutes.CurrentCell = dgvRoutes.Rows(i).Cells(0)

        f.Close()
    End Sub

    Private Sub dgvRoutes_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRoutes.DoubleClick
        btnEdit_Click(sender, e)
    End Sub

End Class
