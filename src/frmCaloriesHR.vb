''' <summary>
''' Estimates the calories burned during a timed workout from average heart rate, weight, age and
''' gender, then shows the results in labels and keeps the total in lCaloriesBurned.
''' btnCompute_Click checks the inputs with AllFilled, which uses GotTime, before calling
''' ComputeCalories, which repeats that check and returns quietly if it fails. Weight becomes
''' kilograms when frmStart.cOptions.Imperial is set, and the same flag chooses pounds or kilograms
''' for the fat result. Gender starts from frmStart.cOptions.Gender when the form loads.
''' </summary>
Public Class frmCaloriesHR

    ''' <summary>
    ''' Holds the rounded total as displayed, and keeps its earlier value when ComputeCalories exits
    ''' early.
    ''' </summary>
    Public lCaloriesBurned As Long

    Private Sub frmCaloriesHR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbGender.Text = frmStart.cOptions.Gender
    End Sub
    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub
    Private Sub ComputeCalories()
        Dim dWeight As Double
        Dim dMinutes As Double
        Dim dCalPerMin As Double
        Dim iMaxHR As Integer

        '-- check to make sure everything is entered
        If AllFilled() = False Then Return

        '-- initialize
        dWeight = 0
        dMinutes = 0
        dCalPerMin = 0
        iMaxHR = 0

        '-- check imperial metric for weight
        If (frmStart.cOptions.Imperial = True) Then
            '-- convert pounds to kilos
            dWeight = CDbl(txtWeight.Text.ToString) * 0.453592
        Else
            '-- metric
            dWeight = CDbl(txtWeight.Text.ToString)
        End If

        '-- fill with zeros if nothing
        If Len(Trim(txtHH.Text)) = 0 Then txtHH.Text = 0
        ' Blank time fields are set to 0 so Time2Min gets numeric text; GotTime has already
        ' required at least one field to be filled.
        If Len(Trim(txtMM.Text)) = 0 Then txtMM.Text = 0
        If Len(Trim(txtSS.Text)) = 0 Then txtSS.Text = 0

        '-- convert time to minutes
        dMinutes = Time2Min(txtHH.Text, txtMM.Text, txtSS.Text)
        ' A time made only of zeros still passes GotTime, so it is caught here.
        If dMinutes = 0 Then
            eMess("Please enter a time")
            Exit Sub
        End If

        '-- if male
        If cmbGender.Text = "Male" Then
            ' The coefficients give kilojoules per minute, and dividing by 4.184 turns that into
            ' calories; e.g. HR 150, 70 kg, age 30 gives 59.505 / 4.184 = 14.222. Any gender text
            ' other than "Male" uses the female branch.
            dCalPerMin = (-55.0969 + (0.6309 * CInt(txtAvgHR.Text.ToString)) _
                       + (0.1988 * dWeight) + (0.2017 * CInt(txtAge.Text.ToString))) / 4.184      '-- Translate to cals

        Else
            '-- female
            dCalPerMin = (-20.4022 + (0.4472 * CInt(txtAvgHR.Text.ToString)) _
                       - (0.1263 * dWeight) + (0.074 * CInt(txtAge.Text.ToString))) / 4.184
        End If

        '-- display calories per minute
        lblCalMin.Text = FormatNumber(dCalPerMin, 3)

        '-- compute total calories
        lblCalTotal.Text = FormatNumber((dCalPerMin * dMinutes), 0)      '-- total calories
        ' Parsed back from the label, so it is the rounded total and not the raw product.
        lCaloriesBurned = CLng(lblCalTotal.Text.ToString)

        '-- Fat
        If frmStart.cOptions.Imperial = True Then
            ' Uses 3500 calories per pound of fat, e.g. 600 calories gives 0.17.
            lblFat.Text = FormatNumber(((dCalPerMin * dMinutes) / 3500), 2)      '-- imperial
        Else
            ' 3500 calories per pound divided by 0.453592 kilograms per pound gives calories per
            ' kilogram of fat, about 7716.
            lblFat.Text = FormatNumber(((dCalPerMin * dMinutes) / (3500 / 0.453592)), 2)   '-- metric
        End If

        '-- Find the Max HR
        If cmbGender.Text = "Male" Then
            ' CInt rounds halves to even, e.g. age 30 gives 202 - 16.5 = 185.5, which becomes 186;
            ' for a woman of 30, 183.3 becomes 183.
            iMaxHR = CInt(202 - (0.55 * CInt(txtAge.Text.ToString)))
        Else
            iMaxHR = CInt(216 - (1.09 * CInt(txtAge.Text.ToString)))
        End If
        lblMaxHR.Text = iMaxHR

        '-- Percentage of Max HR
        lblPercMaxHR.Text = FormatNumber((CInt(txtAvgHR.Text.ToString) / iMaxHR * 100), 2)

    End Sub
    ''' <summary>
    ''' Needs age, weight, gender, average HR and some time to be non-blank; it checks only for
    ''' blanks, not whether the values are numbers.
    ''' </summary>
    Private Function AllFilled() As Boolean
        '-- assume the worse
        AllFilled = False

        '-- check
        If (Len(Trim(txtAge.Text)) > 0) Then
            If (Len(Trim(txtWeight.Text)) > 0) Then
                If (Len(Trim(cmbGender.Text)) > 0) Then
                    If (Len(Trim(txtAvgHR.Text)) > 0) Then
                        If GotTime() = True Then
                            AllFilled = True
                        End If
                    End If
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' True when any one of hours, minutes or seconds has text.
    ''' </summary>
    Private Function GotTime() As Boolean
        '-- assume the worse
        GotTime = False

        If (Len(Trim(txtHH.Text)) > 0) Or (Len(Trim(txtMM.Text)) > 0) Or (Len(Trim(txtSS.Text)) > 0) Then
            GotTime = True
        End If

    End Function
    ''' <summary>
    ''' Warns the user here, because ComputeCalories fails its own check without a message.
    ''' </summary>
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        If AllFilled() = False Then
            MessageBox.Show("Not all of the required information is filled in", "Problem", _
                            MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End If

        '-- compute
        ComputeCalories()

    End Sub
    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        Dim sInfo As String

        ' Describes only the maximum heart rate formulas that ComputeCalories uses.
        sInfo = "Maximum heart rate is computed using the U.K. Researchers which is for a:" & vbCrLf
        sInfo = sInfo & "Male:" & vbTab & "202 - (0.55 * age)" & vbCrLf
        sInfo = sInfo & "Female:" & vbTab & "216 - (1.09 * age)"

        MessageBox.Show(sInfo, "How Max HR is computed", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

End Class
