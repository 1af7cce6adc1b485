' Records a choice between two calorie methods: each button sets sWhichMethod to its key and
' closes the form, and closing without a button leaves "attributes".
Imports MyBaseForms
Public Class frmWhichCalories
    Inherits frmBaseForm

    Public sWhichMethod As String = "attributes"

    Private Sub btnRideAttributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRideAttributes.Click
        sWhichMethod = "attributes"
        Me.Close()
    End Sub

    Private Sub btnAvgHR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvgHR.Click
        sWhichMethod = "avgHR"
        Me.Close()
    End Sub

End Class
