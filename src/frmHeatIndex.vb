''' <summary>
''' Computes a heat index from the temperature and relative humidity typed into the form, using a
''' polynomial in both, and shows it rounded to one decimal in lblHI. The shared setting
''' frmStart.cOptions.Imperial decides whether input and answer are Fahrenheit or Celsius. Editing
''' either input box blanks the shown answer.
''' </summary>
Public Class frmHeatIndex

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        '----------------------------------------------
        'perform a few checks
        If Not IsNumeric(txtTemp.Text) Or Not IsNumeric(txtHum.Text) Then
            ' Both fields must be numeric before going on, because the checks below compare the
            ' text as numbers.
            eMess("Please enter the temperature and the relative humidity")
            Exit Sub
        End If

        ' These range warnings only inform; the heat index is still computed and shown after them.
        If frmStart.cOptions.Imperial Then
            If txtTemp.Text < 80 Then eMess("Answer may not be valid with tempuratures less than 80 degrees farenheit")
        Else
            If txtTemp.Text < 27 Then eMess("Answer may not be valid with tempuratures less than 27 degrees centigrate")

        End If

        If txtHum.Text < 40 Then eMess("Answer may not be valid with relative humidity of less than 40%")

        Const c1 As Double = -42.379
        Const c2 As Double = 2.04901523
        Const c3 As Double = 10.14333127
        Const c4 As Double = -0.22475541
        Const c5 As Double = -6.83783 * (10 ^ -3)
        Const c6 As Double = -5.481717 * (10 ^ -2)
        Const c7 As Double = 1.22874 * (10 ^ -3)
        Const c8 As Double = 8.5282 * (10 ^ -4)
        Const c9 As Double = -1.99 * (10 ^ -6)
        Dim T, R, HI As Double
        T = Convert.ToDouble(txtTemp.Text.ToString)
        R = Convert.ToDouble(txtHum.Text.ToString)
        ' The formula works in degrees Fahrenheit, so a Celsius temperature is converted in and the
        ' answer back out.
        If Not frmStart.cOptions.Imperial Then T = T * 9 / 5 + 32

        ' T is in Fahrenheit here; a Celsius entry of 30 was turned into 30*9/5+32 = 86 above.
        HI = c1 + c2 * T + c3 * R + c4 * T * R + c5 * T ^ 2 + c6 * R ^ 2 + c7 * T ^ 2 * R + c8 * T * R ^ 2 + c9 * T ^ 2 * R ^ 2
        If Not frmStart.cOptions.Imperial Then HI = (HI - 32) * 5 / 9
        lblHI.Text = FormatNumber(HI, 1)
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub txtTemp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTemp.TextChanged
        ' Clearing the answer keeps a result from staying beside inputs it was not computed from.
        lblHI.Text = ""
    End Sub

    Private Sub txtHum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHum.TextChanged
        lblHI.Text = ""
    End Sub
End Class
