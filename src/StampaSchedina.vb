''' <summary>
''' Draws marks for a lottery slip onto a print page, in a one-column layout driven by the shared
''' Sched1 values and a five-panel layout driven by the Sched5 values. Each number 1 to 50 and each
''' euronumber 1 to 8 maps to a grid cell. That cell becomes a filled ellipse when the Marcatore
''' value is 0, or a filled rectangle otherwise. printCol1 and printCol5 mark the numbers and
''' euronumbers of one column, and printTest1 and printTest5 mark every cell and the header. The
''' printText overloads draw the header at the layout's fixed text position.
''' </summary>
Module StampaSchedina

    Public Sub printCol1(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal fontFamily As String, ByVal fontSize As Integer, ByVal fontBold As Boolean, ByVal numeri As List(Of UInteger), ByVal euronumeri As List(Of Boolean))
        For i = 0 To numeri.Count - 1
            printNumber1(e, sbrush, CInt(numeri(i)))
        Next
        ' The index itself is the euronumber, so element 0 is never read: True at index 3 marks
        ' euronumber 3.
        For i = 1 To euronumeri.Count - 1
            If euronumeri(i) Then printEuronumber1(e, sbrush, i)
        Next
    End Sub

    ''' <summary>
    ''' p is the 1-based panel; panel 1 sits at Sched5Y and each later panel is Sched5DistYPanel
    ''' further down.
    ''' </summary>
    Public Sub printCol5(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal fontFamily As String, ByVal fontSize As Integer, ByVal fontBold As Boolean, ByVal numeri As List(Of UInteger), ByVal euronumeri As List(Of Boolean), ByVal p As Integer)
        For i = 0 To numeri.Count - 1
            printNumber5(e, sbrush, CInt(numeri(i)), p)
        Next
        For i = 1 To euronumeri.Count - 1
            If euronumeri(i) Then printEuronumber5(e, sbrush, i, p)
        Next
    End Sub


    ''' <summary>
    ''' Colonna 1 di 1
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="textSched"></param>
    ''' <remarks></remarks>
    Public Sub printTest1(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal textSched As String)
        For i As Integer = 1 To 1 * 50
            printNumber1(e, sbrush, i)
        Next
        For i As Integer = 1 To 1 * 8
            printEuronumber1(e, sbrush, i)
        Next
        printText1(e, sbrush, textSched)
    End Sub

    ''' <summary>
    ''' Numeri
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="n"></param>
    ''' <remarks></remarks>
    Private Sub printNumber1(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal n As Integer)
        Dim pX As Integer = 0
        Dim pY As Integer = 0
        ' Ten numbers per column, with columns stepping leftwards from Sched1X: n = 23 gives pX =
        ' 2, pY = 2, so x = Sched1X - 2*Sched1DistX and y = Sched1Y + 2*Sched1DistY; n = 50 is the
        ' bottom of the fifth column.
        pX = (n - 1) \ 10
        pY = (n - 1) Mod 10
        ' Ellipses use the Circ size and rectangles the Rect size, so the two size pairs are set
        ' independently.
        If (Sched1Marcatore = 0) Then
            e.Graphics.FillEllipse(sbrush, Sched1X - Sched1DistX * pX, Sched1Y + Sched1DistY * pY, Sched1CircW, Sched1CircH)
        Else
            e.Graphics.FillRectangle(sbrush, Sched1X - Sched1DistX * pX, Sched1Y + Sched1DistY * pY, Sched1RectW, Sched1RectH)
        End If
    End Sub

    ''' <summary>
    ''' Euronumeri
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="n"></param>
    ''' <remarks></remarks>
    Private Sub printEuronumber1(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal n As Integer)
        Dim pX As Integer = 0
        Dim pY As Integer = 0
        ' Euronumbers fill a sixth column to the left of the five number columns; (n + 1) Mod 10
        ' puts euronumber 1 in row 2 and 8 in row 9, leaving rows 0 and 1 empty.
        pX = 5
        pY = (n + 1) Mod 10
        If (Sched1Marcatore = 0) Then
            e.Graphics.FillEllipse(sbrush, Sched1X - Sched1DistX * pX, Sched1Y + Sched1DistY * pY, Sched1CircW, Sched1CircH)
        Else
            e.Graphics.FillRectangle(sbrush, Sched1X - Sched1DistX * pX, Sched1Y + Sched1DistY * pY, Sched1RectW, Sched1RectH)
        End If
    End Sub

    ''' <summary>
    ''' Testo
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="intestazioneSchedina"></param>
    ''' <remarks></remarks>
    Public Sub printText1(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal intestazioneSchedina As String)
        ' The bold setting is numeric; any nonzero value gives a bold font.
        printText1(e, sbrush, intestazioneSchedina, Sched1ScrittaFont, Sched1ScrittaFontSize, Sched1ScrittaFontBold <> 0)
    End Sub

    ''' <summary>
    ''' Testo
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="intestazioneSchedina"></param>
    ''' <remarks></remarks>
    Public Sub printText1(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal intestazioneSchedina As String, ByVal fontFamily As String, ByVal fontSize As Integer, ByVal fontBold As Boolean)
        ' The font is disposed after drawing; the position always comes from Sched1ScrittaX and
        ' Sched1ScrittaY, whatever font is passed.
        Using f As New Font(fontFamily, fontSize, If(fontBold = False, FontStyle.Regular, FontStyle.Bold))
            e.Graphics.DrawString(intestazioneSchedina, f, sbrush, Sched1ScrittaX, Sched1ScrittaY)
        End Using
    End Sub


    ''' <summary>
    ''' Colonna 1 di 5
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="intestazioneSchedina"></param>
    ''' <remarks></remarks>
    Public Sub printTest5(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal intestazioneSchedina As String)
        ' All 50 numbers and 8 euronumbers are marked in each of the five panels before the single
        ' header is drawn.
        For j As Integer = 1 To 5
            For i As Integer = 1 To 1 * 50
                printNumber5(e, sbrush, i, j)
            Next
            For i As Integer = 1 To 1 * 8
                printEuronumber5(e, sbrush, i, j)
            Next
        Next
        printText5(e, sbrush, intestazioneSchedina)
    End Sub

    ''' <summary>
    ''' Numeri
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="n"></param>
    ''' <remarks></remarks>
    Private Sub printNumber5(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal n As Integer, ByVal p As Integer)
        Dim pX As Integer = 0
        Dim pY As Integer = 0
        ' The grid here is transposed, with ten numbers per row and rows going down: n = 23 gives
        ' pX = 2, pY = 2 and n = 50 gives pX = 9, pY = 4, plus the panel offset in y.
        pX = (n - 1) Mod 10
        pY = (n - 1) \ 10
        If (Sched5Marcatore = 0) Then
            e.Graphics.FillEllipse(sbrush, Sched5X + Sched5DistX * pX, Sched5Y + Sched5DistY * pY + Sched5DistYPanel * (p - 1), Sched5CircW, Sched5CircH)
        Else
            e.Graphics.FillRectangle(sbrush, Sched5X + Sched5DistX * pX, Sched5Y + Sched5DistY * pY + Sched5DistYPanel * (p - 1), Sched5RectW, Sched5RectH)
        End If
    End Sub

    ''' <summary>
    ''' Euronumeri
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="n"></param>
    ''' <remarks></remarks>
    Private Sub printEuronumber5(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal n As Integer, ByVal p As Integer)
        Dim pX As Integer = 0
        Dim pY As Integer = 0
        'Ordinamento: 1,2,3 [4,5] [6,7,8]
        If n = 1 Or n = 2 Or n = 3 Then pY = 0 : pX = 9 + n * 2
        If n = 4 Then pY = 2 : pX = 12
        If n = 5 Then pY = 2 : pX = 14
        If n = 6 Or n = 7 Or n = 8 Then pY = 4 : pX = 9 + (n - 5) * 2
        If (Sched5Marcatore = 0) Then
            e.Graphics.FillEllipse(sbrush, Sched5X + Sched5DistX * pX, Sched5Y + Sched5DistY * pY + Sched5DistYPanel * (p - 1), Sched5CircW, Sched5CircH)
        Else
            e.Graphics.FillRectangle(sbrush, Sched5X + Sched5DistX * pX, Sched5Y + Sched5DistY * pY + Sched5DistYPanel * (p - 1), Sched5RectW, Sched5RectH)
        End If
    End Sub

    ''' <summary>
    ''' Testo
    ''' </summary>
    ''' <param name="e"></param>
    ''' <param name="sbrush"></param>
    ''' <param name="intestazioneSchedina"></param>
    ''' <remarks></remarks>
    Public Sub printText5(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal intestazioneSchedina As String)
        printText5(e, sbrush, intestazioneSchedina, Sched5ScrittaFont, Sched5ScrittaFontSize, Sched5ScrittaFontBold <> 0)
    End Sub
    Public Sub printText5(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal sbrush As System.Drawing.SolidBrush, ByVal intestazioneSchedina As String, ByVal fontFamily As String, ByVal fontSize As Integer, ByVal fontBold As Boolean)
        ' Same as the one-column overload, but the text is placed at Sched5ScrittaX and
        ' Sched5ScrittaY.
        Using f As New Font(fontFamily, fontSize, If(fontBold = False, FontStyle.Regular, FontStyle.Bold))
            e.Graphics.DrawString(intestazioneSchedina, f, sbrush, Sched5ScrittaX, Sched5ScrittaY)
        End Using
    End Sub

End Module
