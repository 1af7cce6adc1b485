''' <summary>
''' Solves the gearing relation among cadence, gear inches and speed for whichever of the three
''' boxes is left blank. Load labels the speed box in the units chosen by frmStart's options.
''' Compute checks that each filled box is numeric and that exactly one is blank, reporting through
''' eMess otherwise. Speed is worked in mph: with speed blank, gear inches times cadence times pi
''' times 60 over 63360 gives, for 70 inches at 90 rpm, about 18.7 mph, shown through Mph2Kph when
''' Imperial is off. Otherwise the blank value is Zero of the speed in inches per hour and the other
''' value times pi times 60.
''' </summary>
Public Class frmCadenceInchesSpeed

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub frmCadenceInchesSpeed_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If frmStart.cOptions.Imperial Then
            lblSpeed.Text = "Speed (mph)"
        Else
            lblSpeed.Text = "Speed (km/h)"
        End If
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Dim dCad, dGI, dMph As Double
        Dim iBlank As Integer = 0
        Dim txt As TextBox

        'Exactly one box is left blank, and that is the one computed
        For Each txt In New TextBox() {txtCadence, txtInches, txtSpeed}
            If Len(Trim(txt.Text)) = 0 Then
                iBlank += 1
            ElseIf Not IsNumeric(txt.Text) Then
                eMess("Please enter a number for " & txt.Tag)
                Exit Sub
            End If
        Next
        If iBlank <> 1 Then
            eMess("Please fill in two of cadence, gear inches and speed, and leave the one to compute blank")
            Exit Sub
        End If

        ' One turn of the cranks moves the bike gear inches times pi; 63360 inches make a mile.
        If Len(Trim(txtSpeed.Text)) = 0 Then
            dMph = CDbl(txtInches.Text) * CDbl(txtCadence.Text) * Math.PI * 60 / 63360
            If frmStart.cOptions.Imperial Then
                txtSpeed.Text = FormatNumber(dMph, 1)
            Else
                txtSpeed.Text = FormatNumber(Mph2Kph(dMph), 1)
            End If
            Exit Sub
        End If

        dMph = CDbl(txtSpeed.Text)
        If Not frmStart.cOptions.Imperial Then dMph = Kph2Mph(dMph)
        If Len(Trim(txtCadence.Text)) = 0 Then
            dGI = CDbl(txtInches.Text)
            txtCadence.Text = FormatNumber(Zero(dMph * 63360, dGI * Math.PI * 60), 0)
        Else
            dCad = CDbl(txtCadence.Text)
            txtInches.Text = FormatNumber(Zero(dMph * 63360, dCad * Math.PI * 60), 1)
        End If
    End Sub

End Class
