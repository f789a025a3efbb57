' STAND-IN: a plain replacement for the chart control of System.Windows.Forms.DataVisualization,
' whose Mono assembly is an empty shell. Compiled into the program off Windows only. It holds just
' the members that formStatistiche and formSpoglioStorico (and their designers) use, and draws the
' series as bars with their X labels and values, the title and the legend's custom items' text.
Imports System.ComponentModel

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only the members the forms use exist here; the library enum has many more gradient styles,
    ''' and the same holds for the palettes and legend cell types below.
    ''' </summary>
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

    ''' <summary>
    ''' Interval, IsMarginVisible and LabelStyle are stored but OnPaint never reads them, whereas
    ''' the library's axes apply them when drawing.
    ''' </summary>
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
        ''' <summary>
        ''' Palette is stored but never read; a bar without its own colour gets ColoreSerie, while
        ''' the library colours each series from its palette.
        ''' </summary>
        Public Property Palette As ChartColorPalette
        Public ReadOnly Property ChartAreas As New NamedList(Of ChartArea)
        Public ReadOnly Property Legends As New NamedList(Of Legend)
        Public ReadOnly Property Series As New NamedList(Of Series)
        Public ReadOnly Property Titles As New NamedList(Of Title)

        ''' <summary>The first colour of the EarthTones palette, for points without their own.</summary>
        Private Shared ReadOnly ColoreSerie As Color = Color.FromArgb(255, 128, 0)

        Public Sub New()
            BackColor = Color.White
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        ''' <summary>
        ''' Draws the background, the titles on top, the legend's custom items at the top right and
        ''' the first series as bars, each with its X label below and its value above.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            If r.Width < 2 OrElse r.Height < 2 Then Return
            If BackGradientStyle = GradientStyle.TopBottom Then
                Using b As New Drawing2D.LinearGradientBrush(r, BackColor, BackSecondaryColor, Drawing2D.LinearGradientMode.Vertical)
                    g.FillRectangle(b, r)
                End Using
            Else
                g.Clear(BackColor)
            End If
            Dim alto As Integer = 5
            Dim centro As New StringFormat() With {.Alignment = StringAlignment.Center}
            For Each t As Title In Titles
                If t.Text <> "" Then
                    Dim h As Integer = CInt(g.MeasureString(t.Text, t.Font).Height)
                    Using b As New SolidBrush(t.ForeColor)
                        g.DrawString(t.Text, t.Font, b, New RectangleF(0, alto, r.Width, h), centro)
                    End Using
                    alto += h
                End If
            Next
            Dim destra As Integer = r.Width - 5
            For Each l As Legend In Legends
                Dim righe As New List(Of String)
                ' Only custom items are drawn, as the plain text of their cells joined by spaces;
                ' the library legend also lists the visible series and draws their symbols and
                ' images.
                For Each item As LegendItem In l.CustomItems
                    righe.Add(String.Join(" ", item.Cells.Select(Function(c) c.Text)))
                Next
                If righe.Count = 0 Then Continue For
                Dim riga As Integer = l.Font.Height + 2
                Dim y As Integer = alto
                destra -= CInt(righe.Max(Function(t) g.MeasureString(t, l.Font).Width)) + 5
                Using b As New SolidBrush(l.ForeColor)
                    For Each t As String In righe
                        g.DrawString(t, l.Font, b, destra, y)
                        y += riga
                    Next
                End Using
            Next
            ' Only the first series is drawn, always as bars, and its ToolTip is never shown; the
            ' library draws every series according to its chart type.
            If Series.Count = 0 OrElse Series(0).Points.Count = 0 Then Return
            Dim punti As DataPointCollection = Series(0).Points
            Dim testo As Integer = Font.Height + 2
            Dim area As New Rectangle(10, alto + testo, destra - 20, r.Height - alto - 2 * testo - 10)
            If area.Width < 2 OrElse area.Height < 2 Then Return
            g.DrawLine(Pens.Gray, area.Left, area.Bottom, area.Right, area.Bottom)
            Dim massimo As Double = Math.Max(1, punti.FindMaxByValue().YValue)
            Dim passo As Single = CSng(area.Width / punti.Count)
            For i As Integer = 0 To punti.Count - 1
                Dim p As DataPoint = punti(i)
                Dim h As Single = CSng(area.Height * p.YValue / massimo)
                Dim x As Single = area.Left + i * passo
                Using b As New SolidBrush(If(p.Color.IsEmpty, ColoreSerie, p.Color))
                    g.FillRectangle(b, x + passo * 0.2F, area.Bottom - h, passo * 0.6F, h)
                End Using
                g.DrawString(p.AxisLabel, Font, Brushes.Black, New RectangleF(x, area.Bottom + 2, passo, testo), centro)
                g.DrawString(p.YValue.ToString(), Font, Brushes.Black, New RectangleF(x, area.Bottom - h - testo, passo, testo), centro)
            Next
        End Sub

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
