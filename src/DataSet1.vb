Imports System.Data.OleDb

Partial Class DataSet1
End Class

Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Reads every draw of the archive named by My.Settings.archivioeurojackpotConnectionString
    ''' (|DataDirectory| is the data folder), newest first like Inizializza.queryString.
    ''' </summary>
    Partial Public Class EstrazioniTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Overridable Function Fill(ByVal dataTable As DataSet1.EstrazioniDataTable) As Integer
            Dim connection As New OleDbConnection(My.Settings.archivioeurojackpotConnectionString)
            Dim adapter As New OleDbDataAdapter(New OleDbCommand("SELECT * FROM Estrazioni ORDER BY Concorso DESC, Data DESC", connection))
            dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
