''' <summary>
''' Browses the draw archive through DataSet1's table adapter. formAggiornaArchivio's OK refills
''' this form's default instance the same way Load does.
''' </summary>
Public Class formArchivio

    Private Sub formArchivio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without the archive the grid stays empty and the download is offered by btnAggiorna.
        If checkDb() Then
            ColonneTableAdapter.Fill(archivioEurojackpotDataSet.Estrazioni)
        End If
        txtPos.Text = "1"
        lblCount.Text = "di " & colonneBindingSource.Count
    End Sub

    Private Sub colonneBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles colonneBindingSource.PositionChanged
        txtPos.Text = CStr(colonneBindingSource.Position + 1)
    End Sub

    Private Sub btnAggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAggiorna.Click
        formAggiornaArchivio.ShowDialog()
    End Sub

    Private Sub btnColonneVincenti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColonneVincenti.Click
        formColonneVincenti.ShowDialog()
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Dispose()
    End Sub
End Class
