Public Class formProspettoVincite

    Private Sub formProspettoVincite_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim j As Integer

        DataGridView1.Rows.Clear()

        ' One row for each hit count, as the report prints it: how many conditioned columns have
        ' that best match among the reduced ones, and their share of the conditioned columns.
        For j = 0 To sistemaCorrente.Probabilità_Vincita.Length - 1
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, j).Value = j
            DataGridView1.Item(1, j).Value = sistemaCorrente.Probabilità_Vincita(j)
            DataGridView1.Item(2, j).Value = Math.Round(((sistemaCorrente.Probabilità_Vincita(j) * 100) / (sistemaCorrente.colCond)), 2).ToString() + "%"
        Next

    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Disposing closes the window.
        Me.Dispose()
    End Sub

End Class
