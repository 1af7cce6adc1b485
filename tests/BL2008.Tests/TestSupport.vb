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

    ''' <summary>
    ''' Clicks btn and answers OK to the one message it must show, captioned sCaption.
    ''' </summary>
    Friend Sub ClickAnswering(ByVal btn As Button, ByVal sCaption As String)
        Using d As New DialogDriver
            d.Answer(sCaption, DialogResult.OK)
            btn.PerformClick()
            Assert.Equal(0, d.Pending)
        End Using
    End Sub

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
    ' The first step that failed: its action threw, or a dialog stayed open 15 s with nothing done.
    Private exFailed As Exception
    Private dtProgress As DateTime = DateTime.Now

    ''' <summary>
    ''' The action runs from the message loop, not inside the tick: Mono's timer does not tick
    ''' again until its handler returns, so a dialog that the action opens could not be answered.
    ''' Once a step has failed, every open dialog is cancelled, so the test ends and Dispose
    ''' reports the failure instead of the test waiting for ever.
    ''' </summary>
    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        Dim dialogs = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
        If exFailed IsNot Nothing Then
            For Each f As Form In dialogs
                f.DialogResult = DialogResult.Cancel
            Next
            Return
        End If
        If qSteps.Count > 0 Then
            Dim stp = qSteps.Peek()
            For Each f As Form In dialogs
                If f.Text.StartsWith(stp.Key) AndAlso setDone.Add(f) Then
                    qSteps.Dequeue()
                    dtProgress = DateTime.Now
                    f.BeginInvoke(New Action(Sub() Act(stp, f)))
                    Return
                End If
            Next
        End If
        If dialogs.Count > 0 AndAlso DateTime.Now - dtProgress > TimeSpan.FromSeconds(15) Then
            exFailed = New InvalidOperationException("No step answered """ & dialogs.Last().Text & """" &
                If(qSteps.Count > 0, "; the next step waits for """ & qSteps.Peek().Key & """", ""))
        End If
    End Sub

    Private Sub Act(ByVal stp As KeyValuePair(Of String, Action(Of Form)), ByVal f As Form)
        Try
            stp.Value.Invoke(f)
        Catch ex As Exception
            If exFailed Is Nothing Then exFailed = New InvalidOperationException("Answering """ & stp.Key & """ threw: " & ex.Message, ex)
        End Try
        dtProgress = DateTime.Now
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Stop()
        tmr.Dispose()
        If exFailed IsNot Nothing Then Throw exFailed
    End Sub
End Class
