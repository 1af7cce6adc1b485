' Shows the yearly totals passed in through aYrs, aMiles and aDays, which the caller fills as
' parallel lists before showing the form. The data appears both as a chart with one point per year
' and as text lines with the newest year first. btnView switches which of the two is visible.
' btnPrint previews the chart, or hands the text lines to frmTemp.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class frmMilesbyYear2
    Public aYrs As New ArrayList
    Public aMiles As New ArrayList
    Public aDays() As Object
    Public bRoad As Boolean
    Public sFilt As String
    Private Sub frmMilesbyYear2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An interval of 1 labels every year instead of letting the chart skip some labels.
        Me.chtResults.ChartAreas("ChartArea1").AxisX.Interval = 1
        Me.chtResults.Series.Add("Miles")
        ' Binding aMiles adds one point per element in list order, so Points(i) lines up with
        ' aYrs(i) in the loop below.
        Me.chtResults.Series("Miles").Points.DataBindY(New System.Collections.IEnumerable() {aMiles})
        Dim i As Integer
        For i = 0 To aYrs.Count - 1
            Me.chtResults.Series("Miles").Points(i).AxisLabel = aYrs(i).ToString
        Next
        Me.chtResults.Legends.Clear()
        If bRoad Then
            chtResults.Titles.Add("Road Bike Miles by Year (" & sFilt & ")")
        Else
            chtResults.Titles.Add("Off-Road Bike Miles by Year (" & sFilt & ")")
        End If
        Me.chtResults.ChartAreas("ChartArea1").AxisX.LabelStyle.Angle = -90
        'For the title; MUST CHECK ITEM 0, the only item in the list
        Me.chtResults.Titles(0).Font = New Font("Times New Roman", 12, FontStyle.Bold)
        'Setting up the text output; once more through the list, right-to-left
        Dim s As String, sMiles As String
        If bRoad Then
            lbText.Items.Add("Road Bike Miles by Year (" & sFilt & ")")
        Else
            lbText.Items.Add("Off-Road Bike Miles by Year (" & sFilt & ")")
        End If
        lbText.Items.Add(" ")
        ' The lists are ascending by year, so walking them backwards puts the latest year first.
        For i = aMiles.Count - 1 To 0 Step -1
            s = aYrs(i) + "   "
            sMiles = FormatNumber(aMiles(i), 0) & " "
            sMiles &= IIf(frmStart.cOptions.Imperial, "Miles", "KM")
            ' RSet right-aligns the distance text in 12 characters so the columns line up. For
            ' example, "1,234 Miles" is 11 characters and gets one leading space.
            s &= RSet(sMiles, 12)
            s &= " - " & FormatNumber(aDays(i), 0) & " days"
            lbText.Items.Add(s)
        Next
    End Sub

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        ' The button caption records the current view: "View as Text" means the chart is showing.
        If Me.btnView.Text = "View as Text" Then
            btnView.Text = "View as Chart"
            lbText.Visible = True
            chtResults.Visible = False
        Else
            btnView.Text = "View as Text"
            lbText.Visible = False
            chtResults.Visible = True
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Hidden text means the chart is on screen, so the chart is previewed in landscape.
        ' Otherwise the visible list lines are copied out for printing.
        If lbText.Visible = False Then
            chtResults.Printing.PrintDocument.DefaultPageSettings.Landscape = True

            chtResults.Printing.PrintPreview() ' Add this line to preview the chart.

        Else
            ' List box output
            Dim fTemp As New frmTemp
            Dim i As Integer
            For i = 0 To lbText.Items.Count - 1
                fTemp.aHold.Add(lbText.Items.Item(i))
            Next
            fTemp.ShowDialog()
            fTemp.Close()
        End If

    End Sub
End Class
