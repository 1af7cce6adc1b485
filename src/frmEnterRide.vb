' Lets the user enter a new bike ride or edit an existing one, and saves it through OleDb to the
' road or mountain table. On load it stacks only the option-enabled controls down the form, picks
' the table from bRoad, and fills each pick list with the distinct values already stored in that
' table. OK checks the required fields and then builds one of two statements. A new ride gets an
' INSERT that names only non-blank optional columns; an edit gets an UPDATE that sets every column
' and finds the row by the key in txtKeyNumber. In both cases positional parameters are collected
' in sqlParams in the same order as the ? marks. Helper dialogs for heart-rate zones, calories and
' routes write their results into text boxes that OK reads later.
Imports System.Data.OleDb
Public Class frmEnterRide
    ''' <summary>
    ''' True makes OK insert and makes Load preset today's date and a zero time; False makes OK
    ''' update the row whose KeyOrder is in txtKeyNumber.
    ''' </summary>
    Public bNewRide As Boolean = True
    ''' <summary>
    ''' True selects tblLogRoad and the road picture; False selects tblLogMountain and the mountain
    ''' picture.
    ''' </summary>
    Public bRoad As Boolean = True
    ''' <summary>
    ''' Set once in Load and concatenated into every later query, so all reads, saves and deletes
    ''' hit the same table.
    ''' </summary>
    Dim tblName As String
    Dim clsFld As New clsLogFields
    ''' <summary>
    ''' An INSERT is built in two halves: sSQL collects the column list and sSQL1 collects the
    ''' matching "?" placeholders. They are joined at the end of OK. An UPDATE uses only sSQL.
    ''' </summary>
    Dim sSQL, sSQL1 As String
    ''' <summary>
    ''' OleDb binds "?" parameters by position, not by name, so this list must receive values in
    ''' exactly the order their "?" marks appear. OK clears it first so a failed or repeated save
    ''' starts fresh.
    ''' </summary>
    Dim sqlParams As New List(Of OleDbParameter)
    Private Sub frmEnterRide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Have to check the options that have been set, and adjust accordingly
        Dim clsOptions As clsOptions = frmStart.cOptions
        ' Running top coordinate for the next visible block, starting below the header area. Each
        ' shown group sets its Top here and then advances by its height plus one pixel. For
        ' example, a 100-pixel weather group at 72 puts the next group at 173.
        Dim nextY As Integer = 72

        ' if an option set, show groupbox, set top
        ' else leave hidden
        If clsOptions.Weather Then
            gbWeather.Visible = True
            gbWeather.Top = nextY
            nextY += gbWeather.Height + 1
        End If
        If clsOptions.Personal Then
            gbPersonal.Visible = True
            gbPersonal.Top = nextY
            nextY += gbPersonal.Height + 1
        End If
        If clsOptions.Terrain Then
            gbTerrain.Visible = True
            gbTerrain.Top = nextY
            nextY += gbTerrain.Height + 1
        End If

        If clsOptions.HeartRate Then
            gbHeartRate.Visible = True
            gbHeartRate.Top = nextY
            nextY += gbHeartRate.Height + 1
        End If

        ' When both power and cadence are on, the two groups share one row side by side and nextY
        ' advances only once. Cadence shown alone is moved left to 14 to take the place power
        ' would have used.
        If clsOptions.Power And Not clsOptions.Cadence Then
            ' check for only one power or cadence
            gbPower.Visible = True
            gbPower.Top = nextY
            nextY += gbPower.Height + 1
        ElseIf clsOptions.Cadence And Not clsOptions.Power Then
            gbCadence.Visible = True
            gbCadence.Top = nextY
            nextY += gbCadence.Height + 1
            gbCadence.Left = 14
        ElseIf clsOptions.Power And clsOptions.Cadence Then
            gbPower.Visible = True
            gbPower.Top = nextY
            gbCadence.Visible = True
            gbCadence.Top = nextY
            nextY += gbPower.Height + 1
        End If

        ' if both bike and calories are selected, then have bike pick list and calories button 
        If clsOptions.Bike And clsOptions.Calories Then
            nextY += 5
            lblBike.Visible = True
            lblBike.Top = nextY
            cmbBike.Visible = True
            cmbBike.Top = nextY
            btnCalories.Visible = True
            btnCalories.Top = nextY
            txtCalories.Visible = True
            txtCalories.Top = nextY
            nextY += lblBike.Height + 15
        ElseIf Not clsOptions.Bike And clsOptions.Calories Then
            nextY += 5
            btnCalories.Visible = True
            txtCalories.Visible = True
            btnCalories.Top = nextY
            txtCalories.Top = nextY
            btnCalories.Left = 20
            txtCalories.Left = 25 + btnCalories.Width
            nextY += lblBike.Height + 15
        ElseIf clsOptions.Bike And Not clsOptions.Calories Then
            nextY += 5
            lblBike.Visible = True
            lblBike.Top = nextY
            cmbBike.Visible = True
            cmbBike.Top = nextY
            nextY += lblBike.Height + 15
        End If
        ' The route button sits 3 pixels above the label to line up with it, and the text box goes
        ' 23 pixels below the label. The advance covers both the label and the box.
        If clsOptions.Route Then
            lblRoute.Visible = True
            lblRoute.Top = nextY
            btnRoute.Visible = True
            btnRoute.Top = nextY - 3
            txtRoute.Visible = True
            txtRoute.Top = nextY + 23
            nextY += lblRoute.Height + txtRoute.Height + 9
        End If
        If clsOptions.Notes Then
            lblNotes.Top = nextY
            txtNotes.Top = nextY + 18
            lblNotes.Visible = True
            txtNotes.Visible = True
            nextY += lblNotes.Height + txtNotes.Height
        End If
        ' After a 20-pixel gap, the three buttons share one row. The form height adds the button
        ' height plus 45 for the window frame.
        nextY += 20
        btnOK.Top = nextY
        btnCancel.Top = nextY
        btnDelete.Top = nextY
        Me.Height = nextY + btnOK.Height + 45
        ' check which type of bike ride this is
        clsOptions = Nothing
        ' bRoad and bNewRide are read from here on, so the caller must set them before the form
        ' loads. tblName is one of two fixed table names and is reused by every later query.
        If bRoad Then
            Me.Text = "Enter a Road Ride"
            Me.picBox.Image = My.Resources.RoadBike
            tblName = "tblLogRoad"
        Else
            Me.Text = "Enter a Mountain Bike Ride"
            Me.picBox.Image = My.Resources.MtBike
            tblName = "tblLogMountain"
        End If
        ' For an edit nothing is preset here, so the fields must already hold the stored ride when
        ' the form loads.
        If bNewRide Then ' new ride
            dtDate.Value = Now.Date
            txtHH.Text = "00"
            txtMM.Text = "00"
            txtSS.Text = "00"
        End If
        ' One connection serves all seven pick-list queries. Each reader is closed before the next
        ' ExecuteReader because the connection runs one open reader at a time.
        Dim conn As New OleDb.OleDbConnection(My.Settings.conn)
        Dim command As New OleDb.OleDbCommand
        Dim SQLstring As String
        Dim myReader As OleDb.OleDbDataReader
        command.Connection = conn
        conn.Open()
        ' need to populate pick lists
        SQLstring = "SELECT Purpose FROM " & tblName & " GROUP BY Purpose ORDER BY Purpose;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbPurpose.Items.Add(myReader("purpose").ToString)
        End While
        myReader.Close()

        SQLstring = "SELECT Wind FROM " & tblName & " GROUP BY Wind ORDER BY Wind;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbWind.Items.Add(myReader("wind").ToString)
        End While
        myReader.Close()

        SQLstring = "Select Weather FROM " & tblName & " GROUP BY Weather ORDER BY Weather;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbWeather.Items.Add(myReader("weather").ToString)
        End While
        myReader.Close()

        SQLstring = "SELECT Health FROM " & tblName & " GROUP BY Health ORDER BY Health;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbHealth.Items.Add(myReader("health").ToString)
        End While
        myReader.Close()

        SQLstring = "SELECT Effort FROM " & tblName & " GROUP BY Effort ORDER BY Effort;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbEffort.Items.Add(myReader("effort").ToString)
        End While
        myReader.Close()

        SQLstring = "SELECT Terrain FROM " & tblName & " GROUP BY Terrain ORDER BY Terrain;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbTerrain.Items.Add(myReader("Terrain").ToString)
        End While
        myReader.Close()
        SQLstring = "SELECT bike FROM " & tblName & " GROUP BY bike ORDER BY bike;"
        command.CommandText = SQLstring
        myReader = command.ExecuteReader
        While myReader.Read
            Me.cmbBike.Items.Add(myReader("bike").ToString)
        End While
        myReader.Close()

        conn.Close()
    End Sub

    ''' <summary>
    ''' Average speed is computed when its box gets focus. VB converts each time string to a number
    ''' for the comparison, so "00" counts as zero. Focus is sent to the missing field before the
    ''' message so the user lands where input is needed.
    ''' </summary>
    Private Sub txtAvgSp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAvgSp.GotFocus
        Dim avgSp As Double
        If txtHH.Text.ToString = 0 And txtMM.Text.ToString = 0 And txtSS.Text.ToString = 0 Then
            txtHH.Focus()
            eMess("Please enter a time")
        ElseIf Len(Trim(txtDistance.Text.ToString)) = 0 Then
            txtDistance.Focus()
            eMess("Please enter a distance")
        Else
            avgSp = GetAvgSpeed(txtHH.Text.ToString, txtMM.Text.ToString, txtSS.Text.ToString, txtDistance.Text.ToString)
            txtAvgSp.Text = FormatNumber(avgSp, 2)
        End If
    End Sub

    ''' <summary>
    ''' Restoring "00" on an empty box keeps the time fields numeric for the arithmetic and
    ''' comparisons elsewhere.
    ''' </summary>
    Private Sub txtHH_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHH.LostFocus
        If Len(Trim(txtHH.Text.ToString)) = 0 Then txtHH.Text = "00"
    End Sub

    Private Sub txtMM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMM.LostFocus
        If Len(Trim(txtMM.Text.ToString)) = 0 Then txtMM.Text = "00"
    End Sub
    Private Sub txtSS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSS.LostFocus
        If Len(Trim(txtSS.Text.ToString)) = 0 Then txtSS.Text = "00"
    End Sub

    ''' <summary>
    ''' Every failed check adds a line to one message, so the user sees all problems at once and
    ''' nothing is written until all pass.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sError As String = ""
        If Len(Trim(dtDate.Value.ToString)) = 0 Then
            sError &= "Need a ride date" & vbCrLf
        End If
        If Len(Trim(txtDistance.Text.ToString)) = 0 Then
            sError &= "Need a distance" & vbCrLf
        End If
        ' With String operands, + concatenates: "00"+"00"+"00" gives "000000", which converts to 0
        ' and fails the check. "01"+"30"+"00" gives "013000", which is 13000 and passes.
        If txtHH.Text + txtMM.Text + txtSS.Text = 0 Then
            sError &= "Need to enter time" & vbCrLf
        End If

        If Len(Trim(txtAvgSp.Text.ToString)) = 0 Then
            sError &= "Need to have an average speed" & vbCrLf
        End If

        If Len(Trim(sError)) > 0 Then
            eMess(sError)
            Exit Sub
        End If

        sqlParams.Clear()
        ' The four required columns are always written. Each optional column is added only when
        ' its box is non-blank, so omitted columns are left to the table.
        If bNewRide Then
            sSQL = "INSERT INTO " & tblName & " (RideDate, Distance, RideTime, AvgSpeed "
            sSQL1 = ") VALUES ("
            sSQL1 = sSQL1 & "?, "
            AddParam(dtDate.Value.Date)
            sSQL1 = sSQL1 & "?, "
            AddParam(CDbl(txtDistance.Text.ToString))
            sSQL1 = sSQL1 & "?, "
            AddParam(TimeTxt2String(txtHH.Text.ToString, txtMM.Text.ToString, txtSS.Text.ToString))
            sSQL1 = sSQL1 & "?"
            AddParam(CDbl(txtAvgSp.Text.ToString))
            ' Each call appends to both halves and to sqlParams together, so columns, placeholders
            ' and values stay matched one for one.
            MakeSQL_Strings(cmbPurpose.Text.ToString, "Purpose")
            MakeSQL_Number(txtTemp.Text.ToString, "Tempurature")
            MakeSQL_Strings(cmbWind.Text.ToString, "Wind")
            MakeSQL_Strings(cmbWeather.Text.ToString, "Weather")
            MakeSQL_Strings(cmbHealth.Text.ToString, "Health")
            MakeSQL_Strings(cmbEffort.Text.ToString, "Effort")
            MakeSQL_Number(txtWeight.Text.ToString, "Weight")
            MakeSQL_Number(txtRHR.Text.ToString, "RestHR")
            MakeSQL_Strings(cmbTerrain.Text.ToString, "Terrain")
            MakeSQL_Number(txtClimbing.Text.ToString, "Climb")
            MakeSQL_Number(txtDescend.Text.ToString, "Descent")
            MakeSQL_Number(txtAltitude.Text.ToString, "Altitude")
            MakeSQL_Number(txtPowerAvg.Text.ToString, "PowerAvg")
            MakeSQL_Number(txtPowerMax.Text.ToString, "PowerMax")
            MakeSQL_Number(txtCadenceAvg.Text.ToString, "CadenceAvg")
            MakeSQL_Number(txtCadenceMax.Text.ToString, "CadenceMax")
            MakeSQL_Number(txtHRAvg.Text.ToString, "hrAvg")
            MakeSQL_Number(txtHRMax.Text.ToString, "hrMax")
            MakeSQL_Number(txtHR90.Text.ToString, "hr90")
            MakeSQL_Number(txtHR80.Text.ToString, "hr80")
            MakeSQL_Number(txtHRlt80.Text.ToString, "hrLT80")
            MakeSQL_Strings(cmbBike.Text.ToString, "Bike")
            MakeSQL_Number(txtCalories.Text.ToString, "Calories")
            MakeSQL_Strings(txtRoute.Text.ToString, "Route")
            MakeSQL_Strings(txtNotes.Text.ToString, "Notes")
            ' For example, with only Purpose filled this yields "INSERT INTO tblLogRoad (RideDate,
            ' Distance, RideTime, AvgSpeed , Purpose) VALUES (?, ?, ?, ?, ?)" with five
            ' parameters.
            sSQL1 = sSQL1 & ")"
            sSQL = sSQL & sSQL1
        Else
            ' Unlike the insert, the update names every column, so clearing a box writes NULL and
            ' erases the stored value. Parameters are added in the same left-to-right order as the
            ' "?" marks.
            sSQL = "UPDATE " & tblName & " SET RideDate = ?"
            AddParam(dtDate.Value.Date)
            sSQL = sSQL & ", Distance = ?"
            AddParam(CDbl(txtDistance.Text.ToString))
            sSQL = sSQL & ", RideTime = ?"
            AddParam(TimeTxt2String(txtHH.Text.ToString, txtMM.Text.ToString, txtSS.Text.ToString))
            sSQL = sSQL & ", AvgSpeed = ?"
            AddParam(CDbl(txtAvgSp.Text.ToString))
            sSQL = sSQL & ", " & MakeUpdateString(cmbPurpose.Text.ToString, "Purpose")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtTemp.Text.ToString, "Tempurature")
            sSQL = sSQL & ", " & MakeUpdateString(cmbWind.Text.ToString, "Wind")
            sSQL = sSQL & ", " & MakeUpdateString(cmbWeather.Text.ToString, "Weather")
            sSQL = sSQL & ", " & MakeUpdateString(cmbHealth.Text.ToString, "Health")
            sSQL = sSQL & ", " & MakeUpdateString(cmbEffort.Text.ToString, "Effort")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtWeight.Text.ToString, "Weight")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtRHR.Text.ToString, "RestHR")
            sSQL = sSQL & ", " & MakeUpdateString(cmbTerrain.Text.ToString, "Terrain")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtClimbing.Text.ToString, "Climb")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtDescend.Text.ToString, "Descent")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtAltitude.Text.ToString, "Altitude")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtPowerAvg.Text.ToString, "PowerAvg")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtPowerMax.Text.ToString, "PowerMax")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtCadenceAvg.Text.ToString, "CadenceAvg")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtCadenceMax.Text.ToString, "CadenceMax")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtHRAvg.Text.ToString, "hrAvg")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtHRMax.Text.ToString, "hrMax")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtHR90.Text.ToString, "hr90")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtHR80.Text.ToString, "hr80")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtHRlt80.Text.ToString, "hrLT80")
            sSQL = sSQL & ", " & MakeUpdateString(cmbBike.Text.ToString, "Bike")
            sSQL = sSQL & ", " & MakeUpdateNumber(txtCalories.Text.ToString, "Calories")
            sSQL = sSQL & ", " & MakeUpdateString(txtRoute.Text.ToString, "Route")
            sSQL = sSQL & ", " & MakeUpdateString(txtNotes.Text.ToString, "Notes")
            sSQL = sSQL & " WHERE KeyOrder=?;"
            ' The key is added last because its "?" is the last one in the statement, after the
            ' WHERE.
            AddParam(CDbl(txtKeyNumber.Text.ToString))
        End If
        Dim conn As New OleDb.OleDbConnection(My.Settings.conn)

        conn.Open()
        Dim cmd As New OleDb.OleDbCommand(sSQL, conn)
        ' AddRange keeps the list order, which is what positional binding relies on.
        cmd.Parameters.AddRange(sqlParams.ToArray)
        cmd.ExecuteNonQuery()
        conn.Close()
        ' Only a saved ride closes the form with OK; a refused one leaves it open for correction.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' The name "?" is only a label, since binding is by position. Dates get an explicit Date type;
    ''' other values have their type inferred from the .NET value.
    ''' </summary>
    Private Sub AddParam(ByVal value As Object)
        Dim param As New OleDbParameter("?", value)
        If TypeOf value Is Date Then param.OleDbType = OleDbType.Date
        sqlParams.Add(param)
    End Sub

    ''' <summary>
    ''' A blank value adds nothing, so that column is left out of the INSERT entirely. A non-blank
    ''' value adds the column name, a placeholder and the parameter in one step.
    ''' </summary>
    Private Sub MakeSQL_Strings(ByVal val As String, ByVal dbFldName As String)
        If Len(Trim(val)) > 0 Then
            Me.sSQL &= ", " & dbFldName
            Me.sSQL1 = Me.sSQL1 & ", ?"
            AddParam(val)
        End If
    End Sub

    ''' <summary>
    ''' Same as MakeSQL_Strings, but the text goes through CDbl. Non-numeric text throws here,
    ''' before the connection in OK is opened, so nothing is written.
    ''' </summary>
    Private Sub MakeSQL_Number(ByVal val As String, ByVal dbFldName As String)
        If Len(Trim(val)) > 0 Then
            Me.sSQL &= ", " & dbFldName
            Me.sSQL1 = Me.sSQL1 & ", ?"
            AddParam(CDbl(val))
        End If
    End Sub

    ''' <summary>
    ''' Returns the SET fragment for one column. A parameter is added only when the fragment
    ''' contains "?", so "= NULL" fragments do not shift later parameter positions.
    ''' </summary>
    Private Function MakeUpdateString(ByVal val As String, ByVal dbFldName As String) As String
        If Len(Trim(val)) > 0 Then
            AddParam(val)
            Return (dbFldName & " = ?")
        Else
            Return (dbFldName & " = NULL")
        End If
    End Function
    ''' <summary>
    ''' Numeric form of MakeUpdateString. CDbl throws on text it cannot convert, which stops OK
    ''' before the update runs.
    ''' </summary>
    Private Function MakeUpdateNumber(ByVal val As String, ByVal dbFldName As String) As String
        If Len(Trim(val)) > 0 Then
            AddParam(CDbl(val))
            Return (dbFldName & " = ?")
        Else
            Return (dbFldName & " = NULL")
        End If
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Pre-fills the heart-rate dialog with the ride time, the stored zone times split into hours,
    ''' minutes and seconds, and the average and maximum. Results are copied back only when the
    ''' dialog returns OK.
    ''' </summary>
    Private Sub btnHR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHR.Click
        Dim frm As New frmHR
        frm.txtHH.Text = txtHH.Text
        frm.txtMM.Text = txtMM.Text
        frm.txtSS.Text = txtSS.Text
        frm.txt80HH.Text = GetHr(txtHR80Time.Text.ToString)
        frm.txt80MM.Text = GetMin(txtHR80Time.Text.ToString)
        frm.txt80SS.Text = GetSec(txtHR80Time.Text.ToString)
        frm.txt90HH.Text = GetHr(txtHR90Time.Text.ToString)
        frm.txt90MM.Text = GetMin(txtHR90Time.Text.ToString)
        frm.txt90SS.Text = GetSec(txtHR90Time.Text.ToString)
        frm.txtAvgHR.Text = txtHRAvg.Text
        frm.txtMaxHR.Text = txtHRMax.Text
        frm.txt80HH.Focus()
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The "%" sign is stripped so these boxes hold plain numbers that MakeSQL_Number and
            ' MakeUpdateNumber can pass through CDbl.
            txtHR80.Text = Replace(frm.txt80Perc.Text, "%", "")
            txtHR90.Text = Replace(frm.txt90Perc.Text, "%", "")
            txtHRlt80.Text = Replace(frm.txtLT80Perc.Text, "%", "")
            txtHRAvg.Text = frm.txtAvgHR.Text
            txtHRMax.Text = frm.txtMaxHR.Text

            ' The zone times are rebuilt into a single string so the next visit to the dialog can
            ' split them again. They are not among the columns OK saves.
            txtHR80Time.Text = TimeTxt2String(frm.txt80HH.Text, frm.txt80MM.Text, frm.txt80SS.Text)
            txtHR90Time.Text = TimeTxt2String(frm.txt90HH.Text, frm.txt90MM.Text, frm.txt90SS.Text)
        End If
        frm.Close()
    End Sub

    ''' <summary>
    ''' Any answer other than "attributes" from the chooser, including closing it without a pick,
    ''' leads to the heart-rate calories dialog.
    ''' </summary>
    Private Sub btnCalories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalories.Click
        Dim frm As New frmWhichCalories
        frm.ShowDialog()
        Dim sWhich As String = frm.sWhichMethod
        frm.Close()
        If sWhich = "attributes" Then
            Dim frmCr As New frmCaloriesRide

            ' The ride time is passed as minutes with three decimals, along with the distance and
            ' the average speed.
            frmCr.txtTime.Text = FormatNumber(Time2Min(txtHH.Text.ToString, txtMM.Text.ToString, txtSS.Text.ToString), 3)
            frmCr.txtDistance.Text = txtDistance.Text
            frmCr.txtAvgSpeed.Text = txtAvgSp.Text
            frmCr.ShowDialog()
            ' Closed without a compute, the dialog holds 0 and the calories box keeps what it had.
            If frmCr.lCaloriesBurned > 0 Then txtCalories.Text = FormatNumber(frmCr.lCaloriesBurned.ToString, 0)
            frmCr.Close()
        Else
            Dim frmCA As New frmCaloriesHR()
            frmCA.txtHH.Text = txtHH.Text
            frmCA.txtMM.Text = txtMM.Text
            frmCA.txtSS.Text = txtSS.Text
            ' Gender comes from the global options object set up on the start form, not from this
            ' form.
            frmCA.cmbGender.Text = frmStart.cOptions.Gender
            frmCA.txtAvgHR.Text = txtHRAvg.Text
            frmCA.ShowDialog()
            If frmCA.lCaloriesBurned > 0 Then txtCalories.Text = FormatNumber(frmCA.lCaloriesBurned.ToString, 0)
            frmCA.Close()
        End If
    End Sub

    ''' <summary>
    ''' Answering No sets a Cancel result and leaves the row untouched. Yes deletes the rows
    ''' matching the key in txtKeyNumber and closes the form.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim sDeleteSQL As String
        Dim conn As OleDbConnection
        Dim cmd As OleDbCommand

        If MessageBox.Show("Are you sure you want to delete this entry", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Me.DialogResult = DialogResult.Cancel
            Return
        End If

        'Get Connection
        conn = New OleDbConnection(My.Settings.conn)
        conn.Open()
        sDeleteSQL = "DELETE KeyOrder FROM " & tblName & " WHERE KeyOrder=?"
        cmd = New OleDbCommand(sDeleteSQL, conn)
        cmd.Parameters.AddWithValue("?", CDbl(txtKeyNumber.Text.ToString))
        cmd.ExecuteNonQuery()
        conn.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Values above 59 are reset to 59. Setting the text fires this handler again, but 59 passes
    ''' the check, so there is no loop.
    ''' </summary>
    Private Sub txtMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMM.TextChanged
        If NoNullNumber(txtMM.Text) > 59 Then
            eMess("Minutes may not exceed 60")
            txtMM.Text = "59"
        End If
    End Sub

    ''' <summary>
    ''' Same cap as for minutes; NoNullNumber is relied on to turn blank text into a comparable
    ''' number.
    ''' </summary>
    Private Sub txtSS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSS.TextChanged
        If NoNullNumber(txtSS.Text.ToString) > 59 Then
            eMess("Seconds may not exceed 60")
            txtSS.Text = "59"
        End If
    End Sub

    ''' <summary>
    ''' Only an accepted browse dialog replaces the route text; a cancelled one leaves it as it was.
    ''' </summary>
    Private Sub btnRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoute.Click
        Dim frmBr As New frmBrowseRoutes
        Dim iResult As Integer
        iResult = frmBr.ShowDialog
        ' A route is taken only when the browse form is accepted.
        If iResult = DialogResult.OK Then
            txtRoute.Text = frmBr.sRoute.ToString
        End If
        frmBr.Close()
    End Sub

End Class
