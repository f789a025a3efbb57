' Checks the current system's reduced columns against five main numbers plus two extra numbers and
' reports the prize tiers hit. On load it reads the most recent draw and its per-tier payouts from
' the Access archive, and shows which filter conditions the system uses. The user then checks
' either that draw or numbers typed in by hand. Both buttons build the sorted list aCurrentCol and
' the shared count europunti before calling showLabel, which tallies matches over
' GlobalVar.sistemaCorrente.aColRid. The conditions button becomes usable only after a check,
' because it evaluates aCurrentCol against the system's allowed values and marks each condition as
' passed or failed.
Imports System.Data.OleDb

Public Class formSpoglioColonne
    Inherits formMaster

    ''' <summary>
    ''' The five main numbers being checked, kept in ascending order so showLabel can search them
    ''' with BinarySearch. It stays Nothing until ButtonLast or ButtonManual runs, which is why the
    ''' conditions button starts disabled.
    ''' </summary>
    Dim aCurrentCol As List(Of UInteger)
    ''' <summary>
    ''' How many of the two drawn extra numbers are among those the current system selects, from 0
    ''' to 2. The same value applies to every column, and it decides which family of tiers showLabel
    ''' reports.
    ''' </summary>
    Dim europunti As Byte

    ''' <summary>
    ''' Payout per winning column for each of the twelve tiers of the latest draw, filled by Load.
    ''' Indexes 0 to 11 follow the order of the Quota fields read there, so the indexes used in
    ''' showLabel (for example 4 for four numbers plus one) must stay in step with that order.
    ''' </summary>
    Dim ammVinciteUltimo(11) As Double

    Private Sub formSpoglioColonne_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New OleDbConnection
        Dim myCommand As New OleDbCommand
        Dim conc As String = ""
        Dim date_estrazione As String = ""

        myConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & GlobalVar.folderAppData & GlobalVar.ArchivioMdb & ";Persist Security Info=False"
        myConnection.Open()

        'leggo l'ultima estrazione
        myCommand = New OleDbCommand("SELECT TOP 1 * FROM Estrazioni ORDER BY Concorso DESC, Data DESC", myConnection)
        ' Sorting by Concorso and then Data descending with TOP 1 yields at most one row, so the
        ' loop body runs once or not at all. On an empty table the text boxes keep their designer
        ' values, conc stays empty and the payouts stay zero.
        Dim ReaderEstrazione As OleDbDataReader = myCommand.ExecuteReader()
        While ReaderEstrazione.Read()
            TextBox1.Text = CStr(ReaderEstrazione("n1"))
            TextBox2.Text = CStr(ReaderEstrazione("n2"))
            TextBox3.Text = CStr(ReaderEstrazione("n3"))
            TextBox4.Text = CStr(ReaderEstrazione("n4"))
            TextBox5.Text = CStr(ReaderEstrazione("n5"))
            TextBox6.Text = CStr(ReaderEstrazione("en1"))
            TextBox7.Text = CStr(ReaderEstrazione("en2"))
            conc = CStr(ReaderEstrazione("Concorso"))
            ' Format turns the date into day/month/year text, which LabelConcorso shows at the end
            ' of Load.
            date_estrazione = Format(ReaderEstrazione("Data"), "dd/MM/yyyy")

            'salvo anche le vincite attuali (da spendere in caso di vincita)
            ammVinciteUltimo(0) = CDbl(ReaderEstrazione("QuotaCinqueDue"))
            ammVinciteUltimo(1) = CDbl(ReaderEstrazione("QuotaCinqueUno"))
            ammVinciteUltimo(2) = CDbl(ReaderEstrazione("QuotaCinque"))
            ammVinciteUltimo(3) = CDbl(ReaderEstrazione("QuotaQuattroDue"))
            ammVinciteUltimo(4) = CDbl(ReaderEstrazione("QuotaQuattroUno"))
            ammVinciteUltimo(5) = CDbl(ReaderEstrazione("QuotaQuattro"))
            ammVinciteUltimo(6) = CDbl(ReaderEstrazione("QuotaTreDue"))
            ammVinciteUltimo(7) = CDbl(ReaderEstrazione("QuotaTreUno"))
            ammVinciteUltimo(8) = CDbl(ReaderEstrazione("QuotaDueDue"))
            ammVinciteUltimo(9) = CDbl(ReaderEstrazione("QuotaTre"))
            ammVinciteUltimo(10) = CDbl(ReaderEstrazione("QuotaUnoDue"))
            ammVinciteUltimo(11) = CDbl(ReaderEstrazione("QuotaDueUno"))
        End While
        ReaderEstrazione.Close()

        ' Everything needed later has already been copied into controls and fields, so no code
        ' below touches the database.
        myCommand.Dispose()
        myConnection.Dispose()

        'carico le immagini con le condizioni finali
        If GlobalVar.sistemaCorrente.Somma = True Then
            lblCondSomma.Image = IMMAGINESPOGLIO
        Else
            lblCondSomma.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Pari = True Then
            lblCondPari.Image = IMMAGINESPOGLIO
        Else
            lblCondPari.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Consecutivi = True Then
            lblCondConsecutivi.Image = IMMAGINESPOGLIO
        Else
            lblCondConsecutivi.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Simmetrie = True Then
            lblCondSimmetrie.Image = IMMAGINESPOGLIO
        Else
            lblCondSimmetrie.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Paralleli = True Then
            lblCondParalleli.Image = IMMAGINESPOGLIO
        Else
            lblCondParalleli.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Gemelli = True Then
            lblCondGemelli.Image = IMMAGINESPOGLIO
        Else
            lblCondGemelli.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Decine = True Then
            lblCondDecine.Image = IMMAGINESPOGLIO
        Else
            lblCondDecine.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Vertibili = True Then
            lblCondVertibili.Image = IMMAGINESPOGLIO
        Else
            lblCondVertibili.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Complementari = True Then
            lblCondComplementari.Image = IMMAGINESPOGLIO
        Else
            lblCondComplementari.Image = IMMAGINESPOGLIODIS
        End If

        If GlobalVar.sistemaCorrente.Cadenze = True Then
            lblCondCadenze.Image = IMMAGINESPOGLIO
        Else
            lblCondCadenze.Image = IMMAGINESPOGLIODIS
        End If

        ' Stays disabled until a check has filled aCurrentCol, because the condition functions
        ' read that list.
        ButtonCheckCondizioni.Enabled = False

        LabelConcorso.Text = Traduci.tradDirect("Concorso numero") & " " & conc & " " & Traduci.tradDirect("del") & " " & date_estrazione
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Disposing closes the form.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' For every reduced column, counts how many of its five numbers appear in aCurrentCol, then
    ''' turns those counts into tier labels and a win message using europunti. The type "Last" means
    ''' the latest draw, the only case where ammVinciteUltimo matches the numbers, so only then is
    ''' the money total shown. Callers must sort aCurrentCol and set europunti before calling.
    ''' </summary>
    Private Sub showLabel(ByVal type As String)
        Dim msg As String = ""
        Dim ammVincite As Double = 0
        ' aPunti(k) counts the columns that match exactly k main numbers, with k from 0 to 5.
        Dim aPunti(5) As UInteger
        Dim i As Integer
        Dim punti As Byte

        For i = 0 To 5
            aPunti(i) = 0
        Next

        ' Every check starts all tier counters at 0; below only the tiers that have at least one
        ' winning column are written.
        lblCinque.Text = "0"
        lblQuattro.Text = "0"
        lblTre.Text = "0"
        lblCinqueUno.Text = "0"
        lblQuattroUno.Text = "0"
        lblTreUno.Text = "0"
        lblDueUno.Text = "0"
        lblCinqueDue.Text = "0"
        lblQuattroDue.Text = "0"
        lblTreDue.Text = "0"
        lblDueDue.Text = "0"
        lblUnoDue.Text = "0"

        'scorro le colonne
        For i = 0 To GlobalVar.sistemaCorrente.aColRid.Count - 1

            'verifico quanti numeri ci sono
            punti = 0
            ' BinarySearch returns a non-negative index only on a hit, and it gives correct
            ' results only because callers sort aCurrentCol. Each column is read at positions 0 to
            ' 4, so punti ends between 0 and 5 and always fits aPunti.
            If aCurrentCol.BinarySearch(GlobalVar.sistemaCorrente.aColRid(i)(0)) > -1 Then punti = punti + 1
            If aCurrentCol.BinarySearch(GlobalVar.sistemaCorrente.aColRid(i)(1)) > -1 Then punti = punti + 1
            If aCurrentCol.BinarySearch(GlobalVar.sistemaCorrente.aColRid(i)(2)) > -1 Then punti = punti + 1
            If aCurrentCol.BinarySearch(GlobalVar.sistemaCorrente.aColRid(i)(3)) > -1 Then punti = punti + 1
            If aCurrentCol.BinarySearch(GlobalVar.sistemaCorrente.aColRid(i)(4)) > -1 Then punti = punti + 1

            ' For example, the column 3 12 25 40 48 against the draw 3 7 25 40 50 scores 3, adding
            ' one to aPunti(3).
            aPunti(punti) += 1
        Next

        'guardo se ci sono vincite
        msg = ""
        ammVincite = 0

        'caso 0 euro
        If europunti = 0 Then
            If aPunti(5) > 0 Then
                lblCinque.Text = aPunti(5).ToString
                msg = msg & CStr(aPunti(5)) & " Cinque, "
                ammVincite = ammVincite + ammVinciteUltimo(2) * aPunti(5)
            End If

            If aPunti(4) > 0 Then
                lblQuattro.Text = aPunti(4).ToString
                msg = msg & CStr(aPunti(4)) & " Quattro, "
                ammVincite = ammVincite + ammVinciteUltimo(5) * aPunti(4)
            End If

            If aPunti(3) > 0 Then
                lblTre.Text = aPunti(3).ToString
                msg = msg & CStr(aPunti(3)) & " Tre, "
                ammVincite = ammVincite + ammVinciteUltimo(9) * aPunti(3)
            End If
        End If

        'caso 1 euro
        If europunti = 1 Then
            If aPunti(5) > 0 Then
                lblCinqueUno.Text = aPunti(5).ToString
                msg = msg & CStr(aPunti(5)) & " Cinque+Uno, "
                ammVincite = ammVincite + ammVinciteUltimo(1) * aPunti(5)
            End If

            If aPunti(4) > 0 Then
                lblQuattroUno.Text = aPunti(4).ToString
                msg = msg & CStr(aPunti(4)) & " Quattro+Uno, "
                ammVincite = ammVincite + ammVinciteUltimo(4) * aPunti(4)
            End If

            If aPunti(3) > 0 Then
                lblTreUno.Text = aPunti(3).ToString
                msg = msg & CStr(aPunti(3)) & " Tre+Uno, "
                ammVincite = ammVincite + ammVinciteUltimo(7) * aPunti(3)
            End If

            If aPunti(2) > 0 Then
                lblDueUno.Text = aPunti(2).ToString
                msg = msg & CStr(aPunti(2)) & " Due+Uno, "
                ' Due+Uno uses index 11, the last payout read in Load, not the index right after
                ' the Tre tiers.
                ammVincite = ammVincite + ammVinciteUltimo(11) * aPunti(2)
            End If
        End If

        'caso 2 euro
        If europunti = 2 Then
            If aPunti(5) > 0 Then
                lblCinqueDue.Text = aPunti(5).ToString
                msg = msg & CStr(aPunti(5)) & " Cinque+Due, "
                ammVincite = ammVincite + ammVinciteUltimo(0) * aPunti(5)
            End If

            If aPunti(4) > 0 Then
                lblQuattroDue.Text = aPunti(4).ToString
                msg = msg & CStr(aPunti(4)) & " Quattro+Due, "
                ammVincite = ammVincite + ammVinciteUltimo(3) * aPunti(4)
            End If

            If aPunti(3) > 0 Then
                lblTreDue.Text = aPunti(3).ToString
                msg = msg & CStr(aPunti(3)) & " Tre+Due, "
                ammVincite = ammVincite + ammVinciteUltimo(6) * aPunti(3)
            End If

            If aPunti(2) > 0 Then
                lblDueDue.Text = aPunti(2).ToString
                msg = msg & CStr(aPunti(2)) & " Due+Due, "
                ammVincite = ammVincite + ammVinciteUltimo(8) * aPunti(2)
            End If

            If aPunti(1) > 0 Then
                lblUnoDue.Text = aPunti(1).ToString
                msg = msg & CStr(aPunti(1)) & " Uno+Due, "
                ammVincite = ammVincite + ammVinciteUltimo(10) * aPunti(1)
            End If
        End If

        'visualizzo il messaggio
        If msg <> "" Then
            LabelMessage.Text = "Congratulazioni!" & vbCrLf & vbCrLf & "Hai vinto!"
            If type = "Last" Then
                LabelVincita.Text = formatNumber(ammVincite) & " " & Chr(128)
            Else
                LabelVincita.Text = ""
            End If
        Else
            LabelMessage.Text = "Purtroppo non hai vinto!"
            LabelVincita.Text = ""
        End If
        ' The panel stays visible until the form background or Label1 is clicked.
        PanelMessage.Show()
    End Sub

    Private Sub ButtonLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLast.Click
        ' Builds a fresh list from the latest draw's boxes and sorts it, which the BinarySearch in
        ' showLabel relies on.
        aCurrentCol = New List(Of UInteger)
        aCurrentCol.Add(CUInt(TextBox1.Text))
        aCurrentCol.Add(CUInt(TextBox2.Text))
        aCurrentCol.Add(CUInt(TextBox3.Text))
        aCurrentCol.Add(CUInt(TextBox4.Text))
        aCurrentCol.Add(CUInt(TextBox5.Text))
        aCurrentCol.Sort()

        europunti = 0
        Dim nreuro As Integer
        ' Goes through extra numbers 1 to 8 and counts each drawn extra number once if the system
        ' selects it; the text box value is compared numerically with nreuro. For example, if the
        ' system selects 3 and 5 and the draw shows 5 and 7, europunti is 1.
        For nreuro = 1 To 8
            If GlobalVar.sistemaCorrente.aEuroNumeri(nreuro) = True Then
                If TextBox6.Text = nreuro Then europunti = europunti + 1
                If TextBox7.Text = nreuro Then europunti = europunti + 1
            End If
        Next

        showLabel("Last")


        ' The conditions button is enabled only when the system uses at least one filter, which
        ' matches the images set in Load.
        If GlobalVar.sistemaCorrente.Somma Or GlobalVar.sistemaCorrente.Pari Or GlobalVar.sistemaCorrente.Consecutivi Or GlobalVar.sistemaCorrente.Simmetrie Or GlobalVar.sistemaCorrente.Paralleli Or GlobalVar.sistemaCorrente.Gemelli Or GlobalVar.sistemaCorrente.Decine Or GlobalVar.sistemaCorrente.Complementari Or GlobalVar.sistemaCorrente.Vertibili Or GlobalVar.sistemaCorrente.Cadenze Then
            ButtonCheckCondizioni.Enabled = True
        Else
            ButtonCheckCondizioni.Enabled = False
        End If
    End Sub

    Private Sub ButtonManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonManual.Click
        Dim txt1 As TextBox
        Dim txt2 As TextBox
        Dim x As Integer
        Dim y As Integer

        ' All seven boxes must hold numbers from 1 to 50, the extra-number boxes included. An
        ' extra number above 8 passes this check but never matches in the counting loop below, so
        ' europunti comes out lower.
        For x = 1 To 7
            txt1 = CType(TabPage1.Controls("TextboxM" & x.ToString), TextBox)
            If Not IsNumeric(txt1.Text) Or Val(txt1.Text) <= 0 Or Val(txt1.Text) > 50 Then
                MsgBox(Traduci.tradDirect("Inserire numeri validi"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next

        ' The pairs (x, y) with x < y cover every pair among the first five boxes and catch any
        ' repeated main number, for example 7 in both box 2 and box 5.
        For x = 1 To 4
            txt1 = CType(TabPage1.Controls("TextboxM" & x.ToString), TextBox)
            For y = x + 1 To 5
                txt2 = CType(TabPage1.Controls("TextboxM" & y.ToString), TextBox)
                If Val(txt1.Text) = Val(txt2.Text) Then
                    MsgBox(Traduci.tradDirect("Inserire numeri validi"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                    Exit Sub
                End If
            Next y
        Next x

        ' The two extra numbers are compared only with each other, not with the main numbers.
        If Val(TabPage1.Controls("TextboxM6").Text) = Val(TabPage1.Controls("TextboxM7").Text) Then
            MsgBox(Traduci.tradDirect("Inserire euronumeri validi"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' Once validation passes, the same steps as in ButtonLast_Click follow, reading the manual
        ' boxes instead.
        aCurrentCol = New List(Of UInteger)
        aCurrentCol.Add(CUInt(TextBoxM1.Text))
        aCurrentCol.Add(CUInt(TextBoxM2.Text))
        aCurrentCol.Add(CUInt(TextBoxM3.Text))
        aCurrentCol.Add(CUInt(TextBoxM4.Text))
        aCurrentCol.Add(CUInt(TextBoxM5.Text))
        aCurrentCol.Sort()

        europunti = 0
        Dim nreuro As Integer
        For nreuro = 1 To 8
            If GlobalVar.sistemaCorrente.aEuroNumeri(nreuro) = True Then
                If TextBoxM6.Text = nreuro Then europunti = europunti + 1
                If TextBoxM7.Text = nreuro Then europunti = europunti + 1
            End If
        Next

        ' "Manual" keeps the amount hidden, since ammVinciteUltimo holds payouts for the latest
        ' draw only.
        showLabel("Manual")

        If GlobalVar.sistemaCorrente.Somma Or GlobalVar.sistemaCorrente.Pari Or GlobalVar.sistemaCorrente.Consecutivi Or GlobalVar.sistemaCorrente.Simmetrie Or GlobalVar.sistemaCorrente.Paralleli Or GlobalVar.sistemaCorrente.Gemelli Or GlobalVar.sistemaCorrente.Decine Or GlobalVar.sistemaCorrente.Complementari Or GlobalVar.sistemaCorrente.Vertibili Or GlobalVar.sistemaCorrente.Cadenze Then
            ButtonCheckCondizioni.Enabled = True
        Else
            ButtonCheckCondizioni.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' For each filter the system uses, computes a value from aCurrentCol with the matching
    ''' Condizioni function and checks it. The sum is checked against the inclusive range SommaMin
    ''' to SommaMax; every other value is used as an index into the system's array of allowed
    ''' values. Filters that are not in use keep the disabled image from Load. For example, 10, 20,
    ''' 30, 40 and 45 sum to 145, which passes with a range of 100 to 150.
    ''' </summary>
    Private Sub ButtonCheckCondizioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckCondizioni.Click
        Dim x As UInteger

        If GlobalVar.sistemaCorrente.Somma = True Then
            x = Condizioni.somma(aCurrentCol)
            If (x >= GlobalVar.sistemaCorrente.SommaMin) And (x <= GlobalVar.sistemaCorrente.SommaMax) Then
                lblCondSomma.Image = IMMAGINESPOGLIOOK
            Else
                lblCondSomma.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Pari = True Then
            x = Condizioni.pari(aCurrentCol)
            ' The returned value must lie within the bounds of PariAmmessi, and the same holds for
            ' each of the other Ammessi arrays below.
            If GlobalVar.sistemaCorrente.PariAmmessi(x) = True Then
                lblCondPari.Image = IMMAGINESPOGLIOOK
            Else
                lblCondPari.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Consecutivi = True Then
            x = Condizioni.consecutivi(aCurrentCol)
            If GlobalVar.sistemaCorrente.ConsecutiviAmmessi(x) = True Then
                lblCondConsecutivi.Image = IMMAGINESPOGLIOOK
            Else
                lblCondConsecutivi.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Simmetrie = True Then
            x = Condizioni.simmetrie(aCurrentCol)
            If GlobalVar.sistemaCorrente.SimmetrieAmmesse(x) = True Then
                lblCondSimmetrie.Image = IMMAGINESPOGLIOOK
            Else
                lblCondSimmetrie.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Paralleli = True Then
            x = Condizioni.paralleli(aCurrentCol)
            If GlobalVar.sistemaCorrente.ParalleliAmmessi(x) = True Then
                lblCondParalleli.Image = IMMAGINESPOGLIOOK
            Else
                lblCondParalleli.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Gemelli = True Then
            x = Condizioni.gemelli(aCurrentCol)
            If GlobalVar.sistemaCorrente.GemelliAmmessi(x) = True Then
                lblCondGemelli.Image = IMMAGINESPOGLIOOK
            Else
                lblCondGemelli.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Decine = True Then
            x = Condizioni.decine(aCurrentCol)
            If GlobalVar.sistemaCorrente.DecineAmmesse(x) = True Then
                lblCondDecine.Image = IMMAGINESPOGLIOOK
            Else
                lblCondDecine.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Complementari = True Then
            x = Condizioni.complementari(aCurrentCol)
            If GlobalVar.sistemaCorrente.ComplementariAmmessi(x) = True Then
                lblCondComplementari.Image = IMMAGINESPOGLIOOK
            Else
                lblCondComplementari.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Vertibili = True Then
            x = Condizioni.vertibili(aCurrentCol)
            If GlobalVar.sistemaCorrente.VertibiliAmmessi(x) = True Then
                lblCondVertibili.Image = IMMAGINESPOGLIOOK
            Else
                lblCondVertibili.Image = IMMAGINESPOGLIOKO
            End If
        End If

        If GlobalVar.sistemaCorrente.Cadenze = True Then
            x = Condizioni.cadenze(aCurrentCol)
            If GlobalVar.sistemaCorrente.CadenzeAmmesse(x) = True Then
                lblCondCadenze.Image = IMMAGINESPOGLIOOK
            Else
                lblCondCadenze.Image = IMMAGINESPOGLIOKO
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking the form background or Label1 dismisses the result panel that showLabel shows.
    ''' </summary>
    Private Sub formSpoglioColonne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        PanelMessage.Hide()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        PanelMessage.Hide()
    End Sub

End Class
