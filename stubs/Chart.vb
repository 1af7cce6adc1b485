' Stand-in for the part of System.Windows.Forms.DataVisualization.Charting that frmStats2 and
' frmMilesByYear2 use. Mono's chart control throws NotImplementedException as soon as a chart
' area is added, so off Windows the program is built with this instead. It draws a plain column
' chart of the first series: the titles, the axis titles and one labelled column per point.
Namespace Global.System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        ' Kept for the designers; legends are not drawn.
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection(Me)
        Public ReadOnly Property Titles As New TitleCollection(Me)
        Public ReadOnly Property Printing As New PrintingManager(Me)

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Draw(e.Graphics, ClientRectangle)
        End Sub

        ''' <summary>
        ''' Draws the chart into r: the titles across the top, the Y axis title and values on the
        ''' left, the point labels (at AxisX.LabelStyle.Angle) and the X axis title below.
        ''' </summary>
        Friend Sub Draw(ByVal g As Graphics, ByVal r As Rectangle)
            g.FillRectangle(Brushes.White, r)
            Dim top As Single = r.Top + 4
            For Each t As Title In Titles
                Dim f As Font = If(t.Font, Font)
                Dim sz As SizeF = g.MeasureString(t.Text, f)
                g.DrawString(t.Text, f, Brushes.Black, r.Left + (r.Width - sz.Width) / 2, top)
                top += sz.Height + 4
            Next
            If ChartAreas.Count = 0 OrElse Series.Count = 0 Then Return
            Dim area As ChartArea = ChartAreas(0)
            Dim pts As DataPointCollection = Series(0).Points
            Dim h As Single = Font.GetHeight(g)

            ' Y axis: steps of 1, 2 or 5 times a power of ten, up to the largest value.
            Dim max As Double = 0
            Dim p As DataPoint
            For Each p In pts
                max = Math.Max(max, p.YValue)
            Next
            If max <= 0 Then max = 1
            Dim stp As Double = 10 ^ Math.Floor(Math.Log10(max))
            If max / stp < 2 Then stp /= 5 Else If max / stp < 5 Then stp /= 2
            max = Math.Ceiling(max / stp) * stp
            Dim valWidth As Single = g.MeasureString(CStr(Math.Round(max, 6)), Font).Width

            Dim plot As New RectangleF(r.Left + h + valWidth + 12, top + h / 2, 0, 0)
            plot.Width = r.Right - plot.Left - 12
            Dim slot As Single = plot.Width / Math.Max(1, pts.Count)

            ' The label band below the axis is as deep as the longest label at its angle. Level
            ' labels too wide for their columns are turned upright so that they do not overlap.
            Dim a As Integer = area.AxisX.LabelStyle.Angle
            Dim labWidth As Single = 0
            For Each p In pts
                labWidth = Math.Max(labWidth, g.MeasureString(p.AxisLabel, Font).Width)
            Next
            If a = 0 AndAlso labWidth > slot Then a = -90
            Dim rad As Double = a * Math.PI / 180
            Dim band As Single = CSng(Math.Abs(labWidth * Math.Sin(rad)) + Math.Abs(h * Math.Cos(rad)))
            plot.Height = r.Bottom - plot.Top - band - h - 12
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return

            ' Axis titles: X centred under the labels, Y turned to read upwards.
            Dim sf As New StringFormat
            sf.Alignment = StringAlignment.Center
            g.DrawString(area.AxisX.Title, Font, Brushes.Black, plot.Left + plot.Width / 2, plot.Bottom + band + 6, sf)
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.TranslateTransform(r.Left + 2, plot.Top + plot.Height / 2)
            g.RotateTransform(-90)
            g.DrawString(area.AxisY.Title, Font, Brushes.Black, 0, 0, sf)
            g.Restore(state)

            ' Value lines and values.
            Dim v As Double
            For v = 0 To max + stp / 2 Step stp
                Dim y As Single = CSng(plot.Bottom - v / max * plot.Height)
                g.DrawLine(Pens.LightGray, plot.Left, y, plot.Right, y)
                Dim s As String = CStr(Math.Round(v, 6))
                g.DrawString(s, Font, Brushes.Black, plot.Left - 4 - g.MeasureString(s, Font).Width, y - h / 2)
            Next
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)

            ' One column per point, labelled at every Interval-th point.
            Dim every As Integer = Math.Max(1, CInt(area.AxisX.Interval))
            Dim i As Integer
            For i = 0 To pts.Count - 1
                Dim x As Single = plot.Left + slot * i + slot / 2
                Dim colH As Single = CSng(Math.Max(0, pts(i).YValue) / max * plot.Height)
                g.FillRectangle(Brushes.SteelBlue, x - slot * 0.35F, plot.Bottom - colH, slot * 0.7F, colH)
                If i Mod every = 0 AndAlso pts(i).AxisLabel <> "" Then
                    Dim w As Single = g.MeasureString(pts(i).AxisLabel, Font).Width
                    state = g.Save()
                    g.TranslateTransform(x, plot.Bottom + 3)
                    If a = 0 Then
                        g.DrawString(pts(i).AxisLabel, Font, Brushes.Black, -w / 2, 0)
                    Else
                        ' Turned about the point under the column, hanging below the axis.
                        g.RotateTransform(a)
                        g.DrawString(pts(i).AxisLabel, Font, Brushes.Black, If(a < 0, -w, 0), -h / 2)
                    End If
                    g.Restore(state)
                End If
            Next
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        ' 0 or 1 labels every point; n labels every n-th.
        Public Property Interval As Double
        Public Property Title As String = ""
        Public ReadOnly Property LabelStyle As New LabelStyle
    End Class

    Public Class LabelStyle
        ' Degrees, -90 to 90; negative turns the labels to read upwards.
        Public Property Angle As Integer
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class Series
        Public Property Name As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPoint
        Public Property YValue As Double
        Public Property AxisLabel As String = ""
    End Class

    Public Class Title
        Public Property Text As String
        ' Nothing draws in the chart's font.
        Public Property Font As Font
    End Class

    Public Class ChartAreaCollection
        Inherits List(Of ChartArea)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ChartArea
            Get
                Return Find(Function(c) c.Name = name)
            End Get
        End Property
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)
        Private chart As Chart

        Friend Sub New(ByVal owner As Chart)
            chart = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                Return Find(Function(s) s.Name = name)
            End Get
        End Property

        ' The callers clear and refill the chart in one go; adding the series repaints it.
        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            chart.Invalidate()
            Return s
        End Function
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>
        ''' Replaces the points with one per value of the first enumerable.
        ''' </summary>
        Public Sub DataBindY(ByVal ParamArray yValue() As System.Collections.IEnumerable)
            Clear()
            For Each y As Object In yValue(0)
                Add(New DataPoint With {.YValue = CDbl(y)})
            Next
        End Sub
    End Class

    Public Class TitleCollection
        Inherits List(Of Title)
        Private chart As Chart

        Friend Sub New(ByVal owner As Chart)
            chart = owner
        End Sub

        Public Overloads Function Add(ByVal text As String) As Title
            Dim t As New Title With {.Text = text}
            Add(t)
            chart.Invalidate()
            Return t
        End Function
    End Class

    ''' <summary>
    ''' Prints the chart's drawing, fitted to the page margins.
    ''' </summary>
    Public Class PrintingManager
        Private chart As Chart
        Public ReadOnly Property PrintDocument As New System.Drawing.Printing.PrintDocument

        Friend Sub New(ByVal owner As Chart)
            chart = owner
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        ' Mono's printer graphics puts text off scale, so the chart is drawn on a bitmap (two
        ' pixels to the page's 1/100 inch) and that is printed.
        Private Sub PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
            Dim m As Rectangle = e.MarginBounds
            Dim bmp As New Bitmap(m.Width * 2, m.Height * 2)
            Dim g As Graphics = Graphics.FromImage(bmp)
            g.ScaleTransform(2, 2)
            chart.Draw(g, New Rectangle(0, 0, m.Width, m.Height))
            g.Dispose()
            e.Graphics.DrawImage(bmp, m)
            bmp.Dispose()
        End Sub

        Public Sub PrintPreview()
            Global.Stubs.Preview.Show(PrintDocument)
        End Sub
    End Class
End Namespace
