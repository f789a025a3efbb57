' Exports the currently loaded system (sistemaCorrente) to a plain text file the user picks. The
' export button sets up and shows a save dialog, then hands the chosen path to exportfileTxt.
' exportfileTxt always writes the fixed summary sections and adds the numbers, euronumbers,
' conditions and columns sections only when their check boxes are ticked. The form disposes itself
' after a successful export or when Annulla is clicked.
Imports System.IO
Public Class formEsporta

    ''' <summary>
    ''' Only the text format tied to RadioButton1 is handled here. If that option is not checked,
    ''' the click only sets the dialog title and nothing is exported. If the user cancels the
    ''' dialog, the form stays open so they can change options and try again.
    ''' </summary>
    Private Sub btnEsporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsporta.Click

        SaveFileDialog1.Title = Traduci.tradDirect("Esporta")

        If RadioButton1.Checked = True Then
            ' The proposed file name is the system name plus ".txt", so a system named "Prova"
            ' suggests "Prova.txt".
            SaveFileDialog1.FileName = sistemaCorrente.nomeSistema & ".txt"
            SaveFileDialog1.Filter = "File di testo (*.txt)|*.txt"

            Dim RispostaSaveFile As New System.Windows.Forms.DialogResult
            RispostaSaveFile = SaveFileDialog1.ShowDialog
            If RispostaSaveFile = Windows.Forms.DialogResult.OK Then
                exportfileTxt(SaveFileDialog1.FileName)
                ' The form is disposed only after exportfileTxt returns. If writing throws, this
                ' line is not reached and the form remains open.
                Me.Dispose()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Every fixed section follows the same layout: a translated heading, a blank line, the value,
    ''' then two blank lines. For example, the guarantee section is written as "Garanzia", "", the
    ''' garanzia value, "", "".
    ''' </summary>
    Private Sub exportfileTxt(ByVal sFile As String)

        ' An existing file at the chosen path is removed first, so the output always starts from
        ' an empty file.
        If File.Exists(sFile) Then
            File.Delete(sFile)
        End If

        ' Passing False opens the writer in overwrite mode rather than append mode.
        Dim file_stream As New StreamWriter(sFile, False)

        'Restituisce il file in formato txt
        file_stream.WriteLine(Traduci.tradDirect("Nome sistema"))
        file_stream.WriteLine("")
        file_stream.WriteLine(sistemaCorrente.nomeSistema)
        file_stream.WriteLine("")
        file_stream.WriteLine("")

        file_stream.WriteLine(Traduci.tradDirect("Colonne integrali"))
        file_stream.WriteLine("")
        file_stream.WriteLine(sistemaCorrente.colInt)
        file_stream.WriteLine("")
        file_stream.WriteLine("")

        file_stream.WriteLine(Traduci.tradDirect("Colonne condizionate"))
        file_stream.WriteLine("")
        file_stream.WriteLine(sistemaCorrente.colCond)
        file_stream.WriteLine("")
        file_stream.WriteLine("")

        file_stream.WriteLine(Traduci.tradDirect("Colonne ridotte"))
        file_stream.WriteLine("")
        file_stream.WriteLine(sistemaCorrente.colRid)
        file_stream.WriteLine("")
        file_stream.WriteLine("")

        file_stream.WriteLine(Traduci.tradDirect("Garanzia"))
        file_stream.WriteLine("")
        file_stream.WriteLine(sistemaCorrente.garanzia.ToString)
        file_stream.WriteLine("")
        file_stream.WriteLine("")

        file_stream.WriteLine(Traduci.tradDirect("Costo sistema"))
        file_stream.WriteLine("")
        file_stream.WriteLine(sistemaCorrente.costoSistema)
        file_stream.WriteLine("")
        file_stream.WriteLine("")

        ' Selected numbers are stored as a flag array indexed by the number itself. The index is
        ' printed wherever the flag is True, all on one line with a trailing space. If only
        ' aNumeri(3) and aNumeri(17) are True, the line reads "3 17 ".
        If CheckNumeri.Checked Then
            file_stream.WriteLine(Traduci.tradDirect("Numeri selezionati"))
            file_stream.WriteLine("")
            For i = 0 To sistemaCorrente.aNumeri.Count - 1
                If sistemaCorrente.aNumeri(i) = True Then
                    file_stream.Write(i & " ")
                End If
            Next
            ' This first WriteLine ends the line of numbers. The next two add the blank lines that
            ' separate this section from the next one.
            file_stream.WriteLine("")
            file_stream.WriteLine("")
            file_stream.WriteLine("")
        End If

        If CheckEuronumeri.Checked Then
            file_stream.WriteLine(Traduci.tradDirect("Euronumeri selezionati"))
            file_stream.WriteLine("")
            For i = 0 To sistemaCorrente.aEuroNumeri.Count - 1
                If sistemaCorrente.aEuroNumeri(i) = True Then
                    file_stream.Write(i & " ")
                End If
            Next
            file_stream.WriteLine("")
            file_stream.WriteLine("")
            file_stream.WriteLine("")
        End If

        ' Each enabled condition gets its own line: the translated label, ": ", then the allowed
        ' values taken from its flag array in the same index-as-value way. Conditions that are
        ' switched off are omitted entirely. With Pari on and PariAmmessi(2) and PariAmmessi(3)
        ' True, the line reads "Pari: 2 3 ".
        If CheckCondizionamenti.Checked Then
            file_stream.WriteLine(Traduci.tradDirect("Condizionamenti"))
            file_stream.WriteLine("")
            ' The sum condition is a range rather than a flag array, so it is written as "min ->
            ' max", for example "Somma: 90 -> 150".
            If sistemaCorrente.Somma Then
                file_stream.Write(Traduci.tradDirect("Somma") & ": ")
                file_stream.WriteLine(sistemaCorrente.SommaMin & " -> " & sistemaCorrente.SommaMax)
            End If

            If sistemaCorrente.Pari Then
                file_stream.Write(Traduci.tradDirect("Pari") & ": ")
                For i = 0 To sistemaCorrente.PariAmmessi.Length - 1
                    If sistemaCorrente.PariAmmessi(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Consecutivi Then
                file_stream.Write(Traduci.tradDirect("Consecutivi") & ": ")
                For i = 0 To sistemaCorrente.ConsecutiviAmmessi.Length - 1
                    If sistemaCorrente.ConsecutiviAmmessi(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Simmetrie Then
                file_stream.Write(Traduci.tradDirect("Simmetrie") & ": ")
                For i = 0 To sistemaCorrente.SimmetrieAmmesse.Length - 1
                    If sistemaCorrente.SimmetrieAmmesse(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Paralleli Then
                file_stream.Write(Traduci.tradDirect("Paralleli") & ": ")
                For i = 0 To sistemaCorrente.ParalleliAmmessi.Length - 1
                    If sistemaCorrente.ParalleliAmmessi(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next

                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Gemelli Then
                file_stream.Write(Traduci.tradDirect("Gemelli") & ": ")
                For i = 0 To sistemaCorrente.GemelliAmmessi.Length - 1
                    If sistemaCorrente.GemelliAmmessi(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Decine Then
                file_stream.Write(Traduci.tradDirect("Decine") & ": ")
                For i = 0 To sistemaCorrente.DecineAmmesse.Length - 1
                    If sistemaCorrente.DecineAmmesse(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Complementari Then
                file_stream.Write(Traduci.tradDirect("Complementari") & ": ")
                For i = 0 To sistemaCorrente.ComplementariAmmessi.Length - 1
                    If sistemaCorrente.ComplementariAmmessi(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Vertibili Then
                file_stream.Write(Traduci.tradDirect("Vertibili") & ": ")
                For i = 0 To sistemaCorrente.VertibiliAmmessi.Length - 1
                    If sistemaCorrente.VertibiliAmmessi(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If

            If sistemaCorrente.Cadenze Then
                file_stream.Write(Traduci.tradDirect("Cadenze") & ": ")
                For i = 0 To sistemaCorrente.CadenzeAmmesse.Length - 1
                    If sistemaCorrente.CadenzeAmmesse(i) = True Then
                        file_stream.Write(i & " ")
                    End If
                Next
                file_stream.WriteLine("")
            End If
            ' These two blank lines close the conditions section however many conditions were
            ' written. If none are active, the section is just the heading followed by three blank
            ' lines.
            file_stream.WriteLine("")
            file_stream.WriteLine("")
        End If

        ' Each reduced column is written on one line as the values at positions 0 to 4 separated
        ' by spaces. Every entry of aColRid must therefore have at least five elements, or the
        ' indexing throws. No blank lines follow, because this is the last section.
        If CheckColonne.Checked Then
            file_stream.WriteLine(Traduci.tradDirect("Colonne nel sistema"))
            file_stream.WriteLine("")
            For i = 0 To sistemaCorrente.aColRid.Count - 1
                file_stream.WriteLine(sistemaCorrente.aColRid(i)(0) & " " & sistemaCorrente.aColRid(i)(1) & " " & sistemaCorrente.aColRid(i)(2) & " " & sistemaCorrente.aColRid(i)(3) & " " & sistemaCorrente.aColRid(i)(4))
            Next
        End If

        ' Close releases the file handle so the exported file can be opened by other programs
        ' right away.
        file_stream.Flush()
        file_stream.Close()

    End Sub

    ''' <summary>
    ''' Cancelling closes the form without writing anything.
    ''' </summary>
    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click
        Me.Dispose()
    End Sub
End Class
