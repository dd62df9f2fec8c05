' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono build is a skeleton
' (a new ChartArea has no axes). It holds only the types, members and enum values that the
' statistics windows use. The Chart paints its titles and each series as a line through its
' points (X by point order, Y scaled to the values); nothing more.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum AxisArrowStyle
        Triangle
    End Enum

    Public Enum AxisEnabled
        [True]
    End Enum

    Public Enum ChartDashStyle
        DashDot
    End Enum

    Public Enum ChartImageWrapMode
        Scaled
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Enum GradientStyle
        HorizontalCenter
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

    Public Enum SeriesChartType
        Line
        Spline
    End Enum

    Public Enum TextStyle
        Shadow
    End Enum

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property LineColor As Color
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class TickMark
        Public Property Enabled As Boolean
    End Class

    Public Class Axis
        Public Property ArrowStyle As AxisArrowStyle
        Public Property Enabled As AxisEnabled
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsLabelAutoFit As Boolean
        Public Property IsStartedFromZero As Boolean
        Public Property LogarithmBase As Double
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
        Public ReadOnly Property MinorTickMark As New TickMark
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public Property BackColor As Color
        Public Property BackImageWrapMode As ChartImageWrapMode
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property Docking As Docking
        Public Property IsTextAutoFit As Boolean
        Public Property MaximumAutoSize As Single
        Public Property ShadowOffset As Integer
        Public Property Title As String
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color
    End Class

    Public Class Title
        Public Property Name As String
        Public Property Text As String = ""
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Font As Font
        Public Property TextStyle As TextStyle
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>Adds a point; X is taken as its label, the point's place is its order.</summary>
        Public Function AddXY(xValue As Object, yValue As Double) As Integer
            ' Unlike the library, which also records a numeric X as the point's XValue, this stub
            ' keeps X only as text in AxisLabel and takes only one Y value.
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValues = {yValue}})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer = 1
        Public Property BackGradientStyle As GradientStyle
        Public Property LabelForeColor As Color
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)
        Public ReadOnly Property Titles As New List(Of Title)
        Public Property BorderlineColor As Color

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Unlike the library, this paint ignores ChartType, chart areas, axes, grids and legends,
        ''' so Spline series come out as straight segments.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim Oben As Single = 4
            For Each T As Title In Titles
                Dim Schrift As Font = If(T.Font, Font)
                Dim Breite As Single = g.MeasureString(T.Text, Schrift).Width
                g.DrawString(T.Text, Schrift, Brushes.Black, (Width - Breite) / 2, Oben)
                Oben += Schrift.GetHeight(g) + 4
            Next
            Dim Flaeche As New RectangleF(10, Oben + 10, Width - 20, Height - Oben - 20)
            g.DrawRectangle(Pens.Gray, Flaeche.X, Flaeche.Y, Flaeche.Width, Flaeche.Height)

            ' Axis settings such as IsStartedFromZero are ignored here; Y always spans the
            ' smallest to the largest value over all series.
            Dim Min As Double = Double.MaxValue, Max As Double = Double.MinValue
            For Each S As Series In Series
                For Each P As DataPoint In S.Points
                    Min = Math.Min(Min, P.YValues(0))
                    Max = Math.Max(Max, P.YValues(0))
                Next
            Next
            If Max = Min Then Max = Min + 1
            For Each S As Series In Series
                If S.Points.Count < 2 Then Continue For
                Dim Punkte(S.Points.Count - 1) As PointF
                For i As Integer = 0 To S.Points.Count - 1
                    Punkte(i) = New PointF(Flaeche.X + Flaeche.Width * i / (S.Points.Count - 1),
                                           Flaeche.Bottom - CSng(Flaeche.Height * (S.Points(i).YValues(0) - Min) / (Max - Min)))
                Next
                ' An unset series colour falls back to plain blue here, whereas the library takes
                ' one from its palette.
                Using Stift As New Pen(If(S.Color.IsEmpty, Color.Blue, S.Color), S.BorderWidth)
                    g.DrawLines(Stift, Punkte)
                End Using
            Next
        End Sub
    End Class

End Namespace
