''' <summary>
''' Acts as a launcher menu where each button's Click handler builds a fresh instance of one tool
''' form and shows it modelessly, while the Done button closes the menu, and the handlers share no
''' state.
''' </summary>
Public Class frmGoodiesMenu

    ' Provides access to some of the "goodies"
    ' I expect that most folks who use this program would find at least some
    ' that they like.
    ' An assortment of formulas

    Private Sub btnRTD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRTD.Click
        ' A new instance is built on every click and shown with Show rather than ShowDialog, so
        ' the menu stays usable and repeated clicks open separate windows of the same tool.
        Dim frm As New frmRTD
        frm.Show()

    End Sub

    Private Sub btnGearing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGearing.Click
        Dim frm As New frmGearing
        frm.Show()
    End Sub

    Private Sub btnHR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHR.Click
        Dim frm As New frmHRZoneCalculator
        frm.Show()
    End Sub

    Private Sub btnGearInches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGearInches.Click
        Dim frm As New frmComputeGearInches
        frm.Show()
    End Sub

    Private Sub btnCGS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCGS.Click
        Dim frm As New frmCadenceInchesSpeed
        frm.Show()
    End Sub

    Private Sub btnConversions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConversions.Click
        Dim frm As New frmConversions
        frm.Show()
    End Sub

    Private Sub btnHowHot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHowHot.Click
        Dim frm As New frmHeatIndex
        frm.Show()
    End Sub

    Private Sub btnCalories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalories.Click
        Dim frm As New frmCaloriesHR
        frm.Show()
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        ' Only this menu closes here, and no reference to the opened tool forms is kept, so
        ' nothing in this class closes them.
        Me.Close()
    End Sub
End Class
