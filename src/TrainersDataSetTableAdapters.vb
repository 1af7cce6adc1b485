Namespace TrainersDataSetTableAdapters

    ''' <summary>
    ''' Reads the trainer sessions of the trainers table into TrainersDataSet.
    ''' </summary>
    Partial Public Class TrainersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDb.OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim conn As New OleDb.OleDbConnection(My.Settings.bikelogConnectionString)
            Me._adapter = New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("SELECT * FROM trainers ORDER BY RideDate, KeyOrder", conn))
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Rows come in date order, so the newest is last.
        ''' </summary>
        Public Function Fill(ByVal dataTable As TrainersDataSet.TrainersDataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
