''' <summary>
''' Counts, for the current system, the best match any reduced column reaches against each condotta
''' column, and shows a cancellable progress form while it runs. Load zeroes the Probabilità_Vincita
''' counters and starts Timer1. The first tick runs the whole computation on the UI thread, then
''' disposes the form. Escape clears elaborazioneProspettoOK, which stops the loops, and the results
''' form opens only if the flag stays True.
''' </summary>
Public Class formElaborazioneProspettoVincite
    Public TempoIniziale, Tempo
    Public Secondi, Minuti, Ore As Long
    Public punti10, punti9, punti8, punti7 As Long
    Public elaborazioneProspettoOK As Boolean


    Private Sub formElaborazioneProspettoVincite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Only a Yes answer goes on to the cancel steps below; any other answer leaves the run
        ' going.
        If Asc(e.KeyChar) = Keys.Escape Then
            Select Case MsgBox(Traduci.tradDirect("Vuoi interrompere l'elaborazione?"), vbQuestion + vbYesNo)
                Case vbYes
                Case vbNo
                    Exit Sub
                Case Else
                    Exit Sub
            End Select

            ' Clearing the flag makes elaboraSistema return at its next inner check and stops the
            ' results form from opening.
            elaborazioneProspettoOK = False

            Dim i As Integer

            For i = 0 To 5
                sistemaCorrente.Probabilità_Vincita(i) = 0
            Next
        End If
    End Sub

    Private Sub formElaborazioneProspettoVincite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer

        For i = 0 To 5
            sistemaCorrente.Probabilità_Vincita(i) = 0
        Next

        labelColonneElaborate.Text = "0/" & Str(sistemaCorrente.colCond)
        Label_Tempo.Text = "00:00"
        TempoIniziale = Now
        Timer1.Enabled = True
        elaborazioneProspettoOK = True

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped first so the long computation starts only once.
        Timer1.Enabled = False
        elaboraSistema()
        Me.Dispose()
        If elaborazioneProspettoOK = True Then formProspettoVincite.Show(formMain)
    End Sub
    Private Sub elaboraSistema()
        'PRENDO IN ESAME TUTTE LE POSSIBILI COLONNE CONDOTTE,
        'QUINDI PER OGNUNA DELLE QUALI CERCO QUELLA RIDOTTA
        'CHE CONTENGA IL MAGGIOR NUMERO DI NUMERI IN COMUNE
        'CON LA COLONNA CONDOTTA IN ESAME.
        Dim i, j, PuntiMAX As Integer
        Dim m As UInteger
        Dim idColRid As UInteger
        Dim idColCond As UInteger

        ' With colCond 100 and n 5, Ceiling(100/25) = 4, so progress updates on columns 0, 4, 8
        ' and so on.
        Dim RipPer As UInteger = Math.Ceiling(sistemaCorrente.colCond / (sistemaCorrente.n ^ 2))

        For idColCond = 0 To sistemaCorrente.colCond - 1
            PuntiMAX = 0
            For idColRid = 0 To sistemaCorrente.colRid - 1
                If elaborazioneProspettoOK = False Then Exit Sub
                ' m counts every equal pair between the two five-number columns, and PuntiMAX
                ' keeps the best count.
                m = 0
                For i = 0 To 4
                    For j = 0 To 4
                        If sistemaCorrente.aColCond(idColCond)(i) = sistemaCorrente.aColRid(idColRid)(j) Then
                            m = m + 1
                        End If
                    Next
                Next
                If PuntiMAX < m Then
                    PuntiMAX = m
                End If
            Next
            ' A best match of 0 goes into no bucket, so index 0 keeps the zero set in Load.
            If PuntiMAX = 5 Then
                sistemaCorrente.Probabilità_Vincita(5) += 1
            End If
            If PuntiMAX = 4 Then
                sistemaCorrente.Probabilità_Vincita(4) += 1
            End If
            If PuntiMAX = 3 Then
                sistemaCorrente.Probabilità_Vincita(3) += 1
            End If
            If PuntiMAX = 2 Then
                sistemaCorrente.Probabilità_Vincita(2) += 1
            End If
            If PuntiMAX = 1 Then
                sistemaCorrente.Probabilità_Vincita(1) += 1
            End If

            If idColCond Mod RipPer = 0 Then
                labelColonneElaborate.Text = Str(idColCond) & "/" & Str(sistemaCorrente.colCond)
                ' This is the only point during the run where the Escape key press is handled.
                My.Application.DoEvents()
                Tempo = Now
                Secondi = DateDiff("s", TempoIniziale, Tempo)
                Ore = DateDiff("h", TempoIniziale, Tempo)
                ' For example, 3725 elapsed seconds give Minuti 2 and Secondi 5, shown as 02:05.
                Minuti = ((Secondi \ 60) Mod 60)
                Secondi = (Secondi Mod 60)
                If Secondi < 10 And Minuti < 10 Then
                    Label_Tempo.Text = "0" & Minuti & ":" & "0" & Secondi
                ElseIf Secondi < 10 And Minuti >= 10 Then
                    Label_Tempo.Text = Minuti & ":" & "0" & Secondi
                ElseIf Secondi >= 10 And Minuti < 10 Then
                    Label_Tempo.Text = "0" & Minuti & ":" & Secondi
                Else
                    Label_Tempo.Text = Minuti & ":" & Secondi
                End If
                If Ore > 0 Then
                    Label_Tempo.Text = Ore & ":" & Label_Tempo.Text
                End If
            End If
        Next

    End Sub
End Class
