''' <summary>
''' Builds a read-only summary of the current system in a two-column grid, label on the left and
''' value on the right. On load it clears the rows and then adds one row per item through aggiungi,
''' taking values from sistemaCorrente and the draw fields of formSistemaClassico. Rows for
''' conditions are added only when that condition's flag is set. Each Boolean selection array is
''' shown as the list of indices that are True, built by elenco. OK disposes the form.
''' </summary>
Public Class formInfoSistema

    Private Sub formInfoSistema_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Clearing first keeps rows from the designer or an earlier load from remaining above the
        ' new ones.
        DataGridView1.Rows.Clear()
        DataGridView1.Columns(0).DefaultCellStyle.ForeColor = Color.SteelBlue

        ' Le stesse informazioni che la stampa del tabulato riporta nell'intestazione.
        aggiungi(tradDirect("Nome sistema"), sistemaCorrente.nomeSistema)
        ' The draw number and date are taken as typed in formSistemaClassico's boxes, not from
        ' sistemaCorrente.
        aggiungi(tradDirect("Concorso"), formSistemaClassico.TextNumeroConcorso.Text + " " + tradDirect("del") + " " + formSistemaClassico.DataSistema.Text)
        aggiungi(tradDirect("Colonne integrali"), sistemaCorrente.colInt.ToString())
        aggiungi(tradDirect("Colonne condizionate"), sistemaCorrente.colCond.ToString())
        aggiungi(tradDirect("Colonne ridotte"), sistemaCorrente.colRid.ToString())
        aggiungi(tradDirect("Garanzia"), sistemaCorrente.garanzia.ToString())
        aggiungi(tradDirect("Costo sistema"), formatNumber(sistemaCorrente.costoSistema) + " " + Chr(128))
        aggiungi(tradDirect("Quote"), CStr(sistemaCorrente.numeroQuote))
        ' The share is the cost divided by the number of shares, so a cost of 120 with 4 shares
        ' shows 30.
        aggiungi(tradDirect("Quota"), formatNumber(sistemaCorrente.costoSistema / sistemaCorrente.numeroQuote) + " " + Chr(128))
        aggiungi(tradDirect("Numeri selezionati"), elenco(sistemaCorrente.aNumeri))
        aggiungi(tradDirect("Euronumeri selezionati"), elenco(sistemaCorrente.aEuroNumeri))

        ' Condizionamenti attivi con i valori ammessi
        If sistemaCorrente.Fisse Then aggiungi(tradDirect("Fisse"), elenco(sistemaCorrente.Numeri_Fisse))
        ' The & operator joins the two bounds whatever their type, giving text such as "10 ->
        ' 150".
        If sistemaCorrente.Somma Then aggiungi(tradDirect("Somma"), sistemaCorrente.SommaMin & " -> " & sistemaCorrente.SommaMax)
        If sistemaCorrente.Pari Then aggiungi(tradDirect("Pari"), elenco(sistemaCorrente.PariAmmessi))
        If sistemaCorrente.Consecutivi Then aggiungi(tradDirect("Consecutivi"), elenco(sistemaCorrente.ConsecutiviAmmessi))
        If sistemaCorrente.Simmetrie Then aggiungi(tradDirect("Simmetrie"), elenco(sistemaCorrente.SimmetrieAmmesse))
        If sistemaCorrente.Paralleli Then aggiungi(tradDirect("Paralleli"), elenco(sistemaCorrente.ParalleliAmmessi))
        If sistemaCorrente.Gemelli Then aggiungi(tradDirect("Gemelli"), elenco(sistemaCorrente.GemelliAmmessi))
        If sistemaCorrente.Decine Then aggiungi(tradDirect("Decine"), elenco(sistemaCorrente.DecineAmmesse))
        If sistemaCorrente.Complementari Then aggiungi(tradDirect("Complementari"), elenco(sistemaCorrente.ComplementariAmmessi))
        If sistemaCorrente.Vertibili Then aggiungi(tradDirect("Vertibili"), elenco(sistemaCorrente.VertibiliAmmessi))
        If sistemaCorrente.Cadenze Then aggiungi(tradDirect("Cadenze"), elenco(sistemaCorrente.CadenzeAmmesse))

    End Sub

    Private Sub aggiungi(ByVal voce As String, ByVal valore As String)
        ' The two values fill the grid's columns in order, label first.
        DataGridView1.Rows.Add(voce, valore)
    End Sub

    ' Gli indici dei valori selezionati, per esempio "2 - 3 - 5".
    Private Function elenco(ByVal selezionati As IList(Of Boolean)) As String
        Dim valori As New List(Of String)
        ' Index 0 is included, so shown values start at 0. An empty list or one with no True entry
        ' yields an empty string.
        For i As Integer = 0 To selezionati.Count - 1
            If selezionati(i) Then valori.Add(CStr(i))
        Next
        Return String.Join(" - ", valori)
    End Function

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Disposing closes the dialog.
        Me.Dispose()
    End Sub

End Class
