Public Class formDistribuzioneNumeri

    Private Sub formDistribuzioneNumeri_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim num As UInteger

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView2.Columns(0).DefaultCellStyle.ForeColor = Color.DarkOrange

        ' Per ogni numero scelto, in quante colonne ridotte compare.
        For num = 1 To 50
            If sistemaCorrente.aNumeri(num) Then
                DataGridView1.Rows.Add(num, sistemaCorrente.aColRid.Where(Function(col) col.Contains(num)).Count())
            End If
        Next

        ' Ogni euronumero scelto si gioca con tutte le colonne ridotte.
        For num = 1 To 8
            If sistemaCorrente.aEuroNumeri(num) Then
                DataGridView2.Rows.Add(num, sistemaCorrente.colRid)
            End If
        Next

    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Disposing closes the dialog.
        Me.Dispose()
    End Sub

End Class
