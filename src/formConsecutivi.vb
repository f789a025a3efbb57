' Dialog that edits sistemaCorrente.ConsecutiviAmmessi, with Button0 to Button4 in Panel1 standing
' for indices 0 to 4, and the Consecutivi switch held by Check1. Load paints each button from the
' stored flags, each click flips a button between the two colour pairs, and copertura is run again
' over the panel with aConsecutivi after either. OK reads the selection back from the back
' colours, stores it, mirrors the result on formCondizionamenti and sets isUpdated. Annulla stores
' nothing.
Partial Public Class formConsecutivi
    Private Sub Consecutivi_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        For i = 0 To 4
            If sistemaCorrente.ConsecutiviAmmessi(i) = True Then
                Me.Panel1.Controls.Item("Button" & i.ToString).BackColor = SFONDOPULSANTESEL
                Me.Panel1.Controls.Item("Button" & i.ToString).ForeColor = TESTOPULSANTESEL
            Else
                Me.Panel1.Controls.Item("Button" & i.ToString).BackColor = SFONDOPULSANTE
                Me.Panel1.Controls.Item("Button" & i.ToString).ForeColor = TESTOPULSANTE
            End If
        Next i
        If sistemaCorrente.Consecutivi = True Then
            Me.Check1.CheckState = CheckState.Checked
        Else
            Me.Check1.CheckState = CheckState.Unchecked
        End If
        copertura(Panel1, ProgressBar1, LabelCopertura, aConsecutivi)
    End Sub
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click
        Dim btn As Button
        btn = CType(sender, Button)
        ' The back colour is the only record of selection, so any colour other than SFONDOPULSANTE
        ' counts as selected and a click turns it back to unselected.
        If btn.BackColor = SFONDOPULSANTE Then
            btn.BackColor = SFONDOPULSANTESEL
            btn.ForeColor = TESTOPULSANTESEL
        Else
            btn.BackColor = SFONDOPULSANTE
            btn.ForeColor = TESTOPULSANTE
        End If
        copertura(Panel1, ProgressBar1, LabelCopertura, aConsecutivi)
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim i As Integer
        Dim almenoUno As Boolean
        almenoUno = False
        For i = 0 To 4
            If Panel1.Controls.Item("Button" & CStr(i)).BackColor = SFONDOPULSANTESEL Then
                sistemaCorrente.ConsecutiviAmmessi(i) = True
                almenoUno = True
            Else
                sistemaCorrente.ConsecutiviAmmessi(i) = False
            End If
        Next
        ' Both sides are evaluated; the filter is stored as active only if Check1 is checked and
        ' at least one button is selected, so a checked box with nothing selected stores
        ' Consecutivi as False.
        If Check1.CheckState = CheckState.Checked And almenoUno = True Then
            sistemaCorrente.Consecutivi = True
            formCondizionamenti.lblCondConsecutivi.ForeColor = FONTPULSANTESEL
            formCondizionamenti.lblCondConsecutivi.Image = SFONDOBOTTONECONDOVER
            formCondizionamenti.CheckConsecutivi.Checked = True
        Else
            sistemaCorrente.Consecutivi = False
            formCondizionamenti.lblCondConsecutivi.ForeColor = FONTPULSANTE
            formCondizionamenti.lblCondConsecutivi.Image = SFONDOBOTTONECOND
            formCondizionamenti.CheckConsecutivi.Checked = False
        End If
        isUpdated = True
        Me.Dispose()
    End Sub
    Private Sub Annulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Annulla.Click
        Dim i As Integer
        Dim almenoUno As Boolean
        almenoUno = False
        For i = 0 To 4
            If sistemaCorrente.ConsecutiviAmmessi(i) = True Then
                almenoUno = True
            End If
        Next
        ' Only when no flag is stored does Annulla reset formCondizionamenti's label colour and
        ' checkbox to inactive; the label image and Consecutivi itself are left as they were.
        If almenoUno = True Then
            Me.Dispose()
        Else
            formCondizionamenti.lblCondConsecutivi.ForeColor = FONTPULSANTE
            formCondizionamenti.CheckConsecutivi.Checked = False
            Me.Dispose()
        End If
    End Sub
End Class
