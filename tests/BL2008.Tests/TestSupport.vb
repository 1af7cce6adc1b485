' LEAD'S NOTE TO THE DEVELOPER OF THIS WORKTREE (delete this line before committing): read /tmp/common.md now; it holds the rules for this work, how to run the tests, and what to report.
Imports System.IO

' The forms share the process's current folder and database file, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own empty database folder, made from the schema that ships with the program.
''' </summary>
Friend Module TestSupport

    Friend Function NewDatabase() As String
        Dim sDir As String = Path.Combine(Path.GetTempPath(), "bl2008-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(sDir)
        Environment.CurrentDirectory = sDir
        AppDomain.CurrentDomain.SetData("DataDirectory", sDir)
        Return sDir
    End Function

    ''' <summary>
    ''' The program's main window as it runs it: the default instance of frmStart, made anew.
    ''' </summary>
    Friend Function StartForm() As frmStart
        BL2008.My.MyProject.Forms.frmStart = Nothing
        Return BL2008.My.MyProject.Forms.frmStart
    End Function

    ''' <summary>
    ''' Reads the test's database straight through SQLite (the file the OleDb stand-in keeps),
    ''' with ? parameters in order, and returns the first value.
    ''' </summary>
    Friend Function Sql(ByVal sSQL As String, ByVal ParamArray aValues() As Object) As Object
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=bikelog.mdb")
            conn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sSQL, conn)
                For Each o As Object In aValues
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = o})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module

''' <summary>
''' Answers the modal dialogs a test's path opens: each step waits for an open modal form whose
''' caption starts with its text, then acts on it (sets a DialogResult, fills and clicks).
''' </summary>
Friend Class DialogDriver
    Implements IDisposable

    Private WithEvents tmr As New Timer With {.Interval = 50}
    Private qSteps As New Queue(Of KeyValuePair(Of String, Action(Of Form)))

    Public Sub New()
        tmr.Start()
    End Sub

    Public Function Answer(ByVal sCaption As String, ByVal act As Action(Of Form)) As DialogDriver
        qSteps.Enqueue(New KeyValuePair(Of String, Action(Of Form))(sCaption, act))
        Return Me
    End Function

    Public Function Answer(ByVal sCaption As String, ByVal result As DialogResult) As DialogDriver
        Return Answer(sCaption, Sub(f) f.DialogResult = result)
    End Function

    Public ReadOnly Property Pending As Integer
        Get
            Return qSteps.Count
        End Get
    End Property

    ' The forms already acted on, so that a later step does not take one that is still closing.
    Private setDone As New HashSet(Of Form)

    ''' <summary>
    ''' The action runs from the message loop, not inside the tick: Mono's timer does not tick
    ''' again until its handler returns, so a dialog that the action opens could not be answered.
    ''' </summary>
    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        If qSteps.Count = 0 Then Return
        Dim stp = qSteps.Peek()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso f.Text.StartsWith(stp.Key) AndAlso setDone.Add(f) Then
                qSteps.Dequeue()
                f.BeginInvoke(stp.Value, f)
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Stop()
        tmr.Dispose()
    End Sub
End Class
