' Stand-in for DevExpress's charts: a chart control that draws its series (pie/doughnut views as a pie, bar views as bars, area views as an area) with labels and legend.

Namespace DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        None
        Stretch
    End Enum
End Namespace

Namespace DevExpress.XtraCharts
    Public Enum ViewType
        Bar
        Pie
    End Enum

    Public Enum FillMode3D
        Solid
        Gradient
    End Enum

    Public Enum Bar3DModel
        Box
        Cylinder
    End Enum

    Public Enum AxisLabel3DPosition
        Auto
        Outside
    End Enum

    Public Enum LegendAlignmentHorizontal
        RightOutside
        Center
    End Enum

    Public Enum LegendAlignmentVertical
        Top
        TopOutside
    End Enum

    Public Class SeriesPoint
        Public Property Argument As String
        Public Property Values As Double()
        Public Sub New(argument As Object, ParamArray values As Double())
            Me.Argument = Convert.ToString(argument)
            Me.Values = values
        End Sub
    End Class

    Public Class SeriesPointCollection
        Inherits Collection(Of SeriesPoint)
        Friend Owner As SeriesBase
        Protected Overrides Sub InsertItem(index As Integer, item As SeriesPoint)
            MyBase.InsertItem(index, item)
            Owner.Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Changed()
        End Sub
    End Class

    Public Class SeriesLabel
        Public Property TextPattern As String = ""
    End Class

    Public Class SeriesViewBase
        Implements ISupportInitialize
        Public Property Color As Color
        Public Property ColorEach As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class PieSeriesView
        Inherits SeriesViewBase
    End Class

    Public Class DoughnutSeriesView
        Inherits PieSeriesView
    End Class

    ''' <summary>
    ''' Drawn as a flat pie in this stub, unlike DevExpress, which draws this view in 3D.
    ''' </summary>
    Public Class Pie3DSeriesView
        Inherits PieSeriesView
    End Class

    Public Class BarSeriesView
        Inherits SeriesViewBase
        Public Property BarWidth As Double = 0.6
    End Class

    ''' <summary>
    ''' In this stub a series with this view is drawn as ordinary side-by-side bars, while
    ''' DevExpress stacks the values of such series on one another.
    ''' </summary>
    Public Class StackedBarSeriesView
        Inherits BarSeriesView
    End Class

    Public Class FillStyle3D
        Public Property FillMode As FillMode3D
    End Class

    ''' <summary>
    ''' Drawn as flat 2D bars here: FillStyle and Model change nothing, while DevExpress draws these
    ''' bars in 3D with that fill and shape.
    ''' </summary>
    Public Class SideBySideBar3DSeriesView
        Inherits BarSeriesView
        Public ReadOnly Property FillStyle As New FillStyle3D
        Public Property Model As Bar3DModel
    End Class

    ''' <summary>
    ''' Each series with this view is drawn as a flat, half-transparent area reaching down to zero,
    ''' not stacked on the others and not in 3D as DevExpress draws it; AreaWidth is never read.
    ''' </summary>
    Public Class StackedSplineArea3DSeriesView
        Inherits SeriesViewBase
        Public Property AreaWidth As Double
        Public Property LineTensionPercent As Integer = 80
    End Class

    Public Class SeriesBase
        Implements ISupportInitialize
        Private _view As SeriesViewBase = New BarSeriesView
        Friend Chart As ChartControl
        Public ReadOnly Property Label As New SeriesLabel
        Public Property LabelsVisibility As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowInLegend As Boolean = True

        Public Property View As SeriesViewBase
            Get
                Return _view
            End Get
            Set(value As SeriesViewBase)
                _view = value
                Changed()
            End Set
        End Property

        Public Sub ChangeView(t As ViewType)
            View = If(t = ViewType.Pie, New PieSeriesView, CType(New BarSeriesView, SeriesViewBase))
        End Sub

        Friend Sub Changed()
            Chart?.Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class Series
        Inherits SeriesBase
        Public Property Name As String
        Public ReadOnly Property Points As New SeriesPointCollection With {.Owner = Me}

        Friend ReadOnly Property LabelsShown As Boolean
            Get
                Return LabelsVisibility = DefaultBoolean.True OrElse (LabelsVisibility = DefaultBoolean.Default AndAlso TypeOf View Is PieSeriesView)
            End Get
        End Property

        ' The label drawn for a point: TextPattern with {A} (argument), {V} (value), {VP} (share of the series' total), each with an optional format.
        Friend Function LabelText(p As SeriesPoint) As String
            Dim total = Points.Sum(Function(q) q.Values(0))
            Dim pattern = If(Label.TextPattern = "", "{V}", Label.TextPattern)
            ' Only {A}, {V} and {VP} are replaced in this stub; any other placeholder, such as
            ' DevExpress's {S} for the series name, stays in the label as literal text.
            Return Regex.Replace(pattern, "\{(A|V|VP)(?::([^}]*))?\}",
                Function(m)
                    Dim f = m.Groups(2).Value
                    Select Case m.Groups(1).Value
                        Case "A" : Return p.Argument
                        Case "V" : Return p.Values(0).ToString(f)
                        Case Else : Return If(total = 0, 0, p.Values(0) / total).ToString(If(f = "", "p0", f))
                    End Select
                End Function)
        End Function
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Friend Owner As ChartControl
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            MyBase.InsertItem(index, item)
            item.Chart = Owner
            Owner.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class GridLines
        Public Property Visible As Boolean
    End Class

    Public Class AxisLabel
        Public Property Position As AxisLabel3DPosition
    End Class

    Public Class Axis
        ''' <summary>
        ''' Axis settings are kept but never read here: horizontal grid lines and value labels are
        ''' always drawn, and GridLines.Visible, Interlaced and MinorCount change nothing, unlike
        ''' DevExpress.
        ''' </summary>
        Public ReadOnly Property GridLines As New GridLines
        Public ReadOnly Property Label As New AxisLabel
        Public Property Interlaced As Boolean
        Public Property MinorCount As Integer
        Public Property VisibleInPanesSerializable As String
    End Class

    Public Class Diagram
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class SimpleDiagram3D
        Inherits Diagram
        Public Property RotationMatrixSerializable As String
    End Class

    Public Class XYDiagram3D
        Inherits XYDiagram
        ''' <summary>
        ''' Like the other 3D diagram settings, rotation, scrolling, zoom and series spacing are
        ''' stored but never applied; the stub always draws the chart flat.
        ''' </summary>
        Public Property RotationMatrixSerializable As String
        Public Property HorizontalScrollPercent As Double
        Public Property VerticalScrollPercent As Double
        Public Property PlaneDepthFixed As Integer
        Public Property SeriesDistance As Double
        Public Property SeriesDistanceFixed As Integer
        Public Property SeriesIndentFixed As Integer
        Public Property ZoomPercent As Integer
    End Class

    Public Class LegendTitle
        Public Property Text As String = ""
        Public Property TextColor As Color = Color.Black
        Public Property Visible As Boolean
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' Only AlignmentVertical's TopOutside is honoured, which centres the legend above the
        ''' diagram; any other value puts it at the right, centred vertically, and
        ''' AlignmentHorizontal, BackColor and MarkerSize are never read.
        ''' </summary>
        Public Property AlignmentHorizontal As LegendAlignmentHorizontal
        Public Property AlignmentVertical As LegendAlignmentVertical
        Public Property MarkerVisible As Boolean = True
        Public Property TextVisible As Boolean = True
        Public ReadOnly Property Title As New LegendTitle
        Public Property BackColor As Color
        Public Property Font As Font
        Public Property MarkerSize As Size
    End Class

    ''' <summary>
    ''' Never drawn in this stub: the control paints no border, whatever these options hold.
    ''' </summary>
    Public Class BorderOptions
        Public Property Thickness As Integer = 1
        Public Property Visibility As DefaultBoolean
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As Printing.PrintSizeMode
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(79, 129, 189), Color.FromArgb(192, 80, 77), Color.FromArgb(155, 187, 89), Color.FromArgb(128, 100, 162),
            Color.FromArgb(75, 172, 198), Color.FromArgb(247, 150, 70), Color.FromArgb(44, 77, 117), Color.FromArgb(119, 44, 42)}
        Public ReadOnly Property Series As New SeriesCollection With {.Owner = Me}
        ''' <summary>
        ''' Never read in this stub, so settings made on the template reach no series, unlike
        ''' DevExpress, where it shapes the series the chart creates from bound data.
        ''' </summary>
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public ReadOnly Property Legend As New Legend
        Public ReadOnly Property BorderOptions As New BorderOptions
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint
        Public Property Diagram As Diagram
        Public Property AppearanceNameSerializable As String

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.White
        End Sub

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear()
                For Each s In value
                    Series.Add(s)
                Next
            End Set
        End Property

        Private Shared Function ColorOf(v As SeriesViewBase, i As Integer) As Color
            Return If(v.ColorEach OrElse TypeOf v Is PieSeriesView OrElse v.Color.IsEmpty, Palette(i Mod Palette.Length), v.Color)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim area = ClientRectangle
            area.Inflate(-6, -6)
            Dim first = Series.FirstOrDefault()
            If first Is Nothing Then Return
            Dim byPoint = TypeOf first.View Is PieSeriesView OrElse first.View.ColorEach
            area = DrawLegend(g, area, first, byPoint)
            ' Only the first series' view chooses between pie and XY drawing, and a pie shows the
            ' first series alone; DevExpress draws each pie series as its own pie.
            If TypeOf first.View Is PieSeriesView Then DrawPie(g, area, first) Else DrawXY(g, area)
        End Sub

        ' Draws the legend (title, then one entry per point or per series) and returns the room left for the diagram.
        Private Function DrawLegend(g As Graphics, area As Rectangle, first As Series, byPoint As Boolean) As Rectangle
            If Legend.Visibility = DefaultBoolean.False Then Return area
            Dim f = If(Legend.Font, Font)
            Dim entries As New List(Of KeyValuePair(Of String, Color))
            If Legend.TextVisible OrElse Legend.MarkerVisible Then
                If byPoint Then
                    entries.AddRange(first.Points.Select(Function(p, i) New KeyValuePair(Of String, Color)(p.Argument, ColorOf(first.View, i))))
                Else
                    entries.AddRange(Series.Where(Function(s) s.ShowInLegend).Select(Function(s, i) New KeyValuePair(Of String, Color)(s.Name, ColorOf(s.View, i))))
                End If
            End If
            Dim title = If(Legend.Title.Visible, Legend.Title.Text, "")
            If entries.Count = 0 AndAlso title = "" Then Return area
            Dim lineH = f.Height + 4, w = TextRenderer.MeasureText(title, f).Width
            For Each en In entries
                w = Math.Max(w, If(Legend.TextVisible, TextRenderer.MeasureText(en.Key, f).Width, 0) + If(Legend.MarkerVisible, 18, 0))
            Next
            Dim h = lineH * (entries.Count + If(title = "", 0, 1))
            Dim box As Rectangle
            If Legend.AlignmentVertical = LegendAlignmentVertical.TopOutside Then
                box = New Rectangle(area.X + (area.Width - w) \ 2, area.Y, w, h)
                area = Rectangle.FromLTRB(area.Left, box.Bottom + 4, area.Right, area.Bottom)
            Else
                box = New Rectangle(area.Right - w, area.Y + (area.Height - h) \ 2, w, h)
                area = Rectangle.FromLTRB(area.Left, area.Top, box.Left - 8, area.Bottom)
            End If
            Dim y = box.Y
            If title <> "" Then
                TextRenderer.DrawText(g, title, f, New Point(box.X, y), Legend.Title.TextColor)
                y += lineH
            End If
            For Each en In entries
                Dim x = box.X
                If Legend.MarkerVisible Then
                    Using b As New SolidBrush(en.Value)
                        g.FillRectangle(b, x, y + (lineH - 10) \ 2, 12, 10)
                    End Using
                    x += 18
                End If
                If Legend.TextVisible Then TextRenderer.DrawText(g, en.Key, f, New Point(x, y + 2), ForeColor)
                y += lineH
            Next
            Return area
        End Function

        Private Sub DrawPie(g As Graphics, area As Rectangle, s As Series)
            Dim labels = s.Points.Select(Function(p) If(s.LabelsShown, s.LabelText(p), "")).ToList()
            Dim labelW = If(labels.Count = 0, 0, labels.Max(Function(t) TextRenderer.MeasureText(t, Font).Width))
            Dim r = Math.Max(20, Math.Min((area.Width - 2 * (labelW + 16)) \ 2, (area.Height - 2 * (Font.Height + 16)) \ 2))
            Dim c As New PointF(area.X + area.Width / 2.0F, area.Y + area.Height / 2.0F)
            Dim total = s.Points.Sum(Function(p) Math.Max(0, p.Values(0)))
            Dim angle = -90.0F
            For i = 0 To s.Points.Count - 1
                Dim v = s.Points(i).Values(0)
                If v <= 0 OrElse total = 0 Then Continue For
                Dim sweep = CSng(360 * v / total)
                Using b As New SolidBrush(ColorOf(s.View, i))
                    g.FillPie(b, c.X - r, c.Y - r, 2 * r, 2 * r, angle, sweep)
                End Using
                g.DrawPie(Pens.White, c.X - r, c.Y - r, 2 * r, 2 * r, angle, sweep)
                If labels(i) <> "" Then
                    Dim m = (angle + sweep / 2) * Math.PI / 180, cs = Math.Cos(m), sn = Math.Sin(m)
                    Dim p1 As New PointF(c.X + r * cs, c.Y + r * sn), p2 As New PointF(c.X + (r + 12) * cs, c.Y + (r + 12) * sn)
                    g.DrawLine(Pens.Gray, p1, p2)
                    Dim sz = TextRenderer.MeasureText(labels(i), Font)
                    Dim x = If(cs >= 0, p2.X + 2, p2.X - 2 - sz.Width)
                    TextRenderer.DrawText(g, labels(i), Font, New Point(CInt(x), CInt(p2.Y - sz.Height / 2)), ForeColor)
                End If
                angle += sweep
            Next
            If TypeOf s.View Is DoughnutSeriesView Then
                Using b As New SolidBrush(BackColor)
                    g.FillEllipse(b, c.X - r / 2.0F, c.Y - r / 2.0F, CSng(r), CSng(r))
                End Using
            End If
        End Sub

        ' Bars (side by side for several series) or areas over evenly spaced arguments, on a value axis with grid lines.
        Private Sub DrawXY(g As Graphics, area As Rectangle)
            Dim all = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.Values(0)).ToList()
            Dim n = Series.Max(Function(s) s.Points.Count)
            If n = 0 Then Return
            Dim lo = Math.Min(0, all.Min()), hi = Math.Max(0, all.Max())
            If hi = lo Then hi = lo + 1
            Dim raw = (hi - lo) / 5, mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim [step] = {1, 2, 5, 10}.Select(Function(k) k * mag).First(Function(v) v >= raw)
            lo = Math.Floor(lo / [step]) * [step] : hi = Math.Ceiling(hi / [step]) * [step]
            Dim tickW = 0
            For t = lo To hi + [step] / 2 Step [step]
                tickW = Math.Max(tickW, TextRenderer.MeasureText(t.ToString("G6"), Font).Width)
            Next
            Dim plot = Rectangle.FromLTRB(area.Left + tickW + 6, area.Top + Font.Height + 4, area.Right, area.Bottom - Font.Height - 6)
            If plot.Width < 10 OrElse plot.Height < 10 Then Return
            Dim Y = Function(v As Double) CSng(plot.Bottom - (v - lo) / (hi - lo) * plot.Height)
            For t = lo To hi + [step] / 2 Step [step]
                g.DrawLine(Pens.Gainsboro, plot.Left, Y(t), plot.Right, Y(t))
                Dim sz = TextRenderer.MeasureText(t.ToString("G6"), Font)
                TextRenderer.DrawText(g, t.ToString("G6"), Font, New Point(plot.Left - 4 - sz.Width, CInt(Y(t) - sz.Height / 2)), Color.DimGray)
            Next
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Gray, plot.Left, Y(0), plot.Right, Y(0))
            Dim slot = plot.Width / n
            Dim args = Series.First(Function(s) s.Points.Count = n).Points
            For i = 0 To n - 1
                TextRenderer.DrawText(g, args(i).Argument, Font, New Rectangle(CInt(plot.Left + i * slot), plot.Bottom + 3, CInt(slot), Font.Height + 2), ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis)
            Next
            Dim bars = Series.Where(Function(s) TypeOf s.View IsNot StackedSplineArea3DSeriesView).ToList()
            For Each s In Series
                Dim tops As New List(Of PointF)
                If TypeOf s.View Is StackedSplineArea3DSeriesView Then
                    tops.AddRange(s.Points.Select(Function(p, i) New PointF(CSng(plot.Left + (i + 0.5) * slot), Y(p.Values(0)))))
                    If tops.Count = 0 Then Continue For
                    Using path As New GraphicsPath, b As New SolidBrush(Color.FromArgb(200, ColorOf(s.View, Series.IndexOf(s))))
                        path.AddLine(tops(0).X, Y(0), tops(0).X, tops(0).Y)
                        If tops.Count > 1 Then path.AddCurve(tops.ToArray(), CType(s.View, StackedSplineArea3DSeriesView).LineTensionPercent / 100.0F)
                        path.AddLine(tops.Last().X, tops.Last().Y, tops.Last().X, Y(0))
                        path.CloseFigure()
                        g.FillPath(b, path)
                    End Using
                Else
                    Dim width = If(TryCast(s.View, BarSeriesView)?.BarWidth, 0.6)
                    Dim bw = slot * Math.Min(1, width) / bars.Count, k = bars.IndexOf(s)
                    For i = 0 To s.Points.Count - 1
                        Dim v = s.Points(i).Values(0)
                        Dim x = CSng(plot.Left + i * slot + (slot - bw * bars.Count) / 2 + k * bw)
                        Using b As New SolidBrush(ColorOf(s.View, If(s.View.ColorEach, i, k)))
                            g.FillRectangle(b, x, Math.Min(Y(v), Y(0)), CSng(bw), Math.Abs(Y(v) - Y(0)))
                        End Using
                        tops.Add(New PointF(x + CSng(bw) / 2, Y(v)))
                    Next
                End If
                If s.LabelsShown Then
                    For i = 0 To tops.Count - 1
                        Dim t = s.LabelText(s.Points(i)), sz = TextRenderer.MeasureText(t, Font)
                        Dim ty = If(s.Points(i).Values(0) >= 0, tops(i).Y - sz.Height - 1, tops(i).Y + 1)
                        TextRenderer.DrawText(g, t, Font, New Point(CInt(tops(i).X - sz.Width / 2), CInt(ty)), ForeColor)
                    Next
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace
