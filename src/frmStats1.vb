''' <summary>
''' Splits a chosen date range into consecutive weekly or monthly periods and opens frmStats2
''' modally with each period's begin and end as short date strings. The load handler presets the
''' range to about six weeks back through today, and bRoad passes through unchanged.
''' </summary>
Public Class frmStats1
    Dim clsDates As New clsDateFunctions
    Public bRoad As Boolean
    Private Sub frmStats1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.dtEnd.Value = Now()
        Me.dtBegin.Value = clsDates.BOW(DateAdd(DateInterval.WeekOfYear, -6, Now))
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraph.Click
        Dim aBDate(), aEDate() As Date
        Dim nIdx As Integer
        Dim nNum As Integer
        Dim dEDate As Date
        Dim dBDate As Date
        Dim frm As frmStats2

        If rbWeek.Checked Then
            dEDate = clsDates.LDOW(Me.dtEnd.Value)
            dBDate = clsDates.BOW(Me.dtBegin.Value)
            ' DateDiff counts period boundaries crossed, so adding 1 includes both end periods; a
            ' range inside one period yields nNum of 1.
            nNum = DateDiff(DateInterval.WeekOfYear, dBDate, dEDate) + 1
        Else
            dBDate = clsDates.BOM(Me.dtBegin.Value)
            dEDate = clsDates.LDOM(Me.dtEnd.Value)
            nNum = DateDiff(DateInterval.Month, dBDate, dEDate) + 1
        End If
        ' A begin date in a later week or month than the end date leaves no period to chart.
        If nNum < 1 Then
            eMess("Your end date is earlier than the begin date.  Please correct")
            Exit Sub
        End If
        ReDim aBDate(nNum - 1), aEDate(nNum - 1)
        aBDate(0) = dBDate
        ' IIf evaluates both LDOW and LDOM before choosing, so both calls always run.
        aEDate(0) = IIf(rbWeek.Checked, clsDates.LDOW(dBDate), clsDates.LDOM(dBDate))
        For nIdx = 1 To nNum - 1
            ' Each period starts the day after the previous one ends, keeping periods contiguous.
            aBDate(nIdx) = DateAdd(DateInterval.Day, 1, aEDate(nIdx - 1))
            If rbWeek.Checked Then
                aEDate(nIdx) = clsDates.LDOW(aBDate(nIdx))
            Else
                aEDate(nIdx) = clsDates.LDOM(aBDate(nIdx))
            End If
        Next
        frm = New frmStats2
        ' The arrays are sized to nNum entries, matching the local arrays index for index.
        ReDim frm.aEDate(aEDate.Count - 1)
        ReDim frm.aBDate(aBDate.Count - 1)
        For nIdx = 0 To aBDate.Count - 1
            frm.aBDate(nIdx) = aBDate(nIdx).ToShortDateString
            frm.aEDate(nIdx) = aEDate(nIdx).ToShortDateString
        Next
        frm.bRoad = bRoad
        frm.bByMonth = rbMonth.Checked
        ' ShowDialog blocks until the chart form is dismissed.
        frm.ShowDialog()
        frm.Close()
    End Sub
End Class
