''' <summary>
''' Splits a total time, entered as hours, minutes and seconds, into the share taken by a "90" part,
''' an "80" part and the remainder, and shows each share as a percentage. Each text box's change
''' handler ends in MakePercent, which rereads all nine boxes, so entry order does not matter. The
''' minute and second handlers first reject values above 59 with a message and skip the
''' recalculation. The four Long fields hold the latest Time2Sec results and are overwritten on
''' every recalculation.
''' </summary>
Public Class frmHR
    Dim lTotalTime As Long = 0
    Dim l90 As Long = 0
    Dim l80 As Long = 0
    Dim lLT80 As Long = 0

    Private Sub MakePercent()
        Dim d90 As Double = 0
        Dim d80 As Double = 0
        Dim dLT80 As Double = 0
        lTotalTime = Time2Sec(NoNullNumber(txtHH.Text.ToString), NoNullNumber(txtMM.Text.ToString), NoNullNumber(txtSS.Text.ToString))
        l90 = Time2Sec(NoNullNumber(txt90HH.Text.ToString), NoNullNumber(txt90MM.Text.ToString), NoNullNumber(txt90SS.Text.ToString))
        l80 = Time2Sec(NoNullNumber(txt80HH.Text.ToString), NoNullNumber(txt80MM.Text.ToString), NoNullNumber(txt80SS.Text.ToString))
        ' Computed before the total check so the zero test further down still works when the total
        ' is zero.
        lLT80 = lTotalTime - l90 - l80
        If lTotalTime > 0 Then
            ' If the two parts together exceed the total, the method warns and leaves the old
            ' percentage text unchanged.
            If (lTotalTime - l90 - l80) < 0 Then
                eMess("Time exceeds total time")
                Exit Sub
            End If
            d90 = (l90 / lTotalTime) * 100
            d80 = (l80 / lTotalTime) * 100
            ' Taken as the leftover of 100, so the three shown values add to 100 before rounding;
            ' e.g. total 3600, l90 900, l80 1800 gives 25.0%, 50.0%, 25.0%.
            dLT80 = 100 - d90 - d80
            txt90Perc.Text = FormatNumber(d90, 1) & "%"
            txt80Perc.Text = FormatNumber(d80, 1) & "%"
            txtLT80Perc.Text = FormatNumber(dLT80, 1) & "%"
        End If
        ' These run even with a zero total and write a bare 0 with no percent sign.
        If l90 = 0 Then
            txt90Perc.Text = 0
        End If
        If l80 = 0 Then
            txt80Perc.Text = 0
        End If
        If lLT80 <= 0 Then
            txtLT80Perc.Text = 0
        End If

    End Sub

    Private Sub txtMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMM.TextChanged
        ' Val reads leading digits, so "75x" gives 75 and is rejected, but the text stays and is
        ' still read when another box changes.
        If Val(txtMM.Text) > 59 Then
            eMess("Minutes must be less than 60")
            Exit Sub
        Else
            MakePercent()
        End If
    End Sub

    Private Sub txtSS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSS.TextChanged
        If Val(txtSS.Text) > 59 Then
            eMess("Seconds must be less than 60")
            Exit Sub
        Else
            MakePercent()
        End If
    End Sub

    Private Sub txt80MM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt80MM.TextChanged
        If Val(txt80MM.Text) > 59 Then
            eMess("Minutes must be less than 60")
            Exit Sub
        Else
            MakePercent()
        End If
    End Sub

    Private Sub txt80SS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt80SS.TextChanged
        If Val(txt80SS.Text) > 59 Then
            eMess("Seconds must be less than 60")
            Exit Sub
        Else
            MakePercent()
        End If

    End Sub

    Private Sub txt90MM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt90MM.TextChanged
        If Val(txt90MM.Text) > 59 Then
            eMess("Minutes must be less than 60")
            Exit Sub
        Else
            MakePercent()
        End If

    End Sub

    Private Sub txt90SS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt90SS.TextChanged
        If Val(txt90SS.Text) > 59 Then
            eMess("Seconds must be less than 60")
            Exit Sub
        Else
            MakePercent()
        End If

    End Sub

    Private Sub txtHH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHH.TextChanged
        MakePercent()

    End Sub

    Private Sub txt80HH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt80HH.TextChanged
        MakePercent()

    End Sub

    Private Sub txt90HH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt90HH.TextChanged
        MakePercent()
    End Sub

End Class
