Imports System.IO
Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' The jobs of the Sistema and Visualizza menus that run through code of the first commit:
''' Aggiungi numeri / euronumeri, Dividi in quote, Esporta, Colonne nel sistema, Spoglio colonne.
''' </summary>
Public Class JobsTests

    ''' <summary>Calls a form's private handler as its control would.</summary>
    Private Shared Sub Invoca(ByVal f As Form, ByVal nome As String, ByVal sender As Object, ByVal e As EventArgs)
        f.GetType().GetMethod(nome, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {sender, e})
    End Sub

    ''' <summary>Double-clicks the cell of grid holding the count conta.</summary>
    Private Shared Sub DoppioClic(ByVal f As Form, ByVal griglia As DataGridView, ByVal conta As Integer, ByVal colonne As Integer)
        Dim c = (conta - 1) Mod colonne, r = (conta - 1) \ colonne
        griglia.CurrentCell = griglia(c, r)
        Invoca(f, griglia.Name & "_CellContentDoubleClick", griglia, New DataGridViewCellEventArgs(c, r))
    End Sub

    ''' <summary>
    ''' Opens a window with azione and answers each modal window with risposta; a failure inside the
    ''' answer closes the window and is raised once the window is gone.
    ''' </summary>
    Private Shared Function Apri(ByVal azione As Action, ByVal risposta As Action(Of Form)) As List(Of Form)
        Dim errore As Exception = Nothing
        Dim visti = WithDialogs(azione, Sub(f)
                                          Try
                                              If errore Is Nothing Then risposta(f)
                                          Catch ex As Exception
                                              errore = ex
                                          End Try
                                          If errore IsNot Nothing Then f.DialogResult = DialogResult.Ignore
                                      End Sub)
        If errore IsNot Nothing Then Throw New Exception(errore.Message, errore)
        Return visti
    End Function

    Private Shared Function Scelti(ByVal flags As IEnumerable(Of Boolean)) As List(Of Integer)
        Return Enumerable.Range(0, flags.Count).Where(Function(i) flags(i)).ToList()
    End Function

    <Fact>
    Public Sub AggiungiNumeri_FrequentiRitardatariProbabiliCasuali()
        sistemaCorrente = New Sistema
        For i = 1 To 50
            aFreq(i) = New Freq With {.Numero = CByte(i)}
            aRit(i) = New Rit With {.Numero = CByte(51 - i)}
            aProb(i) = New Prob With {.Numero = CByte((i + 9) Mod 50 + 1)}
        Next
        Apri(Sub() Forms.formMain.menuSistema_AggiungiNumeri.PerformClick(),
                    Sub(f)
                        Dim fa = DirectCast(f, formAggiungiNumeri)
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa, fa.DataGridViewNF, 5, 10)
                        Assert.Equal({1, 2, 3, 4, 5}, Scelti(sistemaCorrente.aNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa, fa.DataGridViewNR, 3, 10)
                        Assert.Equal({1, 2, 3, 4, 5, 48, 49, 50}, Scelti(sistemaCorrente.aNumeri))
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa, fa.DataGridViewNP, 10, 10)
                        Assert.Equal(Enumerable.Range(11, 10), Scelti(sistemaCorrente.aNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa, fa.DataGridViewNC, 20, 10)
                        Assert.Equal(30, Scelti(sistemaCorrente.aNumeri).Count)
                        Assert.Equal(30, sistemaCorrente.n)
                        Assert.Subset(New HashSet(Of Integer)(Scelti(sistemaCorrente.aNumeri)), New HashSet(Of Integer)(Enumerable.Range(11, 10)))
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa, fa.DataGridViewNC, 7, 10)
                        Assert.Equal(7, Scelti(sistemaCorrente.aNumeri).Count)
                        fa.Ok.PerformClick()
                    End Sub)
        Assert.Equal(7, sistemaCorrente.n)
    End Sub

    <Fact>
    Public Sub AggiungiEuronumeri_FrequentiRitardatariProbabiliCasuali()
        sistemaCorrente = New Sistema
        For i = 1 To 8
            aFreqEuro(i) = New FreqEuro With {.Numero = CByte(i)}
            aRitEuro(i) = New RitEuro With {.Numero = CByte(9 - i)}
            aProbEuro(i) = New ProbEuro With {.Numero = CByte(i Mod 8 + 1)}
        Next
        Apri(Sub() Forms.formMain.menuSistema_AggiungiEuronumeri.PerformClick(),
                    Sub(f)
                        Dim fa = DirectCast(f, formAggiungiEuronumeri)
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa, fa.DataGridViewNF, 2, 4)
                        Assert.Equal({1, 2}, Scelti(sistemaCorrente.aEuroNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa, fa.DataGridViewNR, 2, 4)
                        Assert.Equal({1, 2, 7, 8}, Scelti(sistemaCorrente.aEuroNumeri))
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa, fa.DataGridViewNP, 3, 4)
                        Assert.Equal({2, 3, 4}, Scelti(sistemaCorrente.aEuroNumeri))
                        fa.CheckBox1.Checked = True
                        DoppioClic(fa, fa.DataGridViewNC, 3, 4)
                        Assert.Equal(6, Scelti(sistemaCorrente.aEuroNumeri).Count)
                        Assert.Equal(6, sistemaCorrente.en)
                        fa.CheckBox1.Checked = False
                        DoppioClic(fa, fa.DataGridViewNC, 8, 4)
                        Assert.Equal(8, sistemaCorrente.en)
                        fa.Ok.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Quote_CostoPerQuota()
        sistemaCorrente = New Sistema With {.costoSistema = 60}
        Apri(Sub() Forms.formMain.menuSistema_Quote.PerformClick(),
                    Sub(f)
                        Dim fq = DirectCast(f, formQuote)
                        Assert.Equal("1", fq.TextBoxQuote.Text)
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
        sistemaCorrente = New Sistema With {.nomeSistema = Path.Combine(cartella, "prova"), .colRid = 1, .Pari = True}
        For Each i In {3, 17, 42, 44, 50} : sistemaCorrente.aNumeri(i) = True : Next
        sistemaCorrente.aEuroNumeri(2) = True : sistemaCorrente.aEuroNumeri(5) = True
        sistemaCorrente.PariAmmessi(2) = True
        sistemaCorrente.aColRid.Add(New List(Of UInteger) From {3, 17, 42, 44, 50})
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
        Assert.Contains("3 17 42 44 50 " & Environment.NewLine, testo)
        Assert.Contains("2 5 " & Environment.NewLine, testo)
        Assert.Contains("Pari: 2 " & Environment.NewLine, testo)
        Assert.EndsWith("3 17 42 44 50" & Environment.NewLine, testo)
    End Sub

    <Fact>
    Public Sub ColonneSistema_Griglia()
        sistemaCorrente = New Sistema With {.colRid = 2}
        sistemaCorrente.aEuroNumeri(2) = True : sistemaCorrente.aEuroNumeri(5) = True
        sistemaCorrente.aColRid.Add(New List(Of UInteger) From {1, 2, 3, 4, 5})
        sistemaCorrente.aColRid.Add(New List(Of UInteger) From {6, 7, 8, 9, 10})
        Apri(Sub() Forms.formMain.menuVisualizza_ColonneSistema.PerformClick(),
                    Sub(f)
                        Dim g = DirectCast(f, formColonneSistema).DataGridView1
                        Assert.Equal("6 - 7 - 8 - 9 - 10", g(1, 1).Value)
                        Assert.Equal("2 - 5", g(2, 1).Value)
                        DirectCast(f, formColonneSistema).OK.PerformClick()
                    End Sub)
    End Sub

End Class
