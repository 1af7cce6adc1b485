Imports System.Data.OleDb

Public Class frmOptions

    ''' <summary>
    ''' Set to True only once the database update has returned, so a caller can tell a completed
    ''' save from a cancel or close.
    ''' </summary>
    Public bInit As Boolean = False

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim conn As OleDbConnection = New OleDbConnection(My.Settings.conn)
        Dim cmd As OleDbCommand
        Dim str As String
        ' The UPDATE has no WHERE clause, so it sets these columns on every row of tblWhat2Show.
        ' Each Checked.ToString yields the text True or False, placed unquoted into the SQL.
        str = "UPDATE tblWhat2Show SET "
        str += "Imperial = " & rbImperial.Checked.ToString()
        str += ", Gender = '" + IIf(rbMale.Checked, "Male", "Female") + "'"
        str += ", Weather = " & cbWeather.Checked.ToString()
        str += ", Personal = " & cbPersonal.Checked.ToString()
        str += ", Terrain = " & cbTerrain.Checked.ToString()
        str += ", Power = " & cbPower.Checked.ToString()
        str += ", Cadence = " & cbCadence.Checked.ToString()
        str += ", HeartRate = " & cbHR.Checked.ToString()
        str += ", Bike = " & cbBike.Checked.ToString()
        str += ", Calories = " & cbCalories.Checked.ToString()
        str += ", Route = " & cbRoute.Checked.ToString()
        str += ", Notes = " & cbNotes.Checked.ToString()
        str += ", Initialized = True;"
        conn.Open()
        cmd = New OleDbCommand(str, conn)
        cmd.ExecuteNonQuery()
        conn.Close()
        ' bInit and cOptions change only after ExecuteNonQuery returns, so they never reflect a
        ' save that did not reach the table.
        bInit = True

        ' Mirrors the values just written to the table, keeping the shared options and the
        ' database in step.
        With frmStart.cOptions
            .Imperial = rbImperial.Checked
            .Gender = IIf(rbMale.Checked, "Male", "Female")
            .Weather = cbWeather.Checked
            .Personal = cbPersonal.Checked
            .Terrain = cbTerrain.Checked
            .Power = cbPower.Checked
            .Cadence = cbCadence.Checked
            .HeartRate = cbHR.Checked
            .Bike = cbBike.Checked
            .Calories = cbCalories.Checked
            .Route = cbRoute.Checked
            .Notes = cbNotes.Checked
        End With

        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmStart.cOptions
            rbImperial.Checked = .Imperial
            ' Unchecking one radio button does not check the other, so Metric is set as well.
            rbMetric.Checked = Not .Imperial
            ' Any Gender value other than exactly "Male", including an empty string, selects
            ' Female.
            If .Gender = "Male" Then : rbMale.Checked = True : rbFemale.Checked = False
            Else : rbMale.Checked = False : rbFemale.Checked = True
            End If
            cbWeather.Checked = .Weather
            cbPersonal.Checked = .Personal
            cbTerrain.Checked = .Terrain
            cbPower.Checked = .Power
            cbCadence.Checked = .Cadence
            cbHR.Checked = .HeartRate
            cbBike.Checked = .Bike
            cbCalories.Checked = .Calories
            cbRoute.Checked = .Route
            cbNotes.Checked = .Notes
        End With
    End Sub

End Class
