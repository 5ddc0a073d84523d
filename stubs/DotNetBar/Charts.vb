' Stand-in for DevComponents DotNetBar charts (namespace DevComponents.DotNetBar.Charts), written for the
' drabeDex project. Containers keep their series and points; the control draws pies and bars with the values.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Charts.Style

Namespace DevComponents.DotNetBar.Charts

    Public Enum AxisAlignment
        Near
        Far
    End Enum
    Public Enum AxisOrientation
        X
        Y
    End Enum
    Public Enum CrosshairLabelMode
        Common
        NearestSeries
    End Enum
    Public Enum Direction
        LeftToRight
        Foreward
    End Enum
    Public Enum Placement
        Outside
        Inside
    End Enum
    Public Enum PointMarkerType
        NotSet
        Triangle
    End Enum
    Public Enum SeriesType
        Point
        Line
        HorizontalBar
        VerticalBar
    End Enum
    Public Enum XyAlignment
        Top
    End Enum

    ''' <summary>
    ''' Every change raises the shared Hub event, so a change in any chart's collection repaints
    ''' every open ChartControl and item control, rather than only the chart that holds the
    ''' collection.
    ''' </summary>
    Public Class CustomCollection(Of T)
        Inherits Collection(Of T)
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Hub.Raise()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            Hub.Raise()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Hub.Raise()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Hub.Raise()
        End Sub
    End Class

    Public Class ChartContainerCollection
        Inherits CustomCollection(Of ChartContainer)
        Default Public Overloads ReadOnly Property Item(name As String) As ChartContainer
            Get
                Return Me.FirstOrDefault(Function(c) c.Name = name)
            End Get
        End Property
    End Class

    Public Class SeriesPoint
        Public Sub New()
        End Sub
        Public Sub New(valueX As Object, ParamArray valueY As Object())
            Me.ValueX = valueX
            Me.ValueY = valueY
        End Sub
        Public Property ValueX As Object
        Public Property ValueY As Object()
    End Class

    Public MustInherit Class BaseSeries
        Public Property Name As String
        Public ReadOnly Property SeriesPoints As New CustomCollection(Of SeriesPoint)()
    End Class

    Public Class ChartSeries
        Inherits BaseSeries
        Public Sub New()
        End Sub
        Public Sub New(name As String, seriesType As SeriesType)
            Me.Name = name
            Me.SeriesType = seriesType
        End Sub
        Public Property SeriesType As SeriesType = SeriesType.Point
        Public Property CrosshairHighlightPoints As Tbool
        Public Property EmptyValues As Object
    End Class

    Public Class PieSeries
        Inherits BaseSeries
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class ChartTitle
        Public Property Name As String
        Public Property Text As String
        Public Property XyAlignment As XyAlignment
        Public ReadOnly Property ChartTitleVisualStyle As New ChartTitleVisualStyle()
    End Class

    Public Class ChartLegend
        Public Property AlignVerticalItems As Boolean
        Public Property Alignment As Alignment
        Public Property Direction As Direction
        Public Property MaxHorizontalPct As Double
        Public Property MaxVerticalPct As Double
        Public Property Placement As Placement
        Public Property Visible As Boolean = True
        Public ReadOnly Property ChartLegendVisualStyles As New ContainerVisualStyles()
    End Class

    Public Class ChartGridLines
        Public ReadOnly Property GridLinesVisualStyle As New GridLinesVisualStyle()
    End Class

    Public Class ChartTickmarks
        Public Property TickmarkCount As Integer
        Public ReadOnly Property LabelVisualStyle As New TickmarkLabelVisualStyle()
    End Class

    Public Class AxisTitle
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class ChartAxis
        Public Property AxisAlignment As AxisAlignment
        Public Property GridSpacing As Double
        Public Property AxisMargins As Integer
        Public ReadOnly Property MajorGridLines As New ChartGridLines()
        Public ReadOnly Property MinorGridLines As New ChartGridLines()
        Public ReadOnly Property MajorTickmarks As New ChartTickmarks()
        Public ReadOnly Property MinorTickmarks As New ChartTickmarks()
        Public ReadOnly Property Title As New AxisTitle()
    End Class

    Public Class ChartCrosshair
        Public Property AxisOrientation As AxisOrientation
        Public Property CrosshairLabelMode As CrosshairLabelMode
        Public Property HighlightPoints As Boolean
        Public Property ShowCrosshairLabels As Boolean
        Public Property ShowValueXLabels As Boolean
        Public Property ShowValueXLine As Boolean
        Public Property ShowValueYLabels As Boolean
        Public Property ShowValueYLine As Boolean
        Public ReadOnly Property CrosshairVisualStyle As New CrosshairVisualStyle()
        Public ReadOnly Property CrosshairLabelVisualStyle As New ContainerVisualStyle()
    End Class

    Public MustInherit Class ChartContainer
        Protected Shared ReadOnly Palette As Color() = {Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed,
            Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.HotPink, Color.SlateGray, Color.YellowGreen}

        Public Property Name As String
        Public Property MinContentSize As Size
        Public ReadOnly Property Titles As New CustomCollection(Of ChartTitle)()
        Public ReadOnly Property Legend As New ChartLegend()
        Public ReadOnly Property ChartVisualStyle As New ContainerVisualStyle()
        Public ReadOnly Property ContainerVisualStyles As New ContainerVisualStyles()

        ''' <summary>
        ''' Only the first background color and each title's font and text color are used: titles
        ''' are always centered, ignoring XyAlignment and the title Alignment, and legend, borders,
        ''' padding and drop shadow are not drawn, unlike DotNetBar, which draws them.
        ''' </summary>
        Friend Sub Draw(g As Graphics, r As Rectangle, f As Font)
            Dim bg = ChartVisualStyle.Background
            Using b As New SolidBrush(If(bg Is Nothing OrElse bg.Color1.IsEmpty, Color.White, bg.Color1))
                g.FillRectangle(b, r)
            End Using
            g.DrawRectangle(Pens.DimGray, r.X, r.Y, r.Width - 1, r.Height - 1)
            r.Inflate(-6, -6)
            For Each t In Titles
                Dim s = t.ChartTitleVisualStyle
                Dim tf = If(s.Font, f)
                TextRenderer.DrawText(g, t.Text, tf, New Rectangle(r.X, r.Y, r.Width, tf.Height + 4),
                                      If(s.TextColor.IsEmpty, Color.Black, s.TextColor), TextFormatFlags.HorizontalCenter)
                r = New Rectangle(r.X, r.Y + tf.Height + 6, r.Width, r.Height - tf.Height - 6)
            Next
            If r.Width > 20 AndAlso r.Height > 20 Then DrawContent(g, r, f)
        End Sub

        Friend MustOverride Sub DrawContent(g As Graphics, r As Rectangle, f As Font)

        ' Label and numeric value of a point: the numeric one of ValueX / ValueY(0) is the value.
        Friend Shared Sub LabelValue(p As SeriesPoint, horizontal As Boolean, ByRef label As String, ByRef value As Double)
            Dim x = p.ValueX
            Dim y = If(p.ValueY IsNot Nothing AndAlso p.ValueY.Length > 0, p.ValueY(0), Nothing)
            ' For a point ("Jan", 5) the label is "Jan" and the value 5; for (5, "Jan") the two
            ' swap to the same result; a horizontal bar (3, 7) swaps too, giving label "7" and
            ' value 3, while a vertical bar (3, 7) keeps label "3" and value 7.
            If Num(x).HasValue AndAlso (horizontal OrElse Not Num(y).HasValue) Then
                Dim z = x
                x = y
                y = z
            End If
            label = Convert.ToString(x, CultureInfo.CurrentCulture)
            value = If(Num(y), 0.0)
        End Sub

        Friend Shared Function Num(o As Object) As Double?
            If o Is Nothing OrElse TypeOf o Is Date OrElse TypeOf o Is Boolean Then Return Nothing
            Dim d As Double
            If Double.TryParse(Convert.ToString(o, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
            Return Nothing
        End Function
    End Class

    Public Class PieChart
        Inherits ChartContainer
        ''' <summary>
        ''' IsExploded is never read, so the slices are always drawn joined, unlike DotNetBar, which
        ''' pulls them apart when it is set.
        ''' </summary>
        Public Property IsExploded As Boolean
        Public ReadOnly Property ChartSeries As New CustomCollection(Of PieSeries)()

        ''' <summary>
        ''' The points of all series are pooled into one pie; a zero or negative value still gets a
        ''' legend row but no slice.
        ''' </summary>
        Friend Overrides Sub DrawContent(g As Graphics, r As Rectangle, f As Font)
            Dim slices As New List(Of KeyValuePair(Of String, Double))
            For Each s In ChartSeries
                For Each p In s.SeriesPoints
                    Dim l As String = Nothing, v As Double
                    LabelValue(p, False, l, v)
                    slices.Add(New KeyValuePair(Of String, Double)(l, v))
                Next
            Next
            Dim total = slices.Where(Function(s) s.Value > 0).Sum(Function(s) s.Value)
            Dim d = Math.Min(r.Height, r.Width * 6 \ 10)
            Dim pie As New Rectangle(r.X, r.Y, d, d)
            Dim a = -90.0F
            Dim y = r.Y
            For n = 0 To slices.Count - 1
                Dim c = Palette(n Mod Palette.Length)
                Using b As New SolidBrush(c)
                    If total > 0 AndAlso slices(n).Value > 0 Then
                        Dim sweep = CSng(slices(n).Value * 360 / total)
                        g.FillPie(b, pie, a, sweep)
                        g.DrawPie(Pens.White, pie, a, sweep)
                        a += sweep
                    End If
                    g.FillRectangle(b, pie.Right + 8, y + 3, 10, 10)
                End Using
                TextRenderer.DrawText(g, slices(n).Key & ": " & slices(n).Value.ToString("#,##0.##"), f, New Point(pie.Right + 22, y), Color.Black)
                y += f.Height + 4
            Next
        End Sub
    End Class

    Public Class ChartXy
        Inherits ChartContainer
        Public Property BarShadingEnabled As Tbool
        Public Property BarOverlayEnabled As Boolean
        Public ReadOnly Property ChartSeries As New CustomCollection(Of ChartSeries)()
        Public ReadOnly Property AxisX As New ChartAxis()
        Public ReadOnly Property AxisY As New ChartAxis()
        Public ReadOnly Property ChartCrosshair As New ChartCrosshair()
        Public ReadOnly Property ChartSeriesVisualStyle As New ChartSeriesVisualStyle()

        ''' <summary>
        ''' Every series is drawn as plain vertical bars whatever its SeriesType, negative values
        ''' become zero-height bars, and axes, gridlines, tickmarks, crosshair and legend are never
        ''' drawn; the DotNetBar ChartXy draws line, point and horizontal-bar series in their own
        ''' forms and shows its axes.
        ''' </summary>
        Friend Overrides Sub DrawContent(g As Graphics, r As Rectangle, f As Font)
            Dim bars As New List(Of Tuple(Of String, Double, Integer))
            For n = 0 To ChartSeries.Count - 1
                Dim s = ChartSeries(n)
                For Each p In s.SeriesPoints
                    Dim l As String = Nothing, v As Double
                    LabelValue(p, s.SeriesType = SeriesType.HorizontalBar, l, v)
                    bars.Add(Tuple.Create(l, v, n))
                Next
            Next
            If ChartSeries.Count > 1 Then
                Dim x = r.X
                For n = 0 To ChartSeries.Count - 1
                    Using b As New SolidBrush(Palette(n Mod Palette.Length))
                        g.FillRectangle(b, x, r.Y + 3, 10, 10)
                    End Using
                    Dim t = If(ChartSeries(n).Name, "")
                    TextRenderer.DrawText(g, t, f, New Point(x + 12, r.Y), Color.Black)
                    x += 24 + TextRenderer.MeasureText(t, f).Width
                Next
                r = New Rectangle(r.X, r.Y + f.Height + 4, r.Width, r.Height - f.Height - 4)
            End If
            If bars.Count = 0 Then Return
            Dim max = Math.Max(bars.Max(Function(b) b.Item2), 0.000001)
            Dim top = r.Y + f.Height + 2, baseY = r.Bottom - f.Height - 4
            Dim w = r.Width / bars.Count
            g.DrawLine(Pens.Gray, r.X, baseY, r.Right, baseY)
            For n = 0 To bars.Count - 1
                Dim bx = CInt(r.X + n * w + w * 0.15), bw = Math.Max(1, CInt(w * 0.7))
                Dim h = CInt(Math.Max(0, bars(n).Item2) / max * (baseY - top))
                Using b As New SolidBrush(Palette(bars(n).Item3 Mod Palette.Length))
                    g.FillRectangle(b, bx, baseY - h, bw, h)
                End Using
                Dim cell As New Rectangle(CInt(r.X + n * w), 0, CInt(w), f.Height)
                cell.Y = baseY - h - f.Height - 1
                TextRenderer.DrawText(g, bars(n).Item2.ToString("#,##0.##"), f, cell, Color.Black, TextFormatFlags.HorizontalCenter)
                cell.Y = baseY + 2
                TextRenderer.DrawText(g, bars(n).Item1, f, cell, Color.Black, TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis)
            Next
        End Sub
    End Class

    Public Class ChartPanel
        Public Property Name As String
        Public ReadOnly Property ChartContainers As New ChartContainerCollection()
        Public ReadOnly Property Legend As New ChartLegend()
    End Class

    ' Draws its containers one under another.
    Public Class ChartControl
        Inherits Control

        Public ReadOnly Property ChartPanel As New ChartPanel()
        Public ReadOnly Property DefaultVisualStyles As New Style.DefaultVisualStyles()
        Public Property LicenseKey As String

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            AddHandler Hub.Changed, AddressOf Changed
        End Sub

        Private Sub Changed()
            If Not IsHandleCreated Then Return
            If InvokeRequired Then BeginInvoke(New MethodInvoker(AddressOf Invalidate)) Else Invalidate()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            RemoveHandler Hub.Changed, AddressOf Changed
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim cs = ChartPanel.ChartContainers
            For n = 0 To cs.Count - 1
                Dim h = ClientSize.Height \ cs.Count
                cs(n).Draw(e.Graphics, New Rectangle(0, n * h, ClientSize.Width, h), Font)
            Next
        End Sub
    End Class

End Namespace
