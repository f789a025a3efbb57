''' <summary>
''' Counts how well every column of the current reduced system matches each column in cv, and
''' tallies the results into the shared SpoglioStorico arrays. On load the form clears those arrays,
''' gathers the selected euronumbers and starts Timer1; the first tick runs elaboraSistema once,
''' disposes the form and, unless the user cancelled with Escape, opens formSpoglioStorico. The flag
''' elaborazioneSpoglioOK ties these steps together: Load sets it, Escape clears it, the loop checks
''' it before each comparison, and the tick handler reads it to decide whether to show the results.
''' </summary>
Public Class formElaborazioneSpoglioStorico
    Public TempoIniziale, Tempo As Object
    Public Secondi, Minuti, Ore As Long
    Public elaborazioneSpoglioOK As Boolean
    Public appEuro As List(Of Integer)

    Private Sub formElaborazioneSpoglioStorico_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' 27 is the Escape key code; the form only sees the keypress while elaboraSistema is
        ' running because that loop calls DoEvents.
        If Asc(e.KeyChar) = 27 Then
            Select Case MsgBox(tradDirect("Vuoi interrompere l'elaborazione?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    elaborazioneSpoglioOK = False
                Case MsgBoxResult.No

                Case Else

            End Select
        End If
    End Sub
    Private Sub formElaborazioneSpoglioStorico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset precedente sistema
        For i As Integer = 0 To 5
            ' Each tally array is indexed by a match count: 0 to 5 numbers, 0 to 2 euronumbers,
            ' and 13 chart slots for combinations of the two.
            SpoglioStoricoNumeri(i) = 0
        Next
        For i = 0 To 2
            SpoglioStoricoEuronumeri(i) = 0
        Next
        For i = 0 To 12
            SpoglioStoricoChart(i) = 0
        Next

        ' Creazione sottoinsiemi Euronumeri all'interno del sistema corrente
        appEuro = New List(Of Integer)
        ' aEuroNumeri is read at indexes 1 to 8; only the flagged values go into appEuro, which
        ' the euronumber count compares against.
        For i = 1 To 8
            If sistemaCorrente.aEuroNumeri(i) Then
                appEuro.Add(i)
            End If
        Next

        labelColonneElaborate.Text = "0/" & Str(sistemaCorrente.colCond)
        Label_Tempo.Text = "00:00"
        TempoIniziale = Now
        ' The timer lets Load finish and the form appear before the long loop starts on the first
        ' tick.
        Timer1.Enabled = True
        elaborazioneSpoglioOK = True

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first stops DoEvents inside elaboraSistema from delivering another
        ' tick and starting the loop again.
        Timer1.Enabled = False
        elaboraSistema()
        ' The flag is still readable after Dispose because it is a field of this object.
        Dispose()

        If elaborazioneSpoglioOK Then
            formSpoglioStorico.Show(formMain)
        End If
    End Sub


    Private Sub elaboraSistema()

        Dim j As UInteger   ' Indice di ciclo
        Dim i As Integer    ' Indice di ciclo

        ' Works out how often the progress label is refreshed, about n squared times in total; for
        ' example colRid 1000 and n 5 give 1000/25 = 40, so updates happen at j = 0, 40, 80 and so
        ' on.
        Dim den As UInteger = System.Math.Ceiling(sistemaCorrente.colRid / sistemaCorrente.n ^ 2)

        For j = 0 To sistemaCorrente.colRid - 1
            For i = 1 To NumeroColonne
                If Not elaborazioneSpoglioOK Then
                    Exit Sub
                End If
                ' Conteggio numeri azzeccati
                Dim colonna As List(Of UInteger)
                colonna = New List(Of UInteger)
                colonna.Add(cv(i).col(0))
                colonna.Add(cv(i).col(1))
                colonna.Add(cv(i).col(2))
                colonna.Add(cv(i).col(3))
                colonna.Add(cv(i).col(4))
                colonna.Add(cv(i).col(5))
                colonna.Add(cv(i).col(6))
                Dim numeriCorrettiColonna As UInteger = 0
                ' Each of the first five values of the cv column is compared with all five values
                ' of system column j, so the result is between 0 and 5 when the values are
                ' distinct.
                For jj = 0 To 4
                    For ii = 0 To 4
                        If sistemaCorrente.aColRid(j)(ii) = colonna(jj) Then
                            numeriCorrettiColonna += 1
                        End If
                    Next
                Next
                SpoglioStoricoNumeri(numeriCorrettiColonna) += 1
                ' Conteggio euronumeri azzeccati
                Dim euronumeriCorrettiColonna As UInteger = 0
                ' Positions 5 and 6 hold the euronumbers, and each is counted when it appears in
                ' appEuro.
                For kk = 5 To 6
                    For iii = 0 To appEuro.Count - 1
                        If appEuro(iii) = colonna(kk) Then
                            euronumeriCorrettiColonna += 1
                        End If
                    Next
                Next
                SpoglioStoricoEuronumeri(euronumeriCorrettiColonna) += 1

                ' AGGIORNAMENTO CHART

                If numeriCorrettiColonna = 0 Then
                    SpoglioStoricoChart(0) += 1
                End If
                If euronumeriCorrettiColonna = 0 Then
                    If numeriCorrettiColonna = 1 Then
                        SpoglioStoricoChart(0) += 1
                    End If
                    If numeriCorrettiColonna = 2 Then
                        SpoglioStoricoChart(0) += 1
                    End If
                    If numeriCorrettiColonna = 3 Then
                        SpoglioStoricoChart(3) += 1
                    End If
                    If numeriCorrettiColonna = 4 Then
                        SpoglioStoricoChart(7) += 1
                    End If
                    If numeriCorrettiColonna = 5 Then
                        SpoglioStoricoChart(10) += 1
                    End If
                ElseIf euronumeriCorrettiColonna = 1 Then
                    If numeriCorrettiColonna = 1 Then
                        SpoglioStoricoChart(0) += 1
                    End If
                    If numeriCorrettiColonna = 2 Then
                        SpoglioStoricoChart(1) += 1
                    End If
                    If numeriCorrettiColonna = 3 Then
                        SpoglioStoricoChart(5) += 1
                    End If
                    If numeriCorrettiColonna = 4 Then
                        SpoglioStoricoChart(8) += 1
                    End If
                    If numeriCorrettiColonna = 5 Then
                        SpoglioStoricoChart(11) += 1
                    End If
                ElseIf euronumeriCorrettiColonna = 2 Then
                    If numeriCorrettiColonna = 1 Then
                        SpoglioStoricoChart(2) += 1
                    End If
                    If numeriCorrettiColonna = 2 Then
                        SpoglioStoricoChart(4) += 1
                    End If
                    If numeriCorrettiColonna = 3 Then
                        SpoglioStoricoChart(6) += 1
                    End If
                    If numeriCorrettiColonna = 4 Then
                        SpoglioStoricoChart(9) += 1
                    End If
                    If numeriCorrettiColonna = 5 Then
                        SpoglioStoricoChart(12) += 1
                    End If
                End If

            Next
            ' Si aggiorna la label informativa solo quando il contatore e' 
            ' multiplo di den
            If (j Mod den = 0) Then
                ' Shows j rather than j + 1, so the first refresh reads 0/colRid.
                labelColonneElaborate.Text = Str(j) & "/" & Str(sistemaCorrente.colRid)
                My.Application.DoEvents()
                ' Calcolo del tempo
                Tempo = Now
                Secondi = DateDiff("s", TempoIniziale, Tempo)
                Ore = DateDiff("h", TempoIniziale, Tempo)
                ' Minutes are taken from the total seconds and wrapped at 60; for example 3725
                ' seconds gives 62 mod 60 = 2 minutes and 5 seconds, shown as "02:05".
                Minuti = (Secondi \ 60) Mod 60
                Secondi = Secondi Mod 60
                ' Each branch pads minutes and seconds to two digits; hours are added in front
                ' only when Ore is above zero.
                If Secondi < 10 And Minuti < 10 Then
                    Label_Tempo.Text = "0" & Minuti & ":0" & Secondi
                ElseIf Secondi < 10 And Minuti >= 10 Then
                    Label_Tempo.Text = Minuti & ":0" & Secondi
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
