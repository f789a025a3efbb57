' Lets the user calibrate where two slip layouts, type "1" and type "5", are printed, by editing
' positions, marker shape, colour and caption font, and running test prints until the output lines
' up. Load fills the controls from the GlobalVar settings. The radio and combo handlers switch
' which group boxes and size controls are visible, and the arrow buttons nudge the numeric text
' boxes by 0.1. A test print copies the on-screen values into GlobalVar before drawing, so
' afterwards GlobalVar holds the tried values. FormClosing copies the *_local values back unless
' confirmPrintSettings is True, and the two slip types run through parallel copies of the same
' code that need matching changes.
Imports System.Drawing.Printing

Partial Public Class formImpostazioniStampa
    Inherits formMaster


    ''' <summary>
    ''' Runs on every close, including Cancel and the window's X button. While confirmPrintSettings
    ''' is still False, as Load leaves it, every value that printSched1 or printSched5 writes into
    ''' GlobalVar is put back from its *_local field, so trial values do not outlive the form.
    ''' </summary>
    Private Sub formImpostazioniStampa_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not confirmPrintSettings Then
            'Reset configuration to old values if user exit with X instead to confirm button
            GlobalVar.Sched1X = Sched1X_local
            GlobalVar.Sched1Y = Sched1Y_local
            GlobalVar.Sched1DistX = Sched1DistX_local
            GlobalVar.Sched1DistY = Sched1DistY_local
            GlobalVar.Sched1Marcatore = Sched1Marcatore_local
            GlobalVar.Sched1CircColor = Sched1CircColor_local
            GlobalVar.Sched1RectColor = Sched1RectColor_local
            GlobalVar.Sched1RectW = Sched1RectW_local
            GlobalVar.Sched1RectH = Sched1REctH_local
            GlobalVar.Sched1CircW = Sched1CircW_local
            GlobalVar.Sched1CircH = Sched1circH_local
            GlobalVar.Sched1ScrittaX = Sched1ScrittaX_local
            GlobalVar.Sched1ScrittaY = Sched1ScrittaY_local
            GlobalVar.Sched1ScrittaFont = Sched1ScrittaFont_local
            ' The stored font size passes through CInt, which rounds any fraction to the nearest
            ' integer, with halves going to the even number, for example 10.5 becomes 10.
            GlobalVar.Sched1ScrittaFontSize = CInt(Sched1ScrittaFontSize_local)
            GlobalVar.Sched1ScrittaFontBold = Sched1ScrittaFontBold_local

            ' The type 5 block mirrors the type 1 block field for field, so a field added on one
            ' side needs the same line on the other.
            GlobalVar.Sched5X = Sched5X_local
            GlobalVar.Sched5Y = Sched5Y_local
            GlobalVar.Sched5DistX = Sched5DistX_local
            GlobalVar.Sched5DistY = Sched5DistY_local
            GlobalVar.Sched5Marcatore = Sched5Marcatore_local
            GlobalVar.Sched5CircColor = Sched5CircColor_local
            GlobalVar.Sched5RectColor = Sched5RectColor_local
            GlobalVar.Sched5RectW = Sched5RectW_local
            GlobalVar.Sched5RectH = Sched5REctH_local
            GlobalVar.Sched5CircW = Sched5CircW_local
            GlobalVar.Sched5CircH = Sched5circH_local
            GlobalVar.Sched5ScrittaX = Sched5ScrittaX_local
            GlobalVar.Sched5ScrittaY = Sched5ScrittaY_local
            GlobalVar.Sched5ScrittaFont = Sched5ScrittaFont_local
            GlobalVar.Sched5ScrittaFontSize = CInt(Sched5ScrittaFontSize_local)
            GlobalVar.Sched5ScrittaFontBold = Sched5ScrittaFontBold_local
        End If
    End Sub


    '*************************************************************
    'Name:          formImpostazioniStampa_Load
    'Description:   carico impostazioni stampa
    'Parameters:    standard .Net Form Load
    'Return:        -
    '*************************************************************
    Private Sub formImpostazioniStampa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Receives each installed printer name in turn; PrinterSettings.InstalledPrinters yields
        ' plain strings.
        Dim printer As String

        ' The help labels are built from Italian source strings passed through Traduci.tradDirect,
        ' with a blank line between paragraphs made by two NewLine characters.
        labelPrintHelp1.Text = Traduci.tradDirect("Eseguite la prima prova di stampa introducendo la schedina come da immagine.")
        labelPrintHelp2.Text = Traduci.tradDirect("Aggiustate i valori che indicano la posizione del primo numero e della scritta e rieseguite una prova di stampa. Ripetete fino ad ottenere una stampa centrata.") + ControlChars.NewLine + ControlChars.NewLine
        labelPrintHelp2.Text = labelPrintHelp2.Text + Traduci.tradDirect("IMPORTANTE: se la vostra stampante ha l'introduzione delle schedine al centro (e non ha destra, come nella foto) è necessario spostare il valore orizzontale del primo numero e della srcitta di circa 55mm.") + ControlChars.NewLine + ControlChars.NewLine
        labelPrintHelp2.Text = labelPrintHelp2.Text + Traduci.tradDirect("Una volta trovati i valori corretti, premere OK per confermare.")

        ' Reset on each load so that FormClosing restores the saved values; only setting this
        ' field to True before closing keeps the trial values.
        confirmPrintSettings = False

        'get installaed printers and fill combo
        comboPrinters.Items.Clear()
        ' The list is cleared first, so reopening the form does not duplicate entries.
        For Each printer In PrinterSettings.InstalledPrinters
            comboPrinters.Items.Add(printer)
        Next

        'default printer is default in the combo
        If PrintDocument1.PrinterSettings.IsDefaultPrinter Then comboPrinters.Text = PrintDocument1.PrinterSettings.PrinterName

        ' Runs after the combos are filled: it checks a slip-type radio, which switches the
        ' visible group boxes, and then fills both slip panels so either one can be shown without
        ' reloading.
        initPrint()
    End Sub

    ''' <summary>
    ''' Any tipoSched other than "1" selects type 5. Setting Checked raises CheckedChanged when the
    ''' state changes, and those handlers call setTipoSched to show the matching group boxes.
    ''' </summary>
    Private Sub initPrint()

        'set tipo schedina
        If GlobalVar.tipoSched = "1" Then
            radioTipoSchedina1.Checked = True
        Else
            radioTipoSchedina5.Checked = True
        End If

        initSettings1()

        initSettings5()

    End Sub


    ''' <summary>
    ''' Copies the type 1 settings from GlobalVar into the controls; printSched1 later reads the
    ''' same controls back into the same fields, so each control here pairs with one GlobalVar field
    ''' there.
    ''' </summary>
    Private Sub initSettings1()

        Dim fontCollection As New System.Drawing.Text.InstalledFontCollection
        Dim family As FontFamily

        If GlobalVar.Sched1Landscape Then
            radioSched1Oriz.Checked = True
        Else
            radioSched1Vert.Checked = True
        End If

        ' Numbers go through Utility.formatNumber for display; the arrow buttons and printSched1
        ' read them back from the text, relying on Visual Basic's culture-aware string-to-number
        ' conversion.
        textSched1X.Text = Utility.formatNumber(GlobalVar.Sched1X)
        textSched1Y.Text = Utility.formatNumber(GlobalVar.Sched1Y)
        textSched1DistX.Text = Utility.formatNumber(GlobalVar.Sched1DistX)
        textSched1DistY.Text = Utility.formatNumber(GlobalVar.Sched1DistY)


        ' The item order fixes the meaning of the stored index: 0 pairs with the Circ controls and
        ' 1 with the Rect controls. Setting SelectedIndex to anything other than -1, 0 or 1 throws
        ' ArgumentOutOfRangeException, so GlobalVar.Sched1Marcatore must hold one of those values.
        comboSched1Marcatore.Items.Clear()
        comboSched1Marcatore.Items.Insert(0, Traduci.tradDirect("Pallino"))
        comboSched1Marcatore.Items.Insert(1, Traduci.tradDirect("Rettangolo"))
        comboSched1Marcatore.SelectedIndex = GlobalVar.Sched1Marcatore


        ' Setting SelectedIndex above raises comboSched1Marcatore_SelectedIndexChanged only when
        ' the index actually changes, so this block applies the same visibility explicitly. Index
        ' 0 shows the circle size and colour controls; any other value shows the rectangle ones.
        If GlobalVar.Sched1Marcatore = 0 Then
            upDownSched1CircH.Visible = True
            upDownSched1CircW.Visible = True
            ComboSched1CircColor.Visible = True
            upDownSched1RectH.Visible = False
            upDownSched1RectW.Visible = False
            ComboSched1RectColor.Visible = False
        Else
            upDownSched1CircH.Visible = False
            upDownSched1CircW.Visible = False
            ComboSched1CircColor.Visible = False
            upDownSched1RectH.Visible = True
            upDownSched1RectW.Visible = True
            ComboSched1RectColor.Visible = True
        End If

        ' NumericUpDown.Value is a Decimal, so the formatted result is converted implicitly; a
        ' number outside the control's Minimum..Maximum throws ArgumentOutOfRangeException during
        ' load. Both shapes' sizes are loaded, so switching the marker shows the stored values.
        upDownSched1CircW.Value = Utility.formatNumber(GlobalVar.Sched1CircW)
        upDownSched1CircH.Value = Utility.formatNumber(GlobalVar.Sched1CircH)
        upDownSched1RectW.Value = Utility.formatNumber(GlobalVar.Sched1RectW)
        upDownSched1RectH.Value = Utility.formatNumber(GlobalVar.Sched1RectH)

        ' Colour index 0 prints black and any other index grey, as mapped in printSched1. Each
        ' shape has its own two-item list, so each keeps its own stored choice.
        ComboSched1CircColor.Items.Clear()
        ComboSched1CircColor.Items.Insert(0, Traduci.tradDirect("Nero"))
        ComboSched1CircColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
        ComboSched1CircColor.SelectedIndex = GlobalVar.Sched1CircColor

        ComboSched1RectColor.Items.Clear()
        ComboSched1RectColor.Items.Insert(0, Traduci.tradDirect("Nero"))
        ComboSched1RectColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
        ComboSched1RectColor.SelectedIndex = GlobalVar.Sched1RectColor

        textSched1ScrittaX.Text = Utility.formatNumber(GlobalVar.Sched1ScrittaX)
        textSched1ScrittaY.Text = Utility.formatNumber(GlobalVar.Sched1ScrittaY)

        ' Lists every installed font family by name, then sets the combo text to the stored font
        ' name.
        comboSched1ScrittaFont.Items.Clear()
        For Each family In fontCollection.Families
            comboSched1ScrittaFont.Items.Add(family.Name)
        Next
        comboSched1ScrittaFont.Text = GlobalVar.Sched1ScrittaFont

        ' The size round-trips as text: printSched1 assigns the combo text straight back to
        ' GlobalVar.Sched1ScrittaFontSize.
        comboSched1ScrittaFontSize.Text = GlobalVar.Sched1ScrittaFontSize
        checkSched1ScrittaFontBold.Checked = GlobalVar.Sched1ScrittaFontBold
    End Sub


    ''' <summary>
    ''' Same steps as initSettings1, applied to the type 5 controls and the GlobalVar.Sched5 fields.
    ''' </summary>
    Private Sub initSettings5()
        Dim fontCollection As New System.Drawing.Text.InstalledFontCollection
        Dim family As FontFamily

        If GlobalVar.Sched5Landscape Then
            radioSched5Oriz.Checked = True
        Else
            radioSched5Vert.Checked = True
        End If

        textSched5X.Text = Utility.formatNumber(GlobalVar.Sched5X)
        textSched5Y.Text = Utility.formatNumber(GlobalVar.Sched5Y)
        textSched5DistX.Text = Utility.formatNumber(GlobalVar.Sched5DistX)
        textSched5DistY.Text = Utility.formatNumber(GlobalVar.Sched5DistY)

        comboSched5Marcatore.Items.Clear()
        comboSched5Marcatore.Items.Insert(0, Traduci.tradDirect("Pallino"))
        comboSched5Marcatore.Items.Insert(1, Traduci.tradDirect("Rettangolo"))
        comboSched5Marcatore.SelectedIndex = GlobalVar.Sched5Marcatore

        If GlobalVar.Sched5Marcatore = 0 Then
            upDownSched5CircH.Visible = True
            upDownSched5CircW.Visible = True
            ComboSched5CircColor.Visible = True
            upDownSched5RectH.Visible = False
            upDownSched5RectW.Visible = False
            ComboSched5RectColor.Visible = False
        Else
            upDownSched5CircH.Visible = False
            upDownSched5CircW.Visible = False
            ComboSched5CircColor.Visible = False
            upDownSched5RectH.Visible = True
            upDownSched5RectW.Visible = True
            ComboSched5RectColor.Visible = True
        End If

        upDownSched5CircW.Value = Utility.formatNumber(GlobalVar.Sched5CircW)
        upDownSched5CircH.Value = Utility.formatNumber(GlobalVar.Sched5CircH)
        ' Unlike the circle sizes, the rectangle sizes are assigned without Utility.formatNumber
        ' and reach the control in their stored form; the same Minimum..Maximum rule applies.
        upDownSched5RectW.Value = GlobalVar.Sched5RectW
        upDownSched5RectH.Value = GlobalVar.Sched5RectH


        ComboSched5CircColor.Items.Clear()
        ComboSched5CircColor.Items.Insert(0, Traduci.tradDirect("Nero"))
        ComboSched5CircColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
        ComboSched5CircColor.SelectedIndex = GlobalVar.Sched5CircColor

        ComboSched5RectColor.Items.Clear()
        ComboSched5RectColor.Items.Insert(0, Traduci.tradDirect("Nero"))
        ComboSched5RectColor.Items.Insert(1, Traduci.tradDirect("Grigio (risparmio inchiostro)"))
        ComboSched5RectColor.SelectedIndex = GlobalVar.Sched5RectColor

        textSched5ScrittaX.Text = Utility.formatNumber(GlobalVar.Sched5ScrittaX)
        textSched5ScrittaY.Text = Utility.formatNumber(GlobalVar.Sched5ScrittaY)

        comboSched5ScrittaFont.Items.Clear()
        For Each family In fontCollection.Families
            comboSched5ScrittaFont.Items.Add(family.Name)
        Next
        comboSched5ScrittaFont.Text = GlobalVar.Sched5ScrittaFont

        comboSched5ScrittaFontSize.Text = GlobalVar.Sched5ScrittaFontSize
        checkSched5ScrittaFontBold.Checked = GlobalVar.Sched5ScrittaFontBold

    End Sub

    ''' <summary>
    ''' Shows the slip image, group boxes and print image for one slip type and hides those of the
    ''' other. Only "1" and "5" are handled; any other string leaves visibility unchanged.
    ''' </summary>
    Private Sub setTipoSched(ByVal tipoSched As String)
        If tipoSched = "1" Then
            imgSched1.Visible = True
            imgSched5.Visible = False
            groupBoxSched1Dist.Visible = True
            groupBoxSched1FormatScritta.Visible = True
            groupBoxSched1MarcSize.Visible = True
            groupBoxSched1MarcStyle.Visible = True
            groupBoxSched1Scritta.Visible = True
            groupBoxSched1XY.Visible = True
            groupBoxSched1Landscape.Visible = True

            groupBoxSched5Dist.Visible = False
            groupBoxSched5FormatScritta.Visible = False
            groupBoxSched5MarcSize.Visible = False
            groupBoxSched5MarcStyle.Visible = False
            groupBoxSched5Scritta.Visible = False
            groupBoxSched5XY.Visible = False
            groupBoxSched5Landscape.Visible = False

            imgPrint1.Visible = True
            imgPrint5.Visible = False

        ElseIf tipoSched = "5" Then
            imgSched5.Visible = True
            imgSched1.Visible = False
            groupBoxSched5Dist.Visible = True
            groupBoxSched5FormatScritta.Visible = True
            groupBoxSched5MarcSize.Visible = True
            groupBoxSched5MarcStyle.Visible = True
            groupBoxSched5Scritta.Visible = True
            groupBoxSched5XY.Visible = True
            groupBoxSched5Landscape.Visible = True

            groupBoxSched1Dist.Visible = False
            groupBoxSched1FormatScritta.Visible = False
            groupBoxSched1MarcSize.Visible = False
            groupBoxSched1MarcStyle.Visible = False
            groupBoxSched1Scritta.Visible = False
            groupBoxSched1XY.Visible = False
            groupBoxSched1Landscape.Visible = False

            imgPrint5.Visible = True
            imgPrint1.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Runs a test print. A throwaway PrintDocument carries the suggested settings into the print
    ''' dialog, and only after the user accepts are the chosen settings copied onto PrintDocument1,
    ''' whose PrintPage handler does the drawing.
    ''' </summary>
    Private Sub buttonProvaStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonProvaStampa.Click
        Dim prtSetting As New PrintDocument

        'alla stampa della prova l'utente sceglie la stampante e quindi anche l'orientamento,
        'quindi quando chiamo settaggi di printDialog non setto orientamento e stampante
        prtSetting.DefaultPageSettings.PrinterSettings.PrinterName = comboPrinters.Text
        ' The paper size comes from the global paper size of the selected slip type, so the dialog
        ' opens on that size.
        If radioTipoSchedina1.Checked Then
            prtSetting.DefaultPageSettings.PaperSize = GlobalVar.paperSizeSched1
        Else
            prtSetting.DefaultPageSettings.PaperSize = GlobalVar.paperSizeSched5
        End If
        ' The inline If picks the orientation radio of the active slip type: with type 1 checked,
        ' radioSched1Oriz decides, otherwise radioSched5Oriz does. Checked means landscape.
        If If(radioTipoSchedina1.Checked, radioSched1Oriz.Checked, radioSched5Oriz.Checked) Then
            prtSetting.DefaultPageSettings.Landscape = True
        Else
            prtSetting.DefaultPageSettings.Landscape = False
        End If
        ' All four margins are set to zero, and they are later copied to PrintDocument1 with the
        ' rest of the dialog's settings.
        prtSetting.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)

        ' Attaching the document makes the dialog show and edit these settings rather than its
        ' own.
        PrintDialog1.Document = prtSetting

        ' The page is drawn from the boxes, which must hold numbers.
        If Not valoriValidi() Then Exit Sub
        ' Nothing is printed if the user cancels the dialog.
        If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Only the printer name, paper size, margins and orientation are carried over from the
            ' dialog's document to PrintDocument1.
            PrintDocument1.PrinterSettings.PrinterName = PrintDialog1.Document.PrinterSettings.PrinterName
            PrintDocument1.DefaultPageSettings.PaperSize = PrintDialog1.Document.DefaultPageSettings.PaperSize
            PrintDocument1.DefaultPageSettings.Margins = PrintDialog1.Document.DefaultPageSettings.Margins
            PrintDocument1.DefaultPageSettings.Landscape = PrintDialog1.Document.DefaultPageSettings.Landscape

            ' Print raises PrintPage once per page. The handler never sets HasMorePages, which
            ' defaults to False, so exactly one page is printed.
            PrintDocument1.Print()
        End If

    End Sub


    ''' <summary>
    ''' Chooses the drawing routine from the slip-type radio at print time, not from
    ''' GlobalVar.tipoSched.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If radioTipoSchedina1.Checked Then
            Me.printSched1(e)
        Else
            Me.printSched5(e)
        End If
    End Sub

    ''' <summary>
    ''' Draws the type 1 test page: it picks a brush, stores the controls' current values in
    ''' GlobalVar, then hands the page, brush and a caption to StampaSchedina.printTest1.
    ''' </summary>
    Private Sub printSched1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim sb As System.Drawing.SolidBrush

        ' Switches page coordinates to millimetres before anything is drawn, so the calibration
        ' values are read as mm.
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' Create a brush
        If comboSched1Marcatore.SelectedIndex = 0 Then
            ' The colour combo of the shape in use decides the brush: index 0 gives Black and any
            ' other index DimGray. For example, a rectangle marker with RectColor index 1 prints
            ' in DimGray.
            If ComboSched1CircColor.SelectedIndex = 0 Then 'se nero
                sb = New System.Drawing.SolidBrush(Color.Black)
            Else 'se grigio
                sb = New System.Drawing.SolidBrush(Color.DimGray)
            End If
        Else
            If ComboSched1RectColor.SelectedIndex = 0 Then 'se nero
                sb = New System.Drawing.SolidBrush(Color.Black)
            Else 'se grigio
                sb = New System.Drawing.SolidBrush(Color.DimGray)
            End If
        End If

        ' GlobalVar is overwritten here, during the test print, not on confirm; FormClosing uses
        ' the *_local copies to undo this. Both colour indices are saved whatever the shape.
        GlobalVar.Sched1Marcatore = comboSched1Marcatore.SelectedIndex
        GlobalVar.Sched1CircColor = ComboSched1CircColor.SelectedIndex
        GlobalVar.Sched1RectColor = ComboSched1RectColor.SelectedIndex

        'se è un pallino salvo altezza e larghezza
        If comboSched1Marcatore.SelectedIndex = 0 Then
            ' Only the size of the shape in use is stored; the other shape's stored size stays as
            ' it was.
            GlobalVar.Sched1CircW = upDownSched1CircW.Value
            GlobalVar.Sched1CircH = upDownSched1CircH.Value
        Else
            GlobalVar.Sched1RectW = upDownSched1RectW.Value
            GlobalVar.Sched1RectH = upDownSched1RectH.Value
        End If

        'setto valori nell'oggetto globale (
        'delle posizioni)
        GlobalVar.Sched1X = textSched1X.Text
        ' Values are taken from the text boxes as typed. The valoriValidi check in
        ' buttonProvaStampa_Click runs before the dialog opens, so these boxes are read only after
        ' it has passed.
        GlobalVar.Sched1Y = textSched1Y.Text
        GlobalVar.Sched1DistX = textSched1DistX.Text
        GlobalVar.Sched1DistY = textSched1DistY.Text
        GlobalVar.Sched1ScrittaX = textSched1ScrittaX.Text
        GlobalVar.Sched1ScrittaY = textSched1ScrittaY.Text
        GlobalVar.Sched1ScrittaFont = comboSched1ScrittaFont.Text
        GlobalVar.Sched1ScrittaFontSize = comboSched1ScrittaFontSize.Text
        GlobalVar.Sched1ScrittaFontBold = checkSched1ScrittaFontBold.Checked

        ' The caption is the application title plus " - prova di stampa" and the X and Y just
        ' saved, for example "(X=12.5 Y=30)", so each sheet records which values produced it.
        StampaSchedina.printTest1(e, sb, My.Application.Info.Title & " - prova di stampa (X=" & GlobalVar.Sched1X.ToString & " Y=" & GlobalVar.Sched1Y.ToString & ")")
        ' The brush is created for each page and released once printTest1 returns.
        sb.Dispose()

    End Sub

    ''' <summary>
    ''' Same sequence as printSched1 for type 5, ending in StampaSchedina.printTest5.
    ''' </summary>
    Private Sub printSched5(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim sb As System.Drawing.SolidBrush

        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        ' Create a brush
        If comboSched5Marcatore.SelectedIndex = 0 Then
            If ComboSched5CircColor.SelectedIndex = 0 Then 'se nero
                sb = New System.Drawing.SolidBrush(Color.Black)
            Else 'se grigio
                sb = New System.Drawing.SolidBrush(Color.DimGray)
            End If
        Else
            If ComboSched5RectColor.SelectedIndex = 0 Then 'se nero
                sb = New System.Drawing.SolidBrush(Color.Black)
            Else 'se grigio
                sb = New System.Drawing.SolidBrush(Color.DimGray)
            End If
        End If

        'setto valori nell'oggetto globale (
        'delle posizioni)
        GlobalVar.Sched5Marcatore = comboSched5Marcatore.SelectedIndex
        GlobalVar.Sched5CircColor = ComboSched5CircColor.SelectedIndex
        GlobalVar.Sched5RectColor = ComboSched5RectColor.SelectedIndex

        ' As for type 1, only the active shape's size is written back.
        If comboSched5Marcatore.SelectedIndex = 0 Then
            GlobalVar.Sched5CircW = upDownSched5CircW.Value
            GlobalVar.Sched5CircH = upDownSched5CircH.Value
        Else
            GlobalVar.Sched5RectW = upDownSched5RectW.Value
            GlobalVar.Sched5RectH = upDownSched5RectH.Value
        End If

        GlobalVar.Sched5X = textSched5X.Text
        GlobalVar.Sched5Y = textSched5Y.Text
        GlobalVar.Sched5DistX = textSched5DistX.Text
        GlobalVar.Sched5DistY = textSched5DistY.Text
        GlobalVar.Sched5ScrittaX = textSched5ScrittaX.Text
        GlobalVar.Sched5ScrittaY = textSched5ScrittaY.Text
        GlobalVar.Sched5ScrittaFont = comboSched5ScrittaFont.Text
        GlobalVar.Sched5ScrittaFontSize = comboSched5ScrittaFontSize.Text
        GlobalVar.Sched5ScrittaFontBold = checkSched5ScrittaFontBold.Checked

        ' Same caption scheme, using the type 5 X and Y.
        StampaSchedina.printTest5(e, sb, My.Application.Info.Title & " - prova di stampa (X=" & GlobalVar.Sched5X.ToString & " Y=" & GlobalVar.Sched5Y.ToString & ")")
        sb.Dispose()

    End Sub


    ''' <summary>
    ''' Close raises FormClosing, which puts the saved values back unless confirmPrintSettings has
    ''' been set to True; Dispose then releases the form.
    ''' </summary>
    Private Sub buttonAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonAnnulla.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub buttonSched1Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1Up.Click
        ' The text is read as a number in the current culture and moved by 0.1 mm, so "12.5"
        ' becomes "12.4". Text that is not a number is left as it is. Up lowers Y because Y grows
        ' downwards on the page.
        If IsNumeric(Me.textSched1Y.Text) Then Me.textSched1Y.Text = Me.textSched1Y.Text - 0.1
    End Sub

    ''' <summary>
    ''' Down is the reverse of Up and adds 0.1 mm to the same box, so "12.5" becomes "12.6".
    ''' </summary>
    Private Sub buttonSched1Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1Down.Click
        If IsNumeric(Me.textSched1Y.Text) Then Me.textSched1Y.Text = Me.textSched1Y.Text + 0.1
    End Sub

    ''' <summary>
    ''' Left and Right move X by 0.1 mm: lower to the left, higher to the right.
    ''' </summary>
    Private Sub buttonSched1Left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1Left.Click
        If IsNumeric(Me.textSched1X.Text) Then Me.textSched1X.Text = Me.textSched1X.Text - 0.1
    End Sub

    Private Sub buttonSched1Right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1Right.Click
        If IsNumeric(Me.textSched1X.Text) Then Me.textSched1X.Text = Me.textSched1X.Text + 0.1
    End Sub

    ''' <summary>
    ''' The distance arrows follow the same scheme on DistX and DistY: Up and Left subtract 0.1,
    ''' while Down and Right add 0.1.
    ''' </summary>
    Private Sub Sched1DistUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched1DistUp.Click
        If IsNumeric(Me.textSched1DistY.Text) Then Me.textSched1DistY.Text = Me.textSched1DistY.Text - 0.1
    End Sub

    Private Sub Sched1DistDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched1DistDown.Click
        If IsNumeric(Me.textSched1DistY.Text) Then Me.textSched1DistY.Text = Me.textSched1DistY.Text + 0.1
    End Sub

    Private Sub Sched1DistLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched1DistLeft.Click
        If IsNumeric(Me.textSched1DistX.Text) Then Me.textSched1DistX.Text = Me.textSched1DistX.Text - 0.1
    End Sub

    Private Sub Sched1DistRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched1DistRight.Click
        If IsNumeric(Me.textSched1DistX.Text) Then Me.textSched1DistX.Text = Me.textSched1DistX.Text + 0.1
    End Sub

    ''' <summary>
    ''' For the caption, the vertical arrows work the other way round from the number arrows: Up
    ''' adds 0.1 to ScrittaY and Down subtracts it, so "40" becomes "40.1" on Up. Left and Right
    ''' match the number arrows.
    ''' </summary>
    Private Sub buttonSched1ScrittaUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1ScrittaUp.Click
        If IsNumeric(Me.textSched1ScrittaY.Text) Then Me.textSched1ScrittaY.Text = Me.textSched1ScrittaY.Text + 0.1
    End Sub

    Private Sub buttonSched1ScrittaDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1ScrittaDown.Click
        If IsNumeric(Me.textSched1ScrittaY.Text) Then Me.textSched1ScrittaY.Text = Me.textSched1ScrittaY.Text - 0.1
    End Sub

    Private Sub buttonSched1ScrittaLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1ScrittaLeft.Click
        If IsNumeric(Me.textSched1ScrittaX.Text) Then Me.textSched1ScrittaX.Text = Me.textSched1ScrittaX.Text - 0.1
    End Sub

    Private Sub buttonSched1ScrittaRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched1ScrittaRight.Click
        If IsNumeric(Me.textSched1ScrittaX.Text) Then Me.textSched1ScrittaX.Text = Me.textSched1ScrittaX.Text + 0.1
    End Sub

    ''' <summary>
    ''' The type 5 arrows repeat the type 1 scheme on the type 5 boxes, including the reversed
    ''' vertical direction of the caption arrows.
    ''' </summary>
    Private Sub buttonSched5Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5Up.Click
        If IsNumeric(Me.textSched5Y.Text) Then Me.textSched5Y.Text = Me.textSched5Y.Text - 0.1
    End Sub

    Private Sub buttonSched5Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5Down.Click
        If IsNumeric(Me.textSched5Y.Text) Then Me.textSched5Y.Text = Me.textSched5Y.Text + 0.1
    End Sub

    Private Sub buttonSched5Left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5Left.Click
        If IsNumeric(Me.textSched5X.Text) Then Me.textSched5X.Text = Me.textSched5X.Text - 0.1
    End Sub

    Private Sub buttonSched5Right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5Right.Click
        If IsNumeric(Me.textSched5X.Text) Then Me.textSched5X.Text = Me.textSched5X.Text + 0.1
    End Sub

    Private Sub Sched5DistUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched5DistUp.Click
        If IsNumeric(Me.textSched5DistY.Text) Then Me.textSched5DistY.Text = Me.textSched5DistY.Text - 0.1
    End Sub

    Private Sub Sched5DistDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched5DistDown.Click
        If IsNumeric(Me.textSched5DistY.Text) Then Me.textSched5DistY.Text = Me.textSched5DistY.Text + 0.1
    End Sub

    Private Sub Sched5DistLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched5DistLeft.Click
        If IsNumeric(Me.textSched5DistX.Text) Then Me.textSched5DistX.Text = Me.textSched5DistX.Text - 0.1
    End Sub

    Private Sub Sched5DistRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sched5DistRight.Click
        If IsNumeric(Me.textSched5DistX.Text) Then Me.textSched5DistX.Text = Me.textSched5DistX.Text + 0.1
    End Sub

    Private Sub buttonSched5ScrittaUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5ScrittaUp.Click
        If IsNumeric(Me.textSched5ScrittaY.Text) Then Me.textSched5ScrittaY.Text = Me.textSched5ScrittaY.Text + 0.1
    End Sub

    Private Sub buttonSched5ScrittaDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5ScrittaDown.Click
        If IsNumeric(Me.textSched5ScrittaY.Text) Then Me.textSched5ScrittaY.Text = Me.textSched5ScrittaY.Text - 0.1
    End Sub

    Private Sub buttonSched5ScrittaLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5ScrittaLeft.Click
        If IsNumeric(Me.textSched5ScrittaX.Text) Then Me.textSched5ScrittaX.Text = Me.textSched5ScrittaX.Text - 0.1
    End Sub

    Private Sub buttonSched5ScrittaRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSched5ScrittaRight.Click
        If IsNumeric(Me.textSched5ScrittaX.Text) Then Me.textSched5ScrittaX.Text = Me.textSched5ScrittaX.Text + 0.1
    End Sub

    ''' <summary>
    ''' Keeps PrintDialog1's own printer settings in step with the chosen printer. The test print
    ''' attaches a new document that also carries the combo's printer name.
    ''' </summary>
    Private Sub comboPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboPrinters.SelectedIndexChanged
        Me.PrintDialog1.PrinterSettings.PrinterName = Me.comboPrinters.Text
    End Sub

    ''' <summary>
    ''' Also fires when initSettings1 sets SelectedIndex. Index 0 shows the circle controls; any
    ''' other index, including -1, shows the rectangle ones.
    ''' </summary>
    Private Sub comboSched1Marcatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboSched1Marcatore.SelectedIndexChanged
        If comboSched1Marcatore.SelectedIndex = 0 Then
            upDownSched1CircH.Visible = True
            upDownSched1CircW.Visible = True
            ComboSched1CircColor.Visible = True
            upDownSched1RectH.Visible = False
            upDownSched1RectW.Visible = False
            ComboSched1RectColor.Visible = False
        Else
            upDownSched1CircH.Visible = False
            upDownSched1CircW.Visible = False
            ComboSched1CircColor.Visible = False
            upDownSched1RectH.Visible = True
            upDownSched1RectW.Visible = True
            ComboSched1RectColor.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the type 1 handler, written with one flag: pallino is True only for index 0.
    ''' </summary>
    Private Sub comboSched5Marcatore_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboSched5Marcatore.SelectedIndexChanged
        Dim pallino As Boolean = (comboSched5Marcatore.SelectedIndex = 0)
        upDownSched5CircH.Visible = pallino
        upDownSched5CircW.Visible = pallino
        ComboSched5CircColor.Visible = pallino
        upDownSched5RectH.Visible = Not pallino
        upDownSched5RectW.Visible = Not pallino
        ComboSched5RectColor.Visible = Not pallino
    End Sub

    ''' <summary>
    ''' Runs on every change of this button, whether it becomes checked or unchecked, and always
    ''' applies the type 1 layout.
    ''' </summary>
    Private Sub radioTipoSchedina1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTipoSchedina1.CheckedChanged
        setTipoSched("1")
    End Sub

    ''' <summary>
    ''' Likewise runs on both checking and unchecking, and always applies the type 5 layout.
    ''' </summary>
    Private Sub radioTipoSchedina5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioTipoSchedina5.CheckedChanged
        setTipoSched("5")
    End Sub

End Class
