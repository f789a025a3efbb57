''' <summary>
''' The system window (MDI child): the 50 numbers and 8 euro numbers of sistemaCorrente, a click
''' chooses or drops one, a right click on a chosen number makes it fixed. It also shows the draw
''' the system is for, the guarantee and the column counts and cost.
''' </summary>
Public Class formSistemaClassico

    Private Sub formSistemaClassico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim labelNumero As Label

        ' Le etichette dei numeri (Label1..Label50) e degli euronumeri (LabelEuronum1..LabelEuronum8)
        For i As Integer = 1 To 58
            labelNumero = New Label
            labelNumero.Size = New Size(33, 33)
            labelNumero.Margin = New Padding(1)
            labelNumero.TextAlign = ContentAlignment.MiddleCenter
            labelNumero.Font = New Font("Tahoma", 9.75!, FontStyle.Bold)
            labelNumero.Cursor = Cursors.Hand
            If i <= 50 Then
                labelNumero.Name = "Label" & i.ToString()
                labelNumero.Text = i.ToString()
                TableLayoutPanel1.Controls.Add(labelNumero)
                AddHandler labelNumero.MouseUp, AddressOf Numero_MouseUp
            Else
                labelNumero.Name = "LabelEuronum" & (i - 50).ToString()
                labelNumero.Text = (i - 50).ToString()
                TableLayoutPanel2.Controls.Add(labelNumero)
                AddHandler labelNumero.MouseUp, AddressOf Euronumero_MouseUp
            End If
        Next

        TextNumeroConcorso.Text = sistemaCorrente.numeroSistema.ToString()
        If sistemaCorrente.dataSistema > DataSistema.MinDate Then DataSistema.Value = sistemaCorrente.dataSistema
        ComboGaranzia.SelectedItem = sistemaCorrente.garanzia.ToString()
        If sistemaCorrente.colCond > 0 Then labelColCond.Text = sistemaCorrente.colCond
        inizializza_numeri()
    End Sub

    ''' <summary>
    ''' Repaints both grids from aNumeri, Numeri_Fisse and aEuroNumeri, writes the two counts and
    ''' sets colInt to the number of 5-number columns of the chosen numbers, C(n,5). Every change of
    ''' numbers comes through here, so the system counts as changed (Load, Nuovo and open reset it).
    ''' </summary>
    Public Sub inizializza_numeri()
        Dim labelNumero As Label
        Dim colonne As Long = 1

        For i As Integer = 1 To 50
            labelNumero = TableLayoutPanel1.Controls.Item("Label" & i.ToString())
            If sistemaCorrente.aNumeri(i) And sistemaCorrente.Numeri_Fisse(i) Then
                labelNumero.ForeColor = TESTOPULSANTESEL
                labelNumero.BackColor = FONTPULSANTESEL
                labelNumero.Image = My.Resources.numeri_fix
            ElseIf sistemaCorrente.aNumeri(i) Then
                labelNumero.ForeColor = TESTOPULSANTESEL
                labelNumero.BackColor = SFONDOPULSANTESEL
                labelNumero.Image = My.Resources.numeri_select
            Else
                labelNumero.ForeColor = TESTONUMERICLASSICO
                labelNumero.BackColor = SFONDONUMERICLASSICO
                labelNumero.Image = IMMAGINELABELNUMERI
            End If
        Next
        For i As Integer = 1 To 8
            labelNumero = TableLayoutPanel2.Controls.Item("LabelEuronum" & i.ToString())
            If sistemaCorrente.aEuroNumeri(i) Then
                labelNumero.ForeColor = TESTOPULSANTESEL
                labelNumero.BackColor = SFONDOPULSANTESEL
                labelNumero.Image = My.Resources.euronumeri_select
            Else
                labelNumero.ForeColor = TESTOEURONUMERICLASSICO
                labelNumero.BackColor = SFONDOEURONUMERICLASSICO
                labelNumero.Image = IMMAGINELABELEURONUMERI
            End If
        Next

        labelNumSel.Text = sistemaCorrente.n
        LabelEuronumSel.Text = sistemaCorrente.en
        ' C(n,5) passo per passo: resta intero a ogni passo e vale 0 con meno di 5 numeri.
        For k As Integer = 1 To 5
            colonne = colonne * (sistemaCorrente.n - 5 + k) \ k
        Next
        sistemaCorrente.colInt = colonne
        labelColInt.Text = sistemaCorrente.colInt
        isUpdated = True
    End Sub

    Private Sub Numero_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim numero As Integer = CInt(CType(sender, Label).Text)

        If e.Button = MouseButtons.Right Then
            ' Numero fisso: solo tra i numeri scelti
            If Not sistemaCorrente.aNumeri(numero) Then Exit Sub
            sistemaCorrente.Numeri_Fisse(numero) = Not sistemaCorrente.Numeri_Fisse(numero)
        Else
            sistemaCorrente.aNumeri(numero) = Not sistemaCorrente.aNumeri(numero)
            sistemaCorrente.Numeri_Fisse(numero) = False
            sistemaCorrente.n += IIf(sistemaCorrente.aNumeri(numero), 1, -1)
        End If
        sistemaCorrente.NumeroFisse = 0
        For i As Integer = 1 To 50
            If sistemaCorrente.Numeri_Fisse(i) Then sistemaCorrente.NumeroFisse += 1
        Next
        sistemaCorrente.Fisse = sistemaCorrente.NumeroFisse > 0
        aggiorna()
    End Sub

    Private Sub Euronumero_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim numero As Integer = CInt(CType(sender, Label).Text)

        If e.Button <> MouseButtons.Left Then Exit Sub
        sistemaCorrente.aEuroNumeri(numero) = Not sistemaCorrente.aEuroNumeri(numero)
        sistemaCorrente.en += IIf(sistemaCorrente.aEuroNumeri(numero), 1, -1)
        aggiorna()
    End Sub

    ''' <summary>
    ''' After a change of numbers: repaint, and allow Elabora as the add-number dialogs do.
    ''' </summary>
    Private Sub aggiorna()
        inizializza_numeri()
        formMain.menuSistema_Elabora.Enabled = sistemaCorrente.n > 4 And sistemaCorrente.en > 1
        formMain.toolbar_Elabora.Enabled = formMain.menuSistema_Elabora.Enabled
    End Sub

    Private Sub ComboGaranzia_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboGaranzia.SelectedIndexChanged
        If sistemaCorrente.garanzia.ToString() <> ComboGaranzia.Text Then
            sistemaCorrente.garanzia = CInt(ComboGaranzia.Text)
            isUpdated = True
        End If
    End Sub

    Private Sub TextNumeroConcorso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextNumeroConcorso.KeyPress
        ' Solo cifre: il numero del concorso e' salvato con CUInt
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub TextNumeroConcorso_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextNumeroConcorso.TextChanged, DataSistema.ValueChanged
        If TextNumeroConcorso.Text = "" Then TextNumeroConcorso.Text = "0"
        isUpdated = True
    End Sub

    ''' <summary>
    ''' With unsaved changes asks whether to save: Yes saves, No closes, Cancel (or Yes with the
    ''' save dialog cancelled) keeps the window open and sets isClosingCancel for the caller (Nuovo,
    ''' OpenSave.open, Chiudi, Elimina).
    ''' </summary>
    Private Sub formSistemaClassico_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not isUpdated Then Exit Sub
        Select Case MsgBox(Traduci.tradDirect("Vuoi salvare le modifiche al sistema?"), MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question)
            Case MsgBoxResult.Yes
                formMain.Save()
                If isUpdated Then e.Cancel = True : isClosingCancel = True
            Case MsgBoxResult.No
                isUpdated = False
            Case Else
                e.Cancel = True
                isClosingCancel = True
        End Select
    End Sub

End Class
