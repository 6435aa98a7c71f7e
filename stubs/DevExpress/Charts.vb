' Stand-in for DevExpress XtraCharts (ChartControl, Series, SeriesPoint, labels, diagram): a control that keeps its
' series and points, fills them from a bound data source, and draws them as plain bars, lines or pies.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts
    Public Enum ViewType
        Bar = 0
        StackedBar = 1
        Point = 2
        Line = 3
        Area = 4
        Pie = 5
        Doughnut = 6
    End Enum

    Public Enum PointView
        Argument = 0
        Values = 1
        ArgumentAndValues = 2
        SeriesName = 3
    End Enum

    Public Enum ResolveOverlappingMode
        None = 0
        [Default] = 1
    End Enum

    Public Class SeriesPoint
        Public Sub New(ByVal argument As Object, ByVal ParamArray values As Double())
            Me.Argument = If(argument Is Nothing, "", argument.ToString)
            Me.Values = values
        End Sub
        Public ReadOnly Property Argument As String
        Public ReadOnly Property Values As Double()
        Friend ReadOnly Property Value As Double
            Get
                Return If(Values IsNot Nothing AndAlso Values.Length > 0, Values(0), 0)
            End Get
        End Property
    End Class

    Public Class SeriesPointCollection
        Inherits List(Of SeriesPoint)
    End Class

    Public Class SeriesLabelBase
        Implements ISupportInitialize
        ''' <summary>
        ''' Visible, LineVisible and ResolveOverlappingMode are only stored, and this chart never
        ''' draws point labels, unlike DevExpress, which shows them when a series' labels are
        ''' visible.
        ''' </summary>
        Public Property Visible As Boolean
        Public Property LineVisible As Boolean
        Public Property ResolveOverlappingMode As ResolveOverlappingMode
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class Doughnut3DSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class SeriesViewBase
        Public Property Color As Color = Color.Empty
    End Class

    Public Class PointOptions
        Public Property PointView As PointView
    End Class

    Public Class SeriesBase
        Public Property ArgumentDataMember As String = ""
        Public Property ValueDataMembersSerializable As String = ""
        Public Property Label As SeriesLabelBase = New SideBySideBarSeriesLabel
        Public Property LabelsVisibility As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property View As New SeriesViewBase
        Public ReadOnly Property PointOptions As New PointOptions
    End Class

    Public Class Series
        Inherits SeriesBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal viewType As ViewType)
            Me.Name = name
            Me.ViewType = viewType
            If viewType = ViewType.Pie OrElse viewType = ViewType.Doughnut Then Label = New Doughnut3DSeriesLabel
        End Sub
        Public Property Name As String = ""
        Public Property ViewType As ViewType
        Public ReadOnly Property Points As New SeriesPointCollection
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)
        Private ReadOnly chart As Control
        Friend Sub New(ByVal chart As Control)
            Me.chart = chart
        End Sub
        ''' <summary>Adds a series; the chart draws it at once.</summary>
        Public Shadows Sub Add(ByVal s As Series)
            MyBase.Add(s)
            chart.Invalidate()
        End Sub
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
    End Class

    Public Class Legend
        Public Property Visible As Boolean = True
        Public Property MaxHorizontalPercentage As Double = 100
    End Class

    Public Class ScrollingRange
        Public Property SideMarginsEnabled As Boolean
    End Class

    Public Class AxisRange
        Public ReadOnly Property ScrollingRange As New ScrollingRange
        Public Property SideMarginsEnabled As Boolean
    End Class

    Public Class AxisLabel
        ''' <summary>
        ''' Axis settings are only stored here; the axes show just their top and bottom values and
        ''' the argument texts, unlike DevExpress, where Staggered alternates the label rows.
        ''' </summary>
        Public Property Staggered As Boolean
    End Class

    Public Class Axis
        Public ReadOnly Property Label As New AxisLabel
        Public ReadOnly Property Range As New AxisRange
        Public Property VisibleInPanesSerializable As String = ""
    End Class

    Public Class Diagram
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    ''' <summary>
    ''' Draws its series: bars side by side, lines, or one pie per pie series. With a data source and a
    ''' SeriesDataMember it makes one series per distinct value of that member, taking arguments and values from the
    ''' members the SeriesTemplate names.
    ''' </summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private src As Object
        Private Shared ReadOnly palette As Color() = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple, Color.DarkCyan, Color.Chocolate, Color.SlateGray}
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Titles As New List(Of ChartTitle)
        Public ReadOnly Property Legend As New Legend
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public Property Diagram As Diagram = New XYDiagram
        Public Property SeriesDataMember As String = ""

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray
            End Get
            Set(ByVal value As Series())
                Series.Clear()
                If value IsNot Nothing Then Series.AddRange(value)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return src
            End Get
            Set(ByVal value As Object)
                src = value
                Bind()
                Invalidate()
            End Set
        End Property

        Private Sub Bind()
            If src Is Nothing OrElse SeriesDataMember = "" Then Return
            Dim list = ListBindingHelper.GetList(src)
            If TypeOf list Is IListSource Then list = CType(list, IListSource).GetList
            Dim rows = TryCast(list, IList)
            If rows Is Nothing Then Return
            Dim props = ListBindingHelper.GetListItemProperties(rows)
            Dim ps = props.Find(SeriesDataMember, True), pa = props.Find(SeriesTemplate.ArgumentDataMember, True)
            Dim pv = props.Find(SeriesTemplate.ValueDataMembersSerializable.Split(";"c)(0), True)
            If ps Is Nothing OrElse pa Is Nothing OrElse pv Is Nothing Then Return
            Series.Clear()
            Dim byName As New Dictionary(Of String, Series)
            For Each row In rows
                Dim name = Convert.ToString(ps.GetValue(row))
                If Not byName.ContainsKey(name) Then
                    ' Each series made from the data source is a Bar series with default settings,
                    ' unlike DevExpress, where series created from SeriesDataMember take their
                    ' view and other settings from SeriesTemplate.
                    byName(name) = New Series(name, ViewType.Bar)
                    Series.Add(byName(name))
                End If
                Dim v = pv.GetValue(row)
                byName(name).Points.Add(New SeriesPoint(pa.GetValue(row), If(IsNumeric(v), CDbl(v), 0)))
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Private Function ColorOf(ByVal s As Series, ByVal i As Integer) As Color
            Return If(s.View.Color.IsEmpty, palette(i Mod palette.Length), s.View.Color)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim area = Rectangle.Inflate(ClientRectangle, -10, -10)
            For Each t In Titles
                Dim h = TextRenderer.MeasureText(t.Text, Font).Height
                TextRenderer.DrawText(g, t.Text, Font, New Rectangle(area.X, area.Y, area.Width, h), ForeColor, TextFormatFlags.HorizontalCenter)
                area = New Rectangle(area.X, area.Y + h + 4, area.Width, area.Height - h - 4)
            Next
            Dim all = Series.ToArray
            ' The legend lists series names even for pies, unlike DevExpress, whose pie legend
            ' lists the points.
            If Legend.Visible AndAlso all.Length > 0 Then
                Dim w = CInt(Math.Min(area.Width * Legend.MaxHorizontalPercentage / 100, 160))
                Dim y = area.Y
                For i = 0 To all.Length - 1
                    Using b As New SolidBrush(ColorOf(all(i), i))
                        g.FillRectangle(b, area.Right - w, y + 3, 10, 10)
                    End Using
                    TextRenderer.DrawText(g, all(i).Name, Font, New Rectangle(area.Right - w + 14, y, w - 14, 16), ForeColor, TextFormatFlags.EndEllipsis)
                    y += 18
                Next
                area.Width -= w + 8
            End If
            If area.Width < 20 OrElse area.Height < 20 Then Return
            Dim pies = all.Where(Function(s) s.ViewType = ViewType.Pie OrElse s.ViewType = ViewType.Doughnut).ToArray
            If pies.Length > 0 Then
                DrawPies(g, pies, area)
            Else
                DrawXY(g, all, area)
            End If
        End Sub

        Private Sub DrawPies(ByVal g As Graphics, ByVal pies As Series(), ByVal area As Rectangle)
            Dim w = area.Width \ pies.Length
            For k = 0 To pies.Length - 1
                Dim d = Math.Min(w, area.Height) - 10
                Dim r As New Rectangle(area.X + k * w + (w - d) \ 2, area.Y + (area.Height - d) \ 2, d, d)
                Dim pts = pies(k).Points.ToArray
                Dim total = pts.Sum(Function(p) Math.Abs(p.Value))
                If total = 0 Then
                    g.DrawEllipse(Pens.Gray, r)
                    Continue For
                End If
                Dim start = -90.0F
                For i = 0 To pts.Length - 1
                    Dim sweep = CSng(360 * Math.Abs(pts(i).Value) / total)
                    Using b As New SolidBrush(palette(i Mod palette.Length))
                        ' Doughnut series are drawn as full pies with no hole, unlike DevExpress,
                        ' which leaves the centre empty.
                        g.FillPie(b, r, start, sweep)
                    End Using
                    start += sweep
                Next
            Next
        End Sub

        Private Sub DrawXY(ByVal g As Graphics, ByVal all As Series(), ByVal area As Rectangle)
            Dim args As New List(Of String)
            For Each s In all
                For Each p In s.Points
                    If Not args.Contains(p.Argument) Then args.Add(p.Argument)
                Next
            Next
            Dim maxV = 0.0, minV = 0.0
            For Each s In all
                For Each p In s.Points
                    maxV = Math.Max(maxV, p.Value) : minV = Math.Min(minV, p.Value)
                Next
            Next
            If maxV = minV Then maxV = minV + 1
            Dim plot As New Rectangle(area.X + 50, area.Y, area.Width - 50, area.Height - 20)
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            TextRenderer.DrawText(g, maxV.ToString("0.##"), Font, New Point(area.X, plot.Top), ForeColor)
            TextRenderer.DrawText(g, minV.ToString("0.##"), Font, New Point(area.X, plot.Bottom - 14), ForeColor)
            If args.Count = 0 Then Return
            Dim slot = plot.Width / args.Count
            Dim yOf = Function(v As Double) CSng(plot.Bottom - (v - minV) / (maxV - minV) * plot.Height)
            For i = 0 To args.Count - 1
                TextRenderer.DrawText(g, args(i), Font, New Rectangle(CInt(plot.Left + i * slot), plot.Bottom + 2, CInt(slot), 18), ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.EndEllipsis)
            Next
            ' Every series that is not Line or Point is drawn as a side-by-side bar, so StackedBar
            ' and Area look like Bar here, unlike DevExpress, which stacks the bars and fills the
            ' area under the line.
            Dim bars = all.Where(Function(s) s.ViewType <> ViewType.Line AndAlso s.ViewType <> ViewType.Point).ToArray
            Dim bw = CSng(slot * 0.8 / Math.Max(1, bars.Length))
            For k = 0 To all.Length - 1
                Dim s = all(k)
                Using b As New SolidBrush(ColorOf(s, k)), p As New Pen(ColorOf(s, k), 2)
                    Dim prev As PointF? = Nothing
                    For Each pt In s.Points
                        Dim i = args.IndexOf(pt.Argument)
                        Dim y = yOf(pt.Value), y0 = yOf(0)
                        If Array.IndexOf(bars, s) >= 0 Then
                            Dim x = CSng(plot.Left + i * slot + slot * 0.1 + Array.IndexOf(bars, s) * bw)
                            g.FillRectangle(b, x, Math.Min(y, y0), bw, Math.Abs(y0 - y))
                        Else
                            ' Point series are joined by lines just like Line series, unlike
                            ' DevExpress, where a point series shows its markers alone.
                            Dim here As New PointF(CSng(plot.Left + (i + 0.5) * slot), y)
                            If prev.HasValue Then g.DrawLine(p, prev.Value, here)
                            g.FillEllipse(b, here.X - 3, here.Y - 3, 6, 6)
                            prev = here
                        End If
                    Next
                End Using
            Next
        End Sub
    End Class
End Namespace
