''' <summary>
''' Measures five-number columns against numeric patterns and shows how much of the draw archive cv
''' a pattern covers. Each counting function reads positions 0 to 4 of its list through the shared
''' fields temp and cont and returns the count, or the total for the sum. copertura and
''' coperturasomma turn such counts into a percentage of cv's entries from index 1 on, shown on a
''' progress bar and label. The form helpers open or hide the conditions window and copy
''' sistemaCorrente's condition flags onto its checkboxes.
''' </summary>
Public Module Condizioni

    ''' <summary>
    ''' Shared reference to the column under test; every counting function reassigns it, so these
    ''' functions must not run concurrently.
    ''' </summary>
    Public temp As List(Of UInt32)
    ''' <summary>
    ''' Shared Byte accumulator reset at the start of each counting function; in somma a total above
    ''' 255 would raise an overflow exception under checked arithmetic.
    ''' </summary>
    Public cont As Byte

    ''' <summary>
    ''' Adds ptesta at the caption number of each button painted SFONDOPULSANTESEL and shows the
    ''' total as a share of the cv.Count - 1 draws; aCond must be a UInt32 array covering every
    ''' caption, or the cast or lookup throws.
    ''' </summary>
    Public Sub copertura(ByRef Panel1 As Panel, ByRef ProgressBar1 As ProgressBar, ByRef LabelCopertura As Label, ByRef aCond As Array)
        Dim i As Int32 = 0
        Dim ptesta() As UInt32 = CType(aCond, UInt32())
        For Each btn As Button In Panel1.Controls.OfType(Of Button)()
            If btn.BackColor = SFONDOPULSANTESEL Then
                ' CByte needs a caption that parses as a number from 0 to 255.
                i += ptesta(CByte(btn.Text))
            End If
        Next

        If i > 0 Then
            ' Example: i = 30 with cv.Count = 201 gives 30 * 100 / 200 = 15, shown as 15 and 15%;
            ' Math.Round rounds halves to even, so 12.5 becomes 12 on the bar.
            ProgressBar1.Value = Math.Round((i * 100) / (cv.Count - 1), 0)
            LabelCopertura.Text = (Math.Round((i * 100) / (cv.Count - 1), 2)).ToString & "%"
        Else
            ProgressBar1.Value = 0
            LabelCopertura.Text = "0%"
        End If
    End Sub

    ''' <summary>
    ''' Counts draws whose sum lies in the inclusive range mn to mx; with mn = 100 and mx = 150 a
    ''' sum of 150 counts and 151 does not.
    ''' </summary>
    Public Sub coperturasomma(ByRef mn As UInt32, ByRef mx As UInt32, ByRef ProgressBar1 As ProgressBar, ByRef LabelCopertura As Label)
        Dim s As UInt32
        Dim c As Int32 = 0
        ' Skipping index 0 matches the cv.Count - 1 divisor.
        For i As Int32 = 1 To cv.Count - 1
            s = somma(cv(i).col)
            If s >= mn And s <= mx Then c += 1
        Next
        If c > 0 Then
            ProgressBar1.Value = Math.Round((c * 100) / (cv.Count - 1), 0)
            LabelCopertura.Text = (Math.Round((c * 100) / (cv.Count - 1), 2)).ToString & "%"
        Else
            ProgressBar1.Value = 0
            LabelCopertura.Text = "0%"
        End If
    End Sub


    ''' <summary>
    ''' Makes the window an MDI child of formMain and ticks its menu entry; flags that are False
    ''' leave their controls untouched.
    ''' </summary>
    Public Sub showFormCondizionamenti()
        formCondizionamenti.Close()
        formCondizionamenti.MdiParent = formMain
        formCondizionamenti.Show()
        formMain.menuFinestre_Condizionamenti.Checked = True
        'aggiorna checkbox condizionamenti
        If sistemaCorrente.Somma Then
            formCondizionamenti.lblCondSomma.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckSomma.Checked = True
        End If
        If sistemaCorrente.Pari Then
            formCondizionamenti.lblCondPari.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckPari.Checked = True
        End If
        If sistemaCorrente.Consecutivi Then
            formCondizionamenti.lblCondConsecutivi.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckConsecutivi.Checked = True
        End If
        If sistemaCorrente.Simmetrie Then
            formCondizionamenti.lblCondSimmetrie.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckSimmetrie.Checked = True
        End If
        If sistemaCorrente.Paralleli Then
            formCondizionamenti.lblCondParalleli.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckParalleli.Checked = True
        End If
        If sistemaCorrente.Gemelli Then
            formCondizionamenti.lblCondGemelli.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckGemelli.Checked = True
        End If
        If sistemaCorrente.Decine Then
            formCondizionamenti.lblCondDecine.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckDecine.Checked = True
        End If
        If sistemaCorrente.Complementari Then
            formCondizionamenti.lblCondComplementari.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckComplementari.Checked = True
        End If
        If sistemaCorrente.Vertibili Then
            formCondizionamenti.lblCondVertibili.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckVertibili.Checked = True
        End If
        If sistemaCorrente.Cadenze Then
            formCondizionamenti.lblCondCadenze.ForeColor = FONTPULSANTESEL
            formCondizionamenti.CheckCadenze.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Hides instead of closing, so the form instance is kept.
    ''' </summary>
    Public Sub hideFormCondizionamenti()
        formCondizionamenti.Hide()
        formMain.menuFinestre_Condizionamenti.Checked = False
    End Sub

    ''' <summary>
    ''' Values outside 1 to 50 never match. Example: {3,10,22,40,50} with only 10 and 50 flagged in
    ''' Numeri_Fisse gives 2.
    ''' </summary>
    Public Function fisse(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 4
            For j As Int32 = 1 To 50
                If sistemaCorrente.Numeri_Fisse(j) And j = temp(i) Then
                    cont += 1
                End If
            Next
        Next
        Return cont
    End Function

    Public Function somma(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        ' Example: {1,2,3,4,5} gives 15.
        For i As Int32 = 0 To 4
            cont += temp(i)
        Next
        Return cont
    End Function

    Public Function pari(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 4
            If temp(i) Mod 2 = 0 Then
                cont += 1
            End If
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Compares neighbours, so the column must be ascending; a descending pair makes the unsigned
    ''' subtraction overflow. Example: {4,5,6,20,21} gives 3.
    ''' </summary>
    Public Function consecutivi(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 3
            If temp(i + 1) - temp(i) = 1 Then
                cont += 1
            End If
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Counts unordered pairs adding to 51. Example: {1,20,31,44,50} gives 2.
    ''' </summary>
    Public Function simmetrie(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 3
            For j As Int32 = i + 1 To 4
                If temp(i) + temp(j) = 51 Then
                    cont += 1
                End If
            Next
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Needs ascending order, like consecutivi. Example: {3,10,28,35,40} gives 2 (3 and 28, 10 and
    ''' 35).
    ''' </summary>
    Public Function paralleli(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 3
            For j As Int32 = i + 1 To 4
                If temp(j) - temp(i) = 25 Then
                    cont += 1
                End If
            Next
        Next
        Return cont
    End Function

    Public Function gemelli(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 4
            ' Counts 11, 22, 33, 44, and also 0.
            If temp(i) Mod 11 = 0 Then
                cont += 1
            End If
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Sorts values into bands 1-10, 11-20 up to 41-50 and returns the largest band size; values
    ''' outside 1 to 50 fall in none. Example: {3,10,11,15,48} gives 2.
    ''' </summary>
    Public Function decine(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        Dim aux(4) As Byte
        For i As Int32 = 0 To 4
            aux(i) = 0
        Next
        For i As Int32 = 0 To 4
            For j As Int32 = 0 To 4
                If temp(i) > j * 10 And temp(i) <= (j * 10) + 10 Then
                    aux(j) += 1
                    Exit For
                End If
            Next
        Next
        For j As Int32 = 0 To 4
            If cont < aux(j) Then
                cont = aux(j)
            End If
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Example: {10,15,35,40,49} gives 2 (10+40, 15+35).
    ''' </summary>
    Public Function complementari(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 3
            For j As Int32 = i + 1 To 4
                If temp(i) + temp(j) = 50 Then
                    cont += 1
                End If
            Next
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Counts pairs whose decimal strings are each other's reverse. Example: {12,21,34,43,50} gives
    ''' 2; a one-digit value never matches because its second character is empty.
    ''' </summary>
    Public Function vertibili(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        For i As Int32 = 0 To 3
            For j As Int32 = i + 1 To 4
                If temp(i) > 0 AndAlso temp(j) > 0 AndAlso (Mid(temp(i), 1, 1) = Mid(temp(j), 2, 1) And Mid(temp(i), 2, 1) = Mid(temp(j), 1, 1)) Then
                    cont += 1
                End If
            Next
        Next
        Return cont
    End Function

    ''' <summary>
    ''' Returns the largest group sharing a last digit. Example: {3,13,23,7,40} gives 3.
    ''' </summary>
    Public Function cadenze(ByRef col As List(Of UInt32)) As UInt32
        temp = col
        cont = 0
        Dim temp1 As String
        Dim aux(10) As Byte
        For i As Int32 = 0 To 10
            aux(i) = 0
        Next
        For i As Int32 = 0 To 4
            If temp(i) < 10 Then
                aux(temp(i)) += 1
            Else
                ' Right takes the last character of the number's string; using it as an index
                ' converts it back to 0 to 9.
                temp1 = Right(temp(i), 1)
                aux(temp1) += 1
            End If
        Next
        For i As Int32 = 0 To 10
            If aux(i) > cont Then
                cont = aux(i)
            End If
        Next
        Return cont
    End Function

End Module
