' Keeps a table of bicycles, each with a name, a wheel size, up to three chainrings and up to
' eleven cogs, and shows a gear grid for the bike in view. Load fills the bike list from tblBikes,
' and any change to the bike box text reruns a lookup that copies the matching row into the text
' boxes and recomputes. ComputeInches turns the wheel size into inches, then fills a 3 by 11 grid
' through DisplayResults and the step labels through MakePercent. Save and Delete each open their
' own connection, work by bike name, and keep the combo list in step with the rows they changed.
Imports System.Data.OleDb
Public Class frmGearing
    Private Sub frmGearing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim bikeReader As OleDbDataReader
        Dim sql As String

        ' Every handler opens a fresh connection from the conn setting. CloseConnection on the
        ' reader below means closing the reader also closes this connection, so no separate Close
        ' is needed.
        myConnection = New OleDbConnection(My.Settings.conn)
        myConnection.Open()

        sql = "SELECT bike FROM tblBikes ORDER BY Bike"
        myCommand = New OleDbCommand(sql, myConnection)
        bikeReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)

        While bikeReader.Read
            Me.cmbBike.Items.Add(bikeReader("bike").ToString)
        End While
        bikeReader.Close()


    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Call ComputeInches()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Save the current bike to database - for the bikes with the same name this will
        'overwrite what we have
        Dim myConnection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim sql As String
        Dim bikeFound As Integer
        Dim theBike As String

        ' Runs the calculation first so the grid matches what is saved. If the wheel size is not
        ' numeric, ComputeInches only shows its own message and the save still goes on.
        Call ComputeInches()

        ' A blank or all-space name is refused before any connection is opened.
        If Len(Trim(cmbBike.Text)) = 0 Then
            Call eMess("Please give this bike a name")
            Exit Sub
        End If

        theBike = Me.cmbBike.Text
        myConnection = New OleDbConnection(My.Settings.conn)
        myConnection.Open()


        ' Save is a delete followed by an insert, in one transaction, so a refused insert leaves the
        ' stored bike as it was. The number of rows deleted tells us whether this name already
        ' existed.
        sql = "DELETE * FROM tblBikes WHERE bike = ?"
        myCommand = New OleDbCommand(sql, myConnection)
        ' The transaction is attached to this command object, which is reused for the insert, so
        ' both statements share it.
        myCommand.Transaction = myConnection.BeginTransaction()
        myCommand.Parameters.AddWithValue("bike", Me.cmbBike.Text)
        ' bikeFound is the delete's row count, and zero means the name is new.
        bikeFound = myCommand.ExecuteNonQuery

        ' The column list and the values list grow in step: each non-blank box adds one column
        ' name, one ? and one parameter. OleDb binds ? by position, not by name, so parameters
        ' must be added in column order. Blank boxes are left out, so those columns get the
        ' table's default.
        sql = "INSERT INTO tblBikes (bike, WheelSize "
        Dim values As String = "?, ?"
        ' Drops the delete's parameter so the insert's first ? binds to the name freshly added
        ' below.
        myCommand.Parameters.Clear()
        myCommand.Parameters.AddWithValue("bike", Me.cmbBike.Text.ToString)
        myCommand.Parameters.AddWithValue("WheelSize", Me.txtWheelSize.Text.ToString)

        ' Chainring columns come before cog columns. For example, with only CR1, Cog1 and Cog2
        ' filled, the final text is INSERT INTO tblBikes (bike, WheelSize , Chain1 , Cog1, Cog2)
        ' VALUES (?, ?, ?, ?, ?) with five parameters.
        If Len(Trim(Me.txtCR1.Text)) > 0 Then
            sql = sql & ", Chain1 "
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Chain1", Me.txtCR1.Text)
        End If
        If Len(Trim(Me.txtCR2.Text)) > 0 Then
            sql = sql & ", Chain2 "
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Chain2", Me.txtCR2.Text)
        End If
        If Len(Trim(Me.txtCR3.Text)) > 0 Then
            sql = sql & ", Chain3 "
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Chain3", Me.txtCR3.Text)
        End If

        If Len(Trim(Me.txtCog1.Text)) > 0 Then
            sql = sql & ", Cog1"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog1", Me.txtCog1.Text.ToString)
        End If
        If Len(Trim(Me.txtCog2.Text)) > 0 Then
            sql = sql & ", Cog2"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog2", Me.txtCog2.Text.ToString)
        End If
        If Len(Trim(Me.txtCog3.Text)) > 0 Then
            sql = sql & ", Cog3"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog3", Me.txtCog3.Text.ToString)
        End If
        If Len(Trim(Me.txtCog4.Text)) > 0 Then
            sql = sql & ", Cog4"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog4", Me.txtCog4.Text.ToString)
        End If
        If Len(Trim(Me.txtCog5.Text)) > 0 Then
            sql = sql & ", Cog5"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog5", Me.txtCog5.Text.ToString)
        End If
        If Len(Trim(Me.txtCog6.Text)) > 0 Then
            sql = sql & ", Cog6"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog6", Me.txtCog6.Text.ToString)
        End If
        If Len(Trim(Me.txtCog7.Text)) > 0 Then
            sql = sql & ", Cog7"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog7", Me.txtCog7.Text.ToString)
        End If
        If Len(Trim(Me.txtCog8.Text)) > 0 Then
            sql = sql & ", Cog8"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog8", Me.txtCog8.Text.ToString)
        End If
        If Len(Trim(Me.txtCog9.Text)) > 0 Then
            sql = sql & ", Cog9"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog9", Me.txtCog9.Text.ToString)
        End If
        If Len(Trim(Me.txtCog10.Text)) > 0 Then
            sql = sql & ", Cog10"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog10", Me.txtCog10.Text.ToString)
        End If
        If Len(Trim(Me.txtCog11.Text)) > 0 Then
            sql = sql & ", Cog11"
            values = values & ", ?"
            myCommand.Parameters.AddWithValue("Cog11", Me.txtCog11.Text.ToString)
        End If

        sql = sql & ") VALUES (" & values & ")"

        myCommand.CommandText = sql

        Try
            ' Commit happens only after the insert succeeds. An exception from the insert goes to
            ' the Catch, whose rollback also undoes the delete above.
            myCommand.ExecuteNonQuery()
            myCommand.Transaction.Commit()
            MessageBox.Show("Bicycle: " & Me.cmbBike.Text & " " & _
                            "successfully saved", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            'add the bike to our combo box if it was not found above
            If bikeFound = 0 Then
                ' Only new names are added to the list. An overwritten bike is already listed, so
                ' adding it again would duplicate the entry.
                cmbBike.Items.Add(cmbBike.Text)
            End If

        Catch ex As Exception
            myCommand.Transaction.Rollback()
            Call eMess("Error saving bicycle")

        End Try

        myConnection.Close()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Blank text stops here before the confirmation is asked.
        If Len(Trim(cmbBike.Text)) = 0 Then
            Call eMess("Nothing to delete")
            Exit Sub
        End If
        'Delete this bike from the database
        If MessageBox.Show("Are you sure you want to delete this bicycle?", _
           "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        Dim myConnection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim sql As String
        Dim bikeFound As Integer
        Dim myBikeIndex As Integer

        'need index to remove the bike from the list
        myBikeIndex = cmbBike.SelectedIndex

        myConnection = New OleDbConnection(My.Settings.conn)
        myConnection.Open()

        ' Deletes every row with this exact name, and the returned count tells whether any
        ' existed.
        sql = "DELETE * FROM tblBikes WHERE bike = ?"
        myCommand = New OleDbCommand(sql, myConnection)
        myCommand.Parameters.AddWithValue("bike", cmbBike.Text)
        bikeFound = myCommand.ExecuteNonQuery
        ' No reader is used here, so the connection is closed by hand.
        myConnection.Close()

        If bikeFound = 0 Then
            Call eMess("Nothing was deleted")
        Else
            'delete this bike from our combo box
            Dim myBike As String
            myBike = cmbBike.Text
            ' Removed by text rather than by position, which also covers a typed name that has no
            ' selected index.
            cmbBike.Items.Remove(myBike)
            MessageBox.Show(myBike & " was deleted", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Shows a preview of the form's client area instead of printing straight away. The form
        ' closes once Print returns.
        PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Has no Handles clause and runs through cmbBike_TextChanged, so each keystroke in the box
    ''' queries the table for that exact name.
    ''' </summary>
    Private Sub cmbBike_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myConnection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim bikeReader As OleDbDataReader
        Dim sql As String

        myConnection = New OleDbConnection(My.Settings.conn)
        myConnection.Open()

        sql = "SELECT * FROM tblBikes WHERE bike = ?"
        myCommand = New OleDbCommand(sql, myConnection)
        myCommand.Parameters.AddWithValue("bike", cmbBike.Text)
        bikeReader = myCommand.ExecuteReader(CommandBehavior.CloseConnection)

        ' If no row matches, the loop body never runs and the boxes keep the previous bike's
        ' values. Each matching row overwrites all fifteen boxes and recomputes the grid.
        While bikeReader.Read
            txtWheelSize.Text = bikeReader("WheelSize").ToString
            txtCR1.Text = NoNullString(bikeReader("chain1").ToString)
            txtCR2.Text = NoNullString(bikeReader("chain2").ToString)
            txtCR3.Text = NoNullString(bikeReader("chain3").ToString)
            txtCog1.Text = NoNullString(bikeReader("cog1").ToString)
            txtCog2.Text = NoNullString(bikeReader("cog2").ToString)
            txtCog3.Text = NoNullString(bikeReader("cog3").ToString)
            txtCog4.Text = NoNullString(bikeReader("cog4").ToString)
            txtCog5.Text = NoNullString(bikeReader("cog5").ToString)
            txtCog6.Text = NoNullString(bikeReader("cog6").ToString)
            txtCog7.Text = NoNullString(bikeReader("cog7").ToString)
            txtCog8.Text = NoNullString(bikeReader("cog8").ToString)
            txtCog9.Text = NoNullString(bikeReader("cog9").ToString)
            txtCog10.Text = NoNullString(bikeReader("cog10").ToString)
            txtCog11.Text = NoNullString(bikeReader("cog11").ToString)
            Call ComputeInches()
        End While
        bikeReader.Close()
    End Sub
    Private Sub ComputeInches()
        ' A non-numeric wheel size stops here with a message and focus on the box, leaving the
        ' grid and percent labels as they were.
        If Not IsNumeric(txtWheelSize.Text) Then
            MsgBox("Please provide the wheel size", MsgBoxStyle.Critical, "Error")
            txtWheelSize.Focus()
            Return
        End If

        Dim WheelSize As Long
        WheelSize = CLng(txtWheelSize.Text)
        'convert to inches if millimeters
        If WheelSize > 200 Then
            WheelSize = MM2Inch(WheelSize)
        End If

        ' Each chainring gets a gear for each of the eleven cogs.
        Me.lbl1_1.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog1.Text, WheelSize)
        ' Label lblR_C holds chainring R with cog C. A blank chainring box or cog box turns its
        ' whole row or column into single spaces.
        Me.lbl1_2.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog2.Text, WheelSize)
        Me.lbl1_3.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog3.Text, WheelSize)
        Me.lbl1_4.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog4.Text, WheelSize)
        Me.lbl1_5.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog5.Text, WheelSize)
        Me.lbl1_6.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog6.Text, WheelSize)
        Me.lbl1_7.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog7.Text, WheelSize)
        Me.lbl1_8.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog8.Text, WheelSize)
        Me.lbl1_9.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog9.Text, WheelSize)
        Me.lbl1_10.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog10.Text, WheelSize)
        Me.lbl1_11.Text = DisplayResults(Me.txtCR1.Text, Me.txtCog11.Text, WheelSize)

        Me.lbl2_1.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog1.Text, WheelSize)
        Me.lbl2_2.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog2.Text, WheelSize)
        Me.lbl2_3.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog3.Text, WheelSize)
        Me.lbl2_4.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog4.Text, WheelSize)
        Me.lbl2_5.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog5.Text, WheelSize)
        Me.lbl2_6.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog6.Text, WheelSize)
        Me.lbl2_7.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog7.Text, WheelSize)
        Me.lbl2_8.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog8.Text, WheelSize)
        Me.lbl2_9.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog9.Text, WheelSize)
        Me.lbl2_10.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog10.Text, WheelSize)
        Me.lbl2_11.Text = DisplayResults(Me.txtCR2.Text, Me.txtCog11.Text, WheelSize)

        Me.lbl3_1.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog1.Text, WheelSize)
        Me.lbl3_2.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog2.Text, WheelSize)
        Me.lbl3_3.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog3.Text, WheelSize)
        Me.lbl3_4.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog4.Text, WheelSize)
        Me.lbl3_5.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog5.Text, WheelSize)
        Me.lbl3_6.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog6.Text, WheelSize)
        Me.lbl3_7.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog7.Text, WheelSize)
        Me.lbl3_8.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog8.Text, WheelSize)
        Me.lbl3_9.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog9.Text, WheelSize)
        Me.lbl3_10.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog10.Text, WheelSize)
        Me.lbl3_11.Text = DisplayResults(Me.txtCR3.Text, Me.txtCog11.Text, WheelSize)

        'chain percent difference
        lblCRDiff1.Text = MakePercent(Me.txtCR2.Text, Me.txtCR1.Text)
        ' Only neighbours are compared: CR1 with CR2, CR2 with CR3, and each cog with the next,
        ' giving two chainring steps and ten cog steps.
        lblCRDiff2.Text = MakePercent(Me.txtCR3.Text, Me.txtCR2.Text)

        'cog percent difference
        lblCogDiff1.Text = MakePercent(Me.txtCog1.Text, Me.txtCog2.Text)
        lblCogDiff2.Text = MakePercent(Me.txtCog2.Text, Me.txtCog3.Text)
        lblCogDiff3.Text = MakePercent(Me.txtCog3.Text, Me.txtCog4.Text)
        lblCogDiff4.Text = MakePercent(Me.txtCog4.Text, Me.txtCog5.Text)
        lblCogDiff5.Text = MakePercent(Me.txtCog5.Text, Me.txtCog6.Text)
        lblCogDiff6.Text = MakePercent(Me.txtCog6.Text, Me.txtCog7.Text)
        lblCogDiff7.Text = MakePercent(Me.txtCog7.Text, Me.txtCog8.Text)
        lblCogDiff8.Text = MakePercent(Me.txtCog8.Text, Me.txtCog9.Text)
        lblCogDiff9.Text = MakePercent(Me.txtCog9.Text, Me.txtCog10.Text)
        lblCogDiff10.Text = MakePercent(Me.txtCog10.Text, Me.txtCog11.Text)
    End Sub

    ''' <summary>
    ''' CInt drops precision below an inch: 622 gives 24.488 and so 24.
    ''' </summary>
    Private Function MM2Inch(ByVal iIn As Integer) As Integer
        'converts millimeters to inches
        Return CInt(iIn * 0.03937)
    End Function

    ''' <summary>
    ''' Takes Object parameters so text or database values can be passed. ComputeInches passes text
    ''' box strings and a Long wheel size.
    ''' </summary>
    Private Function DisplayResults(ByVal nCW As Object, ByVal nCog As Object, ByVal ws As Object) As String
        'converts number of chain teeth (nCW) and cog teeth (nCog)
        'and multiplies by wheel size (ws)
        If IsDBNull(nCW) Or IsDBNull(nCog) Then
            Return " "
        End If
        If (nCW = "" Or nCog = "") Then
            Return " "
        End If

        Dim gearInches As Single

        ' The Zero result for the two tooth counts is scaled by the inch wheel size and held as
        ' Single before any metric scaling.
        gearInches = CSng(Zero(nCW, nCog) * ws)

        ' When Imperial is off, gear inches become metres of development (times 0.0254 and pi),
        ' as in frmComputeGearInches. For example, 60 becomes 4.79.
        If frmStart.cOptions.Imperial = False Then
            gearInches = gearInches * 0.0254 * 3.1415
        End If

        ' Zero or negative results show as a blank. Positive ones are rounded to one decimal, so
        ' 52.94 shows as 52.9.
        If gearInches > 0 Then
            Return FormatNumber(gearInches, 1)
        Else
            Return " "
        End If
    End Function

    Private Function MakePercent(ByVal in1 As Object, ByVal in2 As Object) As String
        'Increase or decrease formatted as a percent
        Dim myRatio As Single
        Dim myDiff As String

        'return null if either is not a number
        If Not IsNumeric(in1) Then
            myDiff = " "
            Return myDiff
        End If
        If Not IsNumeric(in2) Then
            myDiff = " "
            Return myDiff
        End If

        'return null of either is either not greater than zero
        If Not in1 > 0 Or Not in2 > 0 Then
            myDiff = " "
            Return myDiff
        End If

        If Not IsNumeric(in1) Or Not IsNumeric(in2) Then
            myDiff = " "
            Return myDiff
        End If

        ' The smaller value is always passed first to Zero, so argument order does not matter:
        ' (39, 53) and (53, 39) give the same text.
        If CDbl(in1) > CDbl(in2) Then
            myRatio = Zero(in2, in1)
        Else
            myRatio = Zero(in1, in2)
        End If

        ' The result is never positive. A ratio of 0.875 gives |1 - 0.875| * -100 = -12.5.
        ' TriState.True keeps a leading zero, so a small step shows as -0.8 rather than -.8.
        myDiff = FormatNumber(Math.Abs(1 - myRatio) * -100, 1, TriState.True)
        Return myDiff
    End Function

    Private Sub cmbBike_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbBike.TextChanged
        ' Forwards every text change, whether typed or from picking an item, to the lookup so the
        ' boxes follow the box text.
        Call cmbBike_SelectedIndexChanged(sender, e)
    End Sub
End Class
