' Stand-in for the JRO COM library (Jet and Replication Objects), which exists only on Windows.
' CompactDatabase writes a compacted copy of the SQLite file named by the source connection
' string's Data Source into a new file named by the destination's, with SQLite's VACUUM INTO. As
' JRO does, it refuses a destination that already exists.
' Compiled only when the program is not built on Windows (see src/BL2008.vbproj).
Namespace Global.JRO

    Public Interface JetEngine
        Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
    End Interface

    Public Class JetEngineClass
        Implements JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String) Implements JetEngine.CompactDatabase
            Dim sDest As String = System.Data.OleDb.OleDbConnection.DataSourcePath(Destconnection)
            Dim conn As System.Data.OleDb.OleDbConnection
            Dim cmd As System.Data.OleDb.OleDbCommand

            If System.IO.File.Exists(sDest) Then
                Throw New System.IO.IOException("Database '" & sDest & "' already exists.")
            End If
            conn = New System.Data.OleDb.OleDbConnection(SourceConnection)
            cmd = New System.Data.OleDb.OleDbCommand("VACUUM INTO ?", conn)
            cmd.Parameters.AddWithValue("Destination", sDest)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
        End Sub
    End Class

End Namespace
