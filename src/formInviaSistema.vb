' Sends a chosen file as an email attachment over SMTP, using the server, username, password and
' sender address held in the shared fields smtp, usr, pwd and mail. On load, the attachment path
' is prefilled from pathFile unless the current system's name equals the text Traduci.tradDirect
' returns for "Nuovo sistema". The browse button replaces that path with a file picked in a
' dialog. Sending first checks the four settings, then builds and sends the message and reports
' the result in a message box.
Imports System.Net.Mail

Public Class formInviaSistema

    Private Sub buttonOpenFolderDefaultSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOpenFolderDefaultSave.Click

        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            TextSystem.Text = OpenFileDialog.FileName

        End If

    End Sub

    Private Sub formInviaSistema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception here, for example when sistemaCorrente is not set, leaves the path field
        ' empty instead of stopping the form from loading.
        Try
            If sistemaCorrente.nomeSistema <> Traduci.tradDirect("Nuovo sistema") Then

                TextSystem.Text = pathFile

            End If

        Catch ex As Exception

            TextSystem.Text = ""

        End Try

        ' The footer is set at load because the send handler appends this label's text to the
        ' message body.
        LabelFooter.Text = Traduci.tradDirect("Sistema realizzato con Eurojackpot 3000") & vbNewLine & "http://www.lottery-systems.example"

    End Sub

    Private Sub Annulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Annulla.Click

        Me.Dispose()

    End Sub

    Private Sub btnInvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvia.Click

        ' Checks stop at the first empty setting, so one click shows at most one prompt; in Visual
        ' Basic a Nothing string also equals "", so unset values are caught too.
        If smtp = "" Then
            MsgBox(Traduci.tradDirect("Impostare l'smtp"), MsgBoxStyle.Information)
            Exit Sub
        End If

        If usr = "" Then
            MsgBox(Traduci.tradDirect("Impostare l'username"), MsgBoxStyle.Information)
            Exit Sub
        End If

        If pwd = "" Then
            MsgBox(Traduci.tradDirect("Impostare la password"), MsgBoxStyle.Information)
            Exit Sub
        End If

        If mail = "" Then
            MsgBox(Traduci.tradDirect("Impostare l'indirizzo mail"), MsgBoxStyle.Information)
            Exit Sub
        End If

        ' With only a host given, SmtpClient uses the default port 25.
        Dim server As New SmtpClient(smtp)
        Dim message As New MailMessage
        Dim user As String = usr
        Dim password As String = pwd

        message.IsBodyHtml = False
        message.Body = TextBoxBody.Text & vbCrLf & vbCrLf & LabelFooter.Text
        message.Subject = "Eurojackpot 3000"

        Try

            ' An address or a file that can't be had fails like the sending itself.
            message.From = New MailAddress(mail)
            message.To.Add(New MailAddress(TextTo.Text))
            message.Attachments.Add(New Attachment(TextSystem.Text))
            server.Credentials = New System.Net.NetworkCredential(user, password)
            server.Send(message)
            MsgBox("Sistema inviato correttamente", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox("Sistema non inviato. Controllare le impostazioni" & ex.Message, MsgBoxStyle.Information)

        Finally
            ' Runs whether or not sending failed; disposing the message also releases the
            ' attachment's open file.
            message.Dispose()
            server.Dispose()

        End Try


    End Sub

End Class
