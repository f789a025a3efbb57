Imports System.Environment
Imports System.Math
Imports Ionic.Zip
Module Utility

#Region "Funzioni"

    ''' <summary>
    ''' Viene formattato un numero a 2 cifre decimali
    ''' </summary>
    ''' <param name="n"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function formatNumber(ByVal n As Double) As String
        ' Gives two decimals with digit grouping off: 1234.567 gives 1234.57, with the culture's
        ' decimal separator.
        Return Strings.FormatNumber(n, 2, TriState.UseDefault, TriState.UseDefault, TriState.False)
    End Function

    ''' <summary>
    ''' Collezione delle combinazioni degli euronumeri su 12 o 6
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function getTotColEuronumeri() As Integer
        Dim nEuro As Byte = 0
        Dim tot As Integer = 0
        ' Counts the True entries in indices 0 to 8 of aEuroNumeri.
        For i = 0 To 8
            If sistemaCorrente.aEuroNumeri(i) Then nEuro += 1
        Next
        ' Computes nEuro choose 2, the number of euronumber pairs: 4 selected gives 24 / (2 * 2) =
        ' 6. With 0 or 1 selected, Fatt of a negative is 1 and the quotient 0.5 rounds to even, so
        ' the result is 0.
        tot = Fatt(nEuro) / (Fatt(2) * (Fatt(nEuro - 2)))

        Return tot
    End Function

    ''' <summary>
    ''' Fattoriale
    ''' </summary>
    ''' <param name="n"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Fatt(ByVal n As Long) As Long
        ' Any n below 2 gives 1; past 20 the Long product overflows.
        Dim rtn As Long = 1
        For i As Long = 2 To n
            rtn *= i
        Next
        Return rtn
    End Function

#Region "Pulizia Risultati"

    Public Function checkDb() As Boolean
        Dim rtn As Boolean
        ' With no archive, the result only reports whether the database file exists.
        If Not My.Computer.FileSystem.FileExists(folderAppData & ArchivioZip) Then
            If Not My.Computer.FileSystem.FileExists(folderAppData & ArchivioMdb) Then
                Return False
            Else
                Return True
            End If
        End If
        Try
            Using zip As ZipFile = ZipFile.Read(folderAppData & ArchivioZip)
                ' Inizio Estrazione.
                Dim entry As ZipEntry
                For Each entry In zip
                    entry.Extract(folderAppData, ExtractExistingFileAction.OverwriteSilently)
                Next entry
            End Using
            ' The archive is deleted only after every entry is extracted; a failure leaves it in
            ' place for the next call.
            My.Computer.FileSystem.DeleteFile(folderAppData & ArchivioZip)
            rtn = True
        Catch e As Exception
            Console.Error.WriteLine("exception: {0}", e.ToString())
            MsgBox(e.ToString)
            rtn = False
        End Try
        Return rtn
    End Function

#End Region

#End Region

End Module
