Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ChartTests

    Private Shared Function ChartOf(ByVal f As Form) As Chart
        Return f.Controls.OfType(Of Chart)().Single()
    End Function

    Private Shared Function Legenda(ByVal c As Chart) As List(Of String)
        Return c.Legends("Legend1").CustomItems.Select(Function(i) i.Cells(0).Text).ToList()
    End Function

    ''' <summary>Each tab of Statistiche shows the archive's counts of its category.</summary>
    <Fact>
    Public Sub StatisticheShowsTheCountsOfEachTab()
        NumeroColonne = 40
        Dim conteggi As UInt32()() = {aSomma, aPari, aConsecutivi, aSimmetrie, aParalleli, aGemelli, aDecine, aComplementari, aVertibili, aCadenze}
        For Each a In conteggi
            For k = 0 To a.Length - 1
                a(k) = If(k = 1, 40 - a.Length + 1, 1)
            Next
        Next
        For i = 1 To 50
            aFreq(i) = New Freq With {.Numero = 51 - i, .rf = 100 - i}
            aRit(i) = New Rit With {.Numero = i, .rf = 60 - i}
        Next
        Dim f = Forms.formStatistiche
        f.Show()
        Try
            Dim chart = ChartOf(f)
            For t = 0 To 9
                f.TabControl1.SelectedIndex = t
                Application.DoEvents()
                Assert.True(chart.Visible)
                Assert.Equal(conteggi(t).Select(Function(v) CDbl(v)), chart.Series("Series1").Points.Select(Function(p) p.YValue))
                Assert.Equal(conteggi(t).Length, Legenda(chart).Count)
            Next
            ' 32 of the 40 draws sum 26 to 50 (80 %), 35 have one even number (87.5 %).
            f.TabControl1.SelectedIndex = 0
            Assert.Equal("Da 26 a 50 = 80%", Legenda(chart)(1))
            Assert.Equal("Da 201 a 240 = 2.5%", Legenda(chart)(8).Replace(",", "."))
            Assert.Equal(Color.Red, chart.Series("Series1").Points(1).Color)
            Assert.Equal("Numero colonne vincenti elaborate: 40", f.LabelStat.Text)
            f.TabControl1.SelectedIndex = 1
            Assert.Equal("1 = 87.5%", Legenda(chart)(1).Replace(",", "."))
            ' Frequency and delay grids: a row of numbers, then a row of their counts.
            f.TabControl1.SelectedIndex = 10
            Application.DoEvents()
            Assert.False(chart.Visible)
            Assert.Equal(CByte(50), f.DataGridViewFreqRit(0, 0).Value)
            Assert.Equal(99, f.DataGridViewFreqRit(0, 1).Value)
            Assert.Equal(CByte(40), f.DataGridViewFreqRit(0, 2).Value)
            f.TabControl1.SelectedIndex = 11
            Assert.Equal(CByte(50), f.DataGridViewFreqRit(9, 8).Value)
            Assert.Equal(10, f.DataGridViewFreqRit(9, 9).Value)
        Finally
            f.OK.PerformClick()
        End Try
    End Sub

    ''' <summary>
    ''' Spoglio storico checks every reduced column against every draw: two columns and three
    ''' draws give six results in the 13 classes, and the legend adds up to 100 %.
    ''' </summary>
    <Fact>
    Public Sub SpoglioStoricoCountsEveryColumnAgainstEveryDraw()
        sistemaCorrente = New Eurojackpot_3000.Sistema()
        sistemaCorrente.n = 10
        sistemaCorrente.aColRid.Add(New List(Of UInteger) From {1, 2, 3, 4, 5})
        sistemaCorrente.aColRid.Add(New List(Of UInteger) From {6, 7, 8, 9, 10})
        sistemaCorrente.colRid = 2
        sistemaCorrente.aEuroNumeri(1) = True
        sistemaCorrente.aEuroNumeri(2) = True
        Dim estrazioni As UInteger()() = {
            New UInteger() {1, 2, 3, 11, 12, 1, 3},
            New UInteger() {6, 7, 8, 9, 10, 1, 2},
            New UInteger() {1, 2, 6, 7, 20, 4, 5}}
        NumeroColonne = 3
        ReDim cv(3)
        For i = 1 To 3
            cv(i) = New ColArchivio With {.col = estrazioni(i - 1).ToList()}
        Next
        WithDialogs(Sub() Forms.formElaborazioneSpoglioStorico.ShowDialog(), Sub(f)
                                                                                 End Sub)
        Dim risultato = Forms.formSpoglioStorico
        Try
            Assert.True(risultato.Visible)
            ' 3+1 once, 5+2 once, and four results below 2+1 (0, 0, 2+0, 2+0).
            Assert.Equal(New Integer() {4, 0, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 1}, SoglioStoricoChart)
            Dim chart = ChartOf(risultato)
            Assert.Equal(13, chart.Series("Series1").Points.Count)
            Assert.Equal(6.0, chart.Series("Series1").Points.Sum(Function(p) p.YValue))
            Dim righe = Legenda(chart)
            Assert.Equal("0 = 66.67%", righe(0).Replace(",", "."))
            Assert.Equal(100.0, righe.Sum(Function(t) CDbl(t.Split("="c)(1).Trim().TrimEnd("%"c).Replace(",", "."))), 1)
        Finally
            risultato.OK.PerformClick()
        End Try
    End Sub
End Class
