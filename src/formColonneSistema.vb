''' <summary>
''' Fills a four-column grid on load with one row per entry of sistemaCorrente.aColRid, using colRid
''' as the row count. Each row shows its position, the entry's five numbers joined by " - ", the
''' indices of the set aEuroNumeri flags (the same text on every row), and a running count. OK
''' disposes the form.
''' </summary>
Public Class formColonneSistema

    Private Sub ColonneSistema_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim iRow As Integer
        Dim iCol As Integer
        Dim iCol2 As Integer
        Dim iCnt As UInt32 = 0

        DataGridView1.Rows.Clear()

        ' The grid must already define at least four columns, since indices 0 to 3 are used
        ' directly.
        For iCol = 0 To 3 Step 1
            DataGridView1.Columns(iCol).HeaderCell.Style.ForeColor = Color.SteelBlue
        Next

        DataGridView1.Columns(0).DefaultCellStyle.ForeColor = Color.DarkGray
        DataGridView1.Columns(1).DefaultCellStyle.ForeColor = Color.SteelBlue
        DataGridView1.Columns(2).DefaultCellStyle.ForeColor = Color.DarkOrange
        DataGridView1.Columns(3).DefaultCellStyle.ForeColor = Color.DarkGreen

        ' If colRid is 0, the loop adds no rows.
        For iRow = 1 To sistemaCorrente.colRid Step 1
            iCnt = iCnt + 1
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, iRow - 1).Value = iRow
            ' Five values 3, 11, 20, 34, 45 appear as "3 - 11 - 20 - 34 - 45".
            DataGridView1.Item(1, iRow - 1).Value = sistemaCorrente.aColRid(iRow - 1)(0) & " - " & sistemaCorrente.aColRid(iRow - 1)(1) & " - " & sistemaCorrente.aColRid(iRow - 1)(2) & " - " & sistemaCorrente.aColRid(iRow - 1)(3) & " - " & sistemaCorrente.aColRid(iRow - 1)(4)
            DataGridView1.Item(2, iRow - 1).Value = ""
            For iCol2 = 0 To 8 Step 1
                If sistemaCorrente.aEuroNumeri(iCol2) = True Then
                    DataGridView1.Item(2, iRow - 1).Value = DataGridView1.Item(2, iRow - 1).Value.ToString & iCol2 & " - "
                End If
            Next
            ' Strips the trailing three-character separator, so flags 2 and 5 give "2 - 5". At
            ' least one flag must be set for this length to stay non-negative.
            DataGridView1.Item(2, iRow - 1).Value = DataGridView1.Item(2, iRow - 1).Value.ToString.Substring(0, DataGridView1.Item(2, iRow - 1).Value.ToString.Length - 3)
            ' iCnt rises in step with iRow, so this column repeats column 0.
            DataGridView1.Item(3, iRow - 1).Value = iCnt
        Next

    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Disposing the form also closes it.
        Me.Dispose()
    End Sub

End Class
