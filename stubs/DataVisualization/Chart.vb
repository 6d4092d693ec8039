' Stands in for System.Windows.Forms.DataVisualization.Charting (the .NET Framework Chart control), which Mono ships
' but does not implement (NotImplementedException as soon as a ChartArea or Series is added). A renderer, not rebuilt:
' only the members that Lornefen calls (FCourbe, FArchi), a plain control that draws each series as a line with its
' legend. Compiled into Lornefen from source; a type declared in source wins over the framework's.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only Line is defined here, and OnPaint draws every series as a line whatever its ChartType
    ''' says; the framework's enum holds many chart types, where Line is also 3.
    ''' </summary>
    Public Enum SeriesChartType
        Line = 3
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)

        ''' <summary>
        ''' An unknown name gives Nothing in this stub, unlike the framework's collection, which
        ''' throws an ArgumentException.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each x As T In Me
                    If x.Name = name Then Return x
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class Axis
        Public Property Interval As Double
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
    End Class

    Public Class Legend
        Inherits ChartNamedElement
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property Color As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property XValueMember As String = ""
        Public Property YValueMembers As String = ""
        Public Property LegendText As String = ""
        ' The points that DataBind reads: X, Y and the label of X
        Friend ReadOnly Pts As New List(Of KeyValuePair(Of Double, Double))
        Friend ReadOnly XLabels As New Dictionary(Of Double, String)
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As New ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Series As New ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Titles As New ChartNamedElementCollection(Of Title)
        Public Property DataSource As Object

        Private Shared ReadOnly Palette() As Color = {Color.RoyalBlue, Color.DarkOrange, Color.ForestGreen, Color.Firebrick, Color.MediumPurple}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' Reads the rows of DataSource (BindingSource, DataView, DataTable...) into the points of each series
        Public Sub DataBind()
            Dim rows As IEnumerable = Nothing
            If TypeOf DataSource Is IListSource Then
                rows = CType(DataSource, IListSource).GetList()
            Else
                rows = TryCast(DataSource, IEnumerable)
            End If
            For Each s As Series In Series
                s.Pts.Clear()
                s.XLabels.Clear()
                If rows Is Nothing OrElse s.YValueMembers = "" Then Continue For
                ' Only the first of the comma-separated Y members is read, whereas the framework
                ' fills as many Y values as the chart type takes.
                Dim yMember As String = s.YValueMembers.Split(","c)(0).Trim()
                Dim i As Integer = 0
                For Each row As Object In rows
                    i += 1
                    Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(row)
                    Dim yv As Object = props(yMember).GetValue(row)
                    Dim xv As Object = If(s.XValueMember = "", Nothing, props(s.XValueMember).GetValue(row))
                    Dim x As Double = i
                    If xv IsNot Nothing AndAlso Not IsDBNull(xv) AndAlso IsNumeric(xv) Then x = CDbl(xv)
                    If xv IsNot Nothing AndAlso Not IsDBNull(xv) Then s.XLabels(x) = xv.ToString()
                    If yv Is Nothing OrElse IsDBNull(yv) Then Continue For
                    s.Pts.Add(New KeyValuePair(Of Double, Double)(x, CDbl(yv)))
                Next
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.Clear(BackColor)
            Dim top As Integer = 5
            Using tf As New Font(Font.FontFamily, Font.Size + 3, FontStyle.Bold)
                For Each t As Title In Titles
                    Dim sz As SizeF = g.MeasureString(t.Text, tf)
                    g.DrawString(t.Text, tf, Brushes.Black, (Width - sz.Width) / 2, top)
                    top += CInt(sz.Height) + 2
                Next
            End Using
            ' Legend at the right: a line of the series' colour and its LegendText (else its name)
            Dim legW As Integer = 0
            For Each s As Series In Series
                legW = Math.Max(legW, CInt(g.MeasureString(LegendOf(s), Font).Width) + 40)
            Next
            Dim ly As Integer = top + 10
            For k As Integer = 0 To Series.Count - 1
                Using p As New Pen(ColorOf(k), Math.Max(1, Series(k).BorderWidth))
                    g.DrawLine(p, Width - legW, ly + 8, Width - legW + 25, ly + 8)
                End Using
                g.DrawString(LegendOf(Series(k)), Font, Brushes.Black, Width - legW + 30, ly)
                ly += Font.Height + 6
            Next
            ' Plot area, ranges and axes
            Dim area As New Rectangle(70, top + 10, Width - legW - 90, Height - top - 45)
            If area.Width < 20 OrElse area.Height < 20 Then Return
            Dim xMin As Double = Double.MaxValue, xMax As Double = Double.MinValue, yMin As Double = 0, yMax As Double = 0
            For Each s As Series In Series
                For Each p As KeyValuePair(Of Double, Double) In s.Pts
                    xMin = Math.Min(xMin, p.Key) : xMax = Math.Max(xMax, p.Key)
                    yMin = Math.Min(yMin, p.Value) : yMax = Math.Max(yMax, p.Value)
                Next
            Next
            If xMin > xMax Then xMin = 0 : xMax = 1
            If xMax = xMin Then xMax = xMin + 1
            If yMax = yMin Then yMax = yMin + 1
            Dim px = Function(x As Double) CSng(area.Left + (x - xMin) / (xMax - xMin) * area.Width)
            Dim py = Function(y As Double) CSng(area.Bottom - (y - yMin) / (yMax - yMin) * area.Height)
            For k As Integer = 0 To 5
                Dim y As Double = yMin + (yMax - yMin) * k / 5
                g.DrawLine(Pens.Gainsboro, area.Left, py(y), area.Right, py(y))
                Dim lbl As String = Format(y, "#,##0")
                g.DrawString(lbl, Font, Brushes.Black, area.Left - g.MeasureString(lbl, Font).Width - 3, py(y) - Font.Height / 2)
            Next
            Dim stp As Double = If(ChartAreas.Count > 0 AndAlso ChartAreas(0).AxisX.Interval > 0, ChartAreas(0).AxisX.Interval, (xMax - xMin) / 10)
            If (xMax - xMin) / stp > 100 Then stp = (xMax - xMin) / 10
            Dim labels As Dictionary(Of Double, String) = If(Series.Count > 0, Series(0).XLabels, New Dictionary(Of Double, String))
            Dim xv As Double = xMin
            While xv <= xMax + stp / 1000
                Dim lbl As String = If(labels.ContainsKey(xv), labels(xv), Format(xv, "0.##"))
                g.DrawLine(Pens.Black, px(xv), area.Bottom, px(xv), area.Bottom + 4)
                g.DrawString(lbl, Font, Brushes.Black, px(xv) - g.MeasureString(lbl, Font).Width / 2, area.Bottom + 6)
                xv += stp
            End While
            g.DrawLine(Pens.Black, area.Left, area.Top, area.Left, area.Bottom)
            g.DrawLine(Pens.Black, area.Left, area.Bottom, area.Right, area.Bottom)
            ' The lines of the series
            For k As Integer = 0 To Series.Count - 1
                Dim pts As List(Of KeyValuePair(Of Double, Double)) = Series(k).Pts
                If pts.Count = 0 Then Continue For
                Using p As New Pen(ColorOf(k), Math.Max(1, Series(k).BorderWidth))
                    For j As Integer = 1 To pts.Count - 1
                        g.DrawLine(p, px(pts(j - 1).Key), py(pts(j - 1).Value), px(pts(j).Key), py(pts(j).Value))
                    Next
                End Using
            Next
        End Sub

        Private Function ColorOf(ByVal k As Integer) As Color
            Return If(Series(k).Color.IsEmpty, Palette(k Mod Palette.Length), Series(k).Color)
        End Function

        Private Shared Function LegendOf(ByVal s As Series) As String
            Return If(s.LegendText <> "", s.LegendText, s.Name)
        End Function
    End Class

End Namespace
