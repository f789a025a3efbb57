' STAND-IN: a plain replacement for the chart control of System.Windows.Forms.DataVisualization,
' whose Mono assembly is an empty shell. Compiled into the program off Windows only. It holds just
' the members that formStatistiche and formSpoglioStorico (and their designers) use.
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum GradientStyle
        None
        TopBottom
    End Enum

    Public Enum ChartColorPalette
        None
        EarthTones
    End Enum

    Public Enum LegendCellType
        Text
    End Enum

    ''' <summary>A list whose items can also be addressed by their Name.</summary>
    Public Class NamedList(Of T As INamed)
        Inherits Collections.ObjectModel.Collection(Of T)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As T
            Get
                For Each x As T In Me
                    If x.Name = name Then Return x
                Next
                Throw New ArgumentException("No chart element named " & name)
            End Get
        End Property
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Interface INamed
        Property Name As String
    End Interface

    Public Class LabelStyle
        Public Property IsEndLabelVisible As Boolean = True
    End Class

    Public Class Axis
        Public Property Interval As Double = 0
        Public Property IsMarginVisible As Boolean = True
        Public Property LabelStyle As New LabelStyle()
    End Class

    Public Class ChartArea
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public Property BackColor As Color = Color.Transparent
        Public Property AxisX As New Axis()
        Public Property AxisY As New Axis()
    End Class

    Public Class LegendCell
        Public Property CellType As LegendCellType
        Public Property Text As String
        Public Property Alignment As ContentAlignment
        Public Sub New(ByVal cellType As LegendCellType, ByVal text As String, ByVal alignment As ContentAlignment)
            Me.CellType = cellType
            Me.Text = text
            Me.Alignment = alignment
        End Sub
    End Class

    Public Class LegendItem
        Public Property Name As String
        Public Property Color As Color
        Public Property Image As String
        Public ReadOnly Property Cells As New List(Of LegendCell)
        Public Sub New(ByVal name As String, ByVal color As Color, ByVal image As String)
            Me.Name = name
            Me.Color = color
            Me.Image = image
        End Sub
    End Class

    Public Class Legend
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public Property BackColor As Color = Color.Transparent
        Public Property Font As Font = Control.DefaultFont
        Public Property ForeColor As Color = Color.Black
        Public Property IsTextAutoFit As Boolean = True
        Public ReadOnly Property CustomItems As New List(Of LegendItem)
    End Class

    Public Class Title
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public Property Text As String = ""
        Public Property Font As Font = Control.DefaultFont
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValue As Double
        Public Property Color As Color = Color.Empty
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>One point for each pair of X label and Y value.</summary>
        Public Sub DataBindXY(ByVal xValues As IEnumerable, ByVal yValues As IEnumerable)
            Clear()
            Dim ys As New List(Of Double)
            For Each y As Object In yValues
                ys.Add(Convert.ToDouble(y))
            Next
            Dim i As Integer = 0
            For Each x As Object In xValues
                If i >= ys.Count Then Exit For
                Dim p As New DataPoint()
                p.AxisLabel = Convert.ToString(x)
                p.YValue = ys(i)
                Add(p)
                i += 1
            Next
        End Sub

        Public Function FindMaxByValue() As DataPoint
            Dim best As DataPoint = Nothing
            For Each p As DataPoint In Me
                If best Is Nothing OrElse p.YValue > best.YValue Then best = p
            Next
            Return best
        End Function

        Public Function FindMinByValue() As DataPoint
            Dim best As DataPoint = Nothing
            For Each p As DataPoint In Me
                If best Is Nothing OrElse p.YValue < best.YValue Then best = p
            Next
            Return best
        End Function
    End Class

    Public Class Series
        Implements INamed
        Public Property Name As String Implements INamed.Name
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property CustomProperties As String
        Public Property IsVisibleInLegend As Boolean = True
        Public Property IsXValueIndexed As Boolean
        Public Property LabelForeColor As Color = Color.Black
        Public Property ShadowColor As Color = Color.Gray
        Public Property ToolTip As String = ""
        Public ReadOnly Property Points As New DataPointCollection()
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public Property BackGradientStyle As GradientStyle
        Public Property BackSecondaryColor As Color
        Public Property BorderlineColor As Color
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property ChartAreas As New NamedList(Of ChartArea)
        Public ReadOnly Property Legends As New NamedList(Of Legend)
        Public ReadOnly Property Series As New NamedList(Of Series)
        Public ReadOnly Property Titles As New NamedList(Of Title)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>The points are already bound by DataBindXY: only redraw.</summary>
        Public Sub DataBind()
            Invalidate()
        End Sub
    End Class

End Namespace
