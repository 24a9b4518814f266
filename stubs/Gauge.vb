' Stand-in for the gauge control library, which cannot be had here: only the members that
' KnockMeter's designer and code use. It draws a plain dial with one needle per pointer.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.Instrumentation

    Public Enum DisplayPlacement
        Both
    End Enum
    Public Enum BarPointerStyle
        Both
    End Enum
    Public Enum NeedlePointerCapStyle
        Cone
    End Enum
    Public Enum GaugeMarkerStyle
        None
    End Enum
    Public Enum NeedlePointerStyle
        Draw
    End Enum
    Public Enum PointerStyle
        Needle
        Bar
    End Enum
    Public Enum GradientFillType
        Auto
        None
    End Enum

    Public Class GradientFillColor
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property GradientFillType As GradientFillType
    End Class

    Public Class GaugeLayout
        Public Property ForeColor As Color
        Public Property AdaptiveLabel As Boolean
        Public Property FillColor As New GradientFillColor
    End Class

    Public Class GaugeLabel
        Public Property Name As String
        Public ReadOnly Property Layout As New GaugeLayout
    End Class

    Public Class GaugeTickMark
        Public Property Interval As Double
        Public ReadOnly Property Layout As New GaugeLayout
    End Class

    Public Class GaugePin
        Public Property Name As String
        Public Property EndOffset As Single
        Public Property ScaleOffset As Single
        Public Property Placement As DisplayPlacement
        Public ReadOnly Property Label As New GaugeLabel
    End Class

    ''' <summary>Common members of pointers, ranges and sections.</summary>
    Public Class GaugeItem
        Public Property Name As String
        Public Property FillColor As New GradientFillColor
        Public Property CapFillColor As New GradientFillColor
        Public Property ScaleOffset As Single
        Public Property StartValue As Double
        Public Property EndValue As Double
        Public Property Width As Single
    End Class

    Public Class GaugePointer
        Inherits GaugeItem
        Public Property Value As Double
        Public Property BarStyle As BarPointerStyle
        Public Property CapStyle As NeedlePointerCapStyle
        Public Property DampeningSweepTime As Double
        Public Property Length As Single
        Public Property MarkerStyle As GaugeMarkerStyle
        Public Property NeedleStyle As NeedlePointerStyle
        Public Property Style As PointerStyle
    End Class

    Public Class GaugeRange
        Inherits GaugeItem
        Public Property StartWidth As Single
        Public Property EndWidth As Single
        Public Property MajorTickMarkFillColor As New GradientFillColor
        Public Property MinorTickMarkFillColor As New GradientFillColor
        Public Property PointerFillColor As New GradientFillColor
    End Class

    Public Class GaugeSection
        Inherits GaugeItem
        Public Property LabelColor As Color
    End Class

    Public Class GaugeCircularScale
        Public Property Name As String
        Public Property MaxValue As Double = 100
        Public Property Width As Single
        Public ReadOnly Property Labels As New GaugeLabel
        Public ReadOnly Property MajorTickMarks As New GaugeTickMark
        Public ReadOnly Property MinorTickMarks As New GaugeTickMark
        Public ReadOnly Property MaxPin As New GaugePin
        Public ReadOnly Property MinPin As New GaugePin
        Public ReadOnly Property Pointers As New List(Of GaugePointer)
        Public ReadOnly Property Ranges As New List(Of GaugeRange)
        Public ReadOnly Property Sections As New List(Of GaugeSection)
    End Class

    Public Class GaugeFrame
        Public Property BackColor As New GradientFillColor
        Public Property FrameColor As New GradientFillColor
        Public Property ClipOuterFrame As Boolean
    End Class

    Public Class PointerChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class GaugeControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property CircularScales As New List(Of GaugeCircularScale)
        Public ReadOnly Property Frame As New GaugeFrame
        Public Event PointerValueChanged As EventHandler(Of PointerChangedEventArgs)

        Public Sub New()
            DoubleBuffered = True
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>Sets every pointer of that name, clamped to its scale, and redraws.</summary>
        Public Sub SetPointerValue(name As String, value As Double, dampen As Boolean)
            ' The dampen argument is ignored here, so the needle jumps straight to the new value.
            ' When the library is asked to dampen, it sweeps the pointer over its
            ' DampeningSweepTime instead.
            For Each dialScale As GaugeCircularScale In CircularScales
                For Each pointer In dialScale.Pointers
                    If pointer.Name = name Then
                        Dim old = pointer.Value
                        pointer.Value = Math.Max(0, Math.Min(dialScale.MaxValue, value))
                        If old <> pointer.Value Then
                            RaiseEvent PointerValueChanged(Me, New PointerChangedEventArgs())
                            Invalidate()
                        End If
                    End If
                Next
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Only the frame circle and one needle per pointer are drawn. Scale labels, tick
            ' marks, ranges, sections and pins are kept but not painted, and bar pointers are
            ' drawn as needles. The library paints all of these.
            Dim size = Math.Min(ClientSize.Width, ClientSize.Height) - 2
            If size <= 0 Then Return
            Dim dial As New Rectangle(1, 1, size, size)
            Using pen As New Pen(Frame.FrameColor.Color1, 2)
                e.Graphics.DrawEllipse(pen, dial)
            End Using
            Dim centre As New PointF(dial.X + size / 2.0F, dial.Y + size / 2.0F)
            For Each dialScale As GaugeCircularScale In CircularScales
                For Each pointer In dialScale.Pointers
                    ' The dial sweeps 270 degrees, from lower left (0) to lower right (MaxValue).
                    Dim angle = (135 + 270 * pointer.Value / dialScale.MaxValue) * Math.PI / 180
                    Dim length = size / 2.0F * 0.9F
                    Using pen As New Pen(pointer.FillColor.Color2, 3)
                        e.Graphics.DrawLine(pen, centre, New PointF(centre.X + CSng(Math.Cos(angle) * length), centre.Y + CSng(Math.Sin(angle) * length)))
                    End Using
                Next
            Next
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
