Option Strict Off
Option Explicit On

Imports Eurojackpot_3000.Condizioni

''' <summary>
''' Dialog that edits the admitted counts of even numbers. A button's back colour is its
''' selection state, and OK_Click reads it back from there.
''' </summary>
Public Class formPari

    Private Sub Pari_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim str As String

        ' Buttons are looked up by the names "Button0" to "Button5", so index i matches a button
        ' only while those names stay.
        For i = 0 To 5
            If sistemaCorrente.PariAmmessi(i) = True Then
                str = "Button" + i.ToString
                Panel1.Controls.Item(str).BackColor = SFONDOPULSANTESEL
                Panel1.Controls.Item(str).ForeColor = TESTOPULSANTESEL

            Else
                str = "Button" + i.ToString
                Panel1.Controls.Item(str).BackColor = SFONDOPULSANTE
                Panel1.Controls.Item(str).ForeColor = TESTOPULSANTE

            End If
        Next i

        If sistemaCorrente.Pari = True Then
            Check1.CheckState = CheckState.Checked
        Else
            Check1.CheckState = CheckState.Unchecked
        End If

        Condizioni.copertura(Me.Panel1, Me.ProgressBar1, Me.LabelCopertura, aPari)

    End Sub
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click

        Dim s As Button

        s = CType(sender, Button)
        ' Any colour other than SFONDOPULSANTE counts as selected, so a click always lands on one
        ' of the two colour pairs.
        If s.BackColor = SFONDOPULSANTE Then
            s.BackColor = SFONDOPULSANTESEL
            s.ForeColor = TESTOPULSANTESEL
        Else
            s.BackColor = SFONDOPULSANTE
            s.ForeColor = TESTOPULSANTE

        End If

        Condizioni.copertura(Me.Panel1, Me.ProgressBar1, Me.LabelCopertura, aPari)

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim i As Integer
        Dim str As String
        Dim check As Boolean = False

        For i = 0 To 5
            str = "Button" + CStr(i)
            If Panel1.Controls.Item(str).BackColor = SFONDOPULSANTESEL Then
                sistemaCorrente.PariAmmessi(i) = True
                check = True
            Else
                sistemaCorrente.PariAmmessi(i) = False
            End If

        Next i

        ' The filter is stored as active only when it is switched on and at least one count is
        ' selected. With none selected it is off even if Check1 is checked.
        If Check1.CheckState = CheckState.Checked And check = True Then
            sistemaCorrente.Pari = True
            formCondizionamenti.lblCondPari.ForeColor = FONTPULSANTESEL
            formCondizionamenti.lblCondPari.Image = SFONDOBOTTONECONDOVER
            formCondizionamenti.CheckPari.Checked = True

        Else
            sistemaCorrente.Pari = False
            formCondizionamenti.lblCondPari.ForeColor = FONTPULSANTE
            formCondizionamenti.lblCondPari.Image = SFONDOBOTTONECOND
            formCondizionamenti.CheckPari.Checked = False
        End If

        isUpdated = True

        Me.Dispose()

    End Sub

    Private Sub Annulla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Annulla.Click

        Dim i As Integer
        Dim check As Boolean = False

        For i = 0 To 5
            If sistemaCorrente.PariAmmessi(i) = True Then
                check = True
            End If
        Next i

        ' sistemaCorrente is left unchanged here. If no count is stored, the conditions screen is
        ' shown as inactive.
        If check = True Then
            Me.Dispose()
        Else
            formCondizionamenti.lblCondPari.ForeColor = FONTPULSANTE
            formCondizionamenti.CheckPari.Checked = False
            Me.Dispose()
        End If

    End Sub
End Class
