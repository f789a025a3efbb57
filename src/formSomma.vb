' Lets the user pick a minimum and maximum with two sliders and two text boxes kept in step, and
' shows a coverage figure through coperturasomma each time the range settles. Load reads the
' stored range and flag from sistemaCorrente. Each slider's limit is pinned to the other's value
' so the pair cannot cross. OLD_MIN and OLD_MAX hold the last accepted values so a bad text entry
' can be rolled back. OK writes the range and flag back and updates the indicator on
' formCondizionamenti; Annulla only adjusts that indicator.
Imports System.Windows.Forms
Imports Eurojackpot_3000.GlobalVar

Public Class formSomma
    ''' <summary>
    ''' MIN and MAX are the full range both sliders start with. TrackBarMax.Maximum stays at MAX,
    ''' which is the upper limit the max text box is checked against.
    ''' </summary>
    Public MIN As Integer = 15
    Public MAX As Integer = 240
    Public OLD_MIN As Integer = 15
    Public OLD_MAX As Integer = 240

    Private Sub Somma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TrackBarMin.SetRange(MIN, MAX)
        TrackBarMax.SetRange(MIN, MAX)
        ' A stored bound of zero counts as unset, so the full 15–240 range is shown unless both
        ' stored bounds are nonzero.
        If (sistemaCorrente.SommaMin > 0 And sistemaCorrente.SommaMax > 0) Then
            TrackBarMin.Value = sistemaCorrente.SommaMin
            TrackBarMax.Value = sistemaCorrente.SommaMax
            TextBoxMin.Text = sistemaCorrente.SommaMin
            TextBoxMax.Text = sistemaCorrente.SommaMax
        Else
            TrackBarMin.Value = MIN
            TrackBarMax.Value = MAX
            TextBoxMin.Text = MIN
            TextBoxMax.Text = MAX
        End If
        ' The sliders start unable to cross, as the Scroll handlers keep them.
        TrackBarMax.Minimum = TrackBarMin.Value
        TrackBarMin.Maximum = TrackBarMax.Value
        ' A rejected entry goes back to the bounds shown now.
        OLD_MIN = TrackBarMin.Value
        OLD_MAX = TrackBarMax.Value
        If (sistemaCorrente.Somma) Then
            Check1.CheckState = CheckState.Checked
        Else
            Check1.CheckState = CheckState.Unchecked
        End If
        ' The coverage figure is shown for the initial range before any interaction.
        coperturasomma(TrackBarMin.Value, TrackBarMax.Value, ProgressBar1, LabelCopertura)
    End Sub

    ''' <summary>
    ''' Coverage is recomputed only when the mouse is released, so dragging updates just the text
    ''' and limits.
    ''' </summary>
    Private Sub TrackBarMin_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarMin.MouseUp
        coperturasomma(TrackBarMin.Value, TrackBarMax.Value, ProgressBar1, LabelCopertura)
    End Sub

    ''' <summary>
    ''' Each scroll step moves the text, the rollback value and the other slider's lower limit
    ''' together.
    ''' </summary>
    Private Sub TrackBarMin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarMin.Scroll
        TextBoxMin.Text = TrackBarMin.Value
        OLD_MIN = TrackBarMin.Value
        TrackBarMax.Minimum = TrackBarMin.Value
    End Sub

    Private Sub TrackBarMax_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarMax.MouseUp
        coperturasomma(TrackBarMin.Value, TrackBarMax.Value, ProgressBar1, LabelCopertura)
    End Sub

    Private Sub TrackBarMax_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarMax.Scroll
        TextBoxMax.Text = TrackBarMax.Value
        OLD_MAX = TrackBarMax.Value
        TrackBarMin.Maximum = TrackBarMax.Value
    End Sub

    Private Sub TextBoxMin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMin.LostFocus
        ' Non-numeric text such as "abc" is replaced by OLD_MIN. With max 200, typing 250 fails
        ' the upper check and is rolled back; typing 100 is accepted and raises
        ' TrackBarMax.Minimum to 100.
        If (IsNumeric(TextBoxMin.Text)) Then
            ' Compared as Double, so a number too large for an Integer is out of range, not an
            ' overflow.
            If (CDbl(TextBoxMin.Text) <= CInt(TextBoxMax.Text) And CDbl(TextBoxMin.Text) >= TrackBarMin.Minimum) Then
                TrackBarMin.Value = TextBoxMin.Text
                OLD_MIN = TextBoxMin.Text
                TrackBarMax.Minimum = TrackBarMin.Value
            Else
                TextBoxMin.Text = OLD_MIN
                TrackBarMin.Value = OLD_MIN
            End If
        Else
            TextBoxMin.Text = OLD_MIN
            TrackBarMin.Value = OLD_MIN
        End If
        ' Coverage is refreshed whether the entry was accepted or rolled back.
        coperturasomma(TrackBarMin.Value, TrackBarMax.Value, ProgressBar1, LabelCopertura)
    End Sub

    Private Sub TextBoxMax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMax.LostFocus
        If (IsNumeric(TextBoxMax.Text)) Then
            ' This mirrors the minimum check: the lower bound is the min text and the upper bound
            ' is the slider's fixed Maximum.
            If (CDbl(TextBoxMax.Text) >= CInt(TextBoxMin.Text) And CDbl(TextBoxMax.Text) <= TrackBarMax.Maximum) Then
                TrackBarMax.Value = TextBoxMax.Text
                OLD_MAX = TextBoxMax.Text
                TrackBarMin.Maximum = TrackBarMax.Value
            Else
                TextBoxMax.Text = OLD_MAX
                TrackBarMax.Value = OLD_MAX
            End If
        Else
            TextBoxMax.Text = OLD_MAX
            TrackBarMax.Value = OLD_MAX
        End If
        coperturasomma(TrackBarMin.Value, TrackBarMax.Value, ProgressBar1, LabelCopertura)
    End Sub

    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click
        ' And binds tighter than Or, so this is true when the stored min is above 15 or the stored
        ' max is below 240. Cancelling then leaves the indicator alone. Otherwise, for example
        ' with 15–240 or zeros stored, the indicator is cleared.
        If (sistemaCorrente.SommaMin > MIN And sistemaCorrente.SommaMin <> 0 Or sistemaCorrente.SommaMax < MAX And sistemaCorrente.SommaMax <> 0) Then
            Me.Dispose()
        Else
            formCondizionamenti.lblCondSomma.ForeColor = FONTPULSANTE
            formCondizionamenti.CheckSomma.Checked = False
            Me.Dispose()
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The range is saved before the checkbox is looked at, so it is kept even when the
        ' condition ends up off.
        sistemaCorrente.SommaMin = TrackBarMin.Value
        sistemaCorrente.SommaMax = TrackBarMax.Value

        If (Check1.CheckState = CheckState.Checked) Then
            ' A checked box turns the condition on only if the range is narrower than 15–240.
            ' Checking it with the full range selected still stores Somma as False.
            If (sistemaCorrente.SommaMin > MIN And sistemaCorrente.SommaMin <> 0 Or sistemaCorrente.SommaMax < MAX And sistemaCorrente.SommaMax <> 0) Then
                sistemaCorrente.Somma = True
                formCondizionamenti.lblCondSomma.ForeColor = FONTPULSANTESEL
                formCondizionamenti.lblCondSomma.Image = SFONDOBOTTONECONDOVER
                formCondizionamenti.CheckSomma.Checked = True
            Else
                sistemaCorrente.Somma = False
                formCondizionamenti.lblCondSomma.ForeColor = FONTPULSANTE
                formCondizionamenti.lblCondSomma.Image = SFONDOBOTTONECOND
                formCondizionamenti.CheckSomma.Checked = False
            End If
        Else
            sistemaCorrente.Somma = False
            formCondizionamenti.lblCondSomma.ForeColor = FONTPULSANTE
            formCondizionamenti.lblCondSomma.Image = SFONDOBOTTONECOND
            formCondizionamenti.CheckSomma.Checked = False
        End If

        ' isUpdated is set on every OK path, including when the condition is switched off.
        isUpdated = True
        Me.Dispose()
    End Sub
End Class
