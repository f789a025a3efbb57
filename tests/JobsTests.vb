Imports System.IO
Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' The jobs of the Sistema and Visualizza menus that run through code of the first commit:
''' Aggiungi numeri / euronumeri, Dividi in quote, Esporta, Colonne nel sistema, Spoglio colonne.
''' </summary>
Public Class JobsTests

    ''' <summary>
    ''' Three folders up from the test binaries, where build-archive.py lives.
    ''' </summary>
    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs"))

    ''' <summary>
    ''' A fresh data folder with the archive of stubs/build-archive.py, whose last draw is concorso
    ''' 40 of 17/05/2024: 5 7 28 46 48 + 5 7.
    ''' </summary>
    Private Shared Sub Archivio()
        ' Each test gets its own random folder. The trailing slash is there because the program
        ' joins file names straight onto it.
        folderAppData = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "/"
        ' Blocks until the script has finished writing the archive, so the forms read a complete
        ' file.
        Dim p = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(Stubs, "build-archive.py") & """ """ & folderAppData & """") With {.UseShellExecute = False})
        p.WaitForExit()
    End Sub

    ''' <summary>
    ''' Double-clicks the cell of grid holding the count conta: the grid's CellDoubleClick, as Mono's
    ''' grid raises it for a double-click on a cell.
    ''' </summary>
    Private Shared Sub DoppioClic(ByVal griglia As DataGridView, ByVal conta As Integer, ByVal colonne As Integer)
        ' The grids list counts 1, 2, 3… row by row. With 10 columns, count 5 is cell (4,0) and
        ' count 20 is cell (9,1). With 4 columns, count 8 is cell (3,1).
        Dim c = (conta - 1) Mod colonne, r = (conta - 1) \ colonne
        ' Moves the current cell to the clicked one before the event is raised, as a real click
        ' would.
        griglia.CurrentCell = griglia(c, r)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(griglia, {New DataGridViewCellEventArgs(c, r)})
    End Sub

    ''' <summary>
    ''' Opens a window with azione and answers each modal window with risposta; a failure inside the
    ''' answer closes the window and is raised once the window is gone.
    ''' </summary>
    Private Shared Function Apri(ByVal azione As Action, ByVal risposta As Action(Of Form)) As List(Of Form)
        ' After the first failure, later windows skip risposta but are still closed. The error
        ' surfaces only after WithDialogs returns.
        Dim errore As Exception = Nothing
        Dim visti = WithDialogs(azione, Sub(f)
                                          Try
                                              If errore Is Nothing Then risposta(f)
                                          Catch ex As Exception
                                              errore = ex
                                          End Try
                                          ' Setting DialogResult on a modal form closes it, so the
                                          ' modal loop can unwind.
                                          If errore IsNot Nothing Then f.DialogResult = DialogResult.Ignore
                                      End Sub)
        ' Wraps the error with its full text, which keeps the stack trace from inside the dialog.
        If errore IsNot Nothing Then Throw New Exception(errore.ToString(), errore)
        Return visti
    End Function

    ''' <summary>The main window as started, then File > New: an empty system in its window.</summary>
    Private Shared Sub Nuovo()
        MostraMain()
        ' Starts from a system with no pending changes.
        isUpdated = False
        WithDialogs(Sub() Forms.formMain.menuFile_Nuovo.PerformClick(), Answering(DialogResult.No))
    End Sub

    ''' <summary>An elaborated system opened as a saved one is (its window, the result menus on).</summary>
    Private Shared Sub Elaborato(ByVal s As Sistema)
        MostraMain()
        isUpdated = False
        ' The system is put in place before OpenSistema, which shows it and turns on the menus for
        ' an elaborated system.
        sistemaCorrente = s
        Inizializza.OpenSistema()
    End Sub

    Private Shared Function Scelti(ByVal flags As IEnumerable(Of Boolean)) As List(Of Integer)
        ' The indices of the True flags, in ascending order. This includes index 0 when it is set.
        Return Enumerable.Range(0, flags.Count).Where(Function(i) flags(i)).ToList()
    End Function

    ''' <summary>The first k numbers of a statistics list (slots 1 to k), in ascending order.</summary>
    Private Shared Function Primi(ByVal lista As IEnumerable(Of Object), ByVal k As Integer) As IEnumerable(Of Integer)
        ' Skips slot 0 and late-binds Numero, so any statistics array whose items have that member
        ' can be passed.
        Return lista.Skip(1).Take(k).Select(Function(x) CInt(x.Numero)).OrderBy(Function(x) x)
    End Function

    <Fact>
    Public Sub AggiungiNumeri_FrequentiRitardatariProbabiliCasuali()
        Archivio()
        Nuovo()
        ' Fills aFreq, aRit and aProb from the fresh archive, which the grids and the expected
        ' lists both read.
        Inizializza.ColonneVincenti()
        Apri(Sub() Forms.formMain.menuSistema_AggiungiNumeri.PerformClick(),
                    Sub(f)
                        Dim fa = DirectCast(f, formAggiungiNumeri)
                        ' 50 counts fill exactly five rows of ten, so row 4 is a real row ending
                        ' at 50.
                        Assert.Equal(50, fa.DataGridViewNF(9, 4).Value)
                        Assert.False(fa.DataGridViewNF.Rows(4).IsNewRow)
                        ' With CheckBox1 cleared, a double-click replaces the selection. With it
                        ' ticked, the chosen numbers are added to the ones already chosen.
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa.DataGridViewNF, 5, 10)
                        Assert.Equal(Primi(aFreq, 5), Scelti(sistemaCorrente.aNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa.DataGridViewNR, 3, 10)
                        Assert.Equal(Primi(aFreq, 5).Union(Primi(aRit, 3)).OrderBy(Function(x) x), Scelti(sistemaCorrente.aNumeri))
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa.DataGridViewNP, 10, 10)
                        Assert.Equal(Primi(aProb, 10), Scelti(sistemaCorrente.aNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa.DataGridViewNC, 20, 10)
                        ' The 10 probable numbers plus 20 random ones make 30. The random ones are
                        ' therefore all outside the probable ten.
                        Assert.Equal(30, Scelti(sistemaCorrente.aNumeri).Count)
                        Assert.Equal(30, sistemaCorrente.n)
                        Assert.Subset(New HashSet(Of Integer)(Scelti(sistemaCorrente.aNumeri)), New HashSet(Of Integer)(Primi(aProb, 10)))
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa.DataGridViewNC, 7, 10)
                        Assert.Equal(7, Scelti(sistemaCorrente.aNumeri).Count)
                        fa.Ok.PerformClick()
                    End Sub)
        ' n follows the last replacement of 7 numbers.
        Assert.Equal(7, sistemaCorrente.n)
        ' the added numbers count as a change: Chiudi asks to save them
        Dim domande = WithDialogs(Sub() Forms.formMain.menuFile_Chiudi.PerformClick(), Answering(DialogResult.No))
        Assert.Contains("salvare", TextOf(domande(0)))
    End Sub

    <Fact>
    Public Sub AggiungiEuronumeri_FrequentiRitardatariProbabiliCasuali()
        Archivio()
        Nuovo()
        Inizializza.ColonneVincenti()
        Apri(Sub() Forms.formMain.menuSistema_AggiungiEuronumeri.PerformClick(),
                    Sub(f)
                        Dim fa = DirectCast(f, formAggiungiEuronumeri)
                        fa.CheckBox1.Checked = False
                        ' The euro grids have 4 columns, so count 2 is cell (1,0).
                        DoppioClic(fa.DataGridViewNF, 2, 4)
                        Assert.Equal(Primi(aFreqEuro, 2), Scelti(sistemaCorrente.aEuroNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa.DataGridViewNR, 2, 4)
                        Assert.Equal(Primi(aFreqEuro, 2).Union(Primi(aRitEuro, 2)).OrderBy(Function(x) x), Scelti(sistemaCorrente.aEuroNumeri))
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa.DataGridViewNP, 3, 4)
                        Assert.Equal(Primi(aProbEuro, 3), Scelti(sistemaCorrente.aEuroNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa.DataGridViewNC, 3, 4)
                        ' The 3 probable euro numbers plus 3 random ones make 6.
                        Assert.Equal(6, Scelti(sistemaCorrente.aEuroNumeri).Count)
                        Assert.Equal(6, sistemaCorrente.en)
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa.DataGridViewNC, 8, 4)
                        Assert.Equal(8, sistemaCorrente.en)
                        fa.Ok.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Quote_CostoPerQuota()
        ' 60 split into 4 quotas gives 15 per quota.
        Dim s As New Sistema With {.costoSistema = 60}
        Elaborato(s)
        Apri(Sub() Forms.formMain.menuSistema_Quote.PerformClick(),
                    Sub(f)
                        Dim fq = DirectCast(f, formQuote)
                        Assert.Equal("1", fq.TextBoxQuote.Text)
                        ' an empty or zero count is refused and the form stays open
                        For Each sbagliato In {"", "0"}
                            fq.TextBoxQuote.Text = sbagliato
                            ' Each refused value brings up one message box, answered OK. The form
                            ' stays open for the next value.
                            Dim avvisi = WithDialogs(Sub() fq.OK.PerformClick(), Answering(DialogResult.OK))
                            Assert.Contains("Inserire numeri validi", TextOf(avvisi.Single()))
                        Next
                        fq.TextBoxQuote.Text = "4"
                        Assert.StartsWith(Strings.FormatNumber(15, 2), fq.LabelCostoQuota.Text)
                        fq.OK.PerformClick()
                    End Sub)
        Assert.Equal(4, sistemaCorrente.numeroQuote)
    End Sub

    <Fact>
    Public Sub Esporta_FileDiTesto()
        Dim cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        ' The export is written next to the system's name with a .txt extension.
        Dim s As New Sistema With {.nomeSistema = Path.Combine(cartella, "prova"), .colRid = 1, .Pari = True}
        For Each i In {3, 17, 42, 44, 50} : s.aNumeri(i) = True : Next
        s.aEuroNumeri(2) = True : s.aEuroNumeri(5) = True
        s.PariAmmessi(2) = True
        s.aColRid.Add(New List(Of UInteger) From {3, 17, 42, 44, 50})
        Elaborato(s)
        Apri(Sub() Forms.formMain.menuSistema_Esporta.PerformClick(),
                    Sub(f)
                        If TypeOf f Is formEsporta Then
                            ' Posted, so the timer that answers is free to answer the save dialog too.
                            f.BeginInvoke(New Action(AddressOf DirectCast(f, formEsporta).btnEsporta.PerformClick))
                        Else
                            ' Mono's save dialog, already in the folder and on the name given.
                            f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                        End If
                    End Sub)
        Dim testo = File.ReadAllText(Path.Combine(cartella, "prova.txt"))
        ' The numbers, the euro numbers and each active condition are written one per line with a
        ' trailing space. The columns come last, without one.
        Assert.Contains("3 17 42 44 50 " & Environment.NewLine, testo)
        Assert.Contains("2 5 " & Environment.NewLine, testo)
        Assert.Contains("Pari: 2 " & Environment.NewLine, testo)
        Assert.EndsWith("3 17 42 44 50" & Environment.NewLine, testo)
    End Sub

    <Fact>
    Public Sub ColonneSistema_Griglia()
        Dim s As New Sistema With {.colRid = 2}
        s.aEuroNumeri(2) = True : s.aEuroNumeri(5) = True
        s.aColRid.Add(New List(Of UInteger) From {1, 2, 3, 4, 5})
        s.aColRid.Add(New List(Of UInteger) From {6, 7, 8, 9, 10})
        Elaborato(s)
        Apri(Sub() Forms.formMain.menuVisualizza_ColonneSistema.PerformClick(),
                    Sub(f)
                        Dim g = DirectCast(f, formColonneSistema).DataGridView1
                        ' Row 1 is the second reduced column. Column 1 holds its numbers and
                        ' column 2 holds the system's euro numbers.
                        Assert.Equal("6 - 7 - 8 - 9 - 10", g(1, 1).Value)
                        Assert.Equal("2 - 5", g(2, 1).Value)
                        DirectCast(f, formColonneSistema).OK.PerformClick()
                    End Sub)
    End Sub

    ''' <summary>
    ''' An elaborated system with one column per count of hits (5 to 1) on the last draw and euro
    ''' numbers 1 and 5 (one hit), with the conditions Somma 100-150 and Pari 2.
    ''' </summary>
    Private Shared Sub SistemaDaSpogliare()
        Archivio()
        Dim s As New Sistema With {.colRid = 5, .Somma = True, .SommaMin = 100, .SommaMax = 150, .Pari = True}
        s.PariAmmessi(2) = True
        s.aEuroNumeri(1) = True : s.aEuroNumeri(5) = True
        ' Against 5 7 28 46 48 these columns hit 5, 4, 3, 2 and 1 numbers. Euro numbers 1 and 5
        ' hit one of 5 7.
        For Each c In {({5UI, 7UI, 28UI, 46UI, 48UI}), ({5UI, 7UI, 28UI, 46UI, 1UI}), ({5UI, 7UI, 28UI, 1UI, 2UI}), ({5UI, 7UI, 1UI, 2UI, 3UI}), ({5UI, 1UI, 2UI, 3UI, 4UI})}
            s.aColRid.Add(c.ToList())
        Next
        Elaborato(s)
    End Sub

    <Fact>
    Public Sub SpoglioColonne_UltimaEstrazioneVinciteECondizioni()
        SistemaDaSpogliare()
        Apri(Sub() Forms.formMain.menuVisualizza_SpoglioColonne.PerformClick(),
             Sub(f)
                 Dim fs = DirectCast(f, formSpoglioColonne)
                 Assert.Equal("5 7 28 46 48 5 7", String.Join(" ", {fs.TextBox1, fs.TextBox2, fs.TextBox3, fs.TextBox4, fs.TextBox5, fs.TextBox6, fs.TextBox7}.Select(Function(t) t.Text)))
                 ' The condition check stays disabled until a draw has been checked.
                 Assert.False(fs.ButtonCheckCondizioni.Enabled)
                 fs.ButtonLast.PerformClick()
                 ' The first four columns each win once with one euro number. No result reaches
                 ' 5+0, 5+2 or 1+2.
                 Assert.Equal({"1", "1", "1", "1", "0", "0", "0"}, {fs.lblCinqueUno, fs.lblQuattroUno, fs.lblTreUno, fs.lblDueUno, fs.lblCinque, fs.lblCinqueDue, fs.lblUnoDue}.Select(Function(l) l.Text))
                 ' 449784.3 + 247.3 + 14.7 + 7.6, the quotas of concorso 40
                 Assert.Equal(Strings.FormatNumber(450053.9, 2, GroupDigits:=TriState.False) & " " & Chr(128), fs.LabelVincita.Text)
                 fs.TabControl1.SelectedTab = fs.TabPage2
                 fs.ButtonCheckCondizioni.PerformClick()
                 Assert.Same(IMMAGINESPOGLIOOK, fs.lblCondSomma.Image) ' 134
                 Assert.Same(IMMAGINESPOGLIOKO, fs.lblCondPari.Image) ' 3 even numbers
                 Assert.Same(IMMAGINESPOGLIODIS, fs.lblCondDecine.Image)
                 fs.OK.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub SpoglioColonne_EstrazioneDigitataContaDaZero()
        SistemaDaSpogliare()
        Apri(Sub() Forms.formMain.menuVisualizza_SpoglioColonne.PerformClick(),
             Sub(f)
                 Dim fs = DirectCast(f, formSpoglioColonne)
                 fs.ButtonLast.PerformClick()
                 Dim digitati = {fs.TextBoxM1, fs.TextBoxM2, fs.TextBoxM3, fs.TextBoxM4, fs.TextBoxM5, fs.TextBoxM6, fs.TextBoxM7}
                 Dim numeri = {"1", "2", "3", "4", "50", "1", "5"}
                 ' 1 2 3 4 50 is hit 0, 1, 2, 3 and 4 times by the five columns, and both euro
                 ' numbers 1 and 5 hit.
                 For i = 0 To 6 : digitati(i).Text = numeri(i) : Next
                 fs.ButtonManual.PerformClick()
                 ' the columns hit 0 to 4 numbers and both euro numbers hit; the 5+1 to 2+1 counts of the
                 ' last draw are gone
                 Assert.Equal({"0", "0", "0", "0", "1", "1", "1", "1"}, {fs.lblCinqueUno, fs.lblQuattroUno, fs.lblTreUno, fs.lblDueUno, fs.lblQuattroDue, fs.lblTreDue, fs.lblDueDue, fs.lblUnoDue}.Select(Function(l) l.Text))
                 ' A typed draw shows no prize amount.
                 Assert.Equal("", fs.LabelVincita.Text)
                 ' a repeated number and an out-of-range one are refused
                 For Each sbagliati In {({"1", "2", "3", "4", "1", "1", "5"}), ({"1", "2", "3", "4", "51", "1", "5"})}
                     ' The first set repeats 1 among the numbers; the second has 51, which is
                     ' above 50.
                     For i = 0 To 6 : digitati(i).Text = sbagliati(i) : Next
                     Dim avvisi = WithDialogs(Sub() fs.ButtonManual.PerformClick(), Answering(DialogResult.OK))
                     Assert.Contains("Inserire numeri validi", TextOf(avvisi.Single()))
                 Next
                 fs.OK.PerformClick()
             End Sub)
    End Sub

End Class
