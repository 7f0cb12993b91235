' Stand-in for the chart library System.Web.DataVisualization (Mono has none, no registry serves it).
' The chart's elements keep only the settings the pages make; Chart renders an HTML table instead of images.

Namespace System.Web.UI.DataVisualization.Charting

    Public Class LegendCollection
        Inherits Collection(Of Legend)
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)

        ''' <summary>
        ''' A name that matches no title gives Nothing here, whereas the library's named collections
        ''' throw an ArgumentException.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(name As String) As Title
            Get
                For Each t As Title In Me
                    If t.Name = name Then Return t
                Next
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Unnamed titles get "Title" plus the count plus one. The stub does not reject a name
        ''' already in the collection, which the library does.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As Title)
            If String.IsNullOrEmpty(item.Name) Then item.Name = "Title" & (Count + 1)
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        ''' <summary>
        ''' As with titles, a missing series name gives Nothing rather than the library's
        ''' ArgumentException.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                For Each s As Series In Me
                    If s.Name = name Then Return s
                Next
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' Names come from the count, so removing an item can repeat a name. For example, add
        ''' Series1 and Series2, remove Series1, and the next unnamed series becomes a second
        ''' "Series2". The library instead picks an unused name and refuses duplicates.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            If String.IsNullOrEmpty(item.Name) Then item.Name = "Series" & (Count + 1)
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Sub AddXY(x As Object, y As Object)
            Add(New DataPoint With {.XValue = x, .YValue = y})
        End Sub
    End Class

    ''' <summary>
    ''' The library's DataPoint holds a Double XValue and a Double array YValues. This one keeps the
    ''' bound objects as they came, so Render prints them unconverted.
    ''' </summary>
    Public Class DataPoint
        Public Property XValue As Object
        Public Property YValue As Object
    End Class

    Public Class Legend
        Public Property Alignment As StringAlignment
        Public Property AutoFitMinFontSize As Integer
        Public Property BackColor As Color
        Public Property DockedToChartArea As String
        Public Property Docking As Docking
        ''' <summary>
        ''' Enabled starts False here, while the library's legends start enabled.
        ''' </summary>
        Public Property Enabled As Boolean
        Public Property Font As Font
        Public Property IsEquallySpacedItems As Boolean
        Public Property IsTextAutoFit As Boolean
        Public Property ItemColumnSpacing As Integer
        Public Property LegendStyle As LegendStyle
        Public Property MaximumAutoSize As Single
        Public Property Name As String
        Public Property Position As ElementPosition = New ElementPosition()
        Public Property TableStyle As LegendTableStyle
        Public Property TextWrapThreshold As Integer
        Public Property TitleAlignment As StringAlignment
    End Class

    Public Class Title
        Public Property Alignment As ContentAlignment
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Name As String
        Public Property Position As ElementPosition = New ElementPosition()
        Public Property ShadowColor As Color
        Public Property ShadowOffset As Integer
        Public Property Text As String
    End Class

    Public Class Series
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BackImageTransparentColor As Color
        Public Property BorderColor As Color
        Public Property BorderDashStyle As ChartDashStyle
        Public Property BorderWidth As Integer
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property Color As Color
        Public Property CustomProperties As String
        Public Property EmptyPointStyle As DataPointCustomProperties = New DataPointCustomProperties()
        Public Property Font As Font
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsXValueIndexed As Boolean
        Public Property Label As String
        Public Property LabelBackColor As Color
        Public Property LabelBorderDashStyle As ChartDashStyle
        Public Property Legend As String
        Public Property LegendMapAreaAttributes As String
        Public Property LegendText As String
        Public Property MarkerStyle As MarkerStyle
        Public Property Name As String
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property Points As New DataPointCollection()
        Public Property SmartLabelStyle As SmartLabelStyle = New SmartLabelStyle()
        Public Property ToolTip As String
        Public Property XValueMember As String
        Public Property XValueType As ChartValueType
        Public Property YValueMembers As String
        Public Property YValueType As ChartValueType
        Public Property YValuesPerPoint As Integer
    End Class

    Public Class ChartArea
        Public Property Area3DStyle As ChartArea3DStyle = New ChartArea3DStyle()
        Public Property AxisX As Axis = New Axis()
        Public Property AxisX2 As Axis = New Axis()
        Public Property AxisY As Axis = New Axis()
        Public Property AxisY2 As Axis = New Axis()
        Public Property BackColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color
        Public Property Name As String
        Public Property Position As ElementPosition = New ElementPosition()
        Public Property ShadowColor As Color
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
        Public Property Inclination As Integer
        Public Property IsClustered As Boolean
        Public Property IsRightAngleAxes As Boolean
        Public Property Perspective As Integer
        Public Property PointGapDepth As Integer
        Public Property Rotation As Integer
        Public Property WallWidth As Integer
    End Class

    Public Class ElementPosition
        Public Property Height As Single
        Public Property Width As Single
        Public Property X As Single
        Public Property Y As Single
    End Class

    Public Class Axis
        Public Property Crossing As Double
        Public Property Enabled As AxisEnabled
        Public Property Interval As Double
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IntervalType As DateTimeIntervalType
        Public Property IsStartedFromZero As Boolean
        Public Property LabelAutoFitMaxFontSize As Integer
        Public Property LabelAutoFitMinFontSize As Integer
        Public Property LabelStyle As LabelStyle = New LabelStyle()
        Public Property LineColor As Color
        Public Property MajorGrid As Grid = New Grid()
        Public Property MajorTickMark As TickMark = New TickMark()
        Public Property Minimum As Double
        Public Property MinorGrid As Grid = New Grid()
        Public Property MinorTickMark As TickMark = New TickMark()
        Public Property ScaleBreakStyle As AxisScaleBreakStyle = New AxisScaleBreakStyle()
        Public Property ScaleView As AxisScaleView = New AxisScaleView()
    End Class

    Public Class LabelStyle
        Public Property Enabled As Boolean
        Public Property Font As Font
        Public Property Interval As Double
    End Class

    Public Class Grid
        Public Property Enabled As Boolean
        Public Property Interval As Double
        Public Property IntervalOffset As Double
        Public Property IntervalOffsetType As DateTimeIntervalType
        Public Property IntervalType As DateTimeIntervalType
        Public Property LineColor As Color
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class DataPointCustomProperties
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property CustomProperties As String
    End Class

    Public Class SmartLabelStyle
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle
        Public Property CalloutLineDashStyle As ChartDashStyle
        Public Property CalloutStyle As LabelCalloutStyle
        Public Property IsMarkerOverlappingAllowed As Boolean
    End Class

    Public Class BorderSkin
        Public Property BackImageAlignment As ChartImageAlignmentStyle
        Public Property BorderWidth As Integer
    End Class

    Public Class AxisScaleBreakStyle
        Public Property StartFromZero As StartFromZero
    End Class

    Public Class AxisScaleView
        Public Property Position As Double
        Public Property SizeType As DateTimeIntervalType
    End Class

    ''' <summary>
    ''' These enums hold only a few of the library's members; AxisEnabled, for one, lacks Auto and
    ''' True.
    ''' </summary>
    Public Enum AxisEnabled
        [False]
    End Enum

    Public Enum ChartColorPalette
        BrightPastel
    End Enum

    Public Enum ChartDashStyle
        NotSet
        Dash
        DashDot
        Solid
    End Enum

    Public Enum ChartImageAlignmentStyle
        Top
        Center
    End Enum

    Public Enum ChartValueType
        [Double]
        Int32
        [String]
    End Enum

    Public Enum DateTimeIntervalType
        Number
    End Enum

    Public Enum Docking
        Bottom
    End Enum

    Public Enum GradientStyle
        TopBottom
    End Enum

    Public Enum LabelCalloutStyle
        None
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        Yes
    End Enum

    Public Enum LegendStyle
        Row
    End Enum

    Public Enum LegendTableStyle
        Wide
    End Enum

    Public Enum MarkerStyle
        Circle
    End Enum

    Public Enum SeriesChartType
        Column
        Line
        Pie
    End Enum

    Public Enum StartFromZero
        Yes
    End Enum

End Namespace
