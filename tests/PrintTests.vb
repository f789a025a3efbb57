Imports System.Drawing.Printing
Imports Eurojackpot_3000.My.MyProject

''' <summary>
''' Printing jobs: play slips, tabulati and print settings. The pages are drawn by the forms' own
''' PrintPage handlers on a Bitmap's Graphics, so no printer is needed.
''' </summary>
Public Class PrintTests

    ' un sistema di n colonne ridotte, con 3 euronumeri, impostazioni di stampa di default
    Private Sub NuovoSistema(ByVal n As Integer)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(GlobalVar.keyNamePrint.Substring(GlobalVar.keyNamePrint.IndexOf("\") + 1), False)
        Inizializza.initPrintSettings()
        Dim s As New Sistema
        s.nomeSistema = "Prova stampa"
        For Each k In {3, 7, 12, 18, 25, 33, 41, 50} : s.aNumeri(k) = True : Next
        s.aEuroNumeri(2) = True : s.aEuroNumeri(5) = True : s.aEuroNumeri(8) = True
        For k = 0 To n - 1
            Dim d = CUInt(1 + k Mod 10)
            s.aColRid.Add(New List(Of UInteger)({d, d + 10UI, d + 20UI, d + 30UI, d + 40UI}))
        Next
        s.colInt = 56 : s.colCond = 40 : s.colRid = n : s.costoSistema = 36 * n
        s.Probabilità_Vincita = {10, 15, 8, 4, 2, 1}
        GlobalVar.sistemaCorrente = s
        Forms.formSistemaClassico.TextNumeroConcorso.Text = "42"
    End Sub

    ' stampa le pagine chiamando il gestore PrintPage finché HasMorePages è vero
    Private Function Stampa(ByVal doc As PrintDocument, ByVal handler As PrintPageEventHandler, ByVal w As Integer, ByVal h As Integer) As List(Of Bitmap)
        Dim out As New List(Of Bitmap)
        Do
            Dim bmp As New Bitmap(w, h)
            bmp.SetResolution(100, 100)
            Dim g = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            Dim e As New PrintPageEventArgs(g, New Rectangle(0, 0, w, h), New Rectangle(0, 0, w, h), doc.DefaultPageSettings)
            handler(doc, e)
            g.Dispose()
            out.Add(bmp)
            If Not e.HasMorePages OrElse out.Count > 20 Then Return out
        Loop
    End Function

    ' il pixel al punto (in mm) della pagina a 100 dpi è scuro?
    Private Function Segnato(ByVal bmp As Bitmap, ByVal xMm As Single, ByVal yMm As Single) As Boolean
        Return bmp.GetPixel(CInt(xMm / 25.4 * 100), CInt(yMm / 25.4 * 100)).R < 200
    End Function

    ' c'è almeno un pixel scuro nel rettangolo (in mm)?
    Private Function Scritto(ByVal bmp As Bitmap, ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single) As Boolean
        For x = x1 To x2 Step 0.25
            For y = y1 To y2 Step 0.25
                If Segnato(bmp, x, y) Then Return True
            Next
        Next
        Return False
    End Function

    Private Function Gestore(ByVal f As Object) As PrintPageEventHandler
        Dim m = f.GetType().GetMethod("PrintDocument1_PrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return Sub(s, e) m.Invoke(f, {s, e})
    End Function

    ' Stampa (annullata nel dialogo della stampante) legge tipo, font e intervallo; poi s e c come
    ' li pone Stampa dopo OK
    Private Sub Prepara(ByVal f As formStampaSchedine, ByVal primaSchedina As Integer)
        WithDialogs(Sub() f.buttonStampa.PerformClick(), Answering(DialogResult.Cancel))
        Dim t = f.GetType()
        Dim tipo = If(f.radioTipoSchedina1.Checked, 1, 5)
        Dim bf = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        t.GetField("tipoSched", bf).SetValue(f, tipo.ToString)
        t.GetField("s", bf).SetValue(f, primaSchedina)
        t.GetField("c", bf).SetValue(f, tipo * (primaSchedina - 1) + 1)
    End Sub

    <Fact>
    Public Sub StampaSchedine5PannelliTutte()
        NuovoSistema(12)
        Dim f = Forms.formStampaSchedine
        f.Show()
        Assert.Contains("Concorso 42 del " & Forms.formSistemaClassico.DataSistema.Value.ToShortDateString & " - 1/3", f.LabelPreviewIntestazioneSchedina.Text)
        f.CheckBoxNumSched.Checked = False
        f.CheckBoxCostoSchedina.Checked = False
        f.comboSched5ScrittaFontSize.Text = "20"
        f.ComboSched5CircColor.SelectedIndex = 1 ' Grigio, for 5 panels only
        Prepara(f, 1)
        Dim pagine = Stampa(f.PrintDocument1, Gestore(f), 390, 867)
        f.Close()
        Assert.Equal(3, pagine.Count)
        ' colonna 1 (1, 11, 21, 31, 41) nel pannello 1: il numero 1 in alto a sinistra
        Assert.True(Segnato(pagine(0), GlobalVar.Sched5X + 1.2, GlobalVar.Sched5Y + 1.2))
        ' in grigio, non nel nero scelto per le schedine da 1 pannello
        Assert.InRange(pagine(0).GetPixel(CInt((GlobalVar.Sched5X + 1.2) / 25.4 * 100), CInt((GlobalVar.Sched5Y + 1.2) / 25.4 * 100)).R, 60, 160)
        ' la terza schedina ha le colonne 11 e 12 soltanto: il pannello 3 è vuoto
        Assert.False(Segnato(pagine(2), GlobalVar.Sched5X + 1.2, GlobalVar.Sched5Y + 2 * GlobalVar.Sched5DistYPanel + 1.2))
        ' "Concorso 42 del <data>" nel font scelto (20 punti) arriva oltre i 60 mm (a 8 punti no);
        ' Mono posiziona il testo in pixel anche con PageUnit in mm, da cui y da 0
        Assert.True(Scritto(pagine(0), 60, 0, 97, GlobalVar.Sched5ScrittaY + 8))
    End Sub

    <Fact>
    Public Sub StampaSchedine1PannelloIntervalloConRettangoli()
        NuovoSistema(12)
        GlobalVar.Sched1Marcatore = 1
        GlobalVar.Sched1Landscape = True
        Dim f = Forms.formStampaSchedine
        f.Show()
        f.radioTipoSchedina1.Checked = True
        f.radioButtonPrintInterval.Checked = True
        f.TextBoxPrintIntervalFrom.Text = "2"
        f.TextBoxPrintIntervalTo.Text = "3"
        Prepara(f, 2)
        Assert.True(f.PrintDialog1.Document.DefaultPageSettings.Landscape)
        Dim pagine = Stampa(f.PrintDocument1, Gestore(f), 390, 871)
        f.Close()
        Assert.Equal(2, pagine.Count)
        ' colonna 2: il 42 è nella quinta colonna della schedina (pX = 4), dentro il foglio
        Assert.True(Segnato(pagine(0), GlobalVar.Sched1X - 4 * GlobalVar.Sched1DistX + 1.3, GlobalVar.Sched1Y + GlobalVar.Sched1DistY + 0.8))
    End Sub

    <Fact>
    Public Sub StampaSchedineIntervalloRovesciatoEFontNonNumericoRifiutati()
        NuovoSistema(12)
        Dim f = Forms.formStampaSchedine
        f.Show()
        f.radioButtonPrintInterval.Checked = True
        f.TextBoxPrintIntervalFrom.Text = "3"
        f.TextBoxPrintIntervalTo.Text = "2"
        Dim seen = WithDialogs(Sub() f.buttonStampa.PerformClick(), Answering(DialogResult.OK))
        Assert.Single(seen)
        Assert.Contains("Intervallo di stampa non valido!", TextOf(seen(0)))
        f.comboSched5ScrittaFontSize.Text = "grande"
        seen = WithDialogs(Sub() f.buttonStampa.PerformClick(), Answering(DialogResult.OK))
        f.Close()
        Assert.Contains("Inserire numeri validi", TextOf(seen.Single()))
    End Sub

    <Fact>
    Public Sub StampaTabulatiSuPiuPagine()
        NuovoSistema(60)
        Dim f = Forms.formStampaInfoSistema
        f.Show()
        ' più copie senza il numero: rifiutato prima del dialogo della stampante
        f.RadioButtonUnaCopia.Checked = False
        f.TextBox1.Text = ""
        Assert.Contains("Inserire numeri validi", TextOf(WithDialogs(Sub() f.ButtonStampa.PerformClick(), Answering(DialogResult.Cancel)).First()))
        Dim pagine = Stampa(f.PrintDocument1, Gestore(f), 827, 1169)
        f.Close()
        ' prima pagina: intestazione, condizionamenti, prospetto e 2 schedine; poi le altre 10
        Assert.Equal(2, pagine.Count)
        Assert.Equal(13UI, f.schedina)
    End Sub

    <Fact>
    Public Sub ProvaDiStampa1PannelloUsaIlMarcatoreScelto()
        NuovoSistema(1)
        Dim f = Forms.formImpostazioniStampa
        f.Show()
        f.radioTipoSchedina1.Checked = True
        f.comboSched1Marcatore.SelectedIndex = 1
        Dim pagine = Stampa(f.PrintDocument1, Gestore(f), 390, 871)
        Assert.Equal(1, GlobalVar.Sched1Marcatore)
        ' il 50 (pX = 4, pY = 9) come rettangolo dentro il foglio
        Assert.True(Segnato(pagine(0), GlobalVar.Sched1X - 4 * GlobalVar.Sched1DistX + 1.3, GlobalVar.Sched1Y + 9 * GlobalVar.Sched1DistY + 0.8))
        f.buttonAnnulla.PerformClick()
        ' Annulla riporta il marcatore di prima
        Assert.Equal(0, GlobalVar.Sched1Marcatore)
    End Sub

    <Fact>
    Public Sub ImpostazioniOkSalvaEDefaultRipristina()
        NuovoSistema(1)
        Dim f = Forms.formImpostazioniStampa
        f.Show()
        ' una casella vuota: OK e Prova di stampa la rifiutano, le frecce la lasciano com'è
        f.textSched1X.Text = ""
        For Each b In {f.buttonOK, f.buttonProvaStampa}
            Assert.Contains("Inserire numeri validi", TextOf(WithDialogs(Sub() b.PerformClick(), Answering(DialogResult.Cancel)).First()))
        Next
        f.buttonSched1Left.PerformClick()
        Assert.True(f.Visible)
        f.textSched1X.Text = "80"
        f.comboSched5Marcatore.SelectedIndex = 1
        Assert.True(f.upDownSched5RectW.Visible)
        f.Sched5DistUp.PerformClick()
        f.comboSched1ScrittaFont.Text = "Tahoma"
        f.comboSched5ScrittaFont.Text = "Verdana"
        f.radioTipoSchedina1.Checked = True
        f.buttonOK.PerformClick()
        Inizializza.initPrintSettings()
        Assert.Equal(80.0F, GlobalVar.Sched1X)
        Assert.Equal(1, GlobalVar.Sched5Marcatore)
        Assert.Equal(3.1F, GlobalVar.Sched5DistY, 3)
        Assert.Equal("Tahoma", GlobalVar.Sched1ScrittaFont)
        ' Stampa schedine si apre sul tipo di schedina salvato
        Forms.formStampaSchedine.Show()
        Assert.True(Forms.formStampaSchedine.radioTipoSchedina1.Checked)
        Forms.formStampaSchedine.Close()

        f = Forms.formImpostazioniStampa
        f.Show()
        WithDialogs(Sub() f.buttonDefault.PerformClick(), Answering(DialogResult.Yes))
        Assert.Equal(78.3F, GlobalVar.Sched1X)
        Assert.Equal(0, f.comboSched5Marcatore.SelectedIndex)
        f.Close()
    End Sub
End Class
