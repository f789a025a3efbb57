Public Class formAbout

    Private Sub formAbout_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Titolo, versione, copyright e descrizione vengono dagli attributi dell'assembly (Assembly.vb).
        labelTitolo.Text = My.Application.Info.Title
        labelVersione.Text = tradDirect("Versione") + " " + My.Application.Info.Version.ToString()
        labelCopyright.Text = My.Application.Info.Copyright
        labelDescrizione.Text = My.Application.Info.Description
    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Disposing closes the dialog.
        Me.Dispose()
    End Sub

End Class
