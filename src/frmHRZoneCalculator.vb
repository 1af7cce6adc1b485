''' <summary>
''' A form that estimates maximum heart rate from age and gender in five ways, then turns the chosen
''' estimate, or one typed in, into four training bands. The Calc button checks the inputs, writes
''' every estimate to its label, and then fills the bands. After that, changing the radio choice
''' refills the bands straight from those labels. Each band is shown twice: once as a share of the
''' gap between maximum and resting rate added back onto the resting rate, and once as a plain share
''' of the maximum.
''' </summary>
Public Class frmHRZoneCalculator

    Private Sub frmHRZoneCalculator_Load(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles MyBase.Load
        ' The gender starts from the value held in frmStart.cOptions, so AOK passes the gender
        ' check unless that value is blank.
        Me.cmbGender.Text = frmStart.cOptions.Gender
        ' The notes lie in the program folder, wherever the program was started from.
        RichTextBox1.LoadFile(IO.Path.Combine(Application.StartupPath, "MaxHR.rtf"))
        RichTextBox1.Visible = False
    End Sub
    ''' <summary>
    ''' The button's caption tells two modes apart: while the notes are showing, a click hides them
    ''' and restores the caption, and otherwise it closes the form.
    ''' </summary>
    Private Sub btnDone_Click(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles btnDone.Click
        If btnDone.Text = "Close this box" Then
            btnDone.Text = "Done"
            RichTextBox1.Visible = False
            Return
        End If
        Me.Close()
    End Sub
    Private Sub btnCalc_Click(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles btnCalc.Click
        If Not AOK() Then Return
        FillInMaxHR()
        Call WhichZone()
    End Sub

    Private Sub btnFormulas_Click(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles btnFormulas.Click
        btnDone.Text = "Close this box"
        RichTextBox1.Visible = True
    End Sub
    Private Sub FillInMaxHR()
        ' Worked example for age 40: 220-40=180, 206.3-28.44=177.86 shown as 178, 217-34=183, and
        ' 206.9-26.8=180.1 shown as 180.
        Me.lblMHR1.Text = FormatNumber(220 - CInt(txtAge.Text), 0)
        Me.lblMHR2.Text = FormatNumber(206.3 - 0.711 * CDbl(txtAge.Text), 0)
        Me.lblMHR3.Text = FormatNumber(217 - 0.85 * CDbl(txtAge.Text), 0)
        Me.lblMHR4.Text = FormatNumber(206.9 - 0.67 * CDbl(txtAge.Text), 0)
        ' Only the exact text "Male" takes the first branch; any other gender text uses the
        ' second. At age 40 these give 180 and 172.
        If cmbGender.Text = "Male" Then
            Me.lblMHR5.Text = FormatNumber(202 - 0.55 * CDbl(txtAge.Text), 0)
        Else
            Me.lblMHR5.Text = FormatNumber(216 - 1.09 * CDbl(txtAge.Text), 0)
        End If
    End Sub
    Private Sub WhichZone()
        ' Until Calc has filled the first label, radio changes do nothing. This also keeps
        ' FillInZones from reading an empty label.
        If Len(Trim(Me.lblMHR1.Text)) < 1 Then Return
        If Not AOK() Then Return
        ' Only the first checked button is used, and if none is checked the bands stay as they
        ' were.
        If Me.rbGeneral.Checked Then
            FillInZones(Me.lblMHR1.Text)
        ElseIf Me.rbLM.Checked Then
            FillInZones(Me.lblMHR2.Text)
        ElseIf Me.rbMiller.Checked Then
            FillInZones(Me.lblMHR3.Text)
        ElseIf Me.rbUSA.Checked Then
            FillInZones(Me.lblMHR4.Text)
        ElseIf Me.rbUK.Checked Then
            FillInZones(Me.lblMHR5.Text)
        ElseIf Me.rbManual.Checked Then
            If Not IsNumeric(Me.txtMHRManual.Text) Then
                eMess("You must enter your Max Heart Rate manually to proceed")
                Return
            End If
            ' The typed text is converted to Double as it is passed in.
            FillInZones(Me.txtMHRManual.Text)
        End If
    End Sub
    Private Sub FillInZones(ByVal dMax As Double)
        ' Example: a maximum of 180 and a resting rate of 60 give a gap of 120, so the low end of
        ' the 60% band is 72+60=132 and its high end is 82.8+60, shown as 143.
        Dim dDiff As Double = dMax - CDbl(Me.txtRHR.Text)
        Me.lblWHR60Low.Text = FormatNumber(dDiff * 0.6 + CDbl(txtRHR.Text), 0)
        Me.lblWHR60High.Text = FormatNumber(dDiff * 0.69 + CDbl(txtRHR.Text), 0)
        Me.lblWHR70Low.Text = FormatNumber(dDiff * 0.7 + CDbl(txtRHR.Text), 0)
        Me.lblWHR70High.Text = FormatNumber(dDiff * 0.79 + CDbl(txtRHR.Text), 0)
        Me.lblWHR80Low.Text = FormatNumber(dDiff * 0.8 + CDbl(txtRHR.Text), 0)
        Me.lblWHR80High.Text = FormatNumber(dDiff * 0.89 + CDbl(txtRHR.Text), 0)
        Me.lblWHR90Low.Text = FormatNumber(dDiff * 0.9 + CDbl(txtRHR.Text), 0)
        ' The top band always ends at the maximum itself.
        Me.lblWHR90High.Text = FormatNumber(dDiff + CDbl(txtRHR.Text), 0)

        ' This column ignores the resting rate: with a maximum of 180 the 60% band runs from 108
        ' to 124.
        Me.lblMax60Low.Text = FormatNumber(dMax * 0.6, 0)
        Me.lblMax60High.Text = FormatNumber(dMax * 0.69, 0)

        Me.lblMax70Low.Text = FormatNumber(dMax * 0.7, 0)
        Me.lblMax70High.Text = FormatNumber(dMax * 0.79, 0)

        Me.lblMax80Low.Text = FormatNumber(dMax * 0.8, 0)
        Me.lblMax80High.Text = FormatNumber(dMax * 0.89, 0)

        Me.lblMax90Low.Text = FormatNumber(dMax * 0.9, 0)
        Me.lblMax90High.Text = FormatNumber(dMax, 0)
    End Sub
    ''' <summary>
    ''' Blank fields and ages or resting rates that are not numbers are rejected; numbers are not
    ''' range-checked here.
    ''' </summary>
    Private Function AOK() As Boolean
        Dim sError As String = ""
        ' Messages pile up so that every problem is reported in one box.
        If Not IsNumeric(Me.txtAge.Text) Then sError &= "Age is missing" & vbCrLf
        If Len(Trim(Me.cmbGender.Text)) = 0 Then sError &= "Gender is missing" & vbCrLf
        If Not IsNumeric(Me.txtRHR.Text) Then sError &= "Resting Heart Rate is missing"
        If Len(Trim(sError)) > 0 Then
            eMess(sError)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' All six radio handlers run WhichZone. It may run for the button being cleared as well as the
    ''' one being checked, but both runs read the same checked button and give the same result.
    ''' </summary>
    Private Sub rbGeneral_CheckedChanged(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles rbGeneral.CheckedChanged
        Call WhichZone()
    End Sub

    Private Sub rbLM_CheckedChanged(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles rbLM.CheckedChanged
        Call WhichZone()
    End Sub

    Private Sub rbMiller_CheckedChanged(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles rbMiller.CheckedChanged
        Call WhichZone()
    End Sub

    Private Sub rbUSA_CheckedChanged(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles rbUSA.CheckedChanged
        Call WhichZone()
    End Sub

    Private Sub rbUK_CheckedChanged(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles rbUK.CheckedChanged
        Call WhichZone()
    End Sub

    Private Sub rbManual_CheckedChanged(ByVal eSender As System.Object, ByVal eArgs As System.EventArgs) Handles rbManual.CheckedChanged
        Call WhichZone()
    End Sub
End Class
