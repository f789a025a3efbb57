' STAND-IN (Windows' CellContentDoubleClick of a DataGridView): on Windows a double-click on a
' cell's content raises CellContentDoubleClick, which the Aggiungi numeri and Aggiungi euronumeri
' grids answer. Mono's DataGridView never raises it from the mouse; it raises CellDoubleClick only,
' so a double-click added nothing. Compiled in off Windows only: the two forms' grids pass their
' CellDoubleClick on as CellContentDoubleClick (each cell's content is its whole count).
Partial Public Class formAggiungiNumeri

    Private Sub Griglia_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridViewNC.CellDoubleClick, DataGridViewNF.CellDoubleClick, DataGridViewNR.CellDoubleClick, DataGridViewNP.CellDoubleClick
        ContenutoDoppioClic(sender, e)
    End Sub

    Friend Shared Sub ContenutoDoppioClic(ByVal griglia As Object, ByVal e As DataGridViewCellEventArgs)
        GetType(DataGridView).GetMethod("OnCellContentDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(griglia, New Object() {e})
    End Sub

End Class

Partial Public Class formAggiungiEuronumeri

    Private Sub Griglia_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridViewNC.CellDoubleClick, DataGridViewNF.CellDoubleClick, DataGridViewNR.CellDoubleClick, DataGridViewNP.CellDoubleClick
        formAggiungiNumeri.ContenutoDoppioClic(sender, e)
    End Sub

End Class
