''' <summary>
''' Shows a floating panel with ten conditioning options, each made of a clickable label and a check
''' box, and places it near the top right of the main form. Clicking a label opens that option's
''' settings dialog modally. Ticking a check box sets the matching flag on sistemaCorrente, then
''' either marks the label active, when a parameter is already stored, or opens the dialog so the
''' user can supply one. A label's ForeColor doubles as its active state, and the mouse-leave
''' handler reads it to pick the background image. Closing the panel clears the check mark on the
''' main form's window menu item, so the menu and the panel stay in step.
''' </summary>
Public Class formCondizionamenti

    ''' <summary>
    ''' The position is worked out at load time because it depends on the main form's current width.
    ''' </summary>
    Private Sub formCondizionamenti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Determino la posizione in alto a DX
        Top = 4
        ' The panel's right edge sits 30 pixels inside the main form's width. For example, a main
        ' form 1000 wide and a panel 200 wide give Left = 1000 - 200 - 30 = 770.
        Left = formMain.Width - Width - 30
    End Sub
    ''' <summary>
    ''' Without this step the menu item would stay checked after the panel is closed, and the menu
    ''' would show a window that is no longer open.
    ''' </summary>
    Private Sub formCondizionamenti_FormClosed(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Rimuovo lo spunto dal menù dell'immagine
        formMain.menuFinestre_Condizionamenti.Checked = False
    End Sub
    ''' <summary>
    ''' All ten labels share this handler. The dialog to open is chosen from the label's Tag, not
    ''' its name, so each label's Tag must hold its keyword and must not be Nothing, or Tag.ToString
    ''' fails.
    ''' </summary>
    Private Sub lblCond_ClickEvent(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles lblCondCadenze.MouseClick, lblCondComplementari.MouseClick, lblCondConsecutivi.MouseClick, lblCondDecine.MouseClick, lblCondGemelli.MouseClick, lblCondPari.MouseClick, lblCondParalleli.MouseClick, lblCondSimmetrie.MouseClick, lblCondSomma.MouseClick, lblCondVertibili.MouseClick
        Dim pulsante As Label
        ' The assignment from Object to Label relies on implicit conversion, so any control wired
        ' to this handler must be a Label.
        pulsante = sender
        ' Keywords are tested in a fixed order and matched as substrings, so the first one found
        ' in the Tag wins, and a Tag with none of them opens nothing. Each dialog is modal, so the
        ' handler does not return until the dialog closes.
        If pulsante.Tag.ToString.IndexOf("Somma") >= 0 Then
            'apro la form SOMMA
            formSomma.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Pari") >= 0 Then
            'apro la form PARI
            formPari.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Consecutivi") >= 0 Then
            'apro la form CONSECUTIVI
            formConsecutivi.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Simmetrie") >= 0 Then
            'apro la form SIMMETRIE
            formSimmetrie.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Paralleli") >= 0 Then
            'apro la form PARALLELI
            formParalleli.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Gemelli") >= 0 Then
            'apro la form GEMELLI
            formGemelli.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Decine") >= 0 Then
            'apro la form DECINE
            formDecine.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Complementari") >= 0 Then
            'apro la form COMPLEMENTARI
            formComplementari.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Vertibili") >= 0 Then
            'apro la form VERTIBILI
            formVertibili.ShowDialog()
        ElseIf pulsante.Tag.ToString.IndexOf("Cadenze") >= 0 Then
            'apro la form CADENZE
            formCadenze.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Every label shows the highlighted background while the pointer is over it, whether it is
    ''' active or not.
    ''' </summary>
    Private Sub lblCond_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCondCadenze.MouseEnter, lblCondComplementari.MouseEnter, lblCondConsecutivi.MouseEnter, lblCondDecine.MouseEnter, lblCondGemelli.MouseEnter, lblCondPari.MouseEnter, lblCondParalleli.MouseEnter, lblCondSimmetrie.MouseEnter, lblCondSomma.MouseEnter, lblCondVertibili.MouseEnter
        Dim pulsante As Label
        pulsante = sender
        pulsante.Image = SFONDOBOTTONECONDOVER
    End Sub
    Private Sub lblCond_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCondCadenze.MouseLeave, lblCondComplementari.MouseLeave, lblCondConsecutivi.MouseLeave, lblCondDecine.MouseLeave, lblCondGemelli.MouseLeave, lblCondPari.MouseLeave, lblCondParalleli.MouseLeave, lblCondSimmetrie.MouseLeave, lblCondSomma.MouseLeave, lblCondVertibili.MouseLeave
        Dim pulsante As Label
        pulsante = sender
        ' The active colour marks a selected condition. An active label keeps the highlighted
        ' background after the pointer leaves, while an inactive label goes back to the plain one.
        If pulsante.ForeColor = FONTPULSANTESEL Then
            pulsante.Image = SFONDOBOTTONECONDOVER
        Else
            pulsante.Image = SFONDOBOTTONECOND
        End If
    End Sub
    ''' <summary>
    ''' All ten check boxes share this handler, which picks a branch by the control's Name. A check
    ''' box whose Name matches no Case is ignored, so renaming one in the designer quietly
    ''' disconnects it. When ticked, each branch looks for an already stored parameter, and when
    ''' unticked it clears the flag and restores the plain label style.
    ''' </summary>
    Private Sub Check_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckCadenze.CheckedChanged, CheckComplementari.CheckedChanged, CheckConsecutivi.CheckedChanged, CheckDecine.CheckedChanged, CheckGemelli.CheckedChanged, CheckPari.CheckedChanged, CheckParalleli.CheckedChanged, CheckSimmetrie.CheckedChanged, CheckSomma.CheckedChanged, CheckVertibili.CheckedChanged
        Dim pulsante As System.Windows.Forms.CheckBox
        pulsante = sender
        Dim trovato As Boolean
        Dim i As Integer
        ' The names are compared exactly, including case, so each Case string must equal a
        ' designer Name.
        Select Case pulsante.Name
            Case "CheckSomma"
                If pulsante.Checked Then
                    ' And binds tighter than Or, so this reads (SommaMin > 15 And SommaMin <> 0)
                    ' Or (SommaMax < 240 And SommaMax <> 0). For example, SommaMin 0 and SommaMax
                    ' 0 fail both halves and open the dialog, and so do SommaMin 10 with SommaMax
                    ' 240. SommaMin 0 with SommaMax 200 passes on the second half. When the test
                    ' fails, the flag is set before the dialog opens, and this handler leaves the
                    ' label's style unchanged.
                    If sistemaCorrente.SommaMin > 15 And sistemaCorrente.SommaMin <> 0 Or sistemaCorrente.SommaMax < 240 And sistemaCorrente.SommaMax <> 0 Then
                        'Condizionamento ammesso!
                        sistemaCorrente.Somma = True
                        ' Colour and image are switched together so that the MouseLeave handler
                        ' keeps the highlight on this label.
                        lblCondSomma.ForeColor = FONTPULSANTESEL
                        lblCondSomma.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Somma = True

                        'Mostro la finestra di dialogo
                        formSomma.ShowDialog()
                    End If
                Else
                    ' Unticking clears only the flag and the styling, and the stored limits are
                    ' left as they are. A later tick can therefore find them and skip the dialog.
                    sistemaCorrente.Somma = False
                    lblCondSomma.ForeColor = FONTPULSANTE
                    lblCondSomma.Image = SFONDOBOTTONECOND
                End If
            Case "CheckPari"
                If pulsante.Checked Then
                    ' trovato is shared by every branch, so it must be reset here before the scan.
                    trovato = False
                    ' The loop reads six entries, PariAmmessi(0) to (5), so the array needs at
                    ' least six elements or indexing throws. It does not stop early, and any
                    ' single True entry is enough.
                    For i = 0 To 5
                        If sistemaCorrente.PariAmmessi(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next

                    ' For example, if only PariAmmessi(3) is True, trovato becomes True and the
                    ' label turns active without a dialog. If all six entries are False, the
                    ' dialog opens instead.
                    If trovato Then
                        sistemaCorrente.Pari = True
                        lblCondPari.ForeColor = FONTPULSANTESEL
                        lblCondPari.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Pari = True

                        'Mostro la finestra di dialogo
                        formPari.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Pari = False
                    lblCondPari.ForeColor = FONTPULSANTE
                    lblCondPari.Image = SFONDOBOTTONECOND
                End If
            Case "CheckSimmetrie"
                If pulsante.Checked Then
                    trovato = False
                    ' Simmetrie uses the same rule over three entries, 0 to 2.
                    For i = 0 To 2
                        If sistemaCorrente.SimmetrieAmmesse(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Simmetrie = True
                        lblCondSimmetrie.ForeColor = FONTPULSANTESEL
                        lblCondSimmetrie.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Simmetrie = True

                        'Mostro la finestra di dialogo
                        formSimmetrie.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Simmetrie = False
                    lblCondSimmetrie.ForeColor = FONTPULSANTE
                    lblCondSimmetrie.Image = SFONDOBOTTONECOND
                End If
            Case "CheckParalleli"
                If pulsante.Checked Then
                    trovato = False
                    ' Paralleli scans three entries, 0 to 2, and any True one activates the label
                    ' directly.
                    For i = 0 To 2
                        If sistemaCorrente.ParalleliAmmessi(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Paralleli = True
                        lblCondParalleli.ForeColor = FONTPULSANTESEL
                        lblCondParalleli.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Paralleli = True

                        'Mostro la finestra di dialogo
                        formParalleli.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Paralleli = False
                    lblCondParalleli.ForeColor = FONTPULSANTE
                    lblCondParalleli.Image = SFONDOBOTTONECOND
                End If
            Case "CheckConsecutivi"
                If pulsante.Checked Then
                    trovato = False
                    ' Consecutivi scans five entries, 0 to 4, so ConsecutiviAmmessi must hold at
                    ' least five elements.
                    For i = 0 To 4
                        If sistemaCorrente.ConsecutiviAmmessi(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Consecutivi = True
                        lblCondConsecutivi.ForeColor = FONTPULSANTESEL
                        lblCondConsecutivi.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Consecutivi = True

                        'Mostro la finestra di dialogo
                        formConsecutivi.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Consecutivi = False
                    lblCondConsecutivi.ForeColor = FONTPULSANTE
                    lblCondConsecutivi.Image = SFONDOBOTTONECOND
                End If
            Case "CheckGemelli"
                If pulsante.Checked Then
                    trovato = False
                    ' Gemelli also scans five entries, 0 to 4, with the same rule: one True entry
                    ' is enough.
                    For i = 0 To 4
                        If sistemaCorrente.GemelliAmmessi(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Gemelli = True
                        lblCondGemelli.ForeColor = FONTPULSANTESEL
                        lblCondGemelli.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Gemelli = True

                        'Mostro la finestra di dialogo
                        formGemelli.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Gemelli = False
                    lblCondGemelli.ForeColor = FONTPULSANTE
                    lblCondGemelli.Image = SFONDOBOTTONECOND
                End If
            Case "CheckDecine"
                If pulsante.Checked Then
                    trovato = False
                    ' Decine scans six entries, 0 to 5.
                    For i = 0 To 5
                        If sistemaCorrente.DecineAmmesse(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Decine = True
                        lblCondDecine.ForeColor = FONTPULSANTESEL
                        lblCondDecine.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Decine = True

                        'Mostro la finestra di dialogo
                        formDecine.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Decine = False
                    lblCondDecine.ForeColor = FONTPULSANTE
                    lblCondDecine.Image = SFONDOBOTTONECOND
                End If
            Case "CheckComplementari"
                If pulsante.Checked Then
                    trovato = False
                    ' Complementari scans three entries, 0 to 2.
                    For i = 0 To 2
                        If sistemaCorrente.ComplementariAmmessi(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Complementari = True
                        lblCondComplementari.ForeColor = FONTPULSANTESEL
                        lblCondComplementari.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Complementari = True

                        'Mostro la finestra di dialogo
                        formComplementari.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Complementari = False
                    lblCondComplementari.ForeColor = FONTPULSANTE
                    lblCondComplementari.Image = SFONDOBOTTONECOND
                End If
            Case "CheckVertibili"
                If pulsante.Checked Then
                    trovato = False
                    ' Vertibili scans three entries, 0 to 2.
                    For i = 0 To 2
                        If sistemaCorrente.VertibiliAmmessi(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    If trovato Then
                        sistemaCorrente.Vertibili = True
                        lblCondVertibili.ForeColor = FONTPULSANTESEL
                        lblCondVertibili.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Vertibili = True

                        'Mostro la finestra di dialogo
                        formVertibili.ShowDialog()
                    End If
                Else
                    sistemaCorrente.Vertibili = False
                    lblCondVertibili.ForeColor = FONTPULSANTE
                    lblCondVertibili.Image = SFONDOBOTTONECOND
                End If
            Case "CheckCadenze"
                If pulsante.Checked Then
                    trovato = False
                    ' Cadenze scans six entries, 0 to 5, so CadenzeAmmesse must hold at least six
                    ' elements.
                    For i = 0 To 5
                        If sistemaCorrente.CadenzeAmmesse(i) Then
                            'Condizionamento ammesso!
                            trovato = True
                        End If
                    Next
                    ' This is the only path that marks the label active from this handler, so it
                    ' is the case that keeps the highlight after the pointer leaves.
                    If trovato Then
                        sistemaCorrente.Cadenze = True
                        lblCondCadenze.ForeColor = FONTPULSANTESEL
                        lblCondCadenze.Image = SFONDOBOTTONECONDOVER
                    Else
                        'Imposto il flag del condizionamento
                        sistemaCorrente.Cadenze = True

                        'Mostro la finestra di dialogo
                        formCadenze.ShowDialog()
                    End If
                Else
                    ' Clearing the flag and restoring FONTPULSANTE together makes the next
                    ' MouseLeave show the plain background again.
                    sistemaCorrente.Cadenze = False
                    lblCondCadenze.ForeColor = FONTPULSANTE
                    lblCondCadenze.Image = SFONDOBOTTONECOND
                End If
        End Select
    End Sub
End Class
