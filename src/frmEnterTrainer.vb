' Provides the form for adding or editing one row of the trainers table. Load fills the Purpose,
' Health and Effort lists from existing values and, when the caller has set bNewSession, defaults
' the date and the time boxes. The HR and calories buttons pass the current time and heart-rate
' values to popup forms and copy the results back. OK validates the entry, then builds either an
' INSERT or an UPDATE in sSQL and cmSave, adding each ? placeholder and its parameter in the same
' order. Delete removes the row whose KeyOrder is in txtKeyNumber.
Imports System.Data.OleDb

Public Class frmEnterTrainer
    ''' <summary>
    ''' Read in Load, so the caller must set it before the form is shown. It also decides whether OK
    ''' inserts or updates.
    ''' </summary>
    Public bNewSession As Boolean
    ''' <summary>
    ''' Shared by btnOK_Click and the MakeSQL/MakeUpdate helpers, which append column names or SET
    ''' fragments to it.
    ''' </summary>
    Private sSQL As String
    ''' <summary>
    ''' Holds the VALUES part of an INSERT while sSQL holds the column list. The two are joined at
    ''' the end.
    ''' </summary>
    Private sSQL1 As String
    ''' <summary>
    ''' Created fresh on each OK click. The helpers add parameters to it as they extend the SQL.
    ''' </summary>
    Private cmSave As OleDbCommand

    Private Sub frmEnterTrainer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim cn As OleDbConnection
        Dim cm As OleDbCommand
        Dim rs As OleDbDataReader

        ' One connection and command are reused for all three lookups. Each reader is closed
        ' before the next ExecuteReader, because the connection allows only one open reader.
        cn = New OleDbConnection(My.Settings.conn)
        cm = New OleDbCommand With {.Connection = cn}
        cn.Open()

        'Load in codes
        sSQL = "SELECT Purpose FROM trainers GROUP BY Purpose ORDER BY Purpose;"
        cm.CommandText = sSQL
        rs = cm.ExecuteReader
        While rs.Read
            cmbPurpose.Items.Add(rs("purpose").ToString())
        End While
        rs.Close()

        'Load in codes
        sSQL = "SELECT Health FROM trainers GROUP BY Health ORDER BY Health;"
        cm.CommandText = sSQL
        rs = cm.ExecuteReader
        While rs.Read
            cmbHealth.Items.Add(rs("health").ToString())
        End While
        rs.Close()

        'Load in codes
        sSQL = "SELECT Effort FROM trainers GROUP BY Effort ORDER BY Effort;"
        cm.CommandText = sSQL
        rs = cm.ExecuteReader
        While rs.Read
            cmbEffort.Items.Add(rs("effort").ToString())
        End While
        rs.Close()

        rs.Close()
        cn.Close()

        ' Edited sessions keep the values the caller placed in the controls. Only new ones are
        ' reset to today and 00:00:00.
        If bNewSession Then
            dtDate.Value = Now().Date
            txtHH.Text = "00"
            txtMM.Text = "00"
            txtSS.Text = "00"
        End If
    End Sub

    Private Sub txtAvgSp_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAvgSp.GotFocus
        ' With no time entered, a speed can't be worked out, so focus goes back to the hours box
        ' and nothing is calculated.
        If txtHH.Text.ToString = 0 And txtMM.Text.ToString = 0 And txtSS.Text.ToString = 0 Then
            txtHH.Focus()
            eMess("Please enter a time")
            Exit Sub
        End If

        If Len(Trim(txtDistance.Text)) > 0 Then
            ' The speed is rounded to two decimals for display, and btnOK_Click later saves that
            ' rounded text with CDbl.
            txtAvgSp.Text = FormatNumber(GetAvgSpeed(CInt(txtHH.Text.ToString),
                                                     CInt(txtMM.Text.ToString),
                                                     CInt(txtSS.Text.ToString),
                                                     CDbl(txtDistance.Text.ToString)), 2)
        Else
            txtAvgSp.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' An emptied box is refilled with "00", so the time fields never stay blank for the CInt and
    ''' CDbl conversions elsewhere.
    ''' </summary>
    Private Sub txtHH_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHH.LostFocus
        If Len(Trim(txtHH.Text.ToString)) = 0 Then
            txtHH.Text = "00"
        End If
    End Sub

    ''' <summary>
    ''' Also runs when the hours box loses focus, so leaving hours fills an empty minutes box as
    ''' well.
    ''' </summary>
    Private Sub txtMM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHH.LostFocus, txtMM.LostFocus
        If Len(Trim(txtMM.Text.ToString())) = 0 Then
            txtMM.Text = "00"
        End If
    End Sub

    ''' <summary>
    ''' Like the minutes handler, this also fires on the hours box's LostFocus.
    ''' </summary>
    Private Sub txtSS_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHH.LostFocus, txtSS.LostFocus
        If Len(Trim(txtSS.Text.ToString())) = 0 Then
            txtSS.Text = "00"
        End If
    End Sub

    Private Sub txtMM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMM.TextChanged
        ' Typing 75 shows the warning and resets the box to 59. Setting Text raises TextChanged
        ' again, but 59 passes the check.
        If NoNullNumber(txtMM.Text) > 59 Then
            eMess("Minutes may not exceed 60")
            txtMM.Text = "59"
        End If
    End Sub

    Private Sub txtSS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSS.TextChanged
        If NoNullNumber(txtSS.Text.ToString()) > 59 Then
            eMess("Seconds may not exceed 60")
            txtSS.Text = "59"
        End If
    End Sub

    Private Sub btnHR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHR.Click
        Dim hrPopup As New frmHR

        hrPopup.txtHH.Text = txtHH.Text
        hrPopup.txtMM.Text = txtMM.Text
        hrPopup.txtSS.Text = txtSS.Text

        ' The stored zone times are single strings. They are split into hour, minute and second
        ' boxes for the popup and joined again with TimeTxt2String on OK.
        hrPopup.txt80HH.Text = GetHr(txtHR80Time.Text.ToString)
        hrPopup.txt80MM.Text = GetMin(txtHR80Time.Text.ToString)
        hrPopup.txt80SS.Text = GetSec(txtHR80Time.Text.ToString)

        hrPopup.txt90HH.Text = GetHr(txtHR90Time.Text.ToString)
        hrPopup.txt90MM.Text = GetMin(txtHR90Time.Text.ToString)
        hrPopup.txt90SS.Text = GetSec(txtHR90Time.Text.ToString)

        hrPopup.txtAvgHR.Text = txtHRAvg.Text
        hrPopup.txtMaxHR.Text = txtHRMax.Text

        hrPopup.txt80HH.Focus()
        hrPopup.ShowDialog()

        ' Only an OK result copies values back. Any other close leaves the heart-rate fields as
        ' they were.
        If hrPopup.DialogResult = DialogResult.OK Then
            ' The popup shows percentages with a "%" sign, which is removed so the boxes hold bare
            ' numbers that MakeSQL_Number can convert.
            txtHR80.Text = Replace(hrPopup.txt80Perc.Text, "%", "")
            txtHR90.Text = Replace(hrPopup.txt90Perc.Text, "%", "")
            txtHRlt80.Text = Replace(hrPopup.txtLT80Perc.Text, "%", "")

            txtHRAvg.Text = hrPopup.txtAvgHR.Text
            txtHRMax.Text = hrPopup.txtMaxHR.Text

            txtHR80Time.Text = TimeTxt2String(hrPopup.txt80HH.Text,
                                              hrPopup.txt80MM.Text,
                                              hrPopup.txt80SS.Text)

            txtHR90Time.Text = TimeTxt2String(hrPopup.txt90HH.Text,
                                              hrPopup.txt90MM.Text,
                                              hrPopup.txt90SS.Text)
        End If

        ' ShowDialog doesn't dispose the form, so the popup's fields stay readable after it
        ' returns until this Close.
        hrPopup.Close()
    End Sub

    Private Sub btnCalories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalories.Click
        Dim calPopup As New frmCaloriesHR

        calPopup.txtHH.Text = txtHH.Text
        calPopup.txtMM.Text = txtMM.Text
        calPopup.txtSS.Text = txtSS.Text
        ' The gender comes from the options on frmStart rather than from this form.
        calPopup.cmbGender.Text = frmStart.cOptions.Gender
        calPopup.txtAvgHR.Text = txtHRAvg.Text
        calPopup.ShowDialog()

        ' Closed without a compute, the popup holds 0 and the box keeps what it had.
        If calPopup.lCaloriesBurned > 0 Then txtCalories.Text = FormatNumber(calPopup.lCaloriesBurned.ToString, 0)

        calPopup.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Problems are collected into one message so the user sees them all at once and the save
        ' stops.
        Dim MSG As String = ""

        If Len(Trim(dtDate.Value.ToString)) = 0 Then
            MSG += "Need a ride date" & vbCrLf
        End If

        If Len(Trim(txtDistance.Text.ToString)) = 0 Then
            ' An empty distance is taken as 0 rather than treated as an error.
            txtDistance.Text = 0
        End If

        ' The three boxes are joined before converting. "00","00","00" gives "000000", which is 0
        ' and is rejected, while "01","30","00" gives 13000 and passes.
        If CDbl(txtHH.Text & txtMM.Text & txtSS.Text) = 0 Then
            MSG += "Need to enter time" & vbCrLf
        End If

        If Len(Trim(txtAvgSp.Text.ToString)) = 0 Then
            MSG += "Need to have an average speed" & vbCrLf
        End If

        If Len(Trim(MSG)) > 0 Then
            eMess(MSG)
            Exit Sub
        End If

        cmSave = New OleDbCommand

        ' OleDb matches ? placeholders by position, not by name, so every parameter must be added
        ' in the same order as its placeholder appears in the SQL.
        If bNewSession Then
            ' The four required columns come first. Optional columns are appended only when their
            ' box has text, so blank fields are left out of the INSERT.
            sSQL = "INSERT INTO trainers (RideDate, Distance, RideTime, AvgSpeed "
            sSQL1 = ") VALUES ("

            sSQL1 += "?, "
            cmSave.Parameters.Add("RideDate", OleDbType.Date).Value = dtDate.Value.Date
            sSQL1 += "?, "
            cmSave.Parameters.AddWithValue("Distance", CDbl(txtDistance.Text.ToString))
            sSQL1 += "?, "
            cmSave.Parameters.AddWithValue("RideTime", TimeTxt2String(txtHH.Text.ToString, txtMM.Text.ToString, txtSS.Text.ToString))
            sSQL1 += "?"
            cmSave.Parameters.AddWithValue("AvgSpeed", CDbl(txtAvgSp.Text.ToString))

            MakeSQL_Strings(cmbPurpose.Text.ToString, "Purpose")
            MakeSQL_Strings(cmbHealth.Text.ToString, "Health")
            MakeSQL_Strings(cmbEffort.Text.ToString, "Effort")

            MakeSQL_Number(txtHRAvg.Text.ToString, "hrAvg")
            MakeSQL_Number(txtHRMax.Text.ToString, "hrMax")
            MakeSQL_Number(txtHR90.Text.ToString, "hr90")
            MakeSQL_Number(txtHR80.Text.ToString, "hr80")
            MakeSQL_Number(txtHRlt80.Text.ToString, "hrLT80")

            MakeSQL_Strings(txtHR80Time.Text.ToString, "hr80Time")
            MakeSQL_Strings(txtHR90Time.Text.ToString, "hr90Time")
            MakeSQL_Number(txtCalories.Text.ToString, "Calories")
            MakeSQL_Strings(txtNotes.Text.ToString, "Comments")

            sSQL1 += ")"
            ' With only Purpose filled in, this gives "INSERT INTO trainers (RideDate, Distance,
            ' RideTime, AvgSpeed , Purpose) VALUES (?, ?, ?, ?, ?)".
            sSQL += sSQL1
        Else
            ' The UPDATE names every column. Blank boxes become "= NULL" with no parameter, which
            ' clears earlier values while keeping the placeholders and parameters in step.
            sSQL = "UPDATE trainers SET RideDate = ?"
            cmSave.Parameters.Add("RideDate", OleDbType.Date).Value = dtDate.Value.Date

            sSQL += ", Distance = ?"
            cmSave.Parameters.AddWithValue("Distance", CDbl(txtDistance.Text.ToString))
            sSQL += ", RideTime = ?"
            cmSave.Parameters.AddWithValue("RideTime", TimeTxt2String(txtHH.Text.ToString,
                                                                      txtMM.Text.ToString,
                                                                      txtSS.Text.ToString))
            sSQL += ", AvgSpeed = ?"
            cmSave.Parameters.AddWithValue("AvgSpeed", CDbl(txtAvgSp.Text.ToString))
            sSQL += ", " & MakeUpdateString(cmbPurpose.Text.ToString, "Purpose")
            sSQL += ", " & MakeUpdateString(cmbHealth.Text.ToString, "Health")
            sSQL += ", " & MakeUpdateString(cmbEffort.Text.ToString, "Effort")

            sSQL += ", " & MakeUpdateNumber(txtHRAvg.Text.ToString, "hrAvg")
            sSQL += ", " & MakeUpdateNumber(txtHRMax.Text.ToString, "hrMax")
            sSQL += ", " & MakeUpdateNumber(txtHR90.Text.ToString, "hr90")
            sSQL += ", " & MakeUpdateNumber(txtHR80.Text.ToString, "hr80")
            sSQL += ", " & MakeUpdateNumber(txtHRlt80.Text.ToString, "hrLT80")

            sSQL += ", " & MakeUpdateString(txtHR80Time.Text.ToString, "hr80Time")
            sSQL += ", " & MakeUpdateString(txtHR90Time.Text.ToString, "hr90Time")

            sSQL += ", " & MakeUpdateNumber(txtCalories.Text.ToString, "Calories")
            sSQL += ", " & MakeUpdateString(txtNotes.Text.ToString, "Comments")

            ' The key parameter is added last because its placeholder is the last one in the
            ' statement.
            sSQL += " WHERE KeyOrder=?;"
            cmSave.Parameters.AddWithValue("KeyOrder", CLng(txtKeyNumber.Text.ToString))
        End If

        Dim cn As New OleDbConnection(My.Settings.conn)
        cn.Open()
        cmSave.CommandText = sSQL
        cmSave.Connection = cn
        cmSave.ExecuteNonQuery()
        cn.Close()

        ' Setting DialogResult closes the modal form and reports OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Adds the column to sSQL, a placeholder to sSQL1 and a parameter, all together, or does
    ''' nothing when the text is blank. This keeps the three aligned.
    ''' </summary>
    Private Sub MakeSQL_Strings(ByVal val As String,
                                ByVal dbFldName As String)
        If Len(Trim(val)) > 0 Then
            sSQL += ", " & dbFldName
            sSQL1 += ", ?"
            cmSave.Parameters.AddWithValue(dbFldName, val)
        End If
    End Sub

    ''' <summary>
    ''' Same as MakeSQL_Strings, but converts the text with CDbl, so non-numeric text throws here.
    ''' </summary>
    Private Sub MakeSQL_Number(ByVal val As String,
                               ByVal dbFldName As String)
        If Len(Trim(val)) > 0 Then
            sSQL += ", " & dbFldName
            sSQL1 += ", ?"
            cmSave.Parameters.AddWithValue(dbFldName, CDbl(val))
        End If
    End Sub


    ''' <summary>
    ''' Returns the SET fragment and, as a side effect, adds its parameter. It must be called in the
    ''' order its fragments are joined into sSQL.
    ''' </summary>
    Private Function MakeUpdateString(ByVal val As String,
                                      ByVal dbFldName As String) As String
        If Len(Trim(val)) > 0 Then
            MakeUpdateString = dbFldName & " = ?"
            cmSave.Parameters.AddWithValue(dbFldName, val)
        Else
            MakeUpdateString = dbFldName & " = NULL"
        End If
    End Function

    ''' <summary>
    ''' Numeric form of MakeUpdateString. Text that isn't numeric throws at CDbl.
    ''' </summary>
    Private Function MakeUpdateNumber(ByVal val As String,
                                     ByVal dbFldName As String) As String
        If Len(Trim(val)) > 0 Then
            MakeUpdateNumber = dbFldName & " = ?"
            cmSave.Parameters.AddWithValue(dbFldName, CDbl(val))
        Else
            MakeUpdateNumber = dbFldName & " = NULL"
        End If
    End Function

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MessageBox.Show("Are you sure you want to delete this entry", "Confirm",
                        MessageBoxButtons.YesNo,
                        MessageBoxIcon.Question) = DialogResult.No Then
            ' Answering No sets DialogResult to Cancel, which closes the dialog without deleting.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        End If

        Dim cn As New OleDbConnection(My.Settings.conn)
        cn.Open()
        Dim cm As New OleDbCommand("DELETE KeyOrder FROM trainers WHERE KeyOrder=?", cn)
        ' CLng throws if txtKeyNumber doesn't hold a number.
        cm.Parameters.AddWithValue("KeyOrder", CLng(txtKeyNumber.Text.ToString))
        cm.ExecuteNonQuery()
        cn.Close()

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
