' A replacement for the chart control (System.Windows.Forms.DataVisualization.Charting.Chart):
' Mono's System.Windows.Forms.DataVisualization is only a shell whose ChartAreas.Add, Legends.Add
' and Series.Add throw NotImplementedException. This holds only the members the program uses, keeps
' the points it is given and draws each series as a line scaled to the points' range, with the axis
' titles.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    ''' <summary>
    ''' This enum has only Auto and Number of the library's members. OnPaint never reads LabelStyle,
    ''' so it labels only the lowest and highest values rather than every interval as the library
    ''' does.
    ''' </summary>
    Public Enum DateTimeIntervalType
        Auto
        Number
    End Enum

    Public Enum TextOrientation
        Auto
        Horizontal
        Rotated90
        Rotated270
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Solid
    End Enum

    Public Enum ChartColorPalette
        None
        Bright
    End Enum

    ''' <summary>
    ''' This enum has only two of the library's chart types, and their numeric values differ.
    ''' ChartType is never read, so a Point series is drawn as a connected line, unlike the library,
    ''' which draws markers for Point.
    ''' </summary>
    Public Enum SeriesChartType
        Point
        FastLine
    End Enum

    Public Class LabelStyle
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IntervalType As DateTimeIntervalType
    End Class

    Public Class Axis
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        Public Property IsMarginVisible As Boolean = True
        Public Property LabelAutoFitMaxFontSize As Integer = 10
        Public Property LabelAutoFitMinFontSize As Integer = 6
        Public ReadOnly Property LabelStyle As New LabelStyle()
        Public Property TextOrientation As TextOrientation
        Public Property Title As String = ""
        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8.0!)
    End Class

    Public MustInherit Class ChartElement
        Public Property Name As String = ""
        Friend Owner As Chart
    End Class

    Public Class ChartArea
        Inherits ChartElement
        Public Property BackColor As Color = Color.Empty
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer = 1
        Public Property IsSameFontSizeForAllAxes As Boolean
        Public ReadOnly Property AxisX As New Axis()
        Public ReadOnly Property AxisX2 As New Axis()
        Public ReadOnly Property AxisY As New Axis()
        Public ReadOnly Property AxisY2 As New Axis()
    End Class

    Public Class Legend
        Inherits ChartElement
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly series As Series

        Friend Sub New(series As Series)
            Me.series = series
        End Sub

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.XValue = Convert.ToDouble(xValue), .YValues = {Convert.ToDouble(yValue)}})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            If series.Owner IsNot Nothing Then series.Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If series.Owner IsNot Nothing Then series.Owner.Invalidate()
        End Sub
    End Class

    Public Class Series
        Inherits ChartElement
        Public Property ChartArea As String = ""
        Public Property ChartType As SeriesChartType
        Public Property IsVisibleInLegend As Boolean = True
        Public Property Legend As String = ""
        Public ReadOnly Property Points As DataPointCollection

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub
    End Class

    ''' <summary>Elements reached by index or by name.</summary>
    Public Class NamedCollection(Of T As ChartElement)
        Inherits Collection(Of T)
        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each element In Me
                    If element.Name = name Then Return element
                Next
                Throw New ArgumentException("No chart element named " & name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Owner = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineWidth As Integer = 1
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property ChartAreas As NamedCollection(Of ChartArea)
        Public ReadOnly Property Legends As NamedCollection(Of Legend)
        Public ReadOnly Property Series As NamedCollection(Of Series)

        Public Sub New()
            ChartAreas = New NamedCollection(Of ChartArea)(Me)
            Legends = New NamedCollection(Of Legend)(Me)
            Series = New NamedCollection(Of Series)(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' These four colours are used in turn by series position, and Palette is never read,
        ''' unlike the library, where the palette chooses the colours.
        ''' </summary>
        Private Shared ReadOnly LineColors() As Color = {Color.Blue, Color.Red, Color.Green, Color.Orange}

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            If BorderlineWidth > 0 Then
                Using pen As New Pen(BorderlineColor, BorderlineWidth)
                    g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If ChartAreas.Count = 0 Then Return
            ' Only the first chart area is drawn, and every series is plotted into it whatever its
            ' ChartArea names. No legend is drawn and IsVisibleInLegend is ignored, unlike the
            ' library.
            Dim area = ChartAreas(0)
            Dim plot As New Rectangle(60, 12, Width - 100, Height - 60)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return
            If area.BackColor <> Color.Empty Then
                Using brush As New SolidBrush(area.BackColor)
                    g.FillRectangle(brush, plot)
                End Using
            End If
            Using pen As New Pen(Color.Black, area.BorderWidth)
                g.DrawRectangle(pen, plot)
            End Using

            ' The range of every point held, so each series is scaled to it.
            Dim xMin = Double.MaxValue, xMax = Double.MinValue, yMin = Double.MaxValue, yMax = Double.MinValue
            For Each s In Series
                For Each p In s.Points
                    xMin = Math.Min(xMin, p.XValue) : xMax = Math.Max(xMax, p.XValue)
                    yMin = Math.Min(yMin, p.YValues(0)) : yMax = Math.Max(yMax, p.YValues(0))
                Next
            Next
            Using font As New Font("Verdana", 7.0!)
                If xMin <= xMax Then
                    If xMax = xMin Then xMax = xMin + 1
                    If yMax = yMin Then yMax = yMin + 1 : yMin -= 1
                    g.DrawString(yMax.ToString("0.##"), font, Brushes.Black, plot.Right + 2, plot.Top - 6)
                    g.DrawString(yMin.ToString("0.##"), font, Brushes.Black, plot.Right + 2, plot.Bottom - 6)
                    g.DrawString(xMin.ToString("0"), font, Brushes.Black, plot.Left, plot.Bottom + 2)
                    g.DrawString(xMax.ToString("0"), font, Brushes.Black, plot.Right - 20, plot.Bottom + 2)
                    Dim n = 0
                    For Each s In Series
                        If s.Points.Count > 1 Then
                            Dim pts(s.Points.Count - 1) As PointF
                            For i = 0 To s.Points.Count - 1
                                pts(i) = New PointF(CSng(plot.Left + (s.Points(i).XValue - xMin) / (xMax - xMin) * plot.Width),
                                                    CSng(plot.Bottom - (s.Points(i).YValues(0) - yMin) / (yMax - yMin) * plot.Height))
                            Next
                            Using pen As New Pen(LineColors(n Mod LineColors.Length), 1)
                                g.DrawLines(pen, pts)
                            End Using
                        End If
                        n += 1
                    Next
                End If
            End Using
            ' The axis titles: X below the plot, Y left and Y2 right of it, turned upright.
            g.DrawString(area.AxisX.Title, area.AxisX.TitleFont, Brushes.Black, plot.Left + plot.Width \ 2 - 50, plot.Bottom + 18)
            For Each side In {New With {.Axis = area.AxisY, .X = 8}, New With {.Axis = area.AxisY2, .X = plot.Right + 30}}
                If side.Axis.Title <> "" AndAlso side.Axis.Enabled <> AxisEnabled.False Then
                    Dim state = g.Save()
                    g.TranslateTransform(side.X, plot.Top + plot.Height \ 2 + 30)
                    g.RotateTransform(-90)
                    g.DrawString(side.Axis.Title, side.Axis.TitleFont, Brushes.Black, 0, 0)
                    g.Restore(state)
                End If
            Next
        End Sub
    End Class
End Namespace
