Imports System.Drawing.Color

Public Class formSpoglioStorico
    Public appY() As Integer
    Public appX() As String
    Public c As Integer
    Public totaleRecord As Double
    ''' <summary>
    ''' Thirteen category labels (indices 0 to 12), used as the X values and legend names; each
    ''' position lines up with the same index in GlobalVar.SpoglioStoricoChart.
    ''' </summary>
    Public aSpoglio(12) As String

    Private Sub formSpoglioStorico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        aSpoglio(0) = "0"
        aSpoglio(1) = "2+1"
        aSpoglio(2) = "1+2"
        aSpoglio(3) = "3+0"
        aSpoglio(4) = "2+2"
        aSpoglio(5) = "3+1"
        aSpoglio(6) = "3+2"
        aSpoglio(7) = "4+0"
        aSpoglio(8) = "4+1"
        aSpoglio(9) = "4+2"
        aSpoglio(10) = "5+0"
        aSpoglio(11) = "5+1"
        aSpoglio(12) = "5+2"

        'titolo
        Chart1.Titles(0).Font = New Font("Tahoma", 12, FontStyle.Bold)
        Chart1.Titles(0).ForeColor = Color.SteelBlue
        Chart1.Titles(0).Text = ""
        'assegna i totali
        totaleRecord = CDbl(GlobalVar.sistemaCorrente.colRid) * GlobalVar.NumeroColonne
        Carica()
    End Sub
    Public Sub Carica()
        ReDim appY(12)
        appX = aSpoglio
        appY = GlobalVar.SpoglioStoricoChart
        Chart1.Legends.Item("Legend1").Font = New Font("Tahoma", 9, FontStyle.Bold)
        Chart1.Legends.Item("Legend1").CustomItems.Clear()
        Chart1.Legends.Item("Legend1").ForeColor = Color.SteelBlue
        ' Because the legend was cleared just above, CustomItems(c) is always the item added in
        ' this same pass, so each legend line gets its own text cell.
        For c As UInteger = 0 To 12
            Dim frase As String
            ' Example: a count of 25 with totaleRecord 200 gives 25*100/200 = 12.5, shown as "2+1
            ' = 12.5%" when c is 1.
            frase = appX(c) & " = " & Math.Round(appY(c) * 100 / totaleRecord, 2).ToString & "%"
            Chart1.Legends.Item("Legend1").CustomItems.Add(New System.Windows.Forms.DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
            Chart1.Legends.Item("Legend1").CustomItems(c).Cells.Add(New System.Windows.Forms.DataVisualization.Charting.LegendCell(System.Windows.Forms.DataVisualization.Charting.LegendCellType.Text, frase, System.Drawing.ContentAlignment.MiddleLeft))
        Next c

        Chart1.Series("Series1").Points.DataBindXY(appX, appY)
        ' The X values are strings, so points are placed by their index in the array, one per
        ' category.
        Chart1.Series("Series1").IsXValueIndexed = True
        'dettaglio delle etichette
        Chart1.ChartAreas("ChartArea1").AxisX.IsMarginVisible = True
        Chart1.ChartAreas("ChartArea1").AxisX.LabelStyle.IsEndLabelVisible = False
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        ' #PERCENT is each point's share of the series sum, which can differ from the legend's
        ' share of totaleRecord.
        Chart1.Series("Series1").ToolTip = "#VAL : #PERCENT"
        Dim p As System.Windows.Forms.DataVisualization.Charting.DataPoint
        Dim k As System.Windows.Forms.DataVisualization.Charting.DataPoint
        'cerca il valore maggiore
        p = Chart1.Series("Series1").Points.FindMaxByValue()
        p.Color = Color.Red
        ' If every count is equal, the maximum and minimum are the same point and it ends up
        ' yellow, since this colour is applied last.
        k = Chart1.Series("Series1").Points.FindMinByValue()
        k.Color = Color.Yellow
        Chart1.DataBind()
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub
End Class
