' Stand-in for the chart elements of System.Windows.Forms.DataVisualization, which Mono lacks: only
' what HeatMon's graph sets, kept for Chart to draw.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
    End Class

    ''' <summary>
    ''' Chart areas, legends and series, found by index or by name.
    ''' </summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collections.ObjectModel.Collection(Of T)

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                ' A name with no match throws InvalidOperationException from First, where the
                ' library's collection throws ArgumentException; Add also takes a duplicate name
                ' here, which the library refuses, so the first match wins.
                Return Me.First(Function(element) element.Name = name)
            End Get
        End Property
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement

        Public Property BackColor As Color
        Public Property BackSecondaryColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer = 1
        Public Property BorderDashStyle As ChartDashStyle
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Axis
        Public Property Title As String
        Public Property TitleForeColor As Color
        Public Property TitleFont As Font
        Public Property LineColor As Color
        Public Property IsReversed As Boolean
        ''' <summary>
        ''' Starts at 0 here, while the library's Axis starts Minimum and Maximum at Double.NaN,
        ''' meaning set automatically.
        ''' </summary>
        Public Property Minimum As Double
        Public Property Maximum As Double
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property MajorGrid As New Grid
    End Class

    Public Class LabelStyle
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Format As String
    End Class

    Public Class Grid
        Public Property LineColor As Color
        Public Property LineWidth As Integer
    End Class

    Public Class Legend
        Inherits ChartNamedElement

        Public Property Docking As Docking
        Public Property Alignment As StringAlignment
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer = 1

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement

        Public Property ChartArea As String
        Public Property Legend As String
        Public Property LegendText As String
        Public Property IsVisibleInLegend As Boolean = True
        Public Property ChartType As SeriesChartType
        Public Property Color As Color
        Public Property BorderWidth As Integer = 1
        Public Property ShadowOffset As Integer
        Public Property MarkerStyle As MarkerStyle
        Public Property MarkerSize As Integer
        Public Property MarkerColor As Color
        Public Property MarkerBorderColor As Color
        Public Property MarkerBorderWidth As Integer
        Public ReadOnly Property Points As New DataPointCollection

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collections.ObjectModel.Collection(Of DataPoint)

        ''' <summary>
        ''' A Sub here, while the library's AddXY returns the new point's index.
        ''' </summary>
        Public Sub AddXY(xValue As Double, yValue As Double)
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class BorderSkin
        Public Property BackGradientStyle As GradientStyle
        Public Property BackHatchStyle As ChartHatchStyle
    End Class

    Public Enum ChartDashStyle
        Solid
    End Enum

    Public Enum GradientStyle
        None
        TopBottom
        HorizontalCenter
    End Enum

    Public Enum ChartHatchStyle
        DarkVertical
    End Enum

    Public Enum ChartColorPalette
        SemiTransparent
    End Enum

    Public Enum Docking
        Bottom
    End Enum

    Public Enum AntiAliasingStyles
        All
    End Enum

    Public Enum TextAntiAliasingQuality
        High
    End Enum

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum MarkerStyle
        None
    End Enum

    Public Enum ChartImageFormat
        Png
        Jpeg
        Bmp
    End Enum
End Namespace
