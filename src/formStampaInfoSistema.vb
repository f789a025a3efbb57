' Prints the system held in sistemaCorrente in one of three layouts, chosen by radio buttons: a
' full information sheet, a presentation of the share count, or a single share slip.
' ButtonStampa_Click collects printer and copy settings through a temporary PrintDocument shown in
' the print dialog. It then copies them onto PrintDocument1, resets the paging fields and starts
' printing. Each PrintPage event calls stampaHeader and, on the first page of the information
' layout, the optional conditions and odds sections, then stampaColonne. All sections share the
' vertical cursor actualY, so each starts where the previous one stopped, and stampaColonne stores
' where to resume when a page fills.
Imports Eurojackpot_3000.Utility

Imports System.Drawing.Printing

Public Class formStampaInfoSistema
    ''' <summary>
    ''' All text is drawn in Tahoma. Chosen numbers use the 12-point bold font and the others the
    ''' 10-point bold one, so a chosen number stands out on the printed grid.
    ''' </summary>
    Public fontStd As Font = New Font("Tahoma", 10, FontStyle.Regular)
    Public fontBold As Font = New Font("Tahoma", 10, FontStyle.Bold)
    Public fontTitolo As Font = New Font("Tahoma", 30, FontStyle.Regular)
    Public fontData As Font = New Font("Tahoma", 12, FontStyle.Regular)
    Public fontUrl As Font = New Font("Tahoma", 10, FontStyle.Regular)
    Public fontNumeri As Font = New Font("Tahoma", 10, FontStyle.Bold)
    Public fontNumeriSel As Font = New Font("Tahoma", 12, FontStyle.Bold)
    Public fontQuote As Font = New Font("Tahoma", 20, FontStyle.Bold)
    ''' <summary>
    ''' Paging state kept between PrintPage events. actualColRid is the index of the next reduced
    ''' column to print, actualPage decides whether the first-page sections are drawn, and schedina
    ''' numbers the five-column blocks across pages. ButtonStampa_Click resets all of them before
    ''' each print.
    ''' </summary>
    Public actualColRid As UInt32 = 0
    Public actualPage As UInt32 = 1
    Public schedina As UInt32 = 1
    ''' <summary>
    ''' The shared vertical cursor in page units. Every drawing routine starts at it and leaves it
    ''' below what it drew.
    ''' </summary>
    Public actualY As Single = 0
    ''' <summary>
    ''' numberStartY and numberEndY let the header draw two grids side by side: the euro-number grid
    ''' restarts at numberStartY, then the cursor jumps to numberEndY below the taller main grid.
    ''' condStartY plays the same role for the two columns of conditions.
    ''' </summary>
    Public numberStartY As Single
    Public numberEndY As Single
    Public condStartY As Single
    Private Sub formStampaInfoSistema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lists every installed printer so the user can pick one; the chosen name is later handed
        ' to the print dialog.
        comboPrinters.Items.Clear()
        'declare a printer
        Dim cont As Integer
        Dim i As Integer
        For cont = 0 To PrinterSettings.InstalledPrinters.Count - 1
            Dim sPrinter As String = PrinterSettings.InstalledPrinters(cont)
            comboPrinters.Items.Add(sPrinter)
        Next

        ' PrintDocument1 starts on the system default printer, so its name is preselected in the
        ' list when that is indeed the default.
        If (PrintDocument1.PrinterSettings.IsDefaultPrinter) Then
            comboPrinters.Text = PrintDocument1.PrinterSettings.PrinterName
        End If

        ' The odds section is offered, and ticked, only when at least one of the first six odds
        ' values is positive; otherwise it stays unticked and greyed.
        CheckBoxProbabilita.Enabled = False
        CheckBoxProbabilita.Checked = False
        For i = 0 To 5
            If sistemaCorrente.Probabilità_Vincita(i) > 0 Then
                CheckBoxProbabilita.Enabled = True
                CheckBoxProbabilita.Checked = True
                Exit For
            End If
        Next
    End Sub

    Private Sub ButtonStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStampa.Click
        ' A fresh document carries the user's choices into the print dialog. PrintDocument1, whose
        ' PrintPage handler draws the pages, takes the settings from the dialog afterwards.
        Dim PrintDocument2 As PrintDocument = New PrintDocument

        PrintDocument2.DefaultPageSettings.PrinterSettings.PrinterName = comboPrinters.Text
        PrintDocument2.DefaultPageSettings.Landscape = False
        ' Zero margins and portrait orientation are only starting values; what the user sets in
        ' the dialog is what gets copied.
        PrintDocument2.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)

        PrintDocument2.DefaultPageSettings.Color = True

        If RadioButtonUnaCopia.Checked = True Then
            PrintDocument2.DefaultPageSettings.PrinterSettings.Copies = 1
        Else
            ' TextBox1 holds at most two characters, so the count is 1 to 99; other text is refused.
            If Not IsNumeric(TextBox1.Text) OrElse Val(TextBox1.Text) < 1 Then
                MsgBox(tradDirect("Inserire numeri validi"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            PrintDocument2.DefaultPageSettings.PrinterSettings.Copies = CShort(TextBox1.Text)
        End If
        ' This is the name the print queue shows for the job.
        PrintDocument2.DocumentName = sistemaCorrente.nomeSistema + ".txt"
        PrintDialog1.Document = PrintDocument2

        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The dialog's choices are copied onto PrintDocument1 because only that document is
            ' wired to PrintDocument1_PrintPage.
            PrintDocument1.PrinterSettings.PrinterName = PrintDialog1.Document.PrinterSettings.PrinterName
            PrintDocument1.DefaultPageSettings.Margins = PrintDialog1.Document.DefaultPageSettings.Margins
            PrintDocument1.DefaultPageSettings.Landscape = PrintDialog1.Document.DefaultPageSettings.Landscape
            PrintDocument1.DefaultPageSettings.PrinterSettings.Copies = PrintDocument2.DefaultPageSettings.PrinterSettings.Copies
            PrintDocument1.DefaultPageSettings.Color = PrintDocument2.DefaultPageSettings.Color
            ' The paging fields survive from any earlier print. Without this reset, a second print
            ' would resume at the last saved column and keep numbering slips from where the
            ' previous run stopped.
            schedina = 1
            actualColRid = 0
            actualPage = 1
            actualY = 0
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Called once per printed page. Only the information layout can span pages: page one gets
    ''' header, conditions and odds, and every page gets the columns, which set HasMorePages when
    ''' they run out of room. The other two layouts never set HasMorePages, so they end after one
    ''' page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim centerStringFormat As StringFormat
        Dim msgQuote As String
        Dim msgCostoQuota As String

        If radioButtonInfo.Checked = True Then
            ' Later pages skip straight to the columns, starting from the actualY of 20 that
            ' stampaColonne set when it asked for the new page.
            If actualPage = 1 Then

                stampaHeader(sender, e)

                If CheckBoxCondizionamenti.Checked = True Then
                    stampaCondizionamenti(sender, e)
                End If

                If CheckBoxProbabilita.Checked Then
                    stampaProbabilità(sender, e)
                End If
            End If

            If CheckBoxColonne.Checked = True Then
                stampaColonne(sender, e)
            End If
        End If

        ' Presentation layout: after the header come a title, a rule and one large centred line
        ' giving the number of shares and the price of each.
        If radioButtonPresentazione.Checked = True Then
            msgQuote = ""
            stampaHeader(sender, e)
            actualY = (actualY + 20)
            e.Graphics.DrawString(tradDirect("Quote"), fontBold, Brushes.SteelBlue, 20, actualY)
            actualY = actualY + 20
            e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 800, actualY)
            actualY = actualY + 20
            ' One share gets the singular label and the full cost. Otherwise the cost is divided
            ' evenly: a cost of 120 over 4 shares prints 4, the plural label and the formatted
            ' value of 30.
            If sistemaCorrente.numeroQuote = 1 Then
                msgQuote = Utility.formatNumber(sistemaCorrente.costoSistema) + " " + Chr(128)
                msgQuote = CStr(sistemaCorrente.numeroQuote) + " " + tradDirect("Quota") + ": " + msgQuote
            Else
                msgQuote = Utility.formatNumber(sistemaCorrente.costoSistema / sistemaCorrente.numeroQuote) + " " + Chr(128)
                msgQuote = CStr(sistemaCorrente.numeroQuote) + " " + tradDirect("Quote") + ": " + msgQuote
            End If
            ' Centring both ways inside an 800 by 100 box that starts at actualY places the line
            ' in the middle of that band, whatever its length.
            centerStringFormat = New StringFormat
            centerStringFormat.Alignment = StringAlignment.Center
            centerStringFormat.LineAlignment = StringAlignment.Center
            e.Graphics.DrawString(msgQuote, fontQuote, Brushes.SteelBlue, New Rectangle(20, CInt(actualY), 800, 100), centerStringFormat)

        End If

        ' Share-slip layout: it matches the presentation layout, but the line always names one
        ' share out of numeroQuote, such as 1/4 for four shares, with the per-share cost even when
        ' there is only one share.
        If radioButtonQuote.Checked = True Then
            msgCostoQuota = ""
            stampaHeader(sender, e)
            actualY = (actualY + 20)
            e.Graphics.DrawString(tradDirect("Quote"), fontBold, Brushes.SteelBlue, 20, actualY)
            actualY = actualY + 20
            e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 800, actualY)
            actualY = actualY + 20
            msgCostoQuota = Utility.formatNumber(sistemaCorrente.costoSistema / sistemaCorrente.numeroQuote) + " " + Chr(128)
            msgCostoQuota = tradDirect("Quota") + " 1/" + CStr(sistemaCorrente.numeroQuote) + " : " + msgCostoQuota
            centerStringFormat = New StringFormat
            centerStringFormat.Alignment = StringAlignment.Center
            centerStringFormat.LineAlignment = StringAlignment.Center
            e.Graphics.DrawString(msgCostoQuota, fontQuote, Brushes.SteelBlue, New Rectangle(20, CInt(actualY), 800, 100), centerStringFormat)
        End If

    End Sub

    ''' <summary>
    ''' Resets actualY to 20, then draws the logo, the optional draw number and date, the system
    ''' figures and the grids of chosen numbers. Tracing the cursor: the rule lies at 115, the six
    ''' info lines start at 145, the grid title is at 285, the five grid rows end at 455, and the
    ''' routine returns with actualY at 475.
    ''' </summary>
    Public Sub stampaHeader(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim i As Integer
        Dim j As Integer

        actualY = 20
        e.Graphics.DrawImage(My.Resources.logo_eurojackpot, 20, actualY, 330, 85)
        e.Graphics.DrawString("www.sistemistampa.example", fontUrl, Brushes.SteelBlue, 80, 92)

        actualY = actualY + 70
        If CheckBoxConcorso.Checked Then
            ' The number and date come straight from the text boxes of formSistemaClassico, so
            ' they print exactly as typed there.
            e.Graphics.DrawString(tradDirect("Concorso") + " " + formSistemaClassico.TextNumeroConcorso.Text + " " + tradDirect("del") + " " + formSistemaClassico.DataSistema.Text, fontData, Brushes.SteelBlue, 575, actualY)
        End If
        actualY = actualY + 25
        e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 800, actualY)
        actualY = actualY + 30

        'INFORMAZIONI SISTEMA
        e.Graphics.DrawString(tradDirect("Nome sistema") + ": " + sistemaCorrente.nomeSistema, fontStd, Brushes.Black, 20, actualY)
        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Colonne integrali") + ": " + sistemaCorrente.colInt.ToString(), fontStd, Brushes.Black, 20, actualY)
        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Colonne condizionate") + ": " + sistemaCorrente.colCond.ToString(), fontStd, Brushes.Black, 20, actualY)
        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Colonne ridotte") + ": " + sistemaCorrente.colRid.ToString(), fontStd, Brushes.Black, 20, actualY)
        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Garanzia") + ": " + sistemaCorrente.garanzia.ToString(), fontStd, Brushes.Black, 20, actualY)
        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Costo sistema") + ": " + Utility.formatNumber(sistemaCorrente.costoSistema) + " " + Chr(128), fontStd, Brushes.Black, 20, actualY)
        actualY = actualY + 40

        ' Remembered so the euro-number grid on the right starts level with this grid.
        numberStartY = actualY

        'NUMERI SELEZIONATI
        e.Graphics.DrawString(tradDirect("Numeri selezionati"), fontBold, Brushes.SteelBlue, 20, actualY)
        actualY = actualY + 20
        e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 390, actualY)

        ' num runs from 1 to 50 over five rows of ten, so aNumeri is read at indexes 1 to 50, with
        ' each number 30 units right of the last from x 45. Chosen numbers use the larger font,
        ' drawn 3 units higher so both sizes sit on about the same line.
        Dim num As Integer = 1
        For j = 1 To 5
            Dim colX As Integer = 20
            For i = 1 To 10
                If sistemaCorrente.aNumeri(num) = True Then
                    e.Graphics.DrawString(num.ToString(), fontNumeriSel, Brushes.Black, colX + 25, actualY + 17)
                Else
                    e.Graphics.DrawString(num.ToString(), fontNumeri, Brushes.Gray, colX + 25, actualY + 20)
                End If
                num = num + 1
                colX = colX + 30
            Next
            actualY = actualY + 30
        Next

        numberEndY = actualY

        actualY = numberStartY
        'EURONUMERI SELEZIONATI
        e.Graphics.DrawString(tradDirect("Euronumeri selezionati"), fontBold, Brushes.SteelBlue, 410, actualY)
        actualY = actualY + 20
        e.Graphics.DrawLine(Pens.SteelBlue, 410, actualY, 800, actualY)
        ' A single row of eight euro numbers, indexes 1 to 8 of aEuroNumeri, starting at x 435.
        num = 1
        Dim colX2 As Integer = 410
        For j = 1 To 8
            If sistemaCorrente.aEuroNumeri(num) = True Then
                e.Graphics.DrawString(num.ToString(), fontNumeriSel, Brushes.Black, colX2 + 25, actualY + 17)
            Else
                e.Graphics.DrawString(num.ToString(), fontNumeri, Brushes.Gray, colX2 + 25, actualY + 20)
            End If
            num = num + 1
            colX2 = colX2 + 30
        Next

        ' The main grid is taller, so continuing from numberEndY clears both grids.
        actualY = numberEndY
        actualY = actualY + 20

    End Sub

    ''' <summary>
    ''' Draws the filters in two columns, five at x 40 and six at x 400, with rows 25 units apart; a
    ''' filter that is off shows only a grey label. For all but Fisse, each allowed value i is drawn
    ''' at its own slot, marginx + 150 + i * 20, so gaps show the values left out: PariAmmessi(3)
    ''' set puts 3 at x 250.
    ''' </summary>
    Public Sub stampaCondizionamenti(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim marginx As Integer = 20
        Dim i As Integer
        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Condizionamenti"), fontBold, Brushes.SteelBlue, 20, actualY)
        actualY = actualY + 20
        e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 800, actualY)
        actualY = actualY + 20
        condStartY = actualY
        marginx = 40
        If sistemaCorrente.Fisse Then
            e.Graphics.DrawString(tradDirect("Fisse"), fontNumeri, Brushes.Black, marginx, actualY)
            Dim margine As Integer = 0
            ' Fixed numbers are packed instead. Each one found among indexes 0 to 50 takes the
            ' next 20-unit slot, so a set of 7, 12 and 30 prints at x 190, 210 and 230.
            For i = 0 To 50

                If sistemaCorrente.Numeri_Fisse(i) = True Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + margine, actualY)
                    margine = margine + 20
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Fisse"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If
        actualY = actualY + 25

        If sistemaCorrente.Somma Then
            e.Graphics.DrawString(tradDirect("Somma"), fontNumeri, Brushes.Black, marginx, actualY)
            e.Graphics.DrawString(sistemaCorrente.SommaMin & " -> " & sistemaCorrente.SommaMax, fontNumeri, Brushes.Black, marginx + 150, actualY)
        Else
            e.Graphics.DrawString(tradDirect("Somma"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25

        If sistemaCorrente.Pari Then
            e.Graphics.DrawString(tradDirect("Pari"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.PariAmmessi.Length - 1
                If sistemaCorrente.PariAmmessi(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Pari"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25

        If sistemaCorrente.Consecutivi Then
            e.Graphics.DrawString(tradDirect("Consecutivi"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.ConsecutiviAmmessi.Length - 1
                If sistemaCorrente.ConsecutiviAmmessi(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next

        Else
            e.Graphics.DrawString(tradDirect("Consecutivi"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25

        If sistemaCorrente.Simmetrie Then
            e.Graphics.DrawString(tradDirect("Simmetrie"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.SimmetrieAmmesse.Length - 1
                If sistemaCorrente.SimmetrieAmmesse(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Simmetrie"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        ' The right column restarts at condStartY. With six rows it is the longer column, so the
        ' final cursor, condStartY + 145, lies below both columns.
        marginx = 400
        actualY = condStartY

        If sistemaCorrente.Paralleli Then
            e.Graphics.DrawString(tradDirect("Paralleli"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.ParalleliAmmessi.Length - 1
                If sistemaCorrente.ParalleliAmmessi(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Paralleli"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25
        If sistemaCorrente.Gemelli Then
            e.Graphics.DrawString(tradDirect("Gemelli"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.GemelliAmmessi.Length - 1
                If sistemaCorrente.GemelliAmmessi(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Gemelli"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25
        If sistemaCorrente.Decine Then
            e.Graphics.DrawString(tradDirect("Decine"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.DecineAmmesse.Length - 1
                If sistemaCorrente.DecineAmmesse(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Decine"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25
        If sistemaCorrente.Complementari Then
            e.Graphics.DrawString(tradDirect("Complementari"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.ComplementariAmmessi.Length - 1
                If sistemaCorrente.ComplementariAmmessi(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Complementari"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25
        If sistemaCorrente.Vertibili Then
            e.Graphics.DrawString(tradDirect("Vertibili"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.VertibiliAmmessi.Length - 1
                If sistemaCorrente.VertibiliAmmessi(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Vertibili"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 25
        If sistemaCorrente.Cadenze Then
            e.Graphics.DrawString(tradDirect("Cadenze"), fontNumeri, Brushes.Black, marginx, actualY)
            For i = 0 To sistemaCorrente.CadenzeAmmesse.Length - 1
                If sistemaCorrente.CadenzeAmmesse(i) Then
                    e.Graphics.DrawString(CStr(i), fontNumeri, Brushes.Black, marginx + 150 + (i * 20), actualY)
                End If
            Next
        Else
            e.Graphics.DrawString(tradDirect("Cadenze"), fontNumeri, Brushes.Gray, marginx, actualY)
        End If

        actualY = actualY + 20


    End Sub

    ''' <summary>
    ''' Prints one row for each entry of Probabilità_Vincita: its index, and the entry as a
    ''' percentage of the conditioned columns rounded to two places. An entry of 30 with colCond at
    ''' 1200 prints 2.5%.
    ''' </summary>
    Public Sub stampaProbabilità(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim marginx As Integer = 20
        Dim j As Integer
        Dim perc As String

        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Prospetto vincite"), fontBold, Brushes.SteelBlue, 20, actualY)
        actualY = actualY + 20
        e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 800, actualY)
        marginx = 40

        For j = 0 To sistemaCorrente.Probabilità_Vincita.Length - 1
            actualY = actualY + 20
            e.Graphics.DrawString(CStr(j), fontNumeri, Brushes.Black, marginx, actualY)
            perc = Math.Round(((sistemaCorrente.Probabilità_Vincita(j) * 100) / (sistemaCorrente.colCond)), 2).ToString() + "%"
            e.Graphics.DrawString(perc, fontNumeri, Brushes.Black, marginx + 75, actualY)
        Next

        actualY = actualY + 20
    End Sub

    ''' <summary>
    ''' Prints reduced columns from actualColRid onward in blocks of five, each titled with the
    ''' running slip number. A block fills the left side at x 40, then its partner fills the right
    ''' side at x 410, level with it. After each right-hand block the page is checked; if it is
    ''' full, the routine records where to resume and asks for another page.
    ''' </summary>
    Public Sub stampaColonne(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim numEuroNumeriSel As String = ""
        Dim marginx As Integer
        Dim marginy As UInt32
        Dim i As UInt32
        Dim colonnePerSchedina As UInt32 = 5

        actualY = actualY + 20

        e.Graphics.DrawString(tradDirect("Colonne"), fontBold, Brushes.SteelBlue, 20, actualY)
        actualY = actualY + 20
        e.Graphics.DrawLine(Pens.SteelBlue, 20, actualY, 800, actualY)

        ' Builds the chosen euro numbers once, as text like 2 - 7, to append to every column; the
        ' Substring call drops the trailing separator.
        For j As Integer = 0 To 8
            If sistemaCorrente.aEuroNumeri(j) = True Then
                numEuroNumeriSel = numEuroNumeriSel & j & " - "
            End If
        Next
        numEuroNumeriSel = numEuroNumeriSel.Substring(0, numEuroNumeriSel.Length - 3)

        marginx = 40
        For i = actualColRid To sistemaCorrente.colRid - 1
            ' Each reduced column is read at positions 0 to 4.
            Dim str As String = sistemaCorrente.aColRid(i)(0) & " - " & sistemaCorrente.aColRid(i)(1) & " - " & sistemaCorrente.aColRid(i)(2) & " - " & sistemaCorrente.aColRid(i)(3) & " - " & sistemaCorrente.aColRid(i)(4) & "   " & numEuroNumeriSel

            ' colonnePerSchedina is fixed at 5, so this fires at i = 0, 5, 10 and so on. The
            ' height before the title is saved in marginy so the partner block can start at the
            ' same height.
            If (colonnePerSchedina = 5 And i Mod colonnePerSchedina = 0) Then
                marginy = CUInt(actualY)
                actualY = actualY + 20
                e.Graphics.DrawString(tradDirect("Schedina") & " " & schedina, fontBold, Brushes.SteelBlue, marginx, actualY)
                schedina = schedina + 1
            End If
            actualY = actualY + 20
            e.Graphics.DrawString(str, fontNumeri, Brushes.Black, marginx, actualY)

            ' After the fifth column of a block (i = 4, 9 and so on), a left block is followed by
            ' a right block at the saved height, while a finished right block leads to the page
            ' check.
            If (colonnePerSchedina = 5 And ((i + 1) Mod colonnePerSchedina) = 0) Then
                If marginx = 40 Then
                    marginx = 410
                    actualY = marginy
                Else
                    ' The page counts as full when the cursor, plus the bottom margin and 140
                    ' units of room, reaches the paper height. With a height of 1169 and a margin
                    ' of 100, the break comes once actualY reaches 929. The next column index is
                    ' then stored and actualY reset, so the next PrintPage call resumes here
                    ' without the first-page sections.
                    If actualY + PrintDocument1.PrinterSettings.DefaultPageSettings.Margins.Bottom + 140 >= PrintDocument1.PrinterSettings.DefaultPageSettings.PaperSize.Height Then
                        e.HasMorePages = True
                        actualPage = actualPage + 1
                        actualColRid = i + 1
                        actualY = 20
                        Exit For
                    Else
                        marginx = 40
                        ' Leaves a 20-unit gap before the next pair of blocks on the same page.
                        actualY = actualY + 20
                        e.HasMorePages = False
                    End If
                End If
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Both the OK and cancel buttons close the form by disposing it.
    ''' </summary>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Dispose()
    End Sub

    Private Sub ButtonAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnulla.Click
        Dispose()
    End Sub

    ''' <summary>
    ''' Only the information layout uses these checkboxes, so they are enabled here and greyed by
    ''' the other two radio buttons.
    ''' </summary>
    Private Sub radioButtonInfo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButtonInfo.CheckedChanged

        CheckBoxColonne.Enabled = True
        CheckBoxCondizionamenti.Enabled = True
        ' As at Load: the odds can be printed only when the system has some.
        CheckBoxProbabilita.Enabled = sistemaCorrente.Probabilità_Vincita.Any(Function(p) p > 0)


    End Sub

    ''' <summary>
    ''' The presentation and share layouts print only the header and one share line, so the section
    ''' checkboxes have no effect and are greyed; their ticks are left as they were.
    ''' </summary>
    Private Sub radioButtonPresentazione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButtonPresentazione.CheckedChanged

        CheckBoxColonne.Enabled = False
        CheckBoxCondizionamenti.Enabled = False
        CheckBoxProbabilita.Enabled = False

    End Sub

    ''' <summary>
    ''' Greys the checkboxes for the same reason as the presentation layout.
    ''' </summary>
    Private Sub radioButtonQuote_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButtonQuote.CheckedChanged

        CheckBoxColonne.Enabled = False
        CheckBoxCondizionamenti.Enabled = False
        CheckBoxProbabilita.Enabled = False

    End Sub
End Class
