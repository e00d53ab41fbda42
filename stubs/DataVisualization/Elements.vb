' Stand-in for the .NET Framework chart control (System.Windows.Forms.DataVisualization), which
' Mono lacks: the chart's parts keep the values the forms set; Chart.vb paints them.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        Point
    End Enum

    Public Enum ChartDashStyle
        Dot
    End Enum

    Public Enum ChartImageWrapMode
        Scaled
    End Enum

    Public Class ChartArea
        Public Property Name As String
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property BackColor As Color
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Title As String
        Public Property TitleAlignment As StringAlignment
        Public Property LabelStyle As New LabelStyle
        Public Property MajorGrid As New Grid
        Public Property MinorGrid As New Grid
    End Class

    Public Class LabelStyle
        Public Property Font As Font
        Public Property Angle As Integer
        Public Property Interval As Double
    End Class

    Public Class Grid
        Public Property Interval As Double
        Public Property LineColor As Color
        Public Property Enabled As Boolean = True
        Public Property LineDashStyle As ChartDashStyle
    End Class

    Public Class Legend
        Public Property Name As String
        ''' <summary>
        ''' The legend sits in a fixed 70/5/25/20 percent box here, where .NET places it
        ''' automatically until a position is set.
        ''' </summary>
        Public Property Position As New ElementPosition(70, 5, 25, 20)
        Public Property BackColor As Color
        Public Property BorderWidth As Integer = 1
    End Class

    Public Class ElementPosition
        Public Sub New(x As Single, y As Single, width As Single, height As Single)
            Me.X = x
            Me.Y = y
            Me.Width = width
            Me.Height = height
        End Sub

        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class Series
        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        ''' <summary>
        ''' A new series is a Line series here, because Line is this enum's first member; in .NET a
        ''' new series starts as Column.
        ''' </summary>
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Sub AddXY(xValue As Double, yValue As Double)
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

End Namespace
