Imports System.IO
Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' The draw archive: read at start, downloaded from the archive server stand-in, browsed in
''' formArchivio, and the release check. The archive is built by stubs/build-archive.py and served
''' by stubs/archive-server.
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
    Private Shared Sub BuildArchive(ByVal folder As String)
        Dim p = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(Stubs, "build-archive.py") & """ """ & folder & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    ''' <summary>A free port on 127.0.0.1 (nothing listens on it once this returns).</summary>
    Private Shared Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    ''' <summary>Starts stubs/archive-server on a free port, runs action with its address, stops it.</summary>
    Private Shared Sub WithServer(ByVal action As Action(Of String))
        Dim port = FreePort()
        Dim server = Process.Start(New ProcessStartInfo(Path.Combine(Stubs, "archive-server"), CStr(port)) With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            WaitFor(Function()
                        Try
                            Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                            End Using
                            Return True
                        Catch ex As Net.Sockets.SocketException
                            Return False
                        End Try
                    End Function)
            action("http://127.0.0.1:" & port & "/")
        Finally
            server.Kill()
            server.WaitForExit()
        End Try
    End Sub

    ''' <summary>Lets the message loop run until condition holds (at most 20 seconds).</summary>
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim t = Stopwatch.StartNew()
        While Not condition() AndAlso t.ElapsedMilliseconds < 20000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(condition())
    End Sub

    ''' <summary>
    ''' Points the archive address at url (the registry setting Impostazioni reads) and runs a
    ''' download in a fresh formAggiornaArchivio: Download, wait for its message, then OK. Returns
    ''' the message text; progress is the progress bar's value over its maximum.
    ''' </summary>
    Private Shared Function Download(ByVal url As String, Optional ByRef progress As String = "") As String
        My.Computer.Registry.SetValue(keyName, "archivio", url)
        Inizializza.Impostazioni()
        Forms.formAggiornaArchivio = Nothing
        Dim f = Forms.formAggiornaArchivio
        Dim message As String = Nothing, bar As String = ""
        WithDialogs(Sub()
                        f.Show()
                        f.btnDownload.PerformClick()
                        WaitFor(Function() message IsNot Nothing)
                        bar = f.ProgressBar1.Value & "/" & f.ProgressBar1.Maximum
                        f.OK.PerformClick()
                    End Sub, Sub(box)
                                 message = TextOf(box)
                                 box.DialogResult = DialogResult.OK
                             End Sub)
        progress = bar
        Return message
    End Function

    <Fact>
    Public Sub StartReadsTheSettingsAndTheArchiveIntoTheStatistics()
        BuildArchive(folderAppData)
        My.Computer.Registry.SetValue(keyName, "Costo Colonna", 3)
        Dim main As New formMain()
        main.Show()
        Assert.Equal(3.0F, costoColonna)
        Assert.True(main.Timer1.Enabled)
        main.Dispose()
        My.Computer.Registry.SetValue(keyName, "Costo Colonna", 2)
        Assert.Equal(40, NumeroColonne)
        ' Newest draw first: concorso 40 of 17/05/2024, 5 7 28 46 48 + 5 7.
        Assert.Equal(40, cv(1).concorso)
        Assert.Equal(New Date(2024, 5, 17), cv(1).data)
        Assert.Equal({5UI, 7UI, 28UI, 46UI, 48UI, 5UI, 7UI}, cv(1).col.ToArray())
        ' 7 is drawn 17 times, 21 16 times: the most frequent numbers.
        Assert.Equal(7, CInt(aFreq(1).Numero))
        Assert.Equal(21, CInt(aFreq(2).Numero))
    End Sub

    <Fact>
    Public Sub DownloadFetchesTheArchiveAndComputesTheStatistics()
        NumeroColonne = 0
        Dim progress As String = ""
        WithServer(Sub(url) Assert.Contains("terminato con successo", Download(url & "archivio.zip", progress)))
        Assert.Matches("^([1-9]\d*)/\1$", progress)
        Assert.Equal(40, NumeroColonne)
        Assert.Equal(7, CInt(aFreq(1).Numero))
        Assert.Equal("di 40", Forms.formArchivio.lblCount.Text)
        ' a server that sends no length (-1) leaves the bar as it is
        Dim f = Forms.formAggiornaArchivio
        Dim senzaLunghezza = GetType(Net.DownloadProgressChangedEventArgs).GetConstructors(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Single().Invoke({0, Nothing, 100L, -1L})
        GetType(formAggiornaArchivio).GetMethod("OnDownloadProgressChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, senzaLunghezza})
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DownloadWhereNothingListensShowsTheErrorAndLeavesNoArchive()
        Assert.Contains("terminato con errori", Download("http://127.0.0.1:" & FreePort() & "/archivio.zip"))
        Assert.False(Utility.checkDb())
    End Sub

    <Fact>
    Public Sub ArchivioConcorsiShowsEveryDraw()
        BuildArchive(folderAppData)
        Inizializza.Impostazioni()
        Dim rows, first As Integer
        Dim pos As String = "", count As String = ""
        WithDialogs(Sub() Forms.formMain.menuVisualizza_Archivio.PerformClick(),
                    Sub(f)
                        Dim a = DirectCast(f, formArchivio)
                        rows = a.DataGridView1.Rows.Count
                        first = a.DataGridView1.Rows(0).Cells("Concorso").Value
                        pos = a.txtPos.Text
                        count = a.lblCount.Text
                        a.OK.PerformClick()
                    End Sub)
        Assert.Equal(40, rows)
        Assert.Equal(40, first)
        Assert.Equal("1", pos)
        Assert.Equal("di 40", count)
    End Sub

    <Fact>
    Public Sub ReleaseCheckShowsTheNewVersionInThePopup()
        ' formMain's own Timer1, started by an earlier test's Load, ticks every 15 s: stop it, and
        ' download to this test's folder, so a download under way elsewhere can't hold the file.
        Dim main = Forms.formMain
        main.Timer1.Stop()
        main.DestinationFile = folderAppData & "release.txt"
        ' Mono runs the download's completion on the first thread that made a window, and My.Forms
        ' holds one formPopup per thread: look for the popup among all open windows.
        Dim popup As Func(Of formPopup) = Function() Application.OpenForms.OfType(Of formPopup)().FirstOrDefault(Function(f) f.Visible)
        WithServer(Sub(url)
                       My.Computer.Registry.SetValue(keyName, "release", url & "release.txt")
                       Inizializza.Impostazioni()
                       GetType(formMain).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {Nothing, EventArgs.Empty})
                       WaitFor(Function() popup() IsNot Nothing)
                   End Sub)
        Assert.Equal("Nuova versione 1.3.0.0 disponibile", popup().Label2.Text)
        popup().Close()
    End Sub

End Class
