' Stand-in for the part of System.Data.OleDb that BL2008 calls. Mono has no Jet provider and its
' OleDbConnection throws NotImplementedException, so these classes hand the work to SQLite through
' Mono.Data.Sqlite. The Data Source of the Jet connection string names a SQLite file, which is
' created from bikelog.sql (beside the program) when it is absent. The Jet SQL held in the forms is
' rewritten just enough for SQLite before it runs, and ? parameters are bound by position. Dates
' are stored as text yyyy-MM-dd HH:mm:ss, so they sort and compare, and values come back typed by
' the declared column types of bikelog.sql (DATETIME as Date, BIT as Boolean, NULL as DBNull).
' Compiled only when the program is not built on Windows (see src/BL2008.vbproj).
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend cn As Mono.Data.Sqlite.SqliteConnection
        Private sPath As String

        Public Sub New(ByVal connectionString As String)
            sPath = DataSourcePath(connectionString)
            cn = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & sPath)
        End Sub

        Public Sub Open()
            Dim sSchema As String = Nothing
            ' A missing database is created with the tables and the settings row of the schema.
            If Not IO.File.Exists(sPath) Then
                sSchema = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "bikelog.sql"))
            End If
            cn.Open()
            If sSchema IsNot Nothing Then
                Using cmd As New Mono.Data.Sqlite.SqliteCommand(sSchema, cn)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            cn.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(cn.BeginTransaction())
        End Function

        ''' <summary>
        ''' The file named by Data Source, read as Jet reads it: surrounding blanks and line ends
        ''' trimmed, |DataDirectory| resolved, backslashes taken as folder separators, and a relative
        ''' path left relative to the current folder.
        ''' </summary>
        Friend Shared Function DataSourcePath(ByVal sConn As String) As String
            Dim sSource As String
            Dim sDataDir As String

            sSource = Text.RegularExpressions.Regex.Match(sConn, "(?i)Data Source\s*=([^;]*)").Groups(1).Value.Trim()
            sDataDir = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(sDataDir) Then sDataDir = AppDomain.CurrentDomain.BaseDirectory
            sSource = sSource.Replace("|DataDirectory|", sDataDir)
            Return sSource.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' Each SQLite command is disposed once run (a reader's when the reader closes), because
        ' SQLite keeps the file open after Close while a command is left undisposed.

        ''' <summary>
        ''' Returns the number of rows inserted, changed or deleted.
        ''' </summary>
        Public Function ExecuteNonQuery() As Integer
            Using cmd As Mono.Data.Sqlite.SqliteCommand = SqliteCommand()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As Mono.Data.Sqlite.SqliteCommand = SqliteCommand()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(SqliteCommand(), Nothing)
        End Function

        ''' <summary>
        ''' With CommandBehavior.CloseConnection, closing the reader closes the connection.
        ''' </summary>
        Public Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Return New OleDbDataReader(SqliteCommand(), If(behavior = CommandBehavior.CloseConnection, Connection, Nothing))
        End Function

        ''' <summary>
        ''' The Jet SQL rewritten for SQLite, with the parameters bound to the ? marks in order.
        ''' </summary>
        Friend Function SqliteCommand() As Mono.Data.Sqlite.SqliteCommand
            Dim sSQL As String = CommandText
            Dim cmd As Mono.Data.Sqlite.SqliteCommand
            Dim oValue As Object

            ' Jet names a column or * in DELETE KeyOrder FROM t; SQLite takes DELETE FROM t.
            sSQL = Text.RegularExpressions.Regex.Replace(sSQL, "(?i)^\s*DELETE\s+(\*|\w+)\s+FROM\b", "DELETE FROM")
            ' Jet accepts an ORDER BY before each UNION; SQLite only the last, which sorts the whole.
            sSQL = Text.RegularExpressions.Regex.Replace(sSQL, "(?i)\bORDER\s+BY\b[^;]*?(?=\bUNION\b)", "")
            ' Year(d) is the year of the stored yyyy-MM-dd text. True and False SQLite knows.
            sSQL = Text.RegularExpressions.Regex.Replace(sSQL, "(?i)\bYear\s*\(([^()]*)\)", "CAST(strftime('%Y', $1) AS INTEGER)")

            cmd = New Mono.Data.Sqlite.SqliteCommand(sSQL, Connection.cn)
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.tr
            For Each p As OleDbParameter In Parameters
                oValue = p.Value
                If TypeOf oValue Is Date Then
                    oValue = CDate(oValue).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                End If
                ' Left unnamed, so SQLite binds it to the next ? whatever name the caller gave.
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = oValue})
            Next
            Return cmd
        End Function
    End Class

    ''' <summary>
    ''' The commands given it run as one: Commit keeps their changes, Rollback undoes them.
    ''' </summary>
    Public Class OleDbTransaction
        Friend tr As Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal transaction As Mono.Data.Sqlite.SqliteTransaction)
            tr = transaction
        End Sub

        Public Sub Commit()
            tr.Commit()
        End Sub

        Public Sub Rollback()
            tr.Rollback()
        End Sub
    End Class

    Public Class OleDbDataReader
        Private cmd As Mono.Data.Sqlite.SqliteCommand
        Private rdr As Mono.Data.Sqlite.SqliteDataReader
        Private connToClose As OleDbConnection

        Friend Sub New(ByVal command As Mono.Data.Sqlite.SqliteCommand, ByVal closeConnection As OleDbConnection)
            cmd = command
            rdr = cmd.ExecuteReader()
            connToClose = closeConnection
        End Sub

        Public Function Read() As Boolean
            Return rdr.Read()
        End Function

        ''' <summary>
        ''' rs("name") and rs!name. The name is matched without regard to case, as Jet does.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return rdr(name)
            End Get
        End Property

        Public Sub Close()
            rdr.Close()
            cmd.Dispose()
            If connToClose IsNot Nothing Then connToClose.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property OleDbType As OleDbType
        ''' <summary>
        ''' The column whose original value OleDbDataAdapter.Update puts in this parameter.
        ''' </summary>
        Public Property SourceColumn As String

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        ''' <summary>
        ''' Returns the new parameter, so the caller can set its Value.
        ''' </summary>
        Public Overloads Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, Nothing)
            p.OleDbType = type
            Add(p)
            Return p
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(name, value)
            Add(p)
            Return p
        End Function
    End Class

    Public Enum OleDbType
        [Double] = 5
        [Date] = 7
        VarWChar = 202
    End Enum

    ''' <summary>
    ''' What the table adapters use: Fill, and Update for rows deleted from the table.
    ''' </summary>
    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            SelectCommand.Connection.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = SelectCommand.SqliteCommand()
                Fill = New Mono.Data.Sqlite.SqliteDataAdapter(cmd).Fill(dataTable)
            End Using
            SelectCommand.Connection.Close()
        End Function

        ''' <summary>
        ''' Runs DeleteCommand for each deleted row, each parameter taking the original value of its
        ''' SourceColumn, then accepts the changes. Returns the number of rows deleted.
        ''' </summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim iCount As Integer = 0
            DeleteCommand.Connection.Open()
            For Each row As DataRow In dataTable.Select("", "", DataViewRowState.Deleted)
                For Each p As OleDbParameter In DeleteCommand.Parameters
                    p.Value = row(p.SourceColumn, DataRowVersion.Original)
                Next
                iCount += DeleteCommand.ExecuteNonQuery()
            Next
            DeleteCommand.Connection.Close()
            dataTable.AcceptChanges()
            Return iCount
        End Function
    End Class

End Namespace
