''' <summary>
''' Estimates the calories burned on a bike ride from the rider's weight, the bike's weight,
''' distance and average speed. It shows the total and its fat equivalent, in pounds or kilograms
''' depending on frmStart.cOptions.Imperial. btnCompute_Click checks AllFilled before doing any
''' arithmetic. Each input box's LostFocus handler reruns the calculation once every box is valid,
''' so results refresh as the user tabs through. The last total stays in the public lCaloriesBurned
''' field.
''' </summary>
Public Class frmCaloriesRide
    ''' <summary>
    ''' Stays 0 until a computation succeeds, and keeps the previous total if a later one is
    ''' refused.
    ''' </summary>
    Public lCaloriesBurned As Long = 0

    ''' <summary>
    ''' Blank or non-numeric boxes count as empty, and so does a zero speed, which the ride time
    ''' is divided by.
    ''' </summary>
    Private Function AllFilled() As Boolean
        Dim bRetVal As Boolean = False
        If IsNumeric(txtAvgSpeed.Text) AndAlso IsNumeric(txtBikeWeight.Text) AndAlso _
        IsNumeric(txtWeight.Text) AndAlso IsNumeric(txtDistance.Text) AndAlso _
        IsNumeric(txtTime.Text) AndAlso CDbl(txtAvgSpeed.Text) <> 0 Then
            bRetVal = True
        End If
        AllFilled = bRetVal
    End Function

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        ' Returning here keeps the CType conversions below from failing on text and avoids
        ' dividing by a zero speed.
        If Not AllFilled() Then
            MessageBox.Show("There is some information missing.  Please fill in all boxes.", _
                "Problem", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Ride minutes from distance and speed, e.g. 15 * 60 / 15 = 60.
        Dim dMinutes As Double = CType(txtDistance.Text.ToString, Double) * 60 / CType(txtAvgSpeed.Text.ToString, Double)
        ' The burn rate per minute per pound grows exponentially with speed: at 15, 0.01418 *
        ' exp(1.38) is about 0.05636, and the next line brings it to about 0.05606.
        Dim dCalPerMinPerPound As Double = 0.01418 * Math.Exp(0.092 * CType(txtAvgSpeed.Text.ToString, Double))
        dCalPerMinPerPound = dCalPerMinPerPound - 0.0003

        ' Rider plus bike weight drives the result, e.g. (170 + 30) * 60 * 0.05606 is about 672.8,
        ' which the Long conversion rounds to 673 rather than truncating.
        lCaloriesBurned = CType((CType(txtWeight.Text.ToString, Double) + CType(txtBikeWeight.Text.ToString, Double)) * dMinutes * dCalPerMinPerPound, Long)
        lblCalories.Text = FormatNumber(lCaloriesBurned, 0)
        If frmStart.cOptions.Imperial Then
            ' At 3500 calories per pound, 673 calories shows as 0.19 lb.
            lblFat.Text = FormatNumber(lCaloriesBurned / 3500, 2) & " lb"
        Else
            ' 3500 per pound times about 2.2046 pounds per kilogram.
            lblFat.Text = FormatNumber(lCaloriesBurned / (3500 / 0.453592), 2) & " kg"
        End If

    End Sub

    ''' <summary>
    ''' The validity check comes first, so tabbing past a blank box never raises the error message
    ''' that btnCompute_Click shows.
    ''' </summary>
    Private Sub txtWeight_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeight.LostFocus
        If AllFilled() Then
            btnCompute_Click(sender, e)
        End If
    End Sub
    Private Sub txtBikeWeight_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBikeWeight.LostFocus
        If AllFilled() Then
            btnCompute_Click(sender, e)
        End If
    End Sub
    Private Sub txtTime_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTime.LostFocus
        If AllFilled() Then
            btnCompute_Click(sender, e)
        End If
    End Sub
    Private Sub txtDistance_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDistance.LostFocus
        If AllFilled() Then
            btnCompute_Click(sender, e)
        End If
    End Sub
    Private Sub txtAvgSpeed_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAvgSpeed.LostFocus
        If AllFilled() Then
            btnCompute_Click(sender, e)
        End If
    End Sub
End Class
