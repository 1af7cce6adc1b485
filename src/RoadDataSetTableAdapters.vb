Namespace RoadDataSetTableAdapters

    ''' <summary>
    ''' Reads the road rides of tblLogRoad into RoadDataSet.
    ''' </summary>
    Partial Public Class tblLogRoadTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDb.OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim conn As New OleDb.OleDbConnection(My.Settings.bikelogConnectionString)
            Me._adapter = New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("SELECT * FROM tblLogRoad ORDER BY RideDate, KeyOrder", conn))
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Rows come in date order, so the newest is last.
        ''' </summary>
        Public Function Fill(ByVal dataTable As RoadDataSet.tblLogRoadDataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
