''' <summary>
''' Lets the user set the current system's eight euronumber flags by double-clicking a count from 1
''' to 8 in one of four grids. The Load handler writes 1 to 8 into each grid. Each double-click
''' handler may first clear the flags in sistemaCorrente.aEuroNumeri and the counter en. It then
''' sets up to the clicked count of new flags, drawn at random for NC or in order from aFreqEuro,
''' aRitEuro or aProbEuro for NF, NR and NP. Each handler raises en by one per flag it sets, then
''' calls aggiornaSistema, which calls formSistemaClassico.inizializza_numeri, toggles the Elabora
''' commands and recomputes the cost.
''' </summary>
Public Class formAggiungiEuronumeri

    ''' <summary>
    ''' Each grid gets two rows of four cells holding 1 to 8 in reading order, so a double-clicked
    ''' cell's value is the count to pick. Only the colour tells the four grids apart.
    ''' </summary>
    Private Sub AggiungiEuronumeri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        Dim j As Integer

        With DataGridViewNC

            .Rows.Add(2)
            .ForeColor = Color.Gray

            Dim increm As Integer
            increm = 1

            For i = 0 To 1

                For j = 0 To 3

                    DataGridViewNC.Item(j, i).Value = increm
                    DataGridViewNC.Rows(i).Height = 50

                    increm = increm + 1

                    ' increm passes 8 only after the last cell, column 3 of row 1, is written, so
                    ' all eight cells are filled.
                    If increm > 8 Then Exit For

                Next

            Next

        End With

        With DataGridViewNF

            .Rows.Add(2)
            .ForeColor = Color.Green

            Dim increm As Integer
            increm = 1

            For i = 0 To 1

                For j = 0 To 3

                    DataGridViewNF.Item(j, i).Value = increm
                    DataGridViewNF.Rows(i).Height = 50

                    increm = increm + 1

                    If increm > 8 Then Exit For

                Next

            Next

        End With

        With DataGridViewNR

            .Rows.Add(2)
            .ForeColor = Color.Red

            Dim increm As Integer
            increm = 1

            For i = 0 To 1

                For j = 0 To 3

                    DataGridViewNR.Item(j, i).Value = increm
                    DataGridViewNR.Rows(i).Height = 50

                    increm = increm + 1

                    If increm > 8 Then Exit For

                Next

            Next

        End With

        With DataGridViewNP

            .Rows.Add(2)
            .ForeColor = Color.Blue

            Dim increm As Integer
            increm = 1

            For i = 0 To 1

                For j = 0 To 3

                    DataGridViewNP.Item(j, i).Value = increm
                    DataGridViewNP.Rows(i).Height = 50

                    increm = increm + 1

                    If increm > 8 Then Exit For

                Next

            Next

        End With

    End Sub

    ''' <summary>
    ''' Dispose closes the form. Selections already live in sistemaCorrente, so nothing is saved
    ''' here.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ok.Click

        Me.Dispose()

    End Sub

    Private Sub DataGridViewNC_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNC.CellContentDoubleClick

        Dim sender_NC As DataGridView

        sender_NC = CType(sender, DataGridView)

        ' Unchecked means the click replaces the selection, so all eight flags and the counter are
        ' reset first. Checked keeps the current flags and adds to them.
        If CheckBox1.CheckState = CheckState.Unchecked Then

            For i As Byte = 1 To 8

                sistemaCorrente.aEuroNumeri(i) = False

            Next

            sistemaCorrente.en = 0

        End If

        For k As Byte = 1 To sender_NC.CurrentCell.Value

            ' Caps the total at eight. It also ends the retry loop below, which could never find a
            ' free number once all eight are set. Example: box checked, en = 6, click on 4: two
            ' numbers are added, then en = 8 ends the loop.
            If sistemaCorrente.en >= 8 Then Exit For

            Randomize()
            ' Rnd is in [0, 1), so 7 * Rnd() + 1 lies in [1, 8) and CByte rounds it into 1..8. For
            ' example, 0.95 gives 7.65, which rounds to 8.
            Dim temp As Byte = CByte(7 * Rnd() + 1)
            Dim tempFlag As Boolean = False

            For j As Integer = 1 To 8

                If sistemaCorrente.aEuroNumeri(temp) Then

                    tempFlag = True
                    Exit For

                End If

            Next

            ' Lowering k repeats this pass, so an already chosen number is redrawn until a free
            ' one turns up. The click therefore adds exactly its count unless en reaches 8.
            If tempFlag = True Then

                k -= 1

            Else

                sistemaCorrente.aEuroNumeri(temp) = True
                sistemaCorrente.en += 1

            End If

        Next

        aggiornaSistema()

    End Sub

    Private Sub DataGridViewNF_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNF.CellContentDoubleClick

        Dim sender_NF As DataGridView
        Dim temp As Byte

        sender_NF = CType(sender, DataGridView)


        If CheckBox1.CheckState = CheckState.Unchecked Then

            For i As Integer = 1 To 8

                sistemaCorrente.aEuroNumeri(i) = False

            Next

            sistemaCorrente.en = 0

        End If

        ' Takes the first k entries of aFreqEuro in order. A number already flagged is skipped,
        ' not replaced, so with the box checked fewer than k may be added. If aFreqEuro(1).Numero
        ' is already set, clicking 3 adds only entries 2 and 3.
        For k = 1 To sender_NF.CurrentCell.Value

            If sistemaCorrente.en >= 8 Then Exit For

            temp = aFreqEuro(k).Numero

            Dim tempFlag As Boolean = False

            For j As Integer = 1 To 8

                If sistemaCorrente.aEuroNumeri(temp) Then

                    tempFlag = True
                    Exit For

                End If

            Next

            If tempFlag = False Then

                sistemaCorrente.aEuroNumeri(temp) = True
                sistemaCorrente.en += 1

            End If

        Next

        aggiornaSistema()

    End Sub

    Private Sub DataGridViewNR_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNR.CellContentDoubleClick

        Dim sender_NR As DataGridView
        Dim temp As Byte

        sender_NR = CType(sender, DataGridView)


        If CheckBox1.CheckState = CheckState.Unchecked Then

            For i As Integer = 1 To 8

                sistemaCorrente.aEuroNumeri(i) = False

            Next

            sistemaCorrente.en = 0

        End If

        ' Same scheme as the NF grid, drawing in order from aRitEuro.
        For k = 1 To sender_NR.CurrentCell.Value

            If sistemaCorrente.en >= 8 Then Exit For

            temp = aRitEuro(k).Numero

            Dim tempFlag As Boolean = False

            For j As Integer = 1 To 8

                If sistemaCorrente.aEuroNumeri(temp) Then

                    tempFlag = True
                    Exit For

                End If

            Next

            If tempFlag = False Then

                sistemaCorrente.aEuroNumeri(temp) = True
                sistemaCorrente.en += 1

            End If

        Next

        aggiornaSistema()

    End Sub

    Private Sub DataGridViewNP_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNP.CellContentDoubleClick

        Dim sender_NP As DataGridView
        Dim temp As Byte

        sender_NP = CType(sender, DataGridView)


        If CheckBox1.CheckState = CheckState.Unchecked Then

            For i As Integer = 1 To 8

                sistemaCorrente.aEuroNumeri(i) = False

            Next

            sistemaCorrente.en = 0

        End If

        ' Same scheme as the NF grid, drawing in order from aProbEuro.
        For k = 1 To sender_NP.CurrentCell.Value

            If sistemaCorrente.en >= 8 Then Exit For

            temp = aProbEuro(k).Numero

            Dim tempFlag As Boolean = False

            For j As Integer = 1 To 8

                If sistemaCorrente.aEuroNumeri(temp) Then

                    tempFlag = True
                    Exit For

                End If

            Next

            If tempFlag = False Then

                sistemaCorrente.aEuroNumeri(temp) = True
                sistemaCorrente.en += 1

            End If

        Next

        aggiornaSistema()

    End Sub

    Public Sub aggiornaSistema()

        formSistemaClassico.inizializza_numeri()

        ' Elabora is enabled only with n above 4 and en above 1; for example, n = 5 and en = 1
        ' keeps both commands off.
        If sistemaCorrente.n > 4 And sistemaCorrente.en > 1 Then

            formMain.menuSistema_Elabora.Enabled = True
            formMain.toolbar_Elabora.Enabled = True

        Else

            formMain.menuSistema_Elabora.Enabled = False
            formMain.toolbar_Elabora.Enabled = False

        End If

        ' The cost is recomputed only when one is already set; at 0 it stays 0. It is columns ×
        ' Val(costoColonna) × Utility.getTotColEuronumeri(), so 10 columns, costoColonna "2" and a
        ' result of 3 give 60. Val reads only the leading number of costoColonna, giving 0 if
        ' there is none.
        If sistemaCorrente.costoSistema > 0 Then

            sistemaCorrente.costoSistema = sistemaCorrente.aColRid.Count * Val(costoColonna) * Utility.getTotColEuronumeri()
            formSistemaClassico.labelCostoSis.Text = Utility.formatNumber(sistemaCorrente.costoSistema) & " " & Chr(128)

        End If

    End Sub

End Class
