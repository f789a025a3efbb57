''' <summary>
''' Shows summary statistics for a set of processed winning lines, either as a chart with a
''' percentage legend or as a grid of numbers with their values. On load it styles the chart title,
''' takes the total number of lines from GlobalVar.NumeroColonne and shows the "Somma" view.
''' Switching tabs passes the selected tab's Tag string to Carica, which picks the view. Chart views
''' point appY at a counts array in GlobalVar and turn each count into a share of totaleRecord.
''' totaleRecord must therefore be set before any Carica call. The tab headers are owner-drawn, with
''' the selected tab in bold.
''' </summary>
Public Class formStatistiche
    ''' <summary>
    ''' After Carica this refers to one of the GlobalVar count arrays itself, not a copy, because
    ''' array assignment in VB copies only the reference.
    ''' </summary>
    Public appY() As UInt32
    ''' <summary>
    ''' X values bound to the chart: band starts 0, 25 … 200 for "Somma", plain indexes 0..n for the
    ''' other chart views.
    ''' </summary>
    Public appX() As UInt32
    Public c As Integer
    ''' <summary>
    ''' Denominator of every legend percentage; being Double, a zero total gives Infinity or NaN in
    ''' the legend rather than an exception.
    ''' </summary>
    Public totaleRecord As Double
    ''' <summary>
    ''' Paints each tab header itself: the selected tab gets its own back colour and bold text in
    ''' its fore colour, the others a white fill with red text in the normal font.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        Dim g As Graphics = e.Graphics
        Dim bg As Brush
        Dim rectF As RectangleF
        Dim sf As StringFormat
        Dim tab As TabPage
        Dim s As String
        Dim f As Font

        tab = Me.TabControl1.TabPages(e.Index)
        sf = New StringFormat()
        ' The text box is moved down 2 pixels and made 2 shorter, so the caption sits slightly
        ' lower while the bottom edge stays.
        rectF = New RectangleF(e.Bounds.X, e.Bounds.Y + 2, e.Bounds.Width, e.Bounds.Height - 2)

        sf.Alignment = StringAlignment.Center
        s = tab.Text
        f = New Font(Me.TabControl1.Font, FontStyle.Bold)

        If Me.TabControl1.SelectedIndex = e.Index Then
            bg = New SolidBrush(tab.BackColor)
            g.FillRectangle(bg, e.Bounds)
            bg = New SolidBrush(tab.ForeColor)
            g.DrawString(s, f, bg, rectF, sf)
            ' The colour is set after painting, so the header painted now still uses the old
            ' BackColor and later repaints of this tab use SteelBlue.
            tab.BackColor = Color.SteelBlue
        Else
            bg = New SolidBrush(Color.White)
            g.FillRectangle(bg, e.Bounds)
            bg = New SolidBrush(ColorTranslator.FromHtml("#d72d23"))
            g.DrawString(s, Me.TabControl1.Font, bg, rectF, sf)
        End If
    End Sub
    Private Sub Statistiche_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Chart1.Titles(0).Font = New System.Drawing.Font("Tahoma", 12, FontStyle.Bold)
        Me.Chart1.Titles(0).ForeColor = ColorTranslator.FromHtml("#238755")
        ' Read before the first Carica call because every legend percentage divides by this value.
        totaleRecord = GlobalVar.NumeroColonne
        ' Must match both a Case label in Carica and the Tag of the first tab, so that the first
        ' view matches the selected tab.
        Me.Carica("Somma")
    End Sub
    ''' <summary>
    ''' Fills the form for one statistic named by tipo, which must equal one of the Case labels.
    ''' Grid views return early. Chart views fall through to the common binding code at the end. An
    ''' unknown tipo skips every case and rebinds whatever appX and appY held from the previous
    ''' call.
    ''' </summary>
    Public Sub Carica(ByVal tipo As String)
        ' Resets to chart mode, because the "Frequenti" and "Ritardo" views hide the chart and
        ' disable Panel2.
        Me.Panel2.Enabled = True
        Me.Chart1.Visible = True
        Me.DataGridViewFreqRit.Visible = False
        Dim d As DataVisualization.Charting.DataPoint
        Dim e As DataVisualization.Charting.DataPoint
        Select Case tipo
            Case "Somma"
                Dim l As String
                ReDim appX(8)
                ReDim appY(8)
                appX(0) = 0
                appY(0) = 0
                For i As Integer = 0 To 8
                    ' Gives 0, 25, 50 … 200, the lower edge of each of the nine sum bands.
                    appX(i) = i * 25
                    appY(i) = 0
                Next
                ' Replaces the zero-filled array, so aSomma must have at least nine elements or
                ' the legend loop below goes out of range.
                appY = GlobalVar.aSomma
                ' Cleared first so that CustomItems(i) below is the item just added in the same
                ' pass.
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 8
                    If i < 8 Then
                        ' For i = 2 this gives "Da 51 a 75". With 30 of 120 lines in that band,
                        ' the percentage is Math.Round(3000 / 120, 2) = 25.
                        l = Traduci.tradDirect("Da") & " " & (appX(i) + 1) & " " & Traduci.tradDirect("a") & " " & appX(i + 1) & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Else
                        ' The last band has no next start value, so its upper limit is written as
                        ' 240.
                        l = Traduci.tradDirect("Da") & " " & (appX(i) + 1) & " " & Traduci.tradDirect("a") & " 240" & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    End If
                    ' Each pass adds an empty legend item and then fills its text cell by index i.
                    ' This keeps one legend line per band, in index order.
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Pari"
                Dim l As String
                ReDim appX(5)
                ReDim appY(5)
                For i As Integer = 0 To 5
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aPari must have at least six elements, one for each index 0 to 5 used by the
                ' legend loop.
                appY = GlobalVar.aPari
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 5
                    ' With 12 of 200 lines at index 3, the line reads "3 = 6%".
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Consecutivi"
                Dim l As String
                ReDim appX(4)
                ReDim appY(4)
                For i As Integer = 0 To 4
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aConsecutivi needs at least five elements, indexes 0 to 4.
                appY = GlobalVar.aConsecutivi
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 4
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Simmetrie"
                Dim l As String
                ReDim appX(2)
                ReDim appY(2)
                For i As Integer = 0 To 2
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aSimmetrie needs at least three elements, indexes 0 to 2.
                appY = GlobalVar.aSimmetrie
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 2
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Paralleli"
                Dim l As String
                ReDim appX(2)
                ReDim appY(2)
                For i As Integer = 0 To 2
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aParalleli needs at least three elements, indexes 0 to 2.
                appY = GlobalVar.aParalleli
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 2
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Gemelli"
                Dim l As String
                ReDim appX(4)
                ReDim appY(4)
                For i As Integer = 0 To 4
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aGemelli needs at least five elements, indexes 0 to 4.
                appY = GlobalVar.aGemelli
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 4
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Decine"
                Dim l As String
                ReDim appX(5)
                ReDim appY(5)
                For i As Integer = 0 To 5
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aDecine needs at least six elements, indexes 0 to 5.
                appY = GlobalVar.aDecine
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 5
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Complementari"
                Dim l As String
                ReDim appX(2)
                ReDim appY(2)
                For i As Integer = 0 To 2
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aComplementari needs at least three elements, indexes 0 to 2.
                appY = GlobalVar.aComplementari
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 2
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Vertibili"
                Dim l As String
                ReDim appX(2)
                ReDim appY(2)
                For i As Integer = 0 To 2
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aVertibili needs at least three elements, indexes 0 to 2.
                appY = GlobalVar.aVertibili
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 2
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            Case "Cadenze"
                Dim l As String
                ReDim appX(5)
                ReDim appY(5)
                For i As Integer = 0 To 5
                    appX(i) = i
                    appY(i) = 0
                Next
                ' aCadenze needs at least six elements, indexes 0 to 5.
                appY = GlobalVar.aCadenze
                Me.Chart1.Legends("Legend1").CustomItems.Clear()
                For i As Integer = 0 To 5
                    l = i & " = " & Math.Round((appY(i) * 100) / totaleRecord, 2).ToString() & "%"
                    Me.Chart1.Legends("Legend1").CustomItems.Add(New DataVisualization.Charting.LegendItem("LegendItem", Color.Red, ""))
                    Me.Chart1.Legends("Legend1").CustomItems(i).Cells.Add(New DataVisualization.Charting.LegendCell(DataVisualization.Charting.LegendCellType.Text, l, System.Drawing.ContentAlignment.MiddleLeft))
                Next
            ' Grid view: even rows hold the Numero of an entry in large blue type, and the odd row
            ' beneath holds that entry's rf. Two separate counters step through the same entries,
            ' so each odd row lines up with the row above.
            Case "Frequenti"
                Me.DataGridViewFreqRit.Visible = True
                Me.Chart1.Visible = False
                Me.Panel2.Enabled = False
                Me.DataGridViewFreqRit.Rows.Clear()
                Me.DataGridViewFreqRit.Rows.Add(10)
                Me.DataGridViewFreqRit.ForeColor = Color.Gray
                ' Both counters start at 1 and the five even rows take ten entries each, so aFreq
                ' is read at indexes 1 to 50 and index 0 is never used.
                Dim contaLabel As Integer = 1
                Dim contaRiga As Integer = 1
                For i = 0 To 9
                    If i Mod 2 = 0 Then
                        Me.DataGridViewFreqRit.Rows(i).Height = 35
                        For c As Integer = 0 To 9
                            Me.DataGridViewFreqRit.Columns(c).Width = 60
                            Me.DataGridViewFreqRit.Rows(i).Cells(c).Style.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Bold)
                            Me.DataGridViewFreqRit.Rows(i).Cells(c).Style.ForeColor = Color.SteelBlue
                            ' For row 2, column 3, contaLabel is 1 + 10 + 3 = 14. Row 3, column 3
                            ' then reads aFreq(14).rf.
                            Me.DataGridViewFreqRit(c, i).Value = GlobalVar.aFreq(contaLabel).Numero
                            contaLabel = contaLabel + 1
                        Next
                    Else
                        Me.DataGridViewFreqRit.Rows(i).Height = 20
                        For c As Integer = 0 To 9
                            Me.DataGridViewFreqRit(c, i).Value = GlobalVar.aFreq(contaRiga).rf
                            contaRiga = contaRiga + 1
                        Next
                    End If
                Next
                Me.DataGridViewFreqRit.ClearSelection()
                ' Leaves before the chart binding below, which would otherwise rebind stale appX
                ' and appY to the hidden chart.
                Exit Sub

            ' Same layout as "Frequenti", but filled from aRit, so aRit also needs entries at
            ' indexes 1 to 50.
            Case "Ritardo"
                Me.DataGridViewFreqRit.Visible = True
                Me.Chart1.Visible = False
                Me.Panel2.Enabled = False
                Me.DataGridViewFreqRit.Rows.Clear()
                Me.DataGridViewFreqRit.Rows.Add(10)
                Me.DataGridViewFreqRit.ForeColor = Color.Gray
                Dim contaLabel As Integer = 1
                Dim contaRiga As Integer = 1
                For i = 0 To 9
                    If i Mod 2 = 0 Then
                        Me.DataGridViewFreqRit.Rows(i).Height = 35
                        For c As Integer = 0 To 9
                            Me.DataGridViewFreqRit.Columns(c).Width = 60
                            Me.DataGridViewFreqRit.Rows(i).Cells(c).Style.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Bold)
                            Me.DataGridViewFreqRit.Rows(i).Cells(c).Style.ForeColor = Color.SteelBlue
                            ' Numero and rf come from the same aRit entry for matching even and
                            ' odd rows, as in the frequency view.
                            Me.DataGridViewFreqRit(c, i).Value = GlobalVar.aRit(contaLabel).Numero
                            contaLabel = contaLabel + 1
                        Next
                    Else
                        Me.DataGridViewFreqRit.Rows(i).Height = 20
                        For c As Integer = 0 To 9
                            Me.DataGridViewFreqRit(c, i).Value = GlobalVar.aRit(contaRiga).rf
                            contaRiga = contaRiga + 1
                        Next
                    End If
                Next
                Me.DataGridViewFreqRit.ClearSelection()
                ' Leaves before the chart binding, as in the frequency view.
                Exit Sub

        End Select
        ' Only chart views reach this point, with appX and appY of equal length from the case
        ' above.
        Me.Chart1.Series("Series1").Points.DataBindXY(appX, appY)
        Me.Chart1.ChartAreas("ChartArea1").AxisX.IsMarginVisible = True
        ' Hides the labels at the two ends of the X axis, which the visible margin would otherwise
        ' show beyond the data.
        Me.Chart1.ChartAreas("ChartArea1").AxisX.LabelStyle.IsEndLabelVisible = False
        If tipo = "Somma" Then
            ' An interval of 25 matches the band width, so each sum band gets one label.
            Me.Chart1.ChartAreas("ChartArea1").AxisX.Interval = 25
        Else
            Me.Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        End If
        If tipo = "Somma" Then
            ' #VAL and #PERCENT are Chart keywords for a point's Y value and its share of the
            ' series total. The sum view shows only the share, because the legend already names
            ' the band.
            Me.Chart1.Series("Series1").ToolTip = "#PERCENT"
        Else
            Me.Chart1.Series("Series1").ToolTip = "#VAL : #PERCENT"
        End If
        ' Marks the largest count in red and the smallest in yellow. Both run after DataBindXY so
        ' they colour the points just created.
        d = Me.Chart1.Series("Series1").Points.FindMaxByValue()
        d.Color = Color.Red
        e = Me.Chart1.Series("Series1").Points.FindMinByValue()
        e.Color = Color.Yellow
        Me.Chart1.DataBind()
        ' Shows the denominator used for the percentages so that they can be checked against it.
        Me.LabelStat.Text = Traduci.tradDirect("Numero colonne vincenti elaborate") & ": " & totaleRecord
    End Sub

    ''' <summary>
    ''' Each tab's Tag must hold the tipo string expected by Carica. A Tag that matches no case
    ''' rebinds the previous chart data.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim tc As TabControl
        Dim v As String
        tc = CType(sender, TabControl)
        ' Tag is an Object and is turned into a String here by implicit conversion.
        v = tc.TabPages(tc.SelectedIndex).Tag
        Me.Carica(v)
    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Disposing the form closes it. It cannot be shown again afterwards, so a caller must
        ' create a new instance.
        Me.Dispose()
    End Sub
End Class
