''' <summary>
''' On load, fills the grid with one row per entry of GlobalVar.cv from index 1 to
''' GlobalVar.NumeroColonne, showing its concorso, its date, its seven numbers split five and two,
''' and what each Condizioni function returns for them. OK disposes the form.
''' </summary>
Public Class formColonneVincenti

    Private Sub ColonneVincenti_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first keeps the row index equal to c - 1 as rows are added below.
        DataGridView1.Rows.Clear()
        Dim colonna As List(Of UInteger)
        ' Gives the first fourteen columns steel-blue headers and grey text; the two number
        ' columns are then recoloured.
        For c As Integer = 0 To 13
            DataGridView1.Columns(c).HeaderCell.Style.ForeColor = Color.SteelBlue
            DataGridView1.Columns(c).DefaultCellStyle.ForeColor = ColorTranslator.FromHtml("#666666")
        Next
        DataGridView1.Columns(2).DefaultCellStyle.ForeColor = Color.SteelBlue
        DataGridView1.Columns(3).DefaultCellStyle.ForeColor = Color.DarkOrange

        ' With NumeroColonne at zero no rows are added.
        For c As Integer = 1 To GlobalVar.NumeroColonne
            ' A fresh list per row, passed unchanged to every Condizioni function.
            colonna = New List(Of UInteger)
            colonna.Add(GlobalVar.cv(c).col(0))
            colonna.Add(GlobalVar.cv(c).col(1))
            colonna.Add(GlobalVar.cv(c).col(2))
            colonna.Add(GlobalVar.cv(c).col(3))
            colonna.Add(GlobalVar.cv(c).col(4))
            colonna.Add(GlobalVar.cv(c).col(5))
            colonna.Add(GlobalVar.cv(c).col(6))
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, c - 1).Value = GlobalVar.cv(c).concorso
            DataGridView1.Item(1, c - 1).Value = Format(GlobalVar.cv(c).data, "dd/MM/yyyy")
            ' Joins the first five numbers, e.g. 3, 12, 25, 33, 40 gives "3 - 12 - 25 - 33 - 40";
            ' the last two go to column 3.
            DataGridView1.Item(2, c - 1).Value = colonna(0) & " - " & colonna(1) & " - " & colonna(2) & " - " & colonna(3) & " - " & colonna(4)
            DataGridView1.Item(3, c - 1).Value = colonna(5) & " - " & colonna(6)
            DataGridView1.Item(4, c - 1).Value = CStr(Condizioni.somma(colonna))
            DataGridView1.Item(5, c - 1).Value = CStr(Condizioni.pari(colonna))
            DataGridView1.Item(6, c - 1).Value = CStr(Condizioni.consecutivi(colonna))
            DataGridView1.Item(7, c - 1).Value = CStr(Condizioni.simmetrie(colonna))
            DataGridView1.Item(8, c - 1).Value = CStr(Condizioni.paralleli(colonna))
            DataGridView1.Item(9, c - 1).Value = CStr(Condizioni.gemelli(colonna))
            DataGridView1.Item(10, c - 1).Value = CStr(Condizioni.decine(colonna))
            DataGridView1.Item(11, c - 1).Value = CStr(Condizioni.complementari(colonna))
            DataGridView1.Item(12, c - 1).Value = CStr(Condizioni.vertibili(colonna))
            DataGridView1.Item(13, c - 1).Value = CStr(Condizioni.cadenze(colonna))
        Next
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Closes the form and releases its resources.
        Me.Dispose()
    End Sub
End Class
