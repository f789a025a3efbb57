Imports System.Net

Public Class formAggiornaArchivio
    Public file As String = GlobalVar.urlArchivio
    Public DestinationFile As String = GlobalVar.folderAppData & GlobalVar.ArchivioZip
    Private wc As WebClient

    Private Sub formAggiornaArchivio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        'Estrarre il nuovo archivio e re-inizializzare il grid (solo se c'è un archivio: dopo un
        'download fallito non c'è niente da leggere)
        If checkDb() Then
            formArchivio.ColonneTableAdapter.Fill(formArchivio.archivioEurojackpotDataSet.Estrazioni)
            formArchivio.txtPos.Text = "1"
            formArchivio.lblCount.Text = "di " & formArchivio.colonneBindingSource.Count
            Inizializza.ColonneVincenti()
        End If


        Me.Dispose()
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        wc = New WebClient
        AddHandler wc.DownloadProgressChanged, AddressOf OnDownloadProgressChanged
        AddHandler wc.DownloadFileCompleted, AddressOf OnFileDownloadCompleted
        wc.DownloadFileAsync(New Uri(file), DestinationFile)
    End Sub

    Private Sub OnDownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        Dim bytesIn As Long = e.BytesReceived
        Dim totalBytes As Long = e.TotalBytesToReceive
        ' A server that sends no length gives -1, which the bar can't take: it then stays as it is.
        If totalBytes < 0 Then Exit Sub
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = totalBytes
        ProgressBar1.Value = bytesIn
    End Sub

    Private Sub OnFileDownloadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Cancelled Then
        ElseIf Not e.Error Is Nothing Then
            MsgBox(Traduci.tradDirect("ATTENZIONE: aggiornamento archivio terminato con errori."))
            ' WebClient leaves the file it had begun, which checkDb could not open.
            IO.File.Delete(DestinationFile)
        Else
            MsgBox(Traduci.tradDirect("Aggiornamento archivio terminato con successo"))
            'Inizializza il DATAGRID del main
            Inizializza.ColonneVincenti()
            'Non consente altri aggiornamenti
            btnDownload.Visible = False
        End If
    End Sub
End Class
