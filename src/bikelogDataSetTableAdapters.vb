Namespace bikelogDataSetTableAdapters

    ''' <summary>
    ''' Reads tblRoutes into bikelogDataSet, and sends back the routes deleted from it.
    ''' </summary>
    Partial Public Class tblRoutesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDb.OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim conn As New OleDb.OleDbConnection(My.Settings.bikelogConnectionString)
            Me._adapter = New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("SELECT DateAdded, Miles, Route FROM tblRoutes ORDER BY DateAdded", conn))
            ' tblRoutes has no key, so a deleted row is found by all three of its original values,
            ' as frmRoutes finds the row it updates.
            Me._adapter.DeleteCommand = New OleDb.OleDbCommand("DELETE FROM tblRoutes WHERE DateAdded = ? AND Miles = ? AND Route = ?", conn)
            Me._adapter.DeleteCommand.Parameters.Add("Original_DateAdded", OleDb.OleDbType.Date).SourceColumn = "DateAdded"
            Me._adapter.DeleteCommand.Parameters.Add("Original_Miles", OleDb.OleDbType.Double).SourceColumn = "Miles"
            Me._adapter.DeleteCommand.Parameters.Add("Original_Route", OleDb.OleDbType.VarWChar).SourceColumn = "Route"
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Rows come in date order, so the newest is last.
        ''' </summary>
        Public Function Fill(ByVal dataTable As bikelogDataSet.tblRoutesDataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Deletes from tblRoutes the rows deleted from the table. The grid is read-only, so
        ''' deletes are the only changes it can hold.
        ''' </summary>
        Public Function Update(ByVal dataTable As bikelogDataSet.tblRoutesDataTable) As Integer
            Return Me._adapter.Update(dataTable)
        End Function
    End Class
End Namespace
