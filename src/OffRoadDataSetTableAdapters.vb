Namespace OffRoadDataSetTableAdapters

    ''' <summary>
    ''' Reads the off-road rides of tblLogMountain into OffRoadDataSet.
    ''' </summary>
    Partial Public Class tblLogMountainTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDb.OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim conn As New OleDb.OleDbConnection(My.Settings.bikelogConnectionString)
            Me._adapter = New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("SELECT * FROM tblLogMountain ORDER BY RideDate, KeyOrder", conn))
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Rows come in date order, so the newest is last.
        ''' </summary>
        Public Function Fill(ByVal dataTable As OffRoadDataSet.tblLogMountainDataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
