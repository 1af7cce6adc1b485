''' <summary>
''' Converts a single number between pairs of units chosen by buttons on the form. Each conversion
''' button stores a code in sButton, clears the form through Reset, labels the input with the source
''' unit and reveals the input box through TurnOn. The Compute button then reads that code, checks
''' and converts the input, applies the matching formula, labels the answer with the target unit and
''' shows it through TurnOnAnswer. A conversion button must therefore be clicked before Compute.
''' Until then sButton is Nothing, no case matches, and 0 is displayed.
''' </summary>
Public Class frmConversions
    ''' <summary>
    ''' Set only by the conversion button handlers and read only by btnCompute_Click. Each code must
    ''' match a Case string exactly for a result to be produced.
    ''' </summary>
    Private sButton As String

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Dim fVal1 As Double
        Dim fVal2 As Double
        ' IsNumeric is checked before CDbl so that CDbl never receives text it cannot convert. On
        ' failure, the earlier answer is left on screen unchanged.
        If Not IsNumeric(txt1.Text) Then
            MsgBox("Please supply a number to confirm", MsgBoxStyle.Critical, "Error")
            Exit Sub
        Else
            fVal1 = CDbl(txt1.Text)
        End If
        ' Each reverse pair reuses one factor, multiplying one way and dividing the other. For
        ' example, M2K with 10 gives 10 / 0.62137 ≈ 16.093, and K2M with 16.093 returns about 10.
        Select Case sButton
            Case "C2F"
                lbl2.Text = "Degrees Farenheit"
                ' Worked example: an input of 100 gives 1.8 * 100 + 32 = 212.
                fVal2 = (9 / 5) * fVal1 + 32
            Case "CM2IN"
                lbl2.Text = "Inches"
                fVal2 = fVal1 * 0.3937
            Case "F2C"
                lbl2.Text = "Degrees Celcius"
                ' Worked example: an input of 212 gives (5 / 9) * 180 = 100.
                fVal2 = (5 / 9) * (fVal1 - 32)
            Case "IN2CM"
                lbl2.Text = "Centimeters"
                fVal2 = fVal1 * 2.54
            Case "IN2MM"
                lbl2.Text = "Millimeters"
                fVal2 = fVal1 * 25.4
            Case "K2M"
                lbl2.Text = "Miles"
                fVal2 = fVal1 * 0.62137
            Case "KPH2MPH"
                lbl2.Text = "Miles Per Hour"
                fVal2 = fVal1 * 0.62137
            Case "M2K"
                lbl2.Text = "Kilometers"
                fVal2 = fVal1 / 0.62137
            Case "MM2IN"
                lbl2.Text = "Inches"
                fVal2 = fVal1 * 0.03937
            Case "MPH2KPH"
                lbl2.Text = "Kilometers Per Hour"
                fVal2 = fVal1 / 0.62137
            Case "FP2NM"
                lbl2.Text = "Newtons/Meter"
                fVal2 = fVal1 * 1.35581794833
            Case "NM2FP"
                lbl2.Text = "Foot Pounds"
                fVal2 = fVal1 / 1.35581794833
        End Select
        ' Rounds to three decimal places before the value is implicitly converted to text. For
        ' example, 16.09347... is shown as 16.093.
        txt2.Text = Math.Round(fVal2, 3)
        TurnOnAnswer()
    End Sub

    ''' <summary>
    ''' Moves focus to the input box so the user can type immediately after choosing a conversion.
    ''' </summary>
    Private Sub TurnOn()
        lbl1.Visible = True
        txt1.Visible = True
        txt1.Focus()
    End Sub

    ''' <summary>
    ''' Hides the answer controls so a previous result is not left beside the new units. Because
    ''' this also clears lbl1, callers must set lbl1.Text after calling it.
    ''' </summary>
    Private Sub Reset()
        lbl1.Text = ""
        lbl2.Text = ""
        txt1.Text = ""
        txt2.Text = ""
        txt2.Visible = False
        lbl2.Visible = False
    End Sub

    ''' <summary>
    ''' Reached only from btnCompute_Click, after a numeric input has been converted.
    ''' </summary>
    Private Sub TurnOnAnswer()
        lbl2.Visible = True
        txt2.Visible = True
    End Sub

    ''' <summary>
    ''' Every conversion handler follows the same order. It sets the code, calls Reset, sets the
    ''' input label, then calls TurnOn. Setting lbl1 before Reset would blank it again.
    ''' </summary>
    Private Sub btnIn2MM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIn2MM.Click
        sButton = "IN2MM"
        Reset()
        lbl1.Text = "Inches"
        TurnOn()
    End Sub

    Private Sub btnIn2Cm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIn2Cm.Click
        sButton = "IN2CM"
        Reset()
        lbl1.Text = "Inches"
        TurnOn()
    End Sub

    Private Sub btnMi2Km_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMi2Km.Click
        sButton = "M2K"
        Reset()
        lbl1.Text = "Miles"
        TurnOn()
    End Sub

    Private Sub btnMPH2KPH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMPH2KPH.Click
        sButton = "MPH2KPH"
        Reset()
        lbl1.Text = "Miles Per Hour"
        TurnOn()
    End Sub

    Private Sub btnF2C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF2C.Click
        sButton = "F2C"
        Reset()
        lbl1.Text = "Degrees Farenheit"
        TurnOn()
    End Sub

    Private Sub btnFP2NM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFP2NM.Click
        sButton = "FP2NM"
        Reset()
        lbl1.Text = "Foot Pounds"
        TurnOn()
    End Sub

    Private Sub btnMM2In_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMM2In.Click
        sButton = "MM2IN"
        Reset()
        lbl1.Text = "Millimeters"
        TurnOn()
    End Sub

    Private Sub btnCm2In_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCm2In.Click
        sButton = "CM2IN"
        Reset()
        lbl1.Text = "Centimeters"
        TurnOn()
    End Sub

    Private Sub btnKm2Mi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKm2Mi.Click
        sButton = "K2M"
        Reset()
        lbl1.Text = "Kilometers"
        TurnOn()
    End Sub

    Private Sub btnKPH2MPH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKPH2MPH.Click
        sButton = "KPH2MPH"
        Reset()
        lbl1.Text = "Kilometers Per Hour"
        TurnOn()
    End Sub

    Private Sub btnC2F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC2F.Click
        sButton = "C2F"
        Reset()
        lbl1.Text = "Degrees Celcius"
        TurnOn()
    End Sub

    ''' <summary>
    ''' Inverse of FP2NM. Its input label is the same text that FP2NM writes on the answer label.
    ''' </summary>
    Private Sub btnNM2FP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNM2FP.Click
        sButton = "NM2FP"
        Reset()
        lbl1.Text = "Newtons/Meter"
        TurnOn()
    End Sub
End Class
