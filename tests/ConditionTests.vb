Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' The condition dialogs, the Condizionamenti window, the Finestre menu and the elaboration's
''' check of the conditions.
''' </summary>
Public Class ConditionTests

    ''' <summary>
    ''' Searches nested controls too and returns the first match. When no control has that name,
    ''' indexing the empty result throws.
    ''' </summary>
    Private Shared Function Ctl(ByVal f As Control, ByVal nome As String) As Object
        Return f.Controls.Find(nome, True)(0)
    End Function

    ''' <summary>
    ''' Calls a non-public (sender, e) handler by reflection. The sender defaults to the object
    ''' itself and e defaults to EventArgs.Empty. Exceptions arrive wrapped in a
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Sub Chiama(ByVal o As Object, ByVal metodo As String, Optional ByVal e As EventArgs = Nothing, Optional ByVal sender As Object = Nothing)
        o.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(o, {If(sender, o), If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>8 numbers 1..8: 56 integral columns; the system's menus enabled.</summary>
    Private Shared Sub NuovoSistema()
        ' A fresh system, so conditions left by earlier tests don't carry over.
        sistemaCorrente = New Eurojackpot_3000.Sistema()
        For i As Integer = 1 To 8
            sistemaCorrente.aNumeri(i) = True
        Next
        sistemaCorrente.n = 8
        ' C(8,5) = 56 five-number columns.
        sistemaCorrente.colInt = 56
        Eurojackpot_3000.Inizializza.abilitaControlli("N")
    End Sub

    ''' <summary>
    ''' Each row pairs a condition's Boolean field in Sistema with its array of allowed values, both
    ''' read back by reflection.
    ''' </summary>
    <Theory>
    <InlineData("Pari", "PariAmmessi")>
    <InlineData("Consecutivi", "ConsecutiviAmmessi")>
    <InlineData("Simmetrie", "SimmetrieAmmesse")>
    <InlineData("Vertibili", "VertibiliAmmessi")>
    <InlineData("Cadenze", "CadenzeAmmesse")>
    <InlineData("Gemelli", "GemelliAmmessi")>
    <InlineData("Decine", "DecineAmmesse")>
    <InlineData("Paralleli", "ParalleliAmmessi")>
    <InlineData("Complementari", "ComplementariAmmessi")>
    Public Sub DialogOkStoresTheAllowedValuesAndActivatesTheCondition(ByVal cond As String, ByVal ammessi As String)
        NuovoSistema()
        ' The menu items are non-public properties of formMain, fetched by name.
        Dim voce As ToolStripMenuItem = Forms.formMain.GetType().GetProperty("menuCondizionamenti_" & cond, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Forms.formMain)
        Dim seen = WithDialogs(Sub() voce.PerformClick(), Sub(f)
                                                              ' Button2 allows the value 2, and Check1 switches
                                                              ' the condition on before OK.
                                                              Ctl(f, "Button2").PerformClick()
                                                              Ctl(f, "Check1").Checked = True
                                                              Ctl(f, "OK").PerformClick()
                                                          End Sub)

        Assert.Equal("form" & cond, seen.Single().Name)
        Dim valori() As Boolean = GetType(Eurojackpot_3000.Sistema).GetField(ammessi).GetValue(sistemaCorrente)
        ' The only allowed index is 2.
        Assert.Equal({2}, Enumerable.Range(0, valori.Length).Where(Function(i) valori(i)))
        Assert.True(GetType(Eurojackpot_3000.Sistema).GetField(cond).GetValue(sistemaCorrente))
        Assert.True(Ctl(Forms.formCondizionamenti, "Check" & cond).Checked)
        Assert.True(isUpdated)
    End Sub

    <Fact>
    Public Sub PariTwoOrThreeShowsCoverageAndElaborationKeepsOnlyThoseColumns()
        NuovoSistema()
        ' 4 past draws: one with 2 even numbers, two with 3, one with 4.
        Dim archivio = cv, conteggi = aPari
        cv = New ColArchivio(4) {}
        ' Each index is a count of even numbers, and each value is the number of past draws with
        ' that count. Allowing 2 covers 1 of 4 draws (25 %); adding 3 covers 3 of 4 (75 %).
        aPari = {0, 0, 1, 2, 1, 0}
        Try
            Forms.formPari.Show()
            Forms.formPari.Button2.PerformClick()
            Assert.Equal("25%", Forms.formPari.LabelCopertura.Text)
            Forms.formPari.Button3.PerformClick()
            Assert.Equal("75%", Forms.formPari.LabelCopertura.Text)
            Forms.formPari.Check1.Checked = True
            Forms.formPari.OK.PerformClick()
        Finally
            ' The shared archive and counts are restored for later tests, even when an assertion
            ' fails.
            cv = archivio
            aPari = conteggi
        End Try

        Dim el = Forms.formElaborazioneClassico
        el.Show()
        ' One tick is called directly instead of waiting for the timer.
        Chiama(el, "Timer1_Tick")

        ' C(4,2)*C(4,3) + C(4,3)*C(4,2) of the 56 columns have 2 or 3 of the even 2, 4, 6, 8.
        Assert.Equal(48, sistemaCorrente.colCond)
        ' Every kept column has 2 or 3 even numbers.
        Assert.All(sistemaCorrente.aColCond, Sub(c) Assert.InRange(c.Where(Function(x) x Mod 2 = 0).Count(), 2, 3))
        Assert.Equal(sistemaCorrente.colCond.ToString, Forms.formSistemaClassico.labelColCond.Text)
    End Sub

    <Fact>
    Public Sub SommaSlidersAndOkSetTheRange()
        NuovoSistema()
        sistemaCorrente.SommaMin = 100
        sistemaCorrente.SommaMax = 150
        ' Two past draws, summing to 15 and 110.
        Dim archivio = cv
        ' Slot 0 is unused. The sums are 15 and 110, so a range of 100 to 150 covers 1 of 2 draws
        ' (50 %).
        cv = {Nothing, New ColArchivio With {.col = New List(Of UInteger)({1, 2, 3, 4, 5})}, New ColArchivio With {.col = New List(Of UInteger)({20, 21, 22, 23, 24})}}
        Dim f = Forms.formSomma
        f.Show()
        Assert.Equal("50%", f.LabelCopertura.Text)
        ' The sliders can't cross: Min stops at Max's value and the other way round.
        Assert.Equal(150, f.TrackBarMin.Maximum)
        Assert.Equal(100, f.TrackBarMax.Minimum)
        f.TrackBarMin.Value = 120
        ' Setting Value doesn't raise Scroll, so the handler is called by reflection.
        Chiama(f, "TrackBarMin_Scroll")
        Assert.Equal(120, f.TrackBarMax.Minimum)
        Assert.Equal("120", f.TextBoxMin.Text)
        ' a number too large for an Integer is out of range: the last accepted minimum comes back
        f.TextBoxMin.Text = "99999999999"
        Chiama(f, "TextBoxMin_LostFocus")
        Assert.Equal("120", f.TextBoxMin.Text)
        ' Coverage is recomputed when the mouse is released. With a minimum of 120 the draw
        ' summing 110 drops out, leaving 0 %.
        Chiama(f, "TrackBarMin_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("0%", f.LabelCopertura.Text)
        f.Check1.Checked = True
        f.OK.PerformClick()
        cv = archivio

        Assert.True(sistemaCorrente.Somma)
        Assert.Equal(120, sistemaCorrente.SommaMin)
        Assert.Equal(150, sistemaCorrente.SommaMax)
        Assert.True(Forms.formCondizionamenti.CheckSomma.Checked)
    End Sub

    <Fact>
    Public Sub TickingWithNothingAllowedOpensTheDialogAndUntickingClears()
        NuovoSistema()
        ' Clearing the My.Forms default instance gives a new Condizionamenti window, with nothing
        ' ticked from earlier tests.
        Forms.formCondizionamenti = Nothing
        Dim cond = Forms.formCondizionamenti
        ' Ticking a condition that allows nothing opens its dialog. Button3 allows 3.
        Dim seen = WithDialogs(Sub() cond.CheckPari.Checked = True,
                               Sub(f)
                                   Ctl(f, "Button3").PerformClick()
                                   Ctl(f, "OK").PerformClick()
                               End Sub)
        Assert.IsType(Of Eurojackpot_3000.formPari)(seen.Single())
        Assert.True(sistemaCorrente.Pari And sistemaCorrente.PariAmmessi(3))

        cond.CheckPari.Checked = False
        Assert.False(sistemaCorrente.Pari)
        ' Unticking also gives the label its plain colour back.
        Assert.Equal(Eurojackpot_3000.FONTPULSANTE, cond.lblCondPari.ForeColor)

        ' Annulla with nothing allowed leaves the box unticked.
        seen = WithDialogs(Sub() cond.CheckGemelli.Checked = True, Sub(f) Ctl(f, "Annulla").PerformClick())
        Assert.IsType(Of Eurojackpot_3000.formGemelli)(seen.Single())
        Assert.False(cond.CheckGemelli.Checked)
        Assert.False(sistemaCorrente.Gemelli)

        ' A label opens its dialog.
        seen = WithDialogs(Sub() Chiama(cond, "lblCond_ClickEvent", sender:=cond.lblCondConsecutivi), Sub(f) Ctl(f, "Annulla").PerformClick())
        Assert.IsType(Of Eurojackpot_3000.formConsecutivi)(seen.Single())
    End Sub

    <Fact>
    Public Sub NewSystemAndFinestreMenuShowHideAndPlaceTheWindows()
        Dim main = Forms.formMain
        ' When it is shown here, any modal window opened at start is answered with Cancel.
        If Not main.Visible Then WithDialogs(Sub() main.Show(), Answering(DialogResult.Cancel))
        ' Any question raised by File > Nuovo is answered No.
        WithDialogs(Sub() main.menuFile_Nuovo.PerformClick(), Answering(DialogResult.No))
        WithDialogs(Sub() Forms.formCondizionamenti.CheckPari.Checked = True, Sub(f)
                                                                              Ctl(f, "Button2").PerformClick()
                                                                              Ctl(f, "OK").PerformClick()
                                                                          End Sub)
        ' The windows disabled while the dialog was open are given back.
        Assert.True(main.Enabled And Forms.formCondizionamenti.Enabled)
        ' A new system starts with no condition ticked.
        WithDialogs(Sub() main.menuFile_Nuovo.PerformClick(), Answering(DialogResult.No))
        Assert.False(Forms.formCondizionamenti.CheckPari.Checked)

        Assert.True(Forms.formCondizionamenti.Visible)
        ' The menu item both toggles the window and tracks its visibility through its check mark.
        main.menuFinestre_Condizionamenti.PerformClick()
        Assert.False(Forms.formCondizionamenti.Visible)
        Assert.False(main.menuFinestre_Condizionamenti.Checked)
        main.menuFinestre_Condizionamenti.PerformClick()
        Assert.True(Forms.formCondizionamenti.Visible)
        Assert.True(main.menuFinestre_Condizionamenti.Checked)

        main.menuFinestre_Disponi.PerformClick()
        ' Disponi puts the system window at the top left and the conditions window 30 pixels in
        ' from the main window's right edge.
        Assert.Equal(New Point(4, 4), Forms.formSistemaClassico.Location)
        Assert.Equal(main.Width - Forms.formCondizionamenti.Width - 30, Forms.formCondizionamenti.Left)
        main.menuFinestre_Centra.PerformClick()
        ' Centra centres the system window horizontally. CInt rounds a .5 half to the even
        ' integer.
        Assert.Equal(CInt((main.Width - Forms.formSistemaClassico.Width) / 2), Forms.formSistemaClassico.Left)
    End Sub

End Class
