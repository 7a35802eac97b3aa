' A small stand-in for the DevExpress.XtraCharts namespace, written from the callers in this repo.
' ChartControl renders no real chart: it draws its titles and, per series, a plain bar for each
' argument/value pair of the series' data (explicit series, or the template split by SeriesDataMember).
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts
    Public Enum ViewType : Bar : StackedBar : FullStackedBar : SideBySideStackedBar : Point : Bubble : Line : StepLine : Spline : ScatterLine : Area : StackedArea : SplineArea : Pie : Doughnut : Funnel : Bar3D : Pie3D : Doughnut3D : Line3D : Area3D : RadarPoint : RadarLine : RadarArea : End Enum
    Public Enum ScaleType : Auto : Qualitative : Numerical : DateTime : End Enum
    Public Enum ElementSelectionMode : None : [Single] : Multiple : Extended : End Enum

    Public Class SeriesLabelBase
        Implements ISupportInitialize
        Public Property TextPattern As String = ""
        Public Property LineVisibility As DefaultBoolean = DefaultBoolean.Default
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
    Public Class SideBySideBarSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class SeriesViewBase
        Public Sub New(ByVal viewType As ViewType)
            Me.ViewType = viewType
        End Sub
        Public ReadOnly Property ViewType As ViewType
        Public Overrides Function ToString() As String
            Return ViewType.ToString()
        End Function
    End Class

    Public Class SeriesBase
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New List(Of String)
        Public Property ArgumentScaleType As ScaleType
        Public Property ValueScaleType As ScaleType = ScaleType.Numerical
        ''' <summary>
        ''' Label, ArgumentScaleType and ValueScaleType are stored but never read when painting,
        ''' while the real chart draws point labels and scales axes from them.
        ''' </summary>
        Public Property Label As SeriesLabelBase = New SideBySideBarSeriesLabel
        Public Property View As New SeriesViewBase(ViewType.Bar)
        Public Property ValueDataMembersSerializable As String
            Get
                Return String.Join(";", ValueDataMembers)
            End Get
            Set(value As String)
                ValueDataMembers.Clear() : ValueDataMembers.AddRange((If(value, "")).Split(";"c).Where(Function(s) s <> ""))
            End Set
        End Property
    End Class

    Public Class Series
        Inherits SeriesBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal viewType As ViewType)
            Me.Name = name : View = New SeriesViewBase(viewType)
        End Sub
        Public Property Name As String = ""
        Public Property DataSource As Object
        Public Property Visible As Boolean = True
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
    End Class

    Public Class AxisLabel
        Public Property TextPattern As String = ""
    End Class
    Public Class Axis
        Public ReadOnly Property Label As New AxisLabel
        Public Property VisibleInPanesSerializable As String = ""
    End Class
    Public Class Diagram
    End Class
    Public Class XYDiagram
        Inherits Diagram
        Implements ISupportInitialize
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As DevExpress.XtraCharts.Printing.PrintSizeMode
    End Class
    Public Class PivotGridDataSourceOptions
        Public Property SelectionOnly As Boolean = True
    End Class

    ''' <summary>
    ''' Only insertion repaints the owner; Remove and Clear do not, unlike the real chart, which
    ''' redraws when series or titles are removed.
    ''' </summary>
    Public Class ItemCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Friend Owner As Control
        Public Sub AddRange(ByVal items As IEnumerable(Of T))
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private _src As Object
        Public ReadOnly Property Series As New ItemCollection(Of Series) With {.Owner = Me}
        Public ReadOnly Property Titles As New ItemCollection(Of ChartTitle) With {.Owner = Me}
        Public ReadOnly Property SeriesTemplate As New SeriesBase
        Public ReadOnly Property OptionsPrint As New ChartOptionsPrint
        Public ReadOnly Property PivotGridDataSourceOptions As New PivotGridDataSourceOptions
        Public Property SeriesDataMember As String = ""
        ''' <summary>
        ''' Diagram, SelectionMode and PaletteName are kept but never read: OnPaint draws no axes,
        ''' offers no selection and cycles through five fixed colors instead of the named palette.
        ''' </summary>
        Public Property Diagram As Diagram = New XYDiagram
        Public Property SelectionMode As ElementSelectionMode
        Public Property PaletteName As String = ""

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True) : BackColor = SystemColors.Window
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
        Public Property DataSource As Object
            Get
                Return _src
            End Get
            Set(value As Object)
                _src = value : Invalidate()
            End Set
        End Property
        Public Property SeriesSerializable As Series()
            Get
                Return Series.ToArray()
            End Get
            Set(value As Series())
                Series.Clear() : Series.AddRange(value)
            End Set
        End Property

        ' The rows of a data source: a table, a list, or the table a pivot grid shows.
        Private Shared Function Rows(ByVal src As Object) As List(Of Object)
            ' A pivot grid is read as the raw rows of its own DataSource, and
            ' PivotGridDataSourceOptions.SelectionOnly is never consulted, whereas the real chart
            ' charts the pivot grid's summarized cells.
            If TypeOf src Is DevExpress.XtraPivotGrid.PivotGridControl Then src = DirectCast(src, DevExpress.XtraPivotGrid.PivotGridControl).DataSource
            If src Is Nothing Then Return New List(Of Object)
            Return DirectCast(ListBindingHelper.GetList(src), IEnumerable).Cast(Of Object)().ToList()
        End Function
        Private Shared Function Field(ByVal row As Object, ByVal name As String) As Object
            Dim p = TypeDescriptor.GetProperties(row).Find(If(name, ""), True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function
        Friend Function Points() As List(Of Tuple(Of String, List(Of Tuple(Of String, Double))))
            Dim result As New List(Of Tuple(Of String, List(Of Tuple(Of String, Double))))
            ' Only the first value member is read, so views the real chart feeds with several
            ' values, such as Bubble with its weight, get one value per point here; a missing
            ' field or a value that does not parse as a number becomes 0.
            Dim take = Function(rows As IEnumerable(Of Object), s As SeriesBase) rows.Select(Function(r) Tuple.Create(Convert.ToString(Field(r, s.ArgumentDataMember)), ToDouble(Field(r, s.ValueDataMembers.FirstOrDefault())))).ToList()
            For Each s In Series.Where(Function(x) x.Visible)
                result.Add(Tuple.Create(s.Name, take(Rows(If(s.DataSource, _src)), s)))
            Next
            If SeriesTemplate.ArgumentDataMember <> "" AndAlso _src IsNot Nothing Then
                For Each g In Rows(_src).GroupBy(Function(r) Convert.ToString(Field(r, SeriesDataMember)))
                    result.Add(Tuple.Create(g.Key, take(g, SeriesTemplate)))
                Next
            End If
            Return result
        End Function
        Private Shared Function ToDouble(ByVal v As Object) As Double
            Dim d As Double
            Return If(v IsNot Nothing AndAlso Double.TryParse(Convert.ToString(v), d), d, 0)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics, y = 4, f = Font
            For Each t In Titles.Where(Function(x) x.Visible)
                g.DrawString(t.Text, New Font(f, FontStyle.Bold), Brushes.Black, 4, y) : y += f.Height + 6
            Next
            Dim all = Points()
            Dim max = all.SelectMany(Function(s) s.Item2).Select(Function(p) Math.Abs(p.Item2)).DefaultIfEmpty(0).Max()
            Dim labelW = Math.Min(Width \ 3, 160), barW = Math.Max(10, Width - labelW - 70), colors = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.Goldenrod, Color.MediumPurple}
            For si = 0 To all.Count - 1
                If all.Count > 1 Then g.DrawString(all(si).Item1, f, Brushes.DimGray, 4, y) : y += f.Height + 2
                For Each p In all(si).Item2
                    g.DrawString(p.Item1, f, Brushes.Black, New RectangleF(4, y, labelW - 8, f.Height))
                    Dim w = If(max = 0, 0, CInt(barW * Math.Abs(p.Item2) / max))
                    Using b As New SolidBrush(colors(si Mod colors.Length))
                        g.FillRectangle(b, labelW, y + 2, w, f.Height - 4)
                    End Using
                    g.DrawString(p.Item2.ToString("G"), f, Brushes.Black, labelW + w + 4, y) : y += f.Height + 2
                Next
            Next
        End Sub

        Public Sub ExportToImage(ByVal path As String, ByVal format As System.Drawing.Imaging.ImageFormat)
            XtraGrid.TableExport.Image(Me, path, format)
        End Sub
        Public Sub ExportToImage(ByVal stream As Stream, ByVal format As System.Drawing.Imaging.ImageFormat)
            Using b As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                DrawToBitmap(b, New Rectangle(Point.Empty, b.Size)) : b.Save(stream, format)
            End Using
        End Sub

        ' The saved layout keeps the titles, the series template and each series' members and view.
        Public Sub SaveToStream(ByVal stream As Stream)
            Dim x As New XElement("Chart", New XAttribute("SeriesDataMember", SeriesDataMember),
                New XElement("Template", New XAttribute("Argument", SeriesTemplate.ArgumentDataMember), New XAttribute("Values", SeriesTemplate.ValueDataMembersSerializable), New XAttribute("View", SeriesTemplate.View.ToString())),
                Titles.Select(Function(t) New XElement("Title", t.Text)),
                Series.Select(Function(s) New XElement("Series", New XAttribute("Name", s.Name), New XAttribute("Argument", s.ArgumentDataMember), New XAttribute("Values", s.ValueDataMembersSerializable), New XAttribute("View", s.View.ToString()))))
            x.Save(stream)
        End Sub
        Public Sub LoadFromStream(ByVal stream As Stream)
            Dim x = XElement.Load(stream)
            SeriesDataMember = CStr(x.@SeriesDataMember)
            Dim t = x.Element("Template")
            SeriesTemplate.ArgumentDataMember = CStr(t.@Argument) : SeriesTemplate.ValueDataMembersSerializable = CStr(t.@Values) : SeriesTemplate.View = New SeriesViewBase(Native.SeriesViewFactory.GetViewType(CStr(t.@View)))
            Titles.Clear() : Titles.AddRange(x.Elements("Title").Select(Function(e) New ChartTitle With {.Text = e.Value}))
            Series.Clear()
            For Each e In x.Elements("Series")
                Dim s As New Series(CStr(e.@Name), Native.SeriesViewFactory.GetViewType(CStr(e.@View))) With {.ArgumentDataMember = CStr(e.@Argument)}
                s.ValueDataMembersSerializable = CStr(e.@Values) : Series.Add(s)
            Next
            Invalidate()
        End Sub
    End Class
End Namespace
