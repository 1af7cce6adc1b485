Namespace PersonalDataSetTableAdapters

    ''' <summary>
    ''' Reads the entries of the personal table into PersonalDataSet.
    ''' </summary>
    Partial Public Class PersonalTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As OleDb.OleDbDataAdapter

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim conn As New OleDb.OleDbConnection(My.Settings.bikelogConnectionString)
            Me._adapter = New OleDb.OleDbDataAdapter(New OleDb.OleDbCommand("SELECT * FROM personal ORDER BY EnterDate, KeyOrder", conn))
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Rows come in date order, so the newest is last.
        ''' </summary>
        Public Function Fill(ByVal dataTable As PersonalDataSet.PersonalDataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Return Me._adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
