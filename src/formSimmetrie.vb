''' <summary>
''' Dialog for the three flags in sistemaCorrente.SimmetrieAmmesse, one per button Button0 to
''' Button2 of Panel1, plus the Simmetrie switch held by Check1. A button's selection lives only in
''' its back colour: Load paints it from the stored flags, Button_Click flips it, and OK_Click reads
''' it back into the flags. After Load and after every toggle, copertura is handed the panel,
''' progress bar, coverage label and aSimmetrie so the coverage display follows the current buttons.
''' OK also updates formCondizionamenti's label and checkbox and sets isUpdated; Annulla stores
''' nothing.
''' </summary>
Public Class formSimmetrie

    Private Sub Simmetrie_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        For i As Integer = 0 To 2
            If GlobalVar.sistemaCorrente.SimmetrieAmmesse(i) Then
                ' Buttons are found by name, so Button0, Button1 and Button2 must keep those
                ' names, stay inside Panel1 and match index i of SimmetrieAmmesse.
                Panel1.Controls("Button" & i.ToString).BackColor = Declaration.SFONDOPULSANTESEL
                Panel1.Controls("Button" & i.ToString).ForeColor = Declaration.TESTOPULSANTESEL
            Else
                Panel1.Controls("Button" & i.ToString).BackColor = Declaration.SFONDOPULSANTE
                Panel1.Controls("Button" & i.ToString).ForeColor = Declaration.TESTOPULSANTE

            End If
        Next

        If GlobalVar.sistemaCorrente.Simmetrie Then
            Check1.CheckState = CheckState.Checked
        Else
            Check1.CheckState = CheckState.Unchecked
        End If

        Condizioni.copertura(Me.Panel1, _
                  Me.ProgressBar1, _
                  Me.LabelCopertura, _
                  GlobalVar.aSimmetrie)

    End Sub

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button0.Click, _
                                                                                          Button1.Click, _
                                                                                          Button2.Click
        With CType(sender, Button)
            ' Any back colour other than SFONDOPULSANTE is treated as selected, so a click always
            ' returns a selected button to the unselected colour pair.
            If .BackColor = Declaration.SFONDOPULSANTE Then
                .BackColor = Declaration.SFONDOPULSANTESEL
                .ForeColor = Declaration.TESTOPULSANTESEL
            Else
                .BackColor = Declaration.SFONDOPULSANTE
                .ForeColor = Declaration.TESTOPULSANTE
            End If
        End With

        Condizioni.copertura(Me.Panel1, _
                  Me.ProgressBar1, _
                  Me.LabelCopertura, _
                  GlobalVar.aSimmetrie)
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim selezionato As Boolean = False
        For i As Integer = 0 To 2
            If Panel1.Controls("Button" & CStr(i)).BackColor = Declaration.SFONDOPULSANTESEL Then
                GlobalVar.sistemaCorrente.SimmetrieAmmesse(i) = True
                selezionato = True
            Else
                GlobalVar.sistemaCorrente.SimmetrieAmmesse(i) = False
            End If
        Next i

        ' The switch is stored as on only when Check1 is checked and at least one of the three
        ' buttons is selected; with none selected Simmetrie becomes False and the conditions
        ' screen shows it inactive.
        If Check1.CheckState = CheckState.Checked And selezionato Then
            GlobalVar.sistemaCorrente.Simmetrie = True
            formCondizionamenti.lblCondSimmetrie.ForeColor = Declaration.FONTPULSANTESEL
            formCondizionamenti.lblCondSimmetrie.Image = Declaration.SFONDOBOTTONECONDOVER
            formCondizionamenti.CheckSimmetrie.Checked = True
        Else
            GlobalVar.sistemaCorrente.Simmetrie = False
            formCondizionamenti.lblCondSimmetrie.ForeColor = Declaration.FONTPULSANTE
            formCondizionamenti.lblCondSimmetrie.Image = Declaration.SFONDOBOTTONECOND
            formCondizionamenti.CheckSimmetrie.Checked = False
        End If

        ' Marks the system as changed, so closing formSistemaClassico asks whether to save.
        GlobalVar.isUpdated = True

        Me.Dispose()
    End Sub

    Private Sub Annulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Annulla.Click

        Dim selezionato As Boolean = False
        For i As Integer = 0 To 2
            If GlobalVar.sistemaCorrente.SimmetrieAmmesse(i) Then
                selezionato = True
            End If
        Next

        ' When no flag is stored, Annulla still resets formCondizionamenti's label colour and
        ' checkbox to inactive, but leaves the label image and Simmetrie unchanged.
        If selezionato Then
            Me.Dispose()
        Else
            formCondizionamenti.lblCondSimmetrie.ForeColor = Declaration.FONTPULSANTE
            formCondizionamenti.CheckSimmetrie.Checked = False
            Me.Dispose()
        End If

    End Sub
End Class
