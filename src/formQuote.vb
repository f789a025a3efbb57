Public Class formQuote

    Private Sub formQuote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxQuote.Text = sistemaCorrente.numeroQuote
        labelCostoSis.Text = formatNumber(sistemaCorrente.costoSistema) & " " & Chr(128)
        LabelCostoQuota.Text = formatNumber(sistemaCorrente.costoSistema / Val(sistemaCorrente.numeroQuote)) & " " & Chr(128)
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        sistemaCorrente.numeroQuote = TextBoxQuote.Text
        Me.Dispose()
    End Sub

    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click
        ' Closing without writing back keeps the stored share count unchanged.
        Me.Dispose()
    End Sub

    Private Sub TextBoxQuote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxQuote.TextChanged
        ' Val reads only the leading number and gives 0 for empty text, so this runs on every
        ' keystroke and can divide by zero.
        LabelCostoQuota.Text = formatNumber(sistemaCorrente.costoSistema / Val(TextBoxQuote.Text)) & " " & Chr(128)
    End Sub
End Class
