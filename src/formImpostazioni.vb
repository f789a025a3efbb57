Imports Microsoft.Win32

Public Class formImpostazioni

    ''' <summary>
    ''' Language picked in the radio buttons. lingua_CheckedChanged sets it, and ButtonOk_Click
    ''' compares it with the current lingua to decide whether to save a new language and ask for a
    ''' restart.
    ''' </summary>
    Private newLang As String


    Private Sub Impostazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        linguaITA.Text = tradDirect("Italiano")
        linguaENG.Text = tradDirect("Inglese")

        ' Setting Checked here raises lingua_CheckedChanged. That is how newLang gets its starting
        ' value before the user touches anything.
        If (lingua = "it") Then
            Me.linguaITA.Checked = True
            linguaENG.Checked = False
        Else
            Me.linguaENG.Checked = True
            linguaITA.Checked = False
        End If

        ' Shows the stored cost. ButtonOk_Click later parses this same text back with CSng.
        TextBoxCostoCol.Text = formatNumber(costoColonna)

        Me.labelAppFolder.Text = AppDomain.CurrentDomain.BaseDirectory
        Me.labelAppFolderData.Text = folderAppData
        Me.labelDefaultSave.Text = folderDefaultSave

        Me.TextBoxSmtp.Text = smtp
        Me.TextBoxUsr.Text = usr
        Me.TextBoxPwd.Text = pwd
        Me.TextBoxMail.Text = mail

    End Sub

    Private Sub ButtonOk_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOk.Click

        ' Each setting is written to the registry under keyName and then copied into its shared
        ' variable, so the rest of the program sees the new value without reading the registry
        ' again.
        My.Computer.Registry.SetValue(keyName, "Costo Colonna", TextBoxCostoCol.Text)
        ' CSng throws on non-numeric text. The Leave handler of this box normally replaces such
        ' text with the saved cost first.
        costoColonna = CSng(TextBoxCostoCol.Text)

        ' The folder is held in a label, not a text box, so only a path chosen through the folder
        ' dialog can be saved here.
        My.Computer.Registry.SetValue(keyName, "folderDefaultSave", labelDefaultSave.Text)
        folderDefaultSave = labelDefaultSave.Text

        My.Computer.Registry.SetValue(keyName, "smtp", Me.TextBoxSmtp.Text)
        smtp = TextBoxSmtp.Text

        My.Computer.Registry.SetValue(keyName, "usr", Me.TextBoxUsr.Text)
        usr = TextBoxUsr.Text

        My.Computer.Registry.SetValue(keyName, "pwd", Me.TextBoxPwd.Text)
        pwd = TextBoxPwd.Text

        My.Computer.Registry.SetValue(keyName, "mail", Me.TextBoxMail.Text)
        mail = TextBoxMail.Text

        ' The message is needed because texts already translated with the old language are not
        ' refreshed until the application restarts.
        If (newLang <> lingua) Then

            If (Me.linguaITA.Checked = True) Then
                My.Computer.Registry.SetValue(keyName, "Lingua", "it")
                lingua = "it"
            Else
                My.Computer.Registry.SetValue(keyName, "Lingua", "en")
                lingua = "en"
            End If

            MsgBox(tradDirect("Per applicare le modifiche è necessario riavviare l'applicazione"), MsgBoxStyle.Information)

        End If

        ' ButtonAnnulla also closes with Dispose but writes nothing, so Cancel leaves the registry
        ' and the shared variables unchanged.
        Me.Dispose()

    End Sub


    Private Sub ButtonAnnulla_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAnnulla.Click
        Me.Dispose()
    End Sub

    Private Sub buttonOpenFolderApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOpenFolderApp.Click
        Shell("explorer.exe " & labelAppFolderData.Text, AppWinStyle.NormalFocus)
    End Sub

    Private Sub buttonOpenFolderDefaultSave_Click(sender As System.Object, e As System.EventArgs) Handles buttonOpenFolderDefaultSave.Click

        With FolderBrowserDialog2
            .Description = tradDirect("Seleziona cartella")
            Dim risultato As Windows.Forms.DialogResult = .ShowDialog()
            If risultato = Windows.Forms.DialogResult.OK Then
                labelDefaultSave.Text = .SelectedPath
            End If
        End With

    End Sub


    Private Sub lingua_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles linguaITA.CheckedChanged, linguaENG.CheckedChanged

        ' newLang follows whichever button raised the event, whether that button became checked or
        ' unchecked.
        Dim rb As RadioButton = CType(sender, RadioButton)
        If rb.Name = "linguaITA" Then
            newLang = "it"
            PictureBoxIt.Visible = True
            PictureBoxEn.Visible = False
        Else
            newLang = "en"
            PictureBoxEn.Visible = True
            PictureBoxIt.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' For example, typing 3 gets reformatted, while typing abc falls back to the stored
    ''' costoColonna.
    ''' </summary>
    Private Sub TextBoxCostoCol_Leave(sender As System.Object, e As System.EventArgs) Handles TextBoxCostoCol.Leave

        If IsNumeric(TextBoxCostoCol.Text) Then
            TextBoxCostoCol.Text = formatNumber(CSng(TextBoxCostoCol.Text))
        Else
            TextBoxCostoCol.Text = formatNumber(costoColonna)
        End If

    End Sub

End Class
