' Stand-in for the parts of the .NET Framework chart control (series, points, areas, axes, legends,
' titles): Mono's is an empty shell. They keep what they are given; Chart paints them.
Imports System.Drawing
Imports System.Text.RegularExpressions

Namespace System.Windows.Forms.DataVisualization.Charting

    Public MustInherit Class ChartNamedElement
        Public Property Name As String
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Friend Host As Chart

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public Sub New(ByVal name As String)
            Me.New()
            Me.Name = name
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property LegendText As String = ""
        ''' <summary>
        ''' ToolTip, LabelFormat, BorderColor, BackGradientStyle, YValueType, Font and
        ''' SmartLabelStyle are only kept. Chart never reads them, while the real control uses them
        ''' when drawing.
        ''' </summary>
        Public Property ToolTip As String
        Public Property LabelFormat As String
        Public Property Color As Color
        Public Property BorderColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property YValueType As ChartValueType
        Public Property Font As New Font("Microsoft Sans Serif", 8)
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle

        Friend Sub Invalidate()
            If Host IsNot Nothing Then Host.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Friend Series As Series

        Public Sub New()
        End Sub

        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            Me.YValues = {yValue}
        End Sub

        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        Public Property Label As String = ""
        Public Property LegendText As String = ""
        Public Property ToolTip As String
        Public Property LabelToolTip As String
        Public Property IsValueShownAsLabel As Boolean
        Public Property Color As Color

        Public Sub SetValueXY(ByVal xValue As Object, ByVal ParamArray yValue As Object())
            If TypeOf xValue Is String Then AxisLabel = xValue Else Me.XValue = Convert.ToDouble(xValue)
            YValues = yValue.Select(Function(y) Convert.ToDouble(y)).ToArray()
            If Series IsNot Nothing Then Series.Invalidate()
        End Sub

        ' The label as painted: Label (or the value when IsValueShownAsLabel) with #VAL{format} replaced by the value.
        Friend Function LabelText() As String
            ' Only #VAL, with an optional word-character format in braces, is replaced. Other
            ' keywords the real control expands, such as #VALX or #PERCENT, are left as written.
            Dim text = If(Label = "" AndAlso IsValueShownAsLabel, "#VAL", Label)
            Return Regex.Replace(text, "#VAL(\{(\w*)\})?", Function(m) YValues(0).ToString(m.Groups(2).Value))
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property Position As New ElementPosition
        Public ReadOnly Property Area3DStyle As New ChartArea3DStyle
        Public Property BackColor As Color
    End Class

    Public Class Axis
        Public Property Interval As Double
        Public Property IntervalAutoMode As IntervalAutoMode
        Public Property IsLabelAutoFit As Boolean = True
        Public Property LineDashStyle As ChartDashStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public ReadOnly Property CustomLabels As New CustomLabelsCollection
    End Class

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class TickMark
        Inherits Grid
    End Class

    Public Class LabelStyle
        Public Property Format As String = ""
        Public Property Font As Font
    End Class

    Public Class CustomLabel
    End Class

    Public Class ChartArea3DStyle
        Public Property Enable3D As Boolean
    End Class

    Public Class SmartLabelStyle
        Public Property CalloutLineColor As Color
    End Class

    Public Class ElementPosition
        Public Property Auto As Boolean = True
        Public Property X As Single
        Public Property Y As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public ReadOnly Property Position As New ElementPosition
        Public Property BackColor As Color
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String
        Public Property Font As Font
    End Class

    ''' <summary>
    ''' Only three of the real enum's many chart types, and not at the real numeric values.
    ''' </summary>
    Public Enum SeriesChartType
        Bar
        Column
        Pie
    End Enum

    Public Enum GradientStyle
        None
        HorizontalCenter
        VerticalCenter
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
    End Enum

    Public Enum IntervalAutoMode
        FixedCount
        VariableCount
    End Enum

    Public Enum ChartDashStyle
        NotSet
    End Enum

End Namespace
