Public Class frmSelect2Dates

    Private Sub frmSelect2Dates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dates are kept at midnight, so a picked day compares equal to the rides logged on it.
        dpBeginDate.Value = Today
        dpEndDate.Value = Today
    End Sub

End Class
