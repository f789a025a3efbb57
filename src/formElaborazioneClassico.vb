' Runs the classic system processing: on load it gathers the selected numbers from
' sistemaCorrente, then a timer tick enumerates every five-number combination of them, filters
' each through checkCondizioni and greedily builds a reduced set of columns. At the end it writes
' the counts and the cost back to sistemaCorrente and formSistemaClassico. The loop pumps messages
' periodically, so the progress labels refresh and an Escape press can clear
' elaborazioneSistemaOK, which stops the loop. aCurrentCol is shared between the loop and
' checkCondizioni, so the condition check always sees the column just built. The form disposes
' itself once processing returns, whether it finished or was interrupted.
Imports System.Math


Public Class formElaborazioneClassico
    Inherits formMaster

    Public TempoIniziale
    Public Tempo
    Public Secondi As Long
    Public Minuti As Long
    Public Ore As Long
    ''' <summary>
    ''' Selected numbers in ascending order, with a 0 placeholder at index 0 so that loop indices 1
    ''' to n map directly to the chosen numbers.
    ''' </summary>
    Private aNumeri As List(Of UInteger)
    ''' <summary>
    ''' Counts every enumerated combination, accepted or not; it drives the progress label and the
    ''' refresh interval.
    ''' </summary>
    Private CurrentCol As UInteger
    ''' <summary>
    ''' Column under test, rebuilt as a new list for each combination because the same list object
    ''' is stored in aColCond and aColRid.
    ''' </summary>
    Private aCurrentCol As List(Of UInteger)


    ''' <summary>
    ''' Escape is only handled while the loop is inside DoEvents; answering Yes clears
    ''' elaborazioneSistemaOK, which the loop checks before its next combination, and the "E"
    ''' controls are disabled then re-enabled.
    ''' </summary>
    Private Sub formElaborazioneClassico_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' Gestione richiesta interruzione del processo di elaborazione del sistema
        If Asc(e.KeyChar) = Keys.Escape Then
            Select Case MsgBox(Traduci.tradDirect("Vuoi interrompere l'elaborazione?"), MsgBoxStyle.YesNo + MsgBoxStyle.Question)
                Case MsgBoxResult.Yes
                    elaborazioneSistemaOK = False
                    Inizializza.disabilitaControlli("E")
                    Inizializza.abilitaControlli("E")
                Case MsgBoxResult.No
            End Select
        End If

    End Sub


    Private Sub formElaborazioneClassico_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Inizializzazione popolazione
        aNumeri = New List(Of UInteger)
        ' Placeholder so that aNumeri(1) is the first selected number.
        aNumeri.Add(0)

        ' Scanning 1 to 50 in order keeps aNumeri ascending, so each combination with a<b<c<d<e
        ' produces a column that is already ascending.
        For col As UInteger = 1 To 50
            If sistemaCorrente.aNumeri(col) Then
                aNumeri.Add(col)
            End If
        Next

        ' Inizializzazioni
        CurrentCol = 0
        sistemaCorrente.pulisciRiduzione()
        labelColonneElaborate.Text = CurrentCol.ToString() + "/" + sistemaCorrente.colInt.ToString()
        labelColonneGenerate.Text = ("0")
        Label_Tempo.Text = "00:00"
        TempoIniziale = Now
        ' The work starts on the first tick rather than in Load, so the form can appear before the
        ' long loop runs; the tick cannot fire until Load returns, so the flag set below is
        ' already True.
        Timer1.Enabled = True
        elaborazioneSistemaOK = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' Disabled first so the processing runs only once; Dispose follows both a completed run
        ' and an interrupted one.
        Timer1.Enabled = False
        elaboraSistema()
        Dispose()
    End Sub

    Private Sub elaboraSistema()

        Dim a, b, c, d, e As UInteger
        Dim ok As Boolean


        Dim Num_Gar3 As UInteger

        'Filtra le condizioni e aggiorna le statistiche
        Dim step1 As UInteger
        ' Refresh interval for the progress labels, giving roughly n² refreshes; for example,
        ' colInt 252 and n 10 give Ceiling(2.52) = 3, so the labels update every third
        ' combination.
        step1 = Math.Ceiling(sistemaCorrente.colInt / (sistemaCorrente.n ^ 2))

        Dim Num_Gar2 As UInteger
        Dim Check1 As Boolean = False
        ' When no condition is enabled, Check1 stays False and every combination counts as
        ' conditioned without calling checkCondizioni.
        If sistemaCorrente.Fisse = True Or
           sistemaCorrente.Somma = True Or
           sistemaCorrente.Pari = True Or
           sistemaCorrente.Consecutivi = True Or
           sistemaCorrente.Simmetrie = True Or
           sistemaCorrente.Paralleli = True Or
           sistemaCorrente.Gemelli = True Or
           sistemaCorrente.Decine = True Or
           sistemaCorrente.Complementari = True Or
           sistemaCorrente.Vertibili = True Or
           sistemaCorrente.Cadenze = True Then
            Check1 = True
        End If

        ' Enumerates each five-element subset of indices 1..n exactly once; n must not exceed the
        ' number of selected numbers, or aNumeri is indexed out of range. For n = 6 this gives 6
        ' combinations.
        For a = 1 To sistemaCorrente.n
            For b = a + 1 To sistemaCorrente.n
                For c = b + 1 To sistemaCorrente.n
                    For d = c + 1 To sistemaCorrente.n
                        For e = d + 1 To sistemaCorrente.n

                            'Interrompe l'elaborazione del sistema
                            If Not elaborazioneSistemaOK Then
                                ' Leaving here skips all the final updates below, so counts, cost
                                ' and isUpdated are not written for an interrupted run.
                                Exit Sub
                            End If

                            CurrentCol += 1

                            ' Riempimento della colonna
                            aCurrentCol = New List(Of UInteger)
                            aCurrentCol.Add(aNumeri(a))
                            aCurrentCol.Add(aNumeri(b))
                            aCurrentCol.Add(aNumeri(c))
                            aCurrentCol.Add(aNumeri(d))
                            aCurrentCol.Add(aNumeri(e))

                            ' BinarySearch below requires an ascending list; the sort keeps that
                            ' precondition even though the construction already yields ascending
                            ' order.
                            aCurrentCol.Sort()

                            ' Inizializzazione a TRUE della validità della colonna
                            ok = True

                            ' Verifica delle condizioni
                            If Check1 = True Then
                                ' Only reached when at least one condition is enabled.
                                ok = checkCondizioni()
                            End If

                            ' ----- VERIFICA: colonna condizionata ----- '
                            If ok = True Then
                                ' Incremento del numero dei sistemi condizionati
                                sistemaCorrente.colCond += 1

                                ' Aggiunta della colonna condizionata
                                sistemaCorrente.aColCond.Add(aCurrentCol)

                                ' Colonna riducibile
                                If sistemaCorrente.aColRid.Count = 0 Then
                                    sistemaCorrente.aColRid.Add(aCurrentCol)
                                Else

                                    ' Greedy reduction: the column is kept only if it shares fewer
                                    ' than garanzia numbers with every column kept so far. With
                                    ' garanzia 3 and {1,2,3,4,5} kept, {1,2,3,6,7} shares 3 and is
                                    ' rejected, while {1,2,6,7,8} shares 2 and is added.
                                    For Num_Gar3 = 0 To sistemaCorrente.aColRid.Count - 1
                                        Num_Gar2 = 0
                                        ' Each stored column has exactly five entries, so indices
                                        ' 0 to 4 cover it; each hit counts one shared number.
                                        If aCurrentCol.BinarySearch(sistemaCorrente.aColRid(Num_Gar3)(0)) > -1 Then Num_Gar2 += 1

                                        If aCurrentCol.BinarySearch(sistemaCorrente.aColRid(Num_Gar3)(1)) > -1 Then Num_Gar2 += 1

                                        If aCurrentCol.BinarySearch(sistemaCorrente.aColRid(Num_Gar3)(2)) > -1 Then Num_Gar2 += 1

                                        If aCurrentCol.BinarySearch(sistemaCorrente.aColRid(Num_Gar3)(3)) > -1 Then Num_Gar2 += 1

                                        If aCurrentCol.BinarySearch(sistemaCorrente.aColRid(Num_Gar3)(4)) > -1 Then Num_Gar2 += 1

                                        If Num_Gar2 >= sistemaCorrente.garanzia Then
                                            'Colonna non valida
                                            ok = False
                                            Exit For
                                        End If
                                    Next

                                    If ok = True Then
                                        ' Colonna valida
                                        sistemaCorrente.aColRid.Add(aCurrentCol)
                                    End If
                                End If


                            End If

                            ' Update delle label del form
                            If (CurrentCol Mod step1) = 0 Then
                                labelColonneElaborate.Text = CurrentCol.ToString() + "/" + sistemaCorrente.colInt.ToString()
                                labelColonneGenerate.Text = sistemaCorrente.aColRid.Count.ToString()
                                ' Lets the form repaint and process the Escape key; without it the
                                ' labels would freeze and the loop could not be interrupted.
                                My.Application.DoEvents()

                                Tempo = Now
                                Secondi = DateDiff("s", TempoIniziale, Tempo)
                                Ore = DateDiff("h", TempoIniziale, Tempo)
                                ' Total seconds split into minutes and seconds; for example, 3725
                                ' s gives Minuti 2 and Secondi 5, shown as "02:05".
                                Minuti = (Secondi \ 60) Mod 60
                                Secondi = Secondi Mod 60

                                If Secondi < 10 And Minuti < 10 Then
                                    Label_Tempo.Text = "0" & Minuti & ":0" & Secondi
                                ElseIf Secondi < 10 And Minuti >= 10 Then
                                    Label_Tempo.Text = "" & Minuti & ":0" & Secondi
                                ElseIf Secondi >= 10 And Minuti < 10 Then
                                    Label_Tempo.Text = "0" & Minuti & ":" & Secondi
                                Else
                                    Label_Tempo.Text = "" & Minuti & ":" & Secondi
                                End If

                                ' Hours are prepended without padding, for example "1:02:05".
                                If Ore > 0 Then
                                    Label_Tempo.Text = "" & Ore & ":" & Label_Tempo.Text
                                End If

                            End If

                        Next e
                    Next d
                Next c
            Next b
        Next a

        ' Update delle colonne riducibili
        sistemaCorrente.colRid = sistemaCorrente.aColRid.Count
        ' The count of reduced columns is also written to colRid, alongside the label.
        formSistemaClassico.labelColRid.Text = CStr(sistemaCorrente.aColRid.Count)

        ' Update delle colonne condizionate
        sistemaCorrente.colCond = sistemaCorrente.aColCond.Count
        formSistemaClassico.labelColCond.Text = CStr(sistemaCorrente.aColCond.Count)

        ' Update della variabile costo (colonne riducibili)
        sistemaCorrente.costoSistema = sistemaCorrente.aColRid.Count * Val(costoColonna)


        ' Verifico se c'è almeno una euro
        Dim NumEuro As Byte = 0
        Dim NumEuroSondaggio As Byte = 0
        ' Counts how many of the nine euro flags are set; the branches below use that count.
        For Num_Gar3 = 0 To 8
            If sistemaCorrente.aEuroNumeri(Num_Gar3) = True Then
                NumEuro += 1
            End If
        Next Num_Gar3

        'Ho 2 euro da un lato
        If NumEuro = 2 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(2)) / ((Fatt(2)) * (Fatt(0))))
        End If

        'Ho 3 euro da un lato
        If NumEuro = 3 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(3)) / ((Fatt(2)) * (Fatt(1))))
        End If

        'Ho 4 euro da un lato
        If NumEuro = 4 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(4)) / ((Fatt(2)) * (Fatt(2))))
        End If

        'Ho 5 euro da un lato
        If NumEuro = 5 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(5)) / ((Fatt(2)) * (Fatt(3))))
        End If

        'Ho 6 euro da un lato
        If NumEuro = 6 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(6)) / ((Fatt(2)) * (Fatt(4))))
        End If

        'Ho 7 euro da un lato
        If NumEuro = 7 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(7)) / ((Fatt(2)) * (Fatt(5))))
        End If

        'Ho 8 euro da un lato
        If NumEuro = 8 Then
            'coefficente combinazioni
            NumEuroSondaggio = ((Fatt(8)) / ((Fatt(2)) * (Fatt(6))))
        End If

        ' The factor has the form Fatt(k)/(Fatt(2)*Fatt(k-2)), the count of ways to choose 2 of k
        ' when Fatt is a factorial; for example, 4 gives 6. For counts outside 2 to 8 it stays 0,
        ' so the cost becomes 0.
        sistemaCorrente.costoSistema = (sistemaCorrente.aColRid.Count * NumEuroSondaggio) * Val(costoColonna)

        formSistemaClassico.labelCostoSis.Text = formatNumber(sistemaCorrente.costoSistema) & " " & Chr(128)

        Inizializza.abilitaControlli("E")

        'Pulisco le probabilità
        For indice As Integer = 1 To 5
            ' Winning probabilities at indices 1 to 5 are reset after a completed run.
            sistemaCorrente.Probabilità_Vincita(indice) = 0
        Next indice

        ' Only set when the loop runs to completion.
        isUpdated = True
    End Sub

    ' Verifica delle condizioni impostate sulla colonna corrente
    Public Function checkCondizioni() As Boolean
        ' Each test runs only while ok is still True, so the first failing condition skips the
        ' rest; Condizioni.cont is overwritten by each test and ends up holding the last computed
        ' value.
        Dim ok As Boolean = True

        If sistemaCorrente.Fisse And ok Then
            Condizioni.cont = Condizioni.fisse(aCurrentCol)
            ' Fixed numbers require an exact count match, not a minimum.
            If sistemaCorrente.NumeroFisse = Condizioni.cont Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Somma And ok Then
            Condizioni.cont = Condizioni.somma(aCurrentCol)
            ' The sum bounds are inclusive at both ends.
            If Condizioni.cont >= sistemaCorrente.SommaMin And Condizioni.cont <= sistemaCorrente.SommaMax Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Pari And ok Then
            Condizioni.cont = Condizioni.pari(aCurrentCol)
            ' The remaining conditions index an array of allowed counts by the computed value, so
            ' the count must lie within that array's range.
            If sistemaCorrente.PariAmmessi(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Consecutivi And ok Then
            Condizioni.cont = Condizioni.consecutivi(aCurrentCol)
            If sistemaCorrente.ConsecutiviAmmessi(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Simmetrie And ok Then
            Condizioni.cont = Condizioni.simmetrie(aCurrentCol)
            If sistemaCorrente.SimmetrieAmmesse(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Paralleli And ok Then
            Condizioni.cont = Condizioni.paralleli(aCurrentCol)
            If sistemaCorrente.ParalleliAmmessi(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Gemelli And ok Then
            Condizioni.cont = Condizioni.gemelli(aCurrentCol)
            If sistemaCorrente.GemelliAmmessi(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Decine And ok Then
            Condizioni.cont = Condizioni.decine(aCurrentCol)
            If sistemaCorrente.DecineAmmesse(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Complementari And ok Then
            Condizioni.cont = Condizioni.complementari(aCurrentCol)
            If sistemaCorrente.ComplementariAmmessi(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Vertibili And ok Then
            Condizioni.cont = Condizioni.vertibili(aCurrentCol)
            If sistemaCorrente.VertibiliAmmessi(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        If sistemaCorrente.Cadenze And ok Then
            Condizioni.cont = Condizioni.cadenze(aCurrentCol)
            If sistemaCorrente.CadenzeAmmesse(Condizioni.cont) Then
                ok = True
            Else
                ok = False
            End If
        End If

        Return ok
    End Function

End Class
