' Main MDI window of the program: on load it refuses to run beside another copy in the same
' session, sets up settings and controls, opens an .ejk3000 file given on the command line and
' starts a timer that polls for release notes. Each timer tick downloads a release list from
' SourceFile into DestinationFile with a fresh WebClient; the completion handler reads it against
' the running version, shows the notes that come before that version in formPopup, deletes the
' file and restarts the timer. Most menu and toolbar handlers just open modal dialogs, while the
' file commands go through OpenSave and share pathFile, sistemaCorrente and the recent-file
' entries with it. Closing a system closes formSistemaClassico first and stops there if the
' isClosingCancel flag comes back set.
Imports System.Net
Imports System.IO
Imports System.ComponentModel

Public Class formMain


    ''' <summary>
    ''' Download address used by checkRelease; it has to hold an absolute address before the first
    ''' tick, because it is passed straight to New Uri.
    ''' </summary>
    Public SourceFile As String = ""
    ''' <summary>
    ''' The list is saved in the app data folder and deleted after each successful read, so every
    ''' check reads a fresh copy.
    ''' </summary>
    Public DestinationFile As String = GlobalVar.folderAppData & "release.txt"

    ''' <summary>
    ''' Returns False as soon as it finds another process with the same name in the same session,
    ''' and True otherwise; copies run by other users in other sessions do not count.
    ''' </summary>
    Public Shared Function PrevInstance() As Boolean
        'Controlla l'istanza corrente eventualmente chiude l'attuale

        Dim currentProcess As Process = Process.GetCurrentProcess
        For Each proc As Process In Process.GetProcesses
            Try

            ' The current process is skipped by Id, and names are compared upper-cased so case
            ' does not matter.
            If Not proc.Id = currentProcess.Id AndAlso currentProcess.ProcessName.ToUpper.Equals(proc.ProcessName.ToUpper) Then

                ' Both session ids are turned into strings, so this is a plain equality test on
                ' the two numbers.
                If currentProcess.SessionId.ToString.ToUpper.Equals(proc.SessionId.ToString.ToUpper) Then
                    Return False
                End If
            End If

            Catch ex As InvalidOperationException
                ' Under Mono a process that ends while the list is read can no longer be named.
            End Try
        Next
        Return True
    End Function

    Private Sub formMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A second copy disposes itself before any settings are loaded or the timer starts, so it
        ' leaves no state behind.
        If Not formMain.PrevInstance() Then
            Me.Dispose()
            Exit Sub
        End If

        Dim estensione As String = ""
        Dim nomefile As String = ""

        Inizializza.Impostazioni()
        Inizializza.ColonneVincenti()
        Inizializza.disabilitaControlli("I")
        Timer1.Start()

        ' The loop keeps overwriting nomefile, so when several .ejk3000 files are passed only the
        ' last one is opened.
        For Each ilFile As String In My.Application.CommandLineArgs
            estensione = System.IO.Path.GetExtension(ilFile)
            If estensione = ".ejk3000" Then
                nomefile = ilFile
            End If
        Next

        ' Nothing is opened when no argument carries the extension.
        If nomefile <> "" Then
            OpenSave.open(nomefile)
        End If

        ' Dialog titles are translated only after the file is opened, through Traduci.
        OpenFileDialog.Title = Traduci.tradDirect("Apri sistema")
        SaveFileDialog.Title = Traduci.tradDirect("Salva sistema")
        DeleteFileDialog.Title = Traduci.tradDirect("Elimina sistema")

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick starts another download; the completion handler starts Timer1 again only after
        ' a successful read.
        checkRelease()
    End Sub


    Private Sub checkRelease()

        ' A new client per call lets each download carry its own completion handler, and that
        ' handler disposes it.
        Dim myWebClient As WebClient = New WebClient()
        AddHandler myWebClient.DownloadFileCompleted, _
        New AsyncCompletedEventHandler(AddressOf OnFileDownloadCompleted)
        ' The download runs in the background; the form keeps responding and the result arrives in
        ' OnFileDownloadCompleted.
        myWebClient.DownloadFileAsync(New Uri(SourceFile), DestinationFile)

    End Sub

    Private Sub OnFileDownloadCompleted(ByVal sender As Object, _
    ByVal e As AsyncCompletedEventArgs)

        ' Each tick makes its own WebClient: it is done with once its download ends.
        CType(sender, WebClient).Dispose()
        ' On a failed download nothing is read, the file is not deleted and Timer1.Start is not
        ' called here.
        If Not e.Error Is Nothing Then
        Else
            Dim numeroVer As String = My.Application.Info.Version.ToString

            Dim sr As StreamReader = New StreamReader(DestinationFile)

            Dim line As String = ""

            Do
                line = sr.ReadLine()

                If line Is Nothing Then
                    Exit Do
                Else
                    ' If the running version is not in the list, every note is shown in turn and
                    ' the last one stays in the label.
                    If line = numeroVer Then
                        Exit Do
                    Else
                        formPopup.Label2.Text = sr.ReadLine
                        formPopup.Show()
                    End If
                End If
            Loop Until line Is Nothing


            ' The reader must be closed before File.Delete, or the file would still be open.
            sr.Close()

            File.Delete(DestinationFile)


            Timer1.Start()

        End If

    End Sub


    Private Sub menuFile_Nuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Nuovo.Click, menuFile_Nuovo.Click

        ' A new classic system is set up first, then the conditions window is shown inside this
        ' MDI window and its menu entry is ticked to match.
        Nuovo.sistemaClassico()

        formCondizionamenti.MdiParent = Me
        formCondizionamenti.Show()

        menuFinestre_Condizionamenti.Checked = True


    End Sub


    Private Sub menuFile_Apri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Apri.Click, menuFile_Apri.Click

        ' Opening always starts from the default save folder.
        OpenFileDialog.InitialDirectory = folderDefaultSave

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            OpenSave.open(OpenFileDialog.FileName)
        End If

    End Sub

    Private Sub menuFile_Chiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_Chiudi.Click

        ' Closing the system window may be called off; the flag is then reset so the next close
        ' starts clean, and the conditions window and controls stay as they are.
        formSistemaClassico.Close()
        If isClosingCancel Then
            isClosingCancel = False
            Exit Sub
        End If
        formCondizionamenti.Close()

        ' Only after both windows have closed are the controls disabled with mode "C".
        Inizializza.disabilitaControlli("C")

    End Sub

    
    Private Sub menuFile_Salva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Salva.Click, menuFile_Salva.Click

        Save()

    End Sub

    Private Sub menuFile_SalvaConNome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_SalvaConNome.Click

        SaveAs()

    End Sub

    Public Sub Save()

        ' A system still carrying the translated default name has never been saved, so it goes
        ' through the dialog; any other name is saved in place to pathFile. The test follows the
        ' current language, because both sides are translated.
        If Not sistemaCorrente.nomeSistema = Traduci.tradDirect("Nuovo sistema") Then
            OpenSave.save(pathFile)
        Else
            SaveFileDialog.InitialDirectory = folderDefaultSave
            SaveFileDialog.FileName = ""

            If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                OpenSave.save(SaveFileDialog.FileName)
            End If
        End If


    End Sub

    Public Sub SaveAs()

        ' Unlike Save, this always asks for a name and does not reset the dialog's starting
        ' folder.
        SaveFileDialog.FileName = ""

        If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            OpenSave.save(SaveFileDialog.FileName)
        End If

    End Sub

    Private Sub menuFile_Esci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_Esci.Click

        Close()

    End Sub

    Private Sub menuFile_FileRecenti1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_FileRecenti1.Click

        OpenSave.open(filerecente1)

    End Sub

    Private Sub menuFile_FileRecenti2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_FileRecenti2.Click

        OpenSave.open(filerecente2)

    End Sub

    Private Sub menuFile_FileRecenti3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_FileRecenti3.Click

        OpenSave.open(filerecente3)

    End Sub

    Private Sub menuFile_FileRecenti4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFile_FileRecenti4.Click

        OpenSave.open(filerecente4)

    End Sub

    Private Sub menuSistema_Elabora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Elabora.Click, menuSistema_Elabora.Click

        formElaborazioneClassico.ShowDialog()

    End Sub

    Private Sub menuSistema_ProspettoVincite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_ProspettoVincite.Click


        Dim ciSonoVincite As Boolean = False

        ' Checks slots 0 to 5 of Probabilità_Vincita; a value above zero in any slot means the win
        ' report can be shown straight away.
        For i As Integer = 0 To 5
            If sistemaCorrente.Probabilità_Vincita(i) > 0 Then
                ciSonoVincite = True
            End If
        Next

        If ciSonoVincite Then
            formProspettoVincite.ShowDialog()
        Else
            ' Without stored columns there is nothing to compute, so the user is told to run the
            ' system again; otherwise the computation dialog runs first.
            If sistemaCorrente.colCond = 0 Then
                MsgBox(Traduci.tradDirect("Non sono presenti colonne in memoria, è necessario rielaborare il sistema!"), MsgBoxStyle.Information)
            Else
                formElaborazioneProspettoVincite.ShowDialog()
            End If
        End If

    End Sub

    Private Sub menuSistema_Quote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_Quote.Click

        formQuote.ShowDialog()

    End Sub

    Private Sub menuSistema_AggiungiNumeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_AggiungiNumeri.Click

        formAggiungiNumeri.ShowDialog()

    End Sub


    Private Sub menuSistema_AggiungiEuronumeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_AggiungiEuronumeri.Click

        formAggiungiEuronumeri.ShowDialog()

    End Sub


    Private Sub menuSistema_Azzera_NumeriSelezionati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_Azzera_NumeriSelezionati.Click

        Dim nn As Integer = MsgBox(Traduci.tradDirect("Vuoi azzerare i numeri in gioco?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        ' MsgBox returns 6 for Yes and 7 for No; only Yes clears the selected numbers.
        If nn = 6 Then
            Inizializza.azzeraNumeri()
        ElseIf nn = 7 Then
        End If

    End Sub

    Private Sub menuSistema_Azzera_EuronumeriSelezionati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_Azzera_EuronumeriSelezionati.Click

        Dim nn As Integer = MsgBox(Traduci.tradDirect("Vuoi azzerare gli euroumeri in gioco?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        ' Same Yes test as above, for the selected euronumbers.
        If nn = 6 Then
            Inizializza.azzeraEuronumeri()
        ElseIf nn = 7 Then
        End If

    End Sub

    Private Sub menuSistema_Azzera_Sistema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_Azzera_Sistema.Click

        Dim nn As Integer = MsgBox(Traduci.tradDirect("Vuoi azzerare il sistema?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        ' Yes clears the whole system through Inizializza.azzeraTutto.
        If nn = 6 Then
            Inizializza.azzeraTutto()
        ElseIf nn = 7 Then
        End If

    End Sub

    Private Sub menuVisualizza_Archivio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Archivio.Click, menuVisualizza_Archivio.Click

        formArchivio.ShowDialog()

    End Sub

    Private Sub menuVisualizza_Statistiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Statistiche.Click, menuVisualizza_Statistiche.Click

        formStatistiche.ShowDialog()

    End Sub

    Private Sub menuVisualizza_ColonneSistema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuVisualizza_ColonneSistema.Click, toolbar_ColonneSistema.Click

        formColonneSistema.ShowDialog()

    End Sub

    Private Sub menuVisualizza_InfoSistema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuVisualizza_InfoSistema.Click, toolbar_InfoSistema.Click

        formInfoSistema.ShowDialog()

    End Sub

    Private Sub menuVisualizza_DistribuzioneNumeri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuVisualizza_DistribuzioneNumeri.Click

        formDistribuzioneNumeri.ShowDialog()

    End Sub

    Private Sub menuVisualizza_SpoglioColonne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuVisualizza_SpoglioColonne.Click

        formSpoglioColonne.ShowDialog()

    End Sub


    Private Sub menuStampa_StampaTabulati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuStampa_StampaTabulati.Click, toolbar_StampaTabulati.Click

        formStampaInfoSistema.ShowDialog()
    End Sub

    Private Sub menuStampa_StampaSchedine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuStampa_StampaSchedine.Click, toolbar_StampaSchedine.Click

        formStampaSchedine.ShowDialog()

    End Sub

    Private Sub menuStampa_ImpostazioniDiStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuStampa_ImpostazioniDiStampa.Click, toolbar_StampaImpostazioni.Click

        formImpostazioniStampa.ShowDialog()

    End Sub

    Private Sub menuFinestre_Condizionamenti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFinestre_Condizionamenti.Click

        ' Toggles the conditions window, with Condizioni doing the actual show or hide.
        If Not formCondizionamenti.Visible Then
            Condizioni.showFormCondizionamenti()
        Else
            Condizioni.hideFormCondizionamenti()
        End If

    End Sub

    Private Sub menuFinestre_Disponi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFinestre_Disponi.Click

        ' The system window goes to the top left with a 4 pixel margin.
        formSistemaClassico.Left = 4
        formSistemaClassico.Top = 4

        ' The conditions window is aligned to the right edge with a 30 pixel allowance, e.g. a
        ' width of 1024 and a 300 pixel window give Left = 694.
        formCondizionamenti.Left = Me.Width - formCondizionamenti.Width - 30
        formCondizionamenti.Top = 4

    End Sub

    Private Sub menuFinestre_Centra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuFinestre_Centra.Click

        ' Centres horizontally; CInt rounds halves to even, so (1025 - 600) / 2 = 212.5 gives 212.
        formSistemaClassico.Left = CInt((Me.Width - formSistemaClassico.Width) / 2)
        ' The 100 subtracted before halving lifts the window 50 pixels above true centre, e.g.
        ' (768 - 400 - 100) / 2 = 134.
        formSistemaClassico.Top = CInt(((Me.Height - formSistemaClassico.Height) - 100) / 2)

    End Sub

    Private Sub menuCondizionamenti_Somma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Somma.Click

        formSomma.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Pari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Pari.Click

        formPari.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Consecutivi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Consecutivi.Click

        formConsecutivi.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Simmetrie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Simmetrie.Click

        formSimmetrie.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Paralleli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Paralleli.Click

        formParalleli.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Gemelli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Gemelli.Click

        formGemelli.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Decine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Decine.Click

        formDecine.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Cadenze_Click(sender As System.Object, e As System.EventArgs) Handles menuCondizionamenti_Cadenze.Click

        formCadenze.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Complementari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Complementari.Click

        formComplementari.ShowDialog()

    End Sub

    Private Sub menuCondizionamenti_Vertibili_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuCondizionamenti_Vertibili.Click

        formVertibili.ShowDialog()

    End Sub

    Private Sub menuSistema_Esporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSistema_Esporta.Click

        formEsporta.ShowDialog()

    End Sub
    Private Sub menuTools_InviaMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuTools_InviaMail.Click

        formInviaSistema.ShowDialog()

    End Sub

    Private Sub menuTools_SpoglioStorico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuTools_SpoglioStorico.Click

        formElaborazioneSpoglioStorico.ShowDialog()

    End Sub

    Private Sub toolbar_Impostazioni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolbar_Impostazioni.Click, menuFile_Impostazioni.Click

        formImpostazioni.ShowDialog()

    End Sub


    Private Sub menuHelp_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuHelp_About.Click

        formAbout.ShowDialog()

    End Sub

    Private Sub menuHelp_SitoWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuHelp_SitoWeb.Click

        Try
            ' On Windows the shell opens the address in the default browser.
            System.Diagnostics.Process.Start("http://www.lotterysoftware.example")
        Catch ex As System.ComponentModel.Win32Exception
            ' Mono 6.6 and later on Linux no longer hand an address or a document to xdg-open.
            System.Diagnostics.Process.Start("xdg-open", "http://www.lotterysoftware.example")
        End Try

    End Sub

    Private Sub menuHelp_ReleaseNote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles menuHelp_ReleaseNote.Click

        Try
            ' The file name is built from the current language and has no folder, so it is looked
            ' up relative to the working directory.
            System.Diagnostics.Process.Start("release_note_" & lingua & ".html")
        Catch ex As System.ComponentModel.Win32Exception
            ' The same xdg-open fallback as for the web site.
            System.Diagnostics.Process.Start("xdg-open", "release_note_" & lingua & ".html")
        End Try

    End Sub

    Private Sub menuFile_Elimina_Click(sender As System.Object, e As System.EventArgs) Handles menuFile_Elimina.Click

        If DeleteFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The file is deleted before it leaves the recent-file list, so neither step depends
            ' on the other's result.
            System.IO.File.Delete(DeleteFileDialog.FileName)

            Inizializza.RimuoviFilerecenti(DeleteFileDialog.FileName)

            ' The paths must match exactly as strings for the open system to be recognised as the
            ' deleted one.
            If pathFile = DeleteFileDialog.FileName Then
                Dim nn As Integer = MsgBox(Traduci.tradDirect("Hai eliminato il file aperto. Vuoi chiuderlo?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
                If nn = 6 Then
                    ' the same close as File > Chiudi
                    menuFile_Chiudi_Click(sender, e)
                ElseIf nn = 7 Then
                End If
            End If

        End If

    End Sub


End Class
