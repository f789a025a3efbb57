Public Class formQuote

    Private Sub formQuote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxQuote.Text = sistemaCorrente.numeroQuote
        labelCostoSis.Text = formatNumber(sistemaCorrente.costoSistema) & " " & Chr(128)
        LabelCostoQuota.Text = formatNumber(sistemaCorrente.costoSistema / Val(sistemaCorrente.numeroQuote)) & " " & Chr(128)
    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' A count that is not a number from 1 is refused, and the form stays open.
        If Not IsNumeric(TextBoxQuote.Text) OrElse Val(TextBoxQuote.Text) < 1 Then
            MsgBox(tradDirect("Inserire numeri validi"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        sistemaCorrente.numeroQuote = TextBoxQuote.Text
        Me.Dispose()
    End Sub

    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click
        ' Closing without writing back keeps the stored share count unchanged.
        Me.Dispose()
    End Sub

    Private Sub TextBoxQuote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxQuote.TextChanged
        ' Val reads only the leading number and gives 0 for empty text; below 1 there is no share
        ' to price, and the last amount stays.
        If Val(TextBoxQuote.Text) >= 1 Then LabelCostoQuota.Text = formatNumber(sistemaCorrente.costoSistema / Val(TextBoxQuote.Text)) & " " & Chr(128)
    End Sub
End Class
