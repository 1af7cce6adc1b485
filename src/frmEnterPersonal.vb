''' <summary>
''' Adds, edits or deletes one row of the personal table, holding a date, weight, pulse and blood
''' pressure. The caller sets the public bNew flag before the form loads. That flag decides whether
''' Delete is shown and offered, and whether OK inserts a new row or updates the row whose key is in
''' txtKeyNumber. OK and Delete each open their own connection, run one parameterized command, close
''' the connection and then close the form.
''' </summary>
Public Class frmEnterPersonal
    Public bNew As Boolean

    Private Sub frmEnterPersonal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim b = New clsPlaceButtons(Me, 219)

        ' A new entry has no stored row yet, so only OK and Cancel are registered for placement.
        If bNew Then
            btnDelete.Visible = False
            b.AddButton("btnOK")
            b.AddButton("btnCancel")
            b.PlaceButtons()
        Else
            btnDelete.Visible = True
            b.AddButton("btnOK")
            b.AddButton("btnCancel")
            b.AddButton("btnDelete")
            b.PlaceButtons()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim sSQL As String
        Dim cmd As OleDb.OleDbCommand
        Dim conn As OleDb.OleDbConnection

        If bNew Then

            sSQL = "INSERT INTO personal (EnterDate, Weight, Pulse, BloodPressure"
            sSQL &= ") VALUES ("

            sSQL &= "?, "
            sSQL &= "?, "
            sSQL &= "?, "
            sSQL &= "?"


            sSQL &= ")"

        Else

            sSQL = "UPDATE personal SET EnterDate = ?"
            sSQL &= ", Weight = ?"
            sSQL &= ", Pulse = ?"
            sSQL &= ", BloodPressure = ? "
            sSQL &= " WHERE KeyOrder=?;"

        End If

        conn = New OleDb.OleDbConnection(My.Settings.conn)
        conn.Open()

        cmd = New OleDb.OleDbCommand(sSQL, conn)
        ' OleDb binds ? placeholders by position, not by name, so these Add calls must stay in the
        ' same order as the columns in both SQL strings.
        cmd.Parameters.Add("EnterDate", OleDb.OleDbType.Date).Value = dtDate.Value.Date
        cmd.Parameters.AddWithValue("Weight", NoNullNumber(txtWeight.Text.ToString))
        cmd.Parameters.AddWithValue("Pulse", NoNullNumber(txtRestPulse.Text.ToString))
        cmd.Parameters.AddWithValue("BloodPressure", NoNullString(txtBP.Text.ToString))
        If Not bNew Then
            ' Added last to match the WHERE placeholder. Val reads only the leading number, so
            ' "12abc" gives 12 and empty text gives 0.
            cmd.Parameters.AddWithValue("KeyOrder", CInt(Val(txtKeyNumber.Text.ToString)))
        End If
        cmd.ExecuteNonQuery()

        conn.Close()

        Me.Close()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim sSQL As String
        Dim cmd As OleDb.OleDbCommand
        Dim conn As OleDb.OleDbConnection
        Dim iAnswer As Integer

        iAnswer = MessageBox.Show("Are you sure you want to delete this entry", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Setting Cancel here replaces the button's Abort, so the caller
        ' does not take a declined delete as a deletion.
        If iAnswer = DialogResult.No Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Exit Sub
        End If


        conn = New OleDb.OleDbConnection(My.Settings.conn)
        conn.Open()

        sSQL = "DELETE KeyOrder FROM personal WHERE KeyOrder=?"

        cmd = New OleDb.OleDbCommand(sSQL, conn)
        cmd.Parameters.AddWithValue("KeyOrder", CInt(Val(txtKeyNumber.Text.ToString)))
        cmd.ExecuteNonQuery()

        conn.Close()

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without touching the database.
        Me.Close()
    End Sub
End Class
