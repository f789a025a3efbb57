Imports System.IO
Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>New, edit, save, open, close, delete and reset a system through formMain's menus.</summary>
Public Class SistemaTests

    ''' <summary>
    ''' Finds the label by its Name: names starting with LabelEuronum live in TableLayoutPanel2,
    ''' every other label in TableLayoutPanel1. It then invokes the protected OnMouseUp through
    ''' reflection with one click at 0,0, so the label's MouseUp handlers run as for a real click
    ''' with the given button.
    ''' </summary>
    Private Shared Sub Clicca(ByVal nome As String, Optional ByVal tasto As MouseButtons = MouseButtons.Left)
        Dim pannello As Control = If(nome.StartsWith("LabelEuronum"), Forms.formSistemaClassico.TableLayoutPanel2, Forms.formSistemaClassico.TableLayoutPanel1)
        Dim etichetta As Control = pannello.Controls(nome)
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(etichetta, {New MouseEventArgs(tasto, 1, 0, 0, 0)})
    End Sub

    ''' <summary>File > New, then 7 numbers and 2 euro numbers clicked on the system window.</summary>
    Friend Shared Sub NuovoSistema()
        MostraMain()
        ' Clears the changed flag that an earlier test may have left set; any question New still
        ' asks is answered No.
        isUpdated = False
        WithDialogs(Sub() Forms.formMain.menuFile_Nuovo.PerformClick(), Answering(DialogResult.No))
        ' Chooses numbers 1 to 7 on the main grid, then two euro numbers on the second grid.
        For i As Integer = 1 To 7
            Clicca("Label" & i)
        Next
        Clicca("LabelEuronum1")
        Clicca("LabelEuronum2")
    End Sub

    <Fact>
    Public Sub NewSystemCountsTheChosenNumbers()
        NuovoSistema()
        Assert.True(Forms.formSistemaClassico.Visible)
        Assert.True(Forms.formCondizionamenti.Visible)
        Assert.Equal("7", Forms.formSistemaClassico.labelNumSel.Text)
        Assert.Equal("2", Forms.formSistemaClassico.LabelEuronumSel.Text)
        ' 21 equals the ways to choose 5 of 7 numbers, and the default guarantee is 5.
        Assert.Equal("21", Forms.formSistemaClassico.labelColInt.Text)
        Assert.True(Forms.formMain.menuSistema_Elabora.Enabled)
        ' a second click drops a number again
        Clicca("Label7")
        Assert.Equal(6, sistemaCorrente.n)
        ' After the number is dropped, 6 equals the ways to choose 5 of 6.
        Assert.Equal("6", Forms.formSistemaClassico.labelColInt.Text)
    End Sub

    <Fact>
    Public Sub FixedNumbersAndGuaranteeAreSet()
        NuovoSistema()
        ' A right click marks a chosen number as fixed.
        Clicca("Label3", MouseButtons.Right)
        ' Label20 was never chosen, so NumeroFisse stays at 1.
        Clicca("Label20", MouseButtons.Right) ' not chosen: cannot be fixed
        Assert.True(sistemaCorrente.Fisse)
        Assert.Equal(1, sistemaCorrente.NumeroFisse)
        Assert.True(sistemaCorrente.Numeri_Fisse(3))
        ' A left click on a chosen fixed number drops it from both the chosen and the fixed
        ' numbers, leaving no fixed ones.
        Clicca("Label3") ' dropping the number drops it from the fixed ones
        Assert.False(sistemaCorrente.Fisse)
        Assert.Equal(5, sistemaCorrente.garanzia)
        ' The combo holds strings, so the item is "4", and the change reaches garanzia through the
        ' combo's own handler.
        Forms.formSistemaClassico.ComboGaranzia.SelectedItem = "4"
        Assert.Equal(4, sistemaCorrente.garanzia)
    End Sub

    <Fact>
    Public Sub SavedSystemOpensFromTheRecentFiles()
        NuovoSistema()
        Forms.formSistemaClassico.ComboGaranzia.SelectedItem = "3"
        Forms.formSistemaClassico.TextNumeroConcorso.Text = "42"
        Forms.formSistemaClassico.DataSistema.Value = New Date(2024, 5, 3)
        ' The GUID keeps the name unique, so repeated runs never hit an older file.
        Dim nomefile As String = Path.Combine(Path.GetTempPath(), "prova" & Guid.NewGuid().ToString("N") & ".ejk3000")
        ' Saving clears the changed flag, so the later New does not ask about this system.
        OpenSave.save(nomefile)
        Assert.False(isUpdated)

        WithDialogs(Sub() Forms.formMain.menuFile_Nuovo.PerformClick(), Answering(DialogResult.No))
        Assert.Equal(0, sistemaCorrente.n)
        ' The test expects the file just saved to be the first recent entry.
        Forms.formMain.menuFile_FileRecenti1.PerformClick()
        Assert.Equal(7, sistemaCorrente.n)
        Assert.Equal(3, sistemaCorrente.garanzia)
        Assert.Equal("42", Forms.formSistemaClassico.TextNumeroConcorso.Text)
        ' Only the day is compared, so any time part of the picker value is ignored.
        Assert.Equal(New Date(2024, 5, 3), Forms.formSistemaClassico.DataSistema.Value.Date)
        Assert.Equal("21", Forms.formSistemaClassico.labelColInt.Text)
        Assert.Equal("7", Forms.formSistemaClassico.labelNumSel.Text)
        File.Delete(nomefile)
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveAChangedSystem()
        NuovoSistema()
        ' domande(0) is the save question; Cancel must leave the windows and menu items as they
        ' were.
        Dim domande = WithDialogs(Sub() Forms.formMain.menuFile_Chiudi.PerformClick(), Answering(DialogResult.Cancel))
        Assert.Contains("salvare", TextOf(domande(0)))
        ' Annulla leaves everything as it was, and a following Nuovo opens a new system
        Assert.True(Forms.formSistemaClassico.Visible)
        Assert.True(Forms.formCondizionamenti.Visible)
        Assert.True(Forms.formMain.menuFile_Salva.Enabled)
        WithDialogs(Sub() Forms.formMain.menuFile_Nuovo.PerformClick(), Answering(DialogResult.No))
        Assert.True(Forms.formSistemaClassico.Visible)
        Assert.Equal(0, sistemaCorrente.n)
        ' Sì, then Annulla in the save dialog: the system, never saved, stays open
        Clicca("Label1")
        ' The save dialog is told apart from the question by its title: the question gets Yes, the
        ' dialog gets Cancel.
        domande = WithDialogs(Sub() Forms.formMain.menuFile_Chiudi.PerformClick(),
                              Sub(f) f.DialogResult = If(f.Text = Forms.formMain.SaveFileDialog.Title, DialogResult.Cancel, DialogResult.Yes))
        ' Two windows are expected, the question and the save dialog, and nothing is saved.
        Assert.Equal(2, domande.Count)
        Assert.True(Forms.formSistemaClassico.Visible)
        ' No closes it, and with no system open the file items are off
        WithDialogs(Sub() Forms.formMain.menuFile_Chiudi.PerformClick(), Answering(DialogResult.No))
        Assert.False(Forms.formSistemaClassico.Visible)
        Assert.False(Forms.formMain.menuFile_Salva.Enabled)
        Assert.False(Forms.formMain.toolbar_Salva.Enabled)
    End Sub

    <Fact>
    Public Sub RemovingAnUnknownFileKeepsTheRecentFiles()
        MostraMain()
        ' Each call puts its name first and pushes the others down. After the four calls the slots
        ' read a, b, c, d.
        Inizializza.AggiornaFilerecenti("d.ejk3000")
        Inizializza.AggiornaFilerecenti("c.ejk3000")
        Inizializza.AggiornaFilerecenti("b.ejk3000")
        Inizializza.AggiornaFilerecenti("a.ejk3000")
        ' A name not in the list changes nothing, so d stays in slot 4.
        Inizializza.RimuoviFilerecenti("altro.ejk3000")
        Assert.Equal("d.ejk3000", filerecente4)
        ' Removing b moves c and d up one slot and leaves slot 4 empty.
        Inizializza.RimuoviFilerecenti("b.ejk3000")
        Assert.Equal({"a.ejk3000", "c.ejk3000", "d.ejk3000", ""}, {filerecente1, filerecente2, filerecente3, filerecente4})
    End Sub

    <Fact>
    Public Sub ResetClearsTheNumbers()
        NuovoSistema()
        ' Resetting only the euro numbers clears en and keeps the 7 main numbers.
        WithDialogs(Sub() Forms.formMain.menuSistema_Azzera_EuronumeriSelezionati.PerformClick(), Answering(DialogResult.Yes))
        Assert.Equal(0, sistemaCorrente.en)
        Assert.Equal(7, sistemaCorrente.n)
        WithDialogs(Sub() Forms.formMain.menuSistema_Azzera_Sistema.PerformClick(), Answering(DialogResult.Yes))
        Assert.Equal(0, sistemaCorrente.n)
        Assert.Equal("", Forms.formSistemaClassico.labelColInt.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheFileAndItsRecentEntry()
        NuovoSistema()
        Dim nomefile As String = Path.Combine(Path.GetTempPath(), "elimina" & Guid.NewGuid().ToString("N") & ".ejk3000")
        OpenSave.save(nomefile)
        ' Windows arrive in order: the file dialog, then the questions. domande(1) is the question
        ' about closing the open system.
        Dim domande = WithDialogs(Sub() Forms.formMain.menuFile_Elimina.PerformClick(),
                                  Sub(f As Form)
                                      If f.Text = Forms.formMain.DeleteFileDialog.Title Then
                                          ' Mono's file dialog: type the name, press its Open button
                                          Tutti(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = nomefile
                                          f.AcceptButton.PerformClick()
                                      Else
                                          ' Every other window, the delete confirmation and the
                                          ' close question, gets Yes.
                                          f.DialogResult = DialogResult.Yes
                                      End If
                                  End Sub)
        Assert.False(File.Exists(nomefile))
        ' The deleted file must no longer head the recent list.
        Assert.NotEqual(nomefile, filerecente1)
        Assert.Contains("Vuoi chiuderlo", TextOf(domande(1)))
        Assert.False(Forms.formSistemaClassico.Visible)
        Assert.False(Forms.formMain.menuFile_Salva.Enabled)
    End Sub

    ''' <summary>
    ''' Walks the tree depth first, each control followed by all its descendants. The control passed
    ''' in is not itself in the list.
    ''' </summary>
    Private Shared Function Tutti(ByVal c As Control) As List(Of Control)
        Dim lista As New List(Of Control)
        For Each figlio As Control In c.Controls
            lista.Add(figlio)
            lista.AddRange(Tutti(figlio))
        Next
        Return lista
    End Function

End Class
