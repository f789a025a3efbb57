Imports System.Diagnostics
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading
Imports Eurojackpot_3000.My.MyProject

''' <summary>
''' Settings (formImpostazioni), Invia mail (formInviaSistema), the ? menu and the English texts.
''' Programs the code starts (explorer.exe, xdg-open) are replaced by scripts written by the test
''' into a folder put first on PATH, which record what they were asked to open.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Makes a fresh temp folder with one shell script per tool name and puts it first on PATH, so
    ''' a program that looks the tool up finds the script; each call prepends another folder, and
    ''' the newest wins.
    ''' </summary>
    Private Shared Function RecordingTools() As String
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        For Each tool In {"explorer.exe", "xdg-open"}
            Dim script = Path.Combine(dir, tool)
            ' The script writes all its arguments, joined by spaces, to the script's name plus
            ' .log; > overwrites, so the log holds only the latest call.
            File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$*"" > """ & script & ".log""" & vbLf)
            Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Next
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return dir
    End Function

    ''' <summary>
    ''' The tools are started without waiting, so this polls up to 100 times, 100 ms apart, about 10
    ''' seconds; an existing but empty file is still being written. Trim drops echo's newline, and
    ''' Nothing on timeout makes the caller's assertion fail.
    ''' </summary>
    Private Shared Function WaitForFile(ByVal file As String) As String
        For i = 1 To 100
            If IO.File.Exists(file) AndAlso IO.File.ReadAllText(file) <> "" Then Return IO.File.ReadAllText(file).Trim()
            Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub SettingsKeepTheTypedCostAndAskForRestartOnLanguageChange()
        ' The UI culture is saved here and restored in Finally, so the test leaves it as it found
        ' it.
        Dim culture = Thread.CurrentThread.CurrentUICulture
        GlobalVar.lingua = "it"
        Dim f = Forms.formImpostazioni
        f.Show()
        Try
            ' Focus, then text, then focus on OK: leaving the box makes the form reformat the
            ' value to two decimals, as FormatNumber(2.5, 2). (2.5).ToString follows the current
            ' culture, so the decimal separator matches what the form parses.
            f.TextBoxCostoCol.Focus()
            f.TextBoxCostoCol.Text = ""
            f.TextBoxCostoCol.Text = (2.5).ToString()
            f.ButtonOk.Focus()
            Assert.Equal(Strings.FormatNumber(2.5, 2), f.TextBoxCostoCol.Text)
            f.labelDefaultSave.Text = "/tmp/sistemi/"
            f.TextBoxSmtp.Text = "127.0.0.1"
            f.TextBoxMail.Text = "io@example.org"
            f.linguaENG.Checked = True
            ' Choosing English makes OK raise exactly one message, asking for a restart.
            Dim seen = WithDialogs(Sub() f.ButtonOk.PerformClick(), Answering(DialogResult.OK))
            Assert.Contains("riavviare", TextOf(seen.Single()))

            ' The globals are cleared and reloaded by Impostazioni, so the asserts prove the
            ' values were stored, not merely left in memory.
            GlobalVar.costoColonna = 0
            GlobalVar.smtp = ""
            Inizializza.Impostazioni()
            Assert.Equal(2.5F, GlobalVar.costoColonna)
            Assert.Equal("/tmp/sistemi/", GlobalVar.folderDefaultSave)
            Assert.Equal("127.0.0.1", GlobalVar.smtp)
            Assert.Equal("io@example.org", GlobalVar.mail)
            Assert.Equal("en", GlobalVar.lingua)
        Finally
            ' Italian is written back to the stored settings, so later tests are not left in
            ' English.
            My.Computer.Registry.SetValue(GlobalVar.keyName, "Lingua", "it")
            GlobalVar.lingua = "it"
            Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub DataFolderButtonOpensTheFolderInTheFileManager()
        Dim tools = RecordingTools()
        Dim f = Forms.formImpostazioni
        f.Show()
        f.TabControl1.SelectedTab = f.TabPageCartelle
        f.buttonOpenFolderApp.PerformClick()
        ' The log is awaited only after the form is disposed; the recorded argument must be the
        ' app data folder.
        f.Dispose()
        Assert.Equal(GlobalVar.folderAppData, WaitForFile(Path.Combine(tools, "explorer.exe.log")))
    End Sub

    <Fact>
    Public Sub WebSiteAndReleaseNotesAreHandedToTheBrowser()
        Dim tools = RecordingTools()
        Dim log = Path.Combine(tools, "xdg-open.log")
        ' The release note is opened by a relative file name, so the working directory is set to
        ' the program folder, where File.ReadAllText below resolves it too.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        GlobalVar.lingua = "en"
        Try
            Forms.formMain.menuHelp_SitoWeb.PerformClick()
            Assert.Equal("http://www.lotterysoftware.example", WaitForFile(log))
            ' Deleting the first log keeps the next wait from returning the site address again.
            File.Delete(log)
            Forms.formMain.menuHelp_ReleaseNote.PerformClick()
            Dim opened = WaitForFile(log)
            Assert.Equal("release_note_en.html", opened)
            Assert.Contains("Version 1.2", File.ReadAllText(opened))
        Finally
            GlobalVar.lingua = "it"
        End Try
    End Sub

    <Fact>
    Public Sub InviaMailDeliversTheSystemFileThroughTheSmtpServer()
        ' The code sends to port 25: the stand-in server listens there on a loopback address of its
        ' own, so a server already running on 127.0.0.1:25 is not in the way (binding 25 needs root).
        Dim rnd As New Random()
        ' Random.Next's upper bound is exclusive: the address is 127.a.b.c with a and b in 1..254
        ' and c in 2..254, never 127.0.0.1.
        Dim address = "127." & rnd.Next(1, 255) & "." & rnd.Next(1, 255) & "." & rnd.Next(2, 255)
        Dim output As New Text.StringBuilder()
        ' -u unbuffers Python's output so each line reaches the handler as printed; the smtpd
        ' DebuggingServer accepts mail and prints each message to stdout.
        Dim psi As New ProcessStartInfo("python3", "-u -m smtpd -n -c DebuggingServer " & address & ":25")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        Dim server = Process.Start(psi)
        ' OutputDataReceived runs on another thread, so every append to output and every read of
        ' it holds the same lock.
        AddHandler server.OutputDataReceived, Sub(s, e)
                                                  SyncLock output
                                                      output.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        ' Asynchronous reading starts only after the handler is attached; stderr is redirected but
        ' never read.
        server.BeginOutputReadLine()
        Dim fileSistema = Path.Combine(Path.GetTempPath(), "prova" & rnd.Next() & ".ejk3000")
        File.WriteAllText(fileSistema, "sistema")
        Try
            ' Tries to connect up to 50 times, 100 ms apart, until the server listens; if it never
            ' does, the loop just ends and the send fails later.
            For i = 1 To 50
                Try
                    Using c As New TcpClient(address, 25)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Thread.Sleep(100)
                End Try
            Next
            GlobalVar.smtp = address : GlobalVar.usr = "io" : GlobalVar.pwd = "pw" : GlobalVar.mail = "io@example.org"
            Dim f = Forms.formInviaSistema
            f.Show()
            f.TextSystem.Text = fileSistema
            f.TextTo.Text = "amico@example.org"
            f.TextBoxBody.Text = "Ecco il sistema"
            Dim seen = WithDialogs(Sub() f.btnInvia.PerformClick(), Answering(DialogResult.OK))
            f.Dispose()
            Assert.Contains("Sistema inviato correttamente", TextOf(seen.Single()))
            ' The success message can come before the server has printed the mail, so this waits
            ' up to 5 seconds for the END MESSAGE marker.
            For i = 1 To 50
                SyncLock output
                    If output.ToString().Contains("END MESSAGE") Then Exit For
                End SyncLock
                Thread.Sleep(100)
            Next
            Dim text As String
            SyncLock output
                text = output.ToString()
            End SyncLock
            Assert.Contains("amico@example.org", text)
            Assert.Contains(Path.GetFileName(fileSistema), text)
        Finally
            ' Kill runs even when an assertion fails, so the server does not outlive the test; the
            ' temp file is removed too.
            server.Kill()
            File.Delete(fileSistema)
        End Try
    End Sub

    <Fact>
    Public Sub InviaMailWithoutSmtpOrRecipientSaysSoAndSendsNothing()
        GlobalVar.smtp = ""
        Dim f = Forms.formInviaSistema
        f.Show()
        f.TextTo.Text = "amico@example.org"
        Dim seen = WithDialogs(Sub() f.btnInvia.PerformClick(), Answering(DialogResult.OK))
        ' With no smtp server set the form only warns, and Single proves no second message
        ' appeared.
        Assert.Contains("Impostare l'smtp", TextOf(seen.Single()))
        ' an empty recipient fails as a sending does
        GlobalVar.smtp = "127.0.0.1" : GlobalVar.usr = "io" : GlobalVar.pwd = "pw" : GlobalVar.mail = "io@example.org"
        f.TextTo.Text = ""
        seen = WithDialogs(Sub() f.btnInvia.PerformClick(), Answering(DialogResult.OK))
        f.Dispose()
        Assert.Contains("Sistema non inviato", TextOf(seen.Single()))
    End Sub

    <Fact>
    Public Sub EnglishCultureTranslatesFormsAndMessages()
        Dim culture = Thread.CurrentThread.CurrentUICulture
        ' The culture is switched before the form instance is taken, so its texts come up in
        ' English.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("en")
        Try
            Dim f = Forms.formImpostazioni
            f.Show()
            Assert.Equal("Settings", f.Text)
            Assert.Equal("General settings", f.TabPageGenerali.Text)
            Assert.Equal("Cost per column", f.GroupBox5.Text)
            f.Dispose()
            Assert.Equal("Do you want to reset the system?", Traduci.tradDirect("Vuoi azzerare il sistema?"))
        Finally
            Thread.CurrentThread.CurrentUICulture = culture
        End Try
        ' With the culture restored, tradDirect returns the Italian text unchanged.
        Assert.Equal("Vuoi azzerare il sistema?", Traduci.tradDirect("Vuoi azzerare il sistema?"))
    End Sub

End Class
