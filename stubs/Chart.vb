' Stand-in for the chart library, whose Mono build leaves Chart unimplemented: only the members
' that KnockMeter uses. It draws each series as a plain line scaled to the control.
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Setting DataPointCollection.AddY aside, this stub draws only in OnPaint; see the notes
    ''' there.
    ''' </summary>
    Public Enum GradientStyle
        None
        DiagonalLeft
    End Enum
    Public Enum ChartImageAlignmentStyle
        Center
    End Enum
    Public Enum BorderSkinStyle
        None
        Sunken
    End Enum
    Public Enum LegendSeparatorStyle
        None
        ThickGradientLine
    End Enum
    Public Enum ChartColorPalette
        None
        Bright
    End Enum
    Public Enum SeriesChartType
        FastLine
    End Enum
    Public Enum ChartValueType
        Auto
        UInt32
    End Enum
    Public Enum TextAntiAliasingQuality
        Normal
        SystemDefault
    End Enum
    Public Enum AntiAliasingStyles
        None
        All
    End Enum

    Public Class BorderSkin
        Public Property BackColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImage As String
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property PageColor As Color
        Public Property SkinStyle As BorderSkinStyle
    End Class

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property ForeColor As Color
        Public Property HeaderSeparator As LegendSeparatorStyle
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property IsValueShownAsLabel As Boolean
        Public Property MarkerSize As Integer
        Public Sub New(xValue As Double, yValue As Double)
            Me.XValue = xValue
            Me.YValues = {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)
        Friend Owner As Series

        ''' <summary>Adds a point numbered after the last one and redraws the chart.</summary>
        Public Function AddY(yValue As Object) As Integer
            Add(New DataPoint(Count, CDbl(yValue)))
            If Owner.Chart IsNot Nothing Then Owner.Chart.Invalidate()
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        ''' <summary>
        ''' A series is blue by default here, whereas in the library a new series has an empty
        ''' colour and the chart's palette supplies one.
        ''' </summary>
        Public Property Color As Color = Color.Blue
        Public Property Legend As String
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public Property IsXValueIndexed As Boolean
        Public ReadOnly Property Points As New DataPointCollection With {.Owner = Me}
        Friend Chart As Chart
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)
        Friend Owner As Chart

        Public Overloads Sub Add(series As Series)
            series.Chart = Owner
            MyBase.Add(series)
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Dim found = Find(Function(s) s.Name = name)
                If found Is Nothing Then Throw New ArgumentException("No series named " & name)
                Return found
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property BackImageTransparentColor As Color
        Public Property BorderlineColor As Color
        Public ReadOnly Property BorderSkin As New BorderSkin
        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection With {.Owner = Me}
        Public Property DataSource As Object
        Public Property IsSoftShadows As Boolean
        Public Property Palette As ChartColorPalette
        Public Property TextAntiAliasingQuality As TextAntiAliasingQuality
        Public Property AntiAliasing As AntiAliasingStyles

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Unlike the library, this stub ignores ChartType, chart areas, legends, palette and
            ' anti-aliasing, and draws no axes or labels. Y is scaled from zero to the largest
            ' value of any series, but at least 1. X is spread over the longest series, so a
            ' series with one point draws nothing.
            Dim top = 1.0
            Dim count = 2
            For Each line In Series
                For Each point In line.Points
                    top = Math.Max(top, point.YValues(0))
                Next
                count = Math.Max(count, line.Points.Count)
            Next
            For Each line In Series
                If line.Points.Count < 2 Then Continue For
                Dim corners = line.Points.Select(Function(p, i) New PointF(CSng(i * (Width - 1) / (count - 1)), CSng((Height - 1) * (1 - p.YValues(0) / top)))).ToArray()
                Using pen As New Pen(line.Color)
                    e.Graphics.DrawLines(pen, corners)
                End Using
            Next
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
