' Adds or edits one row of tblRoutes over OLE DB, driven by the public fields, which must be set
' before the form loads. Save checks that miles and route are filled in, then inserts a new row or
' updates the row matching the old values, and closes the form.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class frmRoutes

    ''' <summary>
    ''' Chooses INSERT or UPDATE on save, and whether Load defaults the date to today.
    ''' </summary>
    Public bNewEntry As Boolean = False
    ''' <summary>
    ''' These three identify the row to update, because the WHERE clause matches all of them, so no
    ''' row changes unless they equal the stored values.
    ''' </summary>
    Public OldDate As Date
    Public OldMiles As Double
    Public OldRoute As String

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim sMess As String = ""
        If Len(Trim(Me.dtDateAdded.Value.ToShortDateString)) = 0 Then sMess &= "Missing a date" & vbCrLf
        If Len(Trim(Me.txtMiles.Text.ToString)) = 0 Then sMess &= "Missing miles for the route" & vbCrLf
        If Len(Trim(Me.txtRoute.Text.ToString)) = 0 Then sMess &= "Don't you want to have a route?" & vbCrLf
        ' Messages accumulate, so every missing field is reported at once.
        If Len(sMess) > 0 Then
            eMess(sMess)
            Exit Sub
        End If

        Dim sSQL As String
        If bNewEntry Then
            sSQL = "INSERT INTO tblRoutes (DateAdded, Miles, Route) VALUES ("
            sSQL &= "?, "
            sSQL &= "?"
            sSQL &= ", ?);"
        Else
            sSQL = "UPDATE tblRoutes SET "
            sSQL &= "DateAdded = ?, "
            sSQL &= "Miles = ?, "
            sSQL &= "Route = ? "
            sSQL &= "WHERE DateAdded = ? AND "
            sSQL &= "Miles = ? AND "
            sSQL &= "Route = ?;"
        End If
        Dim oConn As OleDbConnection
        oConn = New OleDbConnection(My.Settings.conn)
        oConn.Open()
        Dim oCmd As OleDbCommand = New OleDbCommand(sSQL, oConn)
        ' OLE DB parameters bind by position, so they are added in ? order: new date, miles and
        ' route, then the old values for the WHERE clause.
        oCmd.Parameters.Add("?", OleDbType.Date).Value = Me.dtDateAdded.Value.Date
        oCmd.Parameters.AddWithValue("?", Me.txtMiles.Text.ToString)
        oCmd.Parameters.AddWithValue("?", Me.txtRoute.Text.ToString)
        If Not bNewEntry Then
            oCmd.Parameters.Add("?", OleDbType.Date).Value = Me.OldDate
            oCmd.Parameters.AddWithValue("?", Me.OldMiles)
            ' A Nothing OldRoute is sent as an empty string.
            oCmd.Parameters.AddWithValue("?", If(Me.OldRoute, ""))
        End If
        oCmd.ExecuteNonQuery()
        oConn.Close()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmRoutes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Round-tripping through the short date string drops the time of day.
        If bNewEntry Then Me.dtDateAdded.Value = CDate(Now.ToShortDateString)
    End Sub
End Class
