Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Tests that the statistics and historical-check windows draw charts, legends and grids from the
''' count arrays in GlobalVar. Each test fills those arrays directly, so no archive file is read.
''' </summary>
Public Class ChartTests

    ''' <summary>
    ''' Throws if the form holds no Chart, or more than one, among its direct controls.
    ''' </summary>
    Private Shared Function ChartOf(ByVal f As Form) As Chart
        Return f.Controls.OfType(Of Chart)().Single()
    End Function

    ''' <summary>
    ''' Returns the first cell's text of each custom item in the legend named "Legend1", in order.
    ''' The tests check both how many lines there are and what each says.
    ''' </summary>
    Private Shared Function Legenda(ByVal c As Chart) As List(Of String)
        Return c.Legends("Legend1").CustomItems.Select(Function(i) i.Cells(0).Text).ToList()
    End Function

    ''' <summary>Each tab of Statistiche shows the archive's counts of its category.</summary>
    <Fact>
    Public Sub StatisticheShowsTheCountsOfEachTab()
        ' Legend percentages are divided by this total: 32 of 40 gives 80 %.
        NumeroColonne = 40
        Dim conteggi As UInt32()() = {aSomma, aPari, aConsecutivi, aSimmetrie, aParalleli, aGemelli, aDecine, aComplementari, aVertibili, aCadenze}
        For Each a In conteggi
            For k = 0 To a.Length - 1
                ' Slot 1 gets 41 - Length and every other slot gets 1, so each array adds up to
                ' 40. For aSomma, with 9 slots, slot 1 holds 32 (80 %) and slot 8 holds 1 (2.5 %).
                ' For aPari, with 6 slots, slot 1 holds 35 (87.5 %).
                a(k) = If(k = 1, 40 - a.Length + 1, 1)
            Next
        Next
        For i = 1 To 50
            ' Slot 1 of aFreq is number 50 with count 99, and slot 50 is number 1 with count 50.
            ' Slot 1 of aRit is number 1 with count 59, and slot 50 is number 50 with count 10.
            ' Slot 0 is left as it was.
            aFreq(i) = New Freq With {.Numero = 51 - i, .rf = 100 - i}
            aRit(i) = New Rit With {.Numero = i, .rf = 60 - i}
        Next
        ' What each tab shows, read while the window is open; the checks follow once it is closed.
        Dim punti As New List(Of Double())
        Dim legende As New List(Of List(Of String))
        Dim griglie As New List(Of Object)
        Dim errore As Exception = Nothing
        WithDialogs(Sub() Forms.formMain.menuVisualizza_Statistiche.PerformClick(),
                    Sub(w)
                        ' A failure while reading is kept and rethrown after the window is gone.
                        ' This way OK is always clicked and the modal loop ends.
                        Try
                            Dim f = CType(w, Eurojackpot_3000.formStatistiche)
                            Dim chart = ChartOf(f)
                            ' Entry 0 is the header label, so the legend of tab t sits at index t
                            ' + 1.
                            legende.Add(New List(Of String) From {f.LabelStat.Text})
                            ' Tabs 0 to 9 show a chart of the arrays in conteggi, in the same
                            ' order. Tabs 10 and 11 hide the chart and show the frequency and
                            ' delay grids.
                            For t = 0 To 11
                                f.TabControl1.SelectedIndex = t
                                If t < 10 Then
                                    punti.Add(chart.Series("Series1").Points.Select(Function(p) p.YValue).ToArray())
                                    legende.Add(Legenda(chart))
                                Else
                                    ' Grid rows alternate: a row of ten numbers, then a row of
                                    ' their counts. So (0,2) is the 11th number, and (9,8) and
                                    ' (9,9) are the 50th number and its count.
                                    griglie.AddRange({chart.Visible, f.DataGridViewFreqRit(0, 0).Value, f.DataGridViewFreqRit(0, 1).Value, f.DataGridViewFreqRit(0, 2).Value, f.DataGridViewFreqRit(9, 8).Value, f.DataGridViewFreqRit(9, 9).Value})
                                End If
                            Next
                        Catch ex As Exception
                            errore = ex
                        End Try
                        CType(w, Eurojackpot_3000.formStatistiche).OK.PerformClick()
                    End Sub)
        If errore IsNot Nothing Then Throw errore
        Assert.Equal("Numero colonne vincenti elaborate: 40", legende(0)(0))
        For t = 0 To 9
            Assert.Equal(conteggi(t).Select(Function(v) CDbl(v)), punti(t))
            Assert.Equal(conteggi(t).Length, legende(t + 1).Count)
        Next
        ' 32 of the 40 draws sum 26 to 50 (80 %), 35 have one even number (87.5 %).
        Assert.Equal("Da 26 a 50 = 80%", legende(1)(1))
        Assert.Equal("Da 201 a 240 = 2.5%", legende(1)(8).Replace(",", "."))
        Assert.Equal("1 = 87.5%", legende(2)(1).Replace(",", "."))
        ' Frequency and delay grids: a row of numbers, then a row of their counts, down to 50.
        Assert.Equal(New Object() {False, CByte(50), 99, CByte(40), CByte(1), 50, False, CByte(1), 59, CByte(11), CByte(50), 10}, griglie)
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
        ' Against column 1 the three draws give 3+1, 0+2 and 2+0. Against column 2 they give 0+1,
        ' 5+2 and 2+0. That makes six results, four of them in class 0.
        Dim estrazioni As UInteger()() = {
            New UInteger() {1, 2, 3, 11, 12, 1, 3},
            New UInteger() {6, 7, 8, 9, 10, 1, 2},
            New UInteger() {1, 2, 6, 7, 20, 4, 5}}
        NumeroColonne = 3
        ' Slot 0 stays empty; the draws occupy slots 1 to 3.
        ReDim cv(3)
        For i = 1 To 3
            cv(i) = New ColArchivio With {.col = estrazioni(i - 1).ToList()}
        Next
        ' The menu item is enabled once the system is elaborated.
        Eurojackpot_3000.Inizializza.abilitaControlli("A")
        ' The historical check opens without a modal window to answer, so the handler does
        ' nothing.
        WithDialogs(Sub() Forms.formMain.menuTools_SpoglioStorico.PerformClick(), Sub(f)
                                                                               End Sub)
        Dim risultato = Forms.formSpoglioStorico
        Try
            Assert.True(risultato.Visible)
            ' 3+1 once, 5+2 once, and four results below 2+1 (0, 0, 2+0, 2+0).
            Assert.Equal(New Integer() {4, 0, 0, 0, 0, 1, 0, 0, 0, 0, 0, 0, 1}, SpoglioStoricoChart)
            Dim chart = ChartOf(risultato)
            Assert.Equal(13, chart.Series("Series1").Points.Count)
            Assert.Equal(6.0, chart.Series("Series1").Points.Sum(Function(p) p.YValue))
            Dim righe = Legenda(chart)
            ' 4 of the 6 results gives 66.67 %.
            Assert.Equal("0 = 66.67%", righe(0).Replace(",", "."))
            ' Each legend line is rounded, so the sum is compared to one decimal place.
            Assert.Equal(100.0, righe.Sum(Function(t) CDbl(t.Split("="c)(1).Trim().TrimEnd("%"c).Replace(",", "."))), 1)
        Finally
            risultato.OK.PerformClick()
        End Try
    End Sub
End Class
