Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' Elabora and the result windows: Prospetto vincite, Info sistema, Distribuzione numeri, About.
''' </summary>
Public Class ResultsTests

    ''' <summary>A system of the numbers 1..n and the euro numbers 1 and 2, as the main window sets it.</summary>
    Private Sub nuovoSistema(ByVal n As Integer, ByVal garanzia As Integer)
        ' Each call replaces the shared sistemaCorrente with a fresh Sistema, so no selection,
        ' condition or result from an earlier test carries over.
        sistemaCorrente = New Eurojackpot_3000.Sistema
        For i As Integer = 1 To n
            sistemaCorrente.aNumeri(i) = True
        Next
        sistemaCorrente.n = n
        sistemaCorrente.aEuroNumeri(1) = True
        sistemaCorrente.aEuroNumeri(2) = True
        sistemaCorrente.en = 2
        ' colInt is C(n,5), the count of all 5-number columns: for n = 7 it is 7·6·5·4·3 / 120 =
        ' 2520 / 120 = 21, and for n = 30 it is 17100720 / 120 = 142506.
        sistemaCorrente.colInt = n * (n - 1) * (n - 2) * (n - 3) * (n - 4) / 120
        sistemaCorrente.garanzia = garanzia
        ' costoColonna is global, so every cost checked below is colRid × 2; 21 columns give 42.
        costoColonna = 2
    End Sub

    ''' <summary>Sistema > Elabora, as the menu runs it.</summary>
    Private Sub elabora()
        ' A disabled menu item ignores PerformClick, so the item is enabled first.
        Forms.formMain.menuSistema_Elabora.Enabled = True
        Forms.formMain.menuSistema_Elabora.PerformClick()
    End Sub

    <Fact>
    Public Sub ElaboraGivesReducedColumnsAndCost()
        nuovoSistema(7, 5)
        elabora()
        ' With all 7 numbers and guarantee 5 nothing can be dropped: all 21 columns pass and are
        ' kept, at 21 × 2 = 42.
        Assert.Equal(21, sistemaCorrente.colCond)
        Assert.Equal(21, sistemaCorrente.colRid)
        Assert.Equal(42.0F, sistemaCorrente.costoSistema)
        Assert.Equal("21", Forms.formSistemaClassico.labelColRid.Text)
        Assert.True(isUpdated)

        nuovoSistema(7, 4)
        elabora()
        Assert.Equal(21, sistemaCorrente.colCond)
        ' Guarantee 4 lets the reduction drop columns; only the range is checked, since the exact
        ' count depends on the reduction.
        Assert.InRange(sistemaCorrente.colRid, 1, 20)
    End Sub

    <Fact>
    Public Sub EscapeDuringElaborationAsksToStop()
        ' 30 numbers give 142506 integral columns, enough work for the Escape to arrive while the
        ' elaboration is still running.
        nuovoSistema(30, 3)
        Dim escape = Sub(f As Form)
                         ' OnKeyPress is not public, so it is reached by reflection with ChrW(27),
                         ' Escape; every other dialog, the stop confirmation included, is answered
                         ' Yes.
                         If TypeOf f Is Eurojackpot_3000.formElaborazioneClassico Then
                             ' Pressed after this answer returns, while the elaboration runs.
                             f.BeginInvoke(Sub() f.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyPressEventArgs(ChrW(27))}))
                         Else
                             f.DialogResult = DialogResult.Yes
                         End If
                     End Sub
        Dim seen = WithDialogs(AddressOf elabora, escape)
        ' The second recorded dialog must be the confirmation raised by Escape.
        Assert.Contains("interrompere", TextOf(seen(1)))
        Assert.False(elaborazioneSistemaOK)
        ' Answering Yes stops the run, so fewer than the full 142506 columns end up counted as
        ' conditioned.
        Assert.InRange(sistemaCorrente.colCond, 1, 142505)
    End Sub

    Private Function colonna(ByVal grid As DataGridView, ByVal c As Integer) As List(Of String)
        ' Reads cell c of each grid row as a string, in row order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(c).Value)).ToList()
    End Function

    <Fact>
    Public Sub ProspettoVinciteComputedThenShown()
        nuovoSistema(7, 5)
        elabora()
        Forms.formMain.menuSistema_ProspettoVincite.Enabled = True
        Forms.formMain.menuSistema_ProspettoVincite.PerformClick()
        ' With every column kept at guarantee 5, all 21 cases fall on 5 hits: rows 0 to 4 hold 0
        ' and row 5 holds 21, or 100%.
        Assert.Equal(21, sistemaCorrente.Probabilità_Vincita(5))
        Dim f = Forms.formProspettoVincite
        Assert.True(f.Visible)
        Assert.Equal({"0", "1", "2", "3", "4", "5"}, colonna(f.DataGridView1, 0))
        Assert.Equal({"0", "0", "0", "0", "0", "21"}, colonna(f.DataGridView1, 1))
        Assert.Equal("100%", colonna(f.DataGridView1, 2)(5))
        f.OK.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub InfoSistemaShowsTheSystem()
        nuovoSistema(7, 5)
        sistemaCorrente.Pari = True
        sistemaCorrente.PariAmmessi(2) = True
        sistemaCorrente.PariAmmessi(3) = True
        ' Two shares split the cost of 21 × 2 = 42 after the even filter leaves 18 columns, i.e.
        ' 36 / 2 = 18 per share.
        sistemaCorrente.numeroQuote = 2
        elabora()
        Dim righe As New Dictionary(Of String, String)
        WithDialogs(AddressOf Forms.formMain.menuVisualizza_InfoSistema.PerformClick,
                    Sub(f As Form)
                        ' The rows are read inside the handler, while the modal window is still
                        ' open, keyed by the label in the first cell.
                        For Each r As DataGridViewRow In CType(f, Eurojackpot_3000.formInfoSistema).DataGridView1.Rows
                            righe(CStr(r.Cells(0).Value)) = CStr(r.Cells(1).Value)
                        Next
                        f.DialogResult = DialogResult.OK
                    End Sub)
        ' 1..7 with 2 or 3 even numbers: 3 x 4 + 1 x 6 = 18 of the 21 columns, all kept at guarantee 5.
        Assert.Equal("21", righe("Colonne integrali"))
        Assert.Equal("18", righe("Colonne condizionate"))
        Assert.Equal("18", righe("Colonne ridotte"))
        Assert.Equal("5", righe("Garanzia"))
        Assert.Equal(Eurojackpot_3000.Utility.formatNumber(36) + " " + Chr(128), righe("Costo sistema"))
        Assert.Equal(Eurojackpot_3000.Utility.formatNumber(18) + " " + Chr(128), righe("Quota"))
        Assert.Equal("1 - 2 - 3 - 4 - 5 - 6 - 7", righe("Numeri selezionati"))
        Assert.Equal("1 - 2", righe("Euronumeri selezionati"))
        Assert.Equal("2 - 3", righe("Pari"))
        ' No sum condition is set, so its row must be absent.
        Assert.False(righe.ContainsKey("Somma"))
    End Sub

    <Fact>
    Public Sub DistribuzioneNumeriCountsTheReducedColumns()
        nuovoSistema(7, 5)
        elabora()
        Dim numeri As List(Of String) = Nothing, colonne As List(Of String) = Nothing, euro As List(Of String) = Nothing
        WithDialogs(AddressOf Forms.formMain.menuVisualizza_DistribuzioneNumeri.PerformClick,
                    Sub(f As Form)
                        Dim d = CType(f, Eurojackpot_3000.formDistribuzioneNumeri)
                        numeri = colonna(d.DataGridView1, 0)
                        colonne = colonna(d.DataGridView1, 1)
                        ' DataGridView2 is read column by column: the two euro numbers, then their
                        ' counts, 21 each since both euro numbers go with every column.
                        euro = colonna(d.DataGridView2, 0).Concat(colonna(d.DataGridView2, 1)).ToList()
                        d.OK.PerformClick()
                    End Sub)
        ' Each of 7 numbers is in C(6,4) = 15 of the 21 columns.
        Assert.Equal({"1", "2", "3", "4", "5", "6", "7"}, numeri)
        Assert.All(colonne, Sub(c) Assert.Equal("15", c))
        Assert.Equal({"1", "2", "21", "21"}, euro)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyInfo()
        Dim testi As String = Nothing
        WithDialogs(AddressOf Forms.formMain.menuHelp_About.PerformClick,
                    Sub(f As Form)
                        ' The About box's text is captured while it is open, then the dialog is
                        ' closed with OK.
                        testi = TextOf(f)
                        f.DialogResult = DialogResult.OK
                    End Sub)
        Assert.Contains("Eurojackpot3000", testi)
        Assert.Contains("1.2.0.0", testi)
        Assert.Contains("Copyright © Beispiel Software", testi)
        Assert.Contains("Eurojackpot Optimierer", testi)
    End Sub

End Class
