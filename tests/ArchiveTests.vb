Imports System.IO
Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' The draw archive: read at start, downloaded from the archive server stand-in, browsed in
''' formArchivio, and the release check. The archive is built by stubs/build-archive.py.
''' </summary>
Public Class ArchiveTests

    Private Shared ReadOnly Stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "stubs"))

    ''' <summary>
    ''' The tests run without MONO_IOMAP, so the data folder is named with slashes; a fresh one per
    ''' test.
    ''' </summary>
    Public Sub New()
        folderAppData = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & "/"
        Directory.CreateDirectory(folderAppData)
    End Sub

    ''' <summary>Runs stubs/build-archive.py into folder (archivioeurojackpot.mdb, archivio.zip, release.txt).</summary>
    Private Shared Sub BuildArchive(ByVal folder As String, Optional ByVal args As String = "")
        Dim p = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(Stubs, "build-archive.py") & """ """ & folder & """ " & args) With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    <Fact>
    Public Sub StartReadsTheArchiveIntoTheStatistics()
        BuildArchive(folderAppData)
        Inizializza.Impostazioni()
        Inizializza.ColonneVincenti()
        Assert.Equal(40, NumeroColonne)
        ' Newest draw first: concorso 40 of 17/05/2024, 5 7 28 46 48 + 5 7.
        Assert.Equal(40, cv(1).concorso)
        Assert.Equal(New Date(2024, 5, 17), cv(1).data)
        Assert.Equal({5UI, 7UI, 28UI, 46UI, 48UI, 5UI, 7UI}, cv(1).col.ToArray())
        ' 7 is drawn 17 times, 21 16 times: the most frequent numbers.
        Assert.Equal(7, CInt(aFreq(1).Numero))
        Assert.Equal(21, CInt(aFreq(2).Numero))
    End Sub

End Class
