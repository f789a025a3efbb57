''' <summary>
''' Shows four grids numbered 1 to 50, and when a cell is double-clicked it marks that many numbers
''' in the shared sistemaCorrente selection. The gray grid picks random numbers, while the green,
''' red and blue grids take the leading entries of aFreq, aRit or aProb. CheckBox1 decides whether
''' the pick replaces the current selection or adds to it. Each handler keeps the aNumeri flags and
''' their count n in step, then calls formSistemaClassico.inizializza_numeri and enables the
''' processing menu item and toolbar button only while n exceeds 4 and en exceeds 1.
''' </summary>
Public Class formAggiungiNumeri

    Private Sub AggiungiNumeri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x As Integer

        ' Five real rows, 0 to 4, that the loop below fills; Mono does not show values put in the
        ' grid's new-row entry, which stays below them.
        Me.DataGridViewNC.Rows.Add(5)
        Me.DataGridViewNC.ForeColor = Color.Gray
        Me.DataGridViewNF.Rows.Add(5)
        Me.DataGridViewNF.ForeColor = Color.Green
        Me.DataGridViewNR.Rows.Add(5)
        Me.DataGridViewNR.ForeColor = Color.Red
        Me.DataGridViewNP.Rows.Add(5)
        Me.DataGridViewNP.ForeColor = Color.Blue

        ' x counts across rows, so the cell at row riga, column colonna gets riga*10+colonna+1;
        ' row 2, column 3 holds 24.
        x = 1
        For riga As Integer = 0 To 4
            For colonna As Integer = 0 To 9
                Me.DataGridViewNC(colonna, riga).Value = x
                Me.DataGridViewNC.Rows(riga).Height = 50
                Me.DataGridViewNF(colonna, riga).Value = x
                Me.DataGridViewNF.Rows(riga).Height = 50
                Me.DataGridViewNR(colonna, riga).Value = x
                Me.DataGridViewNR.Rows(riga).Height = 50
                Me.DataGridViewNP(colonna, riga).Value = x
                Me.DataGridViewNP.Rows(riga).Height = 50
                x = x + 1
                ' The fifty cells hold exactly 1 to 50, and x reaches 51 only after the last cell,
                ' so this exits just the inner loop at its final pass.
                If x > 50 Then Exit For
            Next
        Next
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ok.Click
        ' Disposing closes the form, while the selections already made stay in sistemaCorrente.
        Me.Dispose()
    End Sub

    Private Sub DataGridViewNC_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNC.CellContentDoubleClick
        Dim i As Byte
        Dim griglia As DataGridView
        griglia = CType(sender, DataGridView)

        ' With the box unticked the double-click replaces the selection, so all fifty flags and
        ' the count are reset first.
        If CheckBox1.CheckState = CheckState.Unchecked Then
            For i = 1 To 50
                sistemaCorrente.aNumeri(i) = False
            Next
            sistemaCorrente.n = 0
        End If

        ' The upper bound is the clicked cell's number, read once when the loop starts; clicking 8
        ' aims for eight new numbers.
        For i = 1 To griglia.CurrentCell.Value
            ' Stops once all fifty are selected, which also keeps the retry below from repeating
            ' without end when no free number is left.
            If sistemaCorrente.n >= 50 Then Exit For

            Dim num_casuale As Byte
            Dim flag_presente As Boolean

            Randomize()
            ' 49*Rnd()+1 lies in [1,50) and CByte rounds it to the nearest whole number, giving an
            ' index from 1 to 50.
            num_casuale = CByte(49 * Rnd() + 1)
            flag_presente = False

            For k As Integer = 1 To 50
                If sistemaCorrente.aNumeri(num_casuale) = True Then
                    flag_presente = True
                    Exit For
                End If
            Next

            ' A number already chosen does not count: stepping i back makes the loop repeat this
            ' pass with a fresh draw, so with the box unticked exactly the cell's value of numbers
            ' ends up selected.
            If flag_presente = True Then
                i = i - 1
            Else
                sistemaCorrente.aNumeri(num_casuale) = True
                sistemaCorrente.n = sistemaCorrente.n + 1
            End If
        Next

        ' Called only after aNumeri and n are final for this click.
        formSistemaClassico.inizializza_numeri()

        ' Processing is allowed only with at least five numbers selected and en above 1; otherwise
        ' both entry points are disabled, so shrinking the selection also switches them off.
        If sistemaCorrente.n > 4 And sistemaCorrente.en > 1 Then
            formMain.menuSistema_Elabora.Enabled = True
            formMain.toolbar_Elabora.Enabled = True
        Else
            formMain.menuSistema_Elabora.Enabled = False
            formMain.toolbar_Elabora.Enabled = False
        End If
    End Sub

    Private Sub DataGridViewNF_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNF.CellContentDoubleClick
        Dim griglia As DataGridView
        griglia = CType(sender, DataGridView)
        Dim num_corrente As Byte

        If CheckBox1.CheckState = CheckState.Unchecked Then
            For i As Integer = 1 To 50
                sistemaCorrente.aNumeri(i) = False
            Next
            sistemaCorrente.n = 0
        End If

        ' Takes the first j entries of aFreq in order, so clicking 5 tries the numbers at
        ' positions 1 to 5.
        For j = 1 To griglia.CurrentCell.Value
            If sistemaCorrente.n >= 50 Then Exit For

            num_corrente = aFreq(j).Numero
            Dim flag_presente As Boolean = False
            For i = 1 To 50
                If sistemaCorrente.aNumeri(num_corrente) = True Then
                    flag_presente = True
                    Exit For
                End If
            Next

            ' Unlike the random grid, an already selected number is skipped and not replaced, so
            ' with the box ticked n can grow by less than the cell's value.
            If flag_presente = False Then
                sistemaCorrente.aNumeri(num_corrente) = True
                sistemaCorrente.n = sistemaCorrente.n + 1
            End If
        Next

        formSistemaClassico.inizializza_numeri()

        If sistemaCorrente.n > 4 And sistemaCorrente.en > 1 Then
            formMain.menuSistema_Elabora.Enabled = True
            formMain.toolbar_Elabora.Enabled = True
        Else
            formMain.menuSistema_Elabora.Enabled = False
            formMain.toolbar_Elabora.Enabled = False
        End If
    End Sub

    Private Sub DataGridViewNR_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNR.CellContentDoubleClick
        Dim griglia As DataGridView
        griglia = CType(sender, DataGridView)
        Dim num_corrente As Byte

        If CheckBox1.CheckState = CheckState.Unchecked Then
            For i = 1 To 50
                sistemaCorrente.aNumeri(i) = False
            Next
            sistemaCorrente.n = 0
        End If

        For j = 1 To griglia.CurrentCell.Value
            If sistemaCorrente.n >= 50 Then Exit For

            ' Same as the green grid but taking numbers from aRit in order.
            num_corrente = aRit(j).Numero
            Dim flag_presente As Boolean = False
            For i = 1 To 50
                If sistemaCorrente.aNumeri(num_corrente) = True Then
                    flag_presente = True
                    Exit For
                End If
            Next

            If flag_presente = False Then
                sistemaCorrente.aNumeri(num_corrente) = True
                sistemaCorrente.n = sistemaCorrente.n + 1
            End If
        Next

        formSistemaClassico.inizializza_numeri()

        If sistemaCorrente.n > 4 And sistemaCorrente.en > 1 Then
            formMain.menuSistema_Elabora.Enabled = True
            formMain.toolbar_Elabora.Enabled = True
        Else
            formMain.menuSistema_Elabora.Enabled = False
            formMain.toolbar_Elabora.Enabled = False
        End If
    End Sub

    Private Sub DataGridViewNP_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewNP.CellContentDoubleClick
        Dim griglia As DataGridView
        griglia = CType(sender, DataGridView)
        Dim num_corrente As Byte

        If CheckBox1.CheckState = CheckState.Unchecked Then
            For i = 1 To 50
                sistemaCorrente.aNumeri(i) = False
            Next
            sistemaCorrente.n = 0
        End If

        For j = 1 To griglia.CurrentCell.Value
            If sistemaCorrente.n >= 50 Then Exit For

            ' Same selection taken from aProb, with duplicates skipped as in the other list-based
            ' grids.
            num_corrente = aProb(j).Numero
            Dim flag_presente As Boolean = False
            For i = 1 To 50
                If sistemaCorrente.aNumeri(num_corrente) = True Then
                    flag_presente = True
                    Exit For
                End If
            Next

            If flag_presente = False Then
                sistemaCorrente.aNumeri(num_corrente) = True
                sistemaCorrente.n = sistemaCorrente.n + 1
            End If
        Next

        formSistemaClassico.inizializza_numeri()

        If sistemaCorrente.n > 4 And sistemaCorrente.en > 1 Then
            formMain.menuSistema_Elabora.Enabled = True
            formMain.toolbar_Elabora.Enabled = True
        Else
            formMain.menuSistema_Elabora.Enabled = False
            formMain.toolbar_Elabora.Enabled = False
        End If
    End Sub
End Class
