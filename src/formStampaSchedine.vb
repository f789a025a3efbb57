' Prints lottery slips from the columns of sistemaCorrente, with either one column per slip or up
' to five panels per slip. buttonStampa_Click checks the requested range and copies the chosen
' printer and page settings onto PrintDocument1. It then sets the slip cursor s and the column
' cursor c and starts printing. PrintDocument1_PrintPage draws one slip per page, moves both
' cursors forward and decides whether another page follows. getIntestazioneSchedina builds the
' header text for each printed slip and for the live preview label. setTipoSched must run before
' printing, because it sets numeSched, which all range checks compare against.
Imports System.Drawing.Printing

Public Class formStampaSchedine

    ''' <summary>
    ''' Number of slips for the selected kind: colRid for one-panel slips, or colRid divided by 5
    ''' and rounded up for five-panel slips. Set only by setTipoSched.
    ''' </summary>
    Dim numeSched As Integer
    Dim costoSchedina As Single

    ''' <summary>
    ''' "1" or "5", set when printing starts. It is compared as text and also read with Val as the
    ''' number of panels per slip.
    ''' </summary>
    Dim tipoSched As String

    ''' <summary>
    ''' Font settings taken from the combos of the chosen slip kind at print time. PrintPage reads
    ''' these values rather than the combos.
    ''' </summary>
    Dim fontFamily As String
    Dim fontSize As Integer
    Dim fontBold As Boolean

    ''' <summary>
    ''' Print cursor shared across PrintPage calls: s is the 1-based slip being printed and c is the
    ''' 1-based column to print next.
    ''' </summary>
    Dim s As Integer
    Dim c As Integer
 
    Private Sub buttonStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStampa.Click
        ' Local document used only to configure PrintDialog1. Its settings are later copied to
        ' PrintDocument1, whose PrintPage event this form handles.
        Dim printDoc As New Printing.PrintDocument

        fontFamily = If(radioTipoSchedina1.Checked, comboSched1ScrittaFont.Text, comboSched5ScrittaFont.Text)

        ' The combo text is converted to Integer here, so text that is not numeric is refused first.
        If Not IsNumeric(If(radioTipoSchedina1.Checked, comboSched1ScrittaFontSize.Text, comboSched5ScrittaFontSize.Text)) Then
            MsgBox(Traduci.tradDirect("Inserire numeri validi"))
            Exit Sub
        End If
        fontSize = If(radioTipoSchedina1.Checked, comboSched1ScrittaFontSize.Text, comboSched5ScrittaFontSize.Text)

        fontBold = If(radioTipoSchedina1.Checked, checkSched1ScrittaFontBold.Checked, checkSched5ScrittaFontBold.Checked)

        'Controlli validita' parametri input
        If radioButtonPrintOne.Checked = True Then
            ' Each single-slip and interval check exits before any printing state is touched. Val
            ' reads the leading number of the text, so "3a" counts as 3.
            If TextBoxPrintOne.Text = "" Then
                MsgBox(Traduci.tradDirect("Inserire il numero della schedina che si desidera stampare!"))
                Exit Sub
            End If
            If Val(TextBoxPrintOne.Text) < 1 Or Val(TextBoxPrintOne.Text) > numeSched Then
                MsgBox(String.Format(Traduci.tradDirect("Inserire un numero schedina compreso tra {0} e {1}!"), 1, numeSched.ToString))
                Exit Sub
            End If
        End If
        If radioButtonPrintInterval.Checked = True Then
            If (TextBoxPrintIntervalFrom.Text = "") Or (TextBoxPrintIntervalTo.Text = "") Or (Val(TextBoxPrintIntervalFrom.Text) < 1 Or Val(TextBoxPrintIntervalFrom.Text) > numeSched) Or (Val(TextBoxPrintIntervalTo.Text) < 1 Or Val(TextBoxPrintIntervalTo.Text) > numeSched) Then
                MsgBox(String.Format(Traduci.tradDirect("Intervallo di stampa non valido. Deve essere compreso tra {0} e {1}!"), 1, numeSched.ToString))
                Exit Sub
            End If
            If Val(TextBoxPrintIntervalFrom.Text) > Val(TextBoxPrintIntervalTo.Text) Then
                MsgBox(Traduci.tradDirect("Intervallo di stampa non valido!"))
                Exit Sub
            End If
        End If

        tipoSched = If(radioTipoSchedina1.Checked = True, "1", "5")

        ' The printer chosen in the form is preselected when the print dialog opens.
        printDoc.DefaultPageSettings.PrinterSettings.PrinterName = comboPrinters.Text
        If radioTipoSchedina1.Checked = True Then
            printDoc.DefaultPageSettings.PaperSize = GlobalVar.paperSizeSched1
        Else
            printDoc.DefaultPageSettings.PaperSize = GlobalVar.paperSizeSched5
        End If
        ' The inner If picks which kind's orientation radio is read.
        If If(radioTipoSchedina1.Checked, radioSched1Oriz.Checked, radioSched5Oriz.Checked) Then
            printDoc.DefaultPageSettings.Landscape = True
        Else
            printDoc.DefaultPageSettings.Landscape = False
        End If
        printDoc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)

        PrintDialog1.Document = printDoc

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The user's dialog choices are copied onto PrintDocument1, the document that actually
            ' prints.
            PrintDocument1.PrinterSettings.PrinterName = PrintDialog1.Document.PrinterSettings.PrinterName
            PrintDocument1.DefaultPageSettings.PaperSize = PrintDialog1.Document.DefaultPageSettings.PaperSize
            PrintDocument1.DefaultPageSettings.Margins = PrintDialog1.Document.DefaultPageSettings.Margins
            PrintDocument1.DefaultPageSettings.Landscape = PrintDialog1.Document.DefaultPageSettings.Landscape

            ' Defaults for printing every slip: start at slip 1, column 1.
            s = 1
            c = 1
            If radioButtonPrintOne.Checked = True Then
                s = Val(TextBoxPrintOne.Text)
                ' First column of slip s. For example, five-panel slip 3 starts at 5*(3-1)+1 =
                ' column 11, and one-panel slip 3 starts at column 3.
                c = Val(tipoSched) * (s - 1) + 1
            End If
            If radioButtonPrintInterval.Checked = True Then
                s = Val(TextBoxPrintIntervalFrom.Text)
                c = Val(tipoSched) * (s - 1) + 1
            End If

            ' Print raises PrintPage once per page for as long as the handler sets HasMorePages to
            ' True.
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Set before the StampaSchedina helpers draw, so the coordinates they use are read as
        ' millimetres.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter
        Dim colore As System.Drawing.SolidBrush
        ' The combos of the chosen slip kind give the colour. Marker index 0 is "Pallino", which
        ' uses the circle colour. Colour index 0 is "Nero" and gives black. Any other index gives
        ' DimGray.
        If If(radioTipoSchedina1.Checked, comboSched1Marcatore, comboSched5Marcatore).SelectedIndex = 0 Then
            If If(radioTipoSchedina1.Checked, ComboSched1CircColor, ComboSched5CircColor).SelectedIndex = 0 Then
                colore = New System.Drawing.SolidBrush(Color.Black)
            Else
                colore = New System.Drawing.SolidBrush(Color.DimGray)
            End If
        Else
            If If(radioTipoSchedina1.Checked, ComboSched1RectColor, ComboSched5RectColor).SelectedIndex = 0 Then
                colore = New System.Drawing.SolidBrush(Color.Black)
            Else
                colore = New System.Drawing.SolidBrush(Color.DimGray)
            End If
        End If

        ' One pass per panel: once for one-panel slips, up to five times otherwise. The loop can
        ' stop early when the columns run out.
        For pan As Integer = 1 To Val(tipoSched)
            If tipoSched = "1" Then
                ' aColRid is indexed from 0 while c counts from 1, hence c - 1.
                StampaSchedina.printCol1(e, colore, fontFamily, fontSize, fontBold, sistemaCorrente.aColRid(c - 1), sistemaCorrente.aEuroNumeri)
            Else
                StampaSchedina.printCol5(e, colore, fontFamily, fontSize, fontBold, sistemaCorrente.aColRid(c - 1), sistemaCorrente.aEuroNumeri, pan)
            End If
            c = c + 1

            ' The header is printed once per slip, after its last filled panel. With 12 columns,
            ' five-panel slip 3 prints columns 11 and 12. Then c becomes 13, and the header is
            ' printed with pan = 2 so the cost covers two panels.
            If c > sistemaCorrente.colRid Or pan = Val(tipoSched) Then
                If tipoSched = "1" Then
                    StampaSchedina.printText1(e, colore, getIntestazioneSchedina(s, pan), fontFamily, fontSize, fontBold)
                Else
                    StampaSchedina.printText5(e, colore, getIntestazioneSchedina(s, pan), fontFamily, fontSize, fontBold)
                End If
            End If
            ' Running out of columns ends the job in every mode. In print-all mode this is the
            ' only way the job ends.
            If c > sistemaCorrente.colRid Then
                e.HasMorePages = False
                Return
            End If
        Next

        ' Only one slip is printed in single-slip mode.
        If radioButtonPrintOne.Checked = True Then
            e.HasMorePages = False
            Return
        End If
        If radioButtonPrintInterval.Checked = True Then
            ' In interval mode, printing stops once the slip just printed is the interval's last
            ' one.
            If s >= Val(TextBoxPrintIntervalTo.Text) Then
                e.HasMorePages = False
                Return
            End If
        End If

        ' c already points at the next slip's first column, so only s needs to move forward.
        s = s + 1

        e.HasMorePages = True
    End Sub

    ''' <summary>
    ''' Joins the checked header parts with " - ". For example, with the system name "X" and slip
    ''' numbering checked, s = 2 and numeSched = 7 give "X - 2/7". p is the number of filled panels
    ''' on the slip.
    ''' </summary>
    Private Function getIntestazioneSchedina(ByVal s As Integer, ByVal p As Integer) As String
        Dim intestazioneSchedina As String

        intestazioneSchedina = ""
        If CheckBoxNomeSistema.Checked = True Then
            intestazioneSchedina &= sistemaCorrente.nomeSistema
        End If
        If CheckBoxNumData.Checked = True Then
            ' The date is formatted in the current culture's short date format.
            intestazioneSchedina &= If(intestazioneSchedina = "", "Concorso ", " - concorso ") & formSistemaClassico.TextNumeroConcorso.Text & " del " & formSistemaClassico.DataSistema.Value.ToShortDateString
        End If

        If CheckBoxNumAnno.Checked = True Then
            intestazioneSchedina &= If(intestazioneSchedina = "", "Concorso ", " - concorso ") & formSistemaClassico.TextNumeroConcorso.Text & "/" & formSistemaClassico.DataSistema.Value.Year
        End If

        If CheckBoxNumSched.Checked = True Then
            intestazioneSchedina &= If(intestazioneSchedina = "", "", " - ") & s.ToString & "/" & numeSched.ToString
        End If

        ' For example, a five-panel slip with p = 3 shows costoColonna * 3 *
        ' getTotColEuronumeri(), while a one-panel slip shows costoColonna *
        ' getTotColEuronumeri().
        If CheckBoxCostoSchedina.Checked = True Then
            ' In five-panel mode the cost is per filled panel. p = 0 means a full slip of 5, as the
            ' preview passes. In one-panel mode the multiplier is always 1.
            intestazioneSchedina &= If(intestazioneSchedina = "", "", " - ") & Utility.formatNumber(costoColonna * If(radioTipoSchedina5.Checked = True, If(p = 0, 5, p), 1) * getTotColEuronumeri()) & "€"
        End If

        Return intestazioneSchedina
    End Function

    Private Sub formStampaSchedine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim prtr As String


        ' Print-all is the default range.
        radioButtonPrintAll.Checked = True

        ' The user cannot change the five-panel orientation; it keeps the value loaded by
        ' initSettings5.
        radioSched5Oriz.Enabled = False
        radioSched5Vert.Enabled = False

        comboPrinters.Items.Clear()
        ' Lists every installed printer by name.
        For i As Integer = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            prtr = Printing.PrinterSettings.InstalledPrinters.Item(i)
            comboPrinters.Items.Add(prtr)
        Next
        ' The combo shows PrintDocument1's printer only when that printer is the system default.
        If PrintDocument1.PrinterSettings.IsDefaultPrinter Then
            comboPrinters.Text = PrintDocument1.PrinterSettings.PrinterName
        End If

        initPrint()

    End Sub

    Private Sub initPrint()

        ' The slip kind saved in Impostazioni di stampa is preselected. Checking it raises
        ' CheckedChanged, which runs setTipoSched and sets numeSched before any validation reads it.
        If GlobalVar.tipoSched = "1" Then
            radioTipoSchedina1.Checked = True
        Else
            radioTipoSchedina5.Checked = True
        End If
        ' The controls of both slip kinds are loaded, so switching kind later shows settings that
        ' are already filled in.
        initSettings1()
        initSettings5()
    End Sub

    ''' <summary>
    ''' Loads the saved one-panel settings into its controls. Any exception, such as a saved index
    ''' outside the two combo items, is shown in a message box. The remaining steps of the method
    ''' are then skipped.
    ''' </summary>
    Private Sub initSettings1()
        Try

            If Sched1Landscape = True Then
                radioSched1Oriz.Checked = True
            Else
                radioSched1Vert.Checked = True
            End If

            Dim iFC1 As New System.Drawing.Text.InstalledFontCollection

            comboSched1ScrittaFont.Items.Clear()
            ' The loop variable has the same name as the fontFamily field and hides it, so the
            ' field is not changed here.
            For Each fontFamily As System.Drawing.FontFamily In iFC1.Families
                comboSched1ScrittaFont.Items.Add(fontFamily.Name)
            Next
            comboSched1ScrittaFont.Text = Sched1ScrittaFont
            comboSched1ScrittaFontSize.Text = Sched1ScrittaFontSize.ToString
            checkSched1ScrittaFontBold.Checked = If(Sched1ScrittaFontBold, True, False)

            comboSched1Marcatore.Items.Clear()
            ' Items are inserted at fixed positions because PrintPage tests SelectedIndex = 0 for
            ' the circle marker and for black.
            comboSched1Marcatore.Items.Insert(0, Traduci.tradDirect("Pallino"))
            comboSched1Marcatore.Items.Insert(1, Traduci.tradDirect("Rettangolo"))
            comboSched1Marcatore.SelectedIndex = CInt(Sched1Marcatore)

            ComboSched1CircColor.Items.Clear()
            ComboSched1CircColor.Items.Insert(0, Traduci.tradDirect("Nero"))
            ComboSched1CircColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
            ComboSched1CircColor.SelectedIndex = CInt(Sched1CircColor)

            ComboSched1RectColor.Items.Clear()
            ComboSched1RectColor.Items.Insert(0, Traduci.tradDirect("Nero"))
            ComboSched1RectColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
            ComboSched1RectColor.SelectedIndex = CInt(Sched1RectColor)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does for the five-panel controls what initSettings1 does for the one-panel ones, with the
    ''' same error handling.
    ''' </summary>
    Private Sub initSettings5()

        Try

            If Sched5Landscape = True Then
                radioSched5Oriz.Checked = True
            Else
                radioSched5Vert.Checked = True
            End If

            Dim iFC1 As New System.Drawing.Text.InstalledFontCollection

            comboSched5ScrittaFont.Items.Clear()
            For Each fontFamily As System.Drawing.FontFamily In iFC1.Families
                comboSched5ScrittaFont.Items.Add(fontFamily.Name)
            Next
            comboSched5ScrittaFont.Text = Sched5ScrittaFont
            comboSched5ScrittaFontSize.Text = Sched5ScrittaFontSize.ToString
            checkSched5ScrittaFontBold.Checked = If(Sched5ScrittaFontBold, True, False)

            comboSched5Marcatore.Items.Clear()
            comboSched5Marcatore.Items.Insert(0, Traduci.tradDirect("Pallino"))
            comboSched5Marcatore.Items.Insert(1, Traduci.tradDirect("Rettangolo"))
            comboSched5Marcatore.SelectedIndex = CInt(Sched5Marcatore)

            ComboSched5CircColor.Items.Clear()
            ComboSched5CircColor.Items.Insert(0, Traduci.tradDirect("Nero"))
            ComboSched5CircColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
            ComboSched5CircColor.SelectedIndex = CInt(Sched5CircColor)

            ComboSched5RectColor.Items.Clear()
            ComboSched5RectColor.Items.Insert(0, Traduci.tradDirect("Nero"))
            ComboSched5RectColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
            ComboSched5RectColor.SelectedIndex = CInt(Sched5RectColor)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The parameter hides the tipoSched field, so the field is not set here; only
    ''' buttonStampa_Click sets it. Any value other than "1" or "5" leaves numeSched and the panels
    ''' unchanged.
    ''' </summary>
    Private Sub setTipoSched(ByVal tipoSched As String)

        If tipoSched = "1" Then
            numeSched = sistemaCorrente.colRid
            imgSched1.Visible = True
            imgSched5.Visible = False
            groupBoxSched1FormatScritta.Visible = True
            groupBoxSched1Landscape.Visible = True
            groupBoxSched1MarcStyle.Visible = True

            groupBoxSched5FormatScritta.Visible = False
            groupBoxSched5Landscape.Visible = False
            groupBoxSched5MarcStyle.Visible = False

        ElseIf tipoSched = "5" Then
            ' For example, 12 columns give Ceiling(12 / 5) = 3 slips.
            numeSched = Math.Ceiling(sistemaCorrente.colRid / 5)
            imgSched5.Visible = True
            imgSched1.Visible = False
            groupBoxSched5FormatScritta.Visible = True
            groupBoxSched5Landscape.Visible = True
            groupBoxSched5MarcStyle.Visible = True

            groupBoxSched1FormatScritta.Visible = False
            groupBoxSched1Landscape.Visible = False
            groupBoxSched1MarcStyle.Visible = False
        End If

        ' The print-all option shows the current slip count.
        radioButtonPrintAll.Text = Traduci.tradDirect("Tutte le schedine") & " (" & Trim(Str(numeSched)) & ")"


        ' The preview is refreshed because the slip kind changes the cost part of the header.
        previewIntestazioneSchedina()

    End Sub

    Private Sub previewIntestazioneSchedina()
        ' 0 is read by getIntestazioneSchedina as a full five-panel slip.
        LabelPreviewIntestazioneSchedina.Text = getIntestazioneSchedina(1, 0)
    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when this radio is checked and when it is cleared.
    ''' </summary>
    Private Sub radioTipoSchedina5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTipoSchedina5.CheckedChanged
        setTipoSched("5")
    End Sub

    ''' <summary>
    ''' Cancel and OK both close the form by disposing it; neither saves anything.
    ''' </summary>
    Private Sub buttonAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonAnnulla.Click
        Me.Dispose()
    End Sub

    Private Sub radioTipoSchedina1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTipoSchedina1.CheckedChanged
        setTipoSched("1")
    End Sub

    Private Sub buttonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOK.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each header checkbox refreshes the preview label.
    ''' </summary>
    Private Sub CheckBoxNumAnno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNumAnno.CheckedChanged
        Call previewIntestazioneSchedina()
    End Sub

    Private Sub CheckBoxNumData_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNumData.CheckedChanged
        Call previewIntestazioneSchedina()
    End Sub

    Private Sub CheckBoxNomeSistema_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNomeSistema.CheckedChanged
        Call previewIntestazioneSchedina()
    End Sub

    Private Sub CheckBoxNumSched_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNumSched.CheckedChanged
        Call previewIntestazioneSchedina()
    End Sub

    Private Sub CheckBoxCostoSchedina_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCostoSchedina.CheckedChanged
        Call previewIntestazioneSchedina()
    End Sub

    ''' <summary>
    ''' Typing in a range box selects its matching range option, so the checks in buttonStampa_Click
    ''' apply to what was typed.
    ''' </summary>
    Private Sub TextBoxPrintOne_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPrintOne.GotFocus
        radioButtonPrintOne.Checked = True
    End Sub

    Private Sub TextBoxPrintIntervalFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPrintIntervalFrom.GotFocus
        radioButtonPrintInterval.Checked = True
    End Sub

    Private Sub TextBoxPrintIntervalTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPrintIntervalTo.GotFocus
        radioButtonPrintInterval.Checked = True
    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PopupEventArgs)

    End Sub
End Class
