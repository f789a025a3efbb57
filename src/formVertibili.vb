' Lets the user choose which of three options of the current system are allowed, using each
' button's background colour as its on/off state. Load copies sistemaCorrente into the buttons and
' check box. Each click flips one colour and refreshes the coverage display. OK writes the colours
' back and updates formCondizionamenti, while Annulla leaves the stored values untouched.
#Region " Option "
Option Explicit On
#End Region

#Region " Imports "

#End Region

Public Class formVertibili

#Region "Form Event"

    Private Sub Vertibili_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' STATUS dei pulsanti
        For i As Integer = 0 To 2
            If sistemaCorrente.VertibiliAmmessi(i) Then
                ' Buttons are looked up by name, so Panel1 must hold Button0 to Button2, matching
                ' indices 0 to 2 of VertibiliAmmessi.
                CType(Panel1.Controls.Item("Button" & i.ToString), Button).BackColor = SFONDOPULSANTESEL
                CType(Panel1.Controls.Item("Button" & i.ToString), Button).ForeColor = TESTOPULSANTESEL
            Else
                CType(Panel1.Controls.Item("Button" & i.ToString), Button).BackColor = SFONDOPULSANTE
                CType(Panel1.Controls.Item("Button" & i.ToString), Button).ForeColor = TESTOPULSANTE
            End If
        Next

        ' STATUS del CheckBox 
        If sistemaCorrente.Vertibili Then
            Check1.CheckState = CheckState.Checked
        Else
            Check1.CheckState = CheckState.Unchecked
        End If
        Call Condizioni.copertura(Panel1, ProgressBar1, LabelCopertura, aVertibili)
    End Sub

#End Region

#Region "Button Event"

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button1.Click, Button0.Click
        Dim cBtn As Button = CType(sender, Button)

        ' Any colour other than SFONDOPULSANTE counts as selected, so the toggle moves between the
        ' two colour pairs that OK later reads back.
        If cBtn.BackColor = SFONDOPULSANTE Then
            cBtn.BackColor = SFONDOPULSANTESEL
            cBtn.ForeColor = TESTOPULSANTESEL
        Else
            cBtn.BackColor = SFONDOPULSANTE
            cBtn.ForeColor = TESTOPULSANTE
        End If

        ' Coverage is recomputed from the panel after every toggle, so it reflects choices not yet
        ' saved.
        Call Condizioni.copertura(Panel1, ProgressBar1, LabelCopertura, aVertibili)
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim btnAbilitati As Boolean = False
        Dim i As Integer

        'Aggiorno il Sistema Corrente
        For i = 0 To 2
            ' The colour is the only record of the choice: with just Button1 selected,
            ' VertibiliAmmessi becomes False, True, False.
            If Panel1.Controls("Button" & i).BackColor = SFONDOPULSANTESEL Then
                sistemaCorrente.VertibiliAmmessi(i) = True
                btnAbilitati = True
            Else
                sistemaCorrente.VertibiliAmmessi(i) = False
            End If
        Next

        ' STATUS di CheckVertibili 
        If (Check1.CheckState = CheckState.Checked And btnAbilitati) Then
            ' Checking the box is not enough; with all three buttons off, the condition is stored
            ' as disabled.
            sistemaCorrente.Vertibili = True

            formCondizionamenti.lblCondVertibili.ForeColor = FONTPULSANTESEL
            formCondizionamenti.lblCondVertibili.Image = SFONDOBOTTONECONDOVER
            formCondizionamenti.CheckVertibili.Checked = True
        Else
            sistemaCorrente.Vertibili = False
            formCondizionamenti.lblCondVertibili.ForeColor = FONTPULSANTE
            formCondizionamenti.lblCondVertibili.Image = SFONDOBOTTONECOND
            formCondizionamenti.CheckVertibili.Checked = False
        End If
        GlobalVar.isUpdated = True
        Me.Dispose()
    End Sub

    Private Sub Annulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Annulla.Click
        Dim btnAbilitati As Boolean = False

        For i As Integer = 0 To 2
            ' Only the saved state is tested; button colours changed in this session are ignored.
            If sistemaCorrente.VertibiliAmmessi(i) Then btnAbilitati = True
        Next

        If btnAbilitati Then
            Me.Dispose()
        Else
            ' With nothing allowed in the saved system, formCondizionamenti's check box is cleared
            ' so it cannot show the condition as active.
            formCondizionamenti.lblCondVertibili.ForeColor = FONTPULSANTE
            formCondizionamenti.CheckVertibili.Checked = False
            Me.Dispose()
        End If
    End Sub

#End Region

End Class
