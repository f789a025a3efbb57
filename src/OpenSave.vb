Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Module OpenSave

    Public Sub save(ByVal nomefile As String)
        pathFile = nomefile
        Dim fs As FileStream
        Dim nome As String = Traduci.tradDirect("Nuovo sistema")
        Dim bf As BinaryFormatter
        Try
            nome = nomefile.Substring(nomefile.LastIndexOf("\") + 1, nomefile.LastIndexOf(".") - nomefile.LastIndexOf("\") - 1)
        Catch ex As Exception
        End Try
        sistemaCorrente.nomeSistema = nome
        sistemaCorrente.numeroSistema = CUInt(formSistemaClassico.TextNumeroConcorso.Text)
        sistemaCorrente.dataSistema = CDate(formSistemaClassico.DataSistema.Value.ToShortDateString())
        formMain.Text = My.Application.Info.Title & " - " & nome
        bf = New BinaryFormatter()
        fs = New FileStream(nomefile, FileMode.Create, FileAccess.Write, FileShare.None)
        bf.Serialize(fs, sistemaCorrente)
        fs.Close()
        Inizializza.AggiornaFilerecenti(nomefile)
        isUpdated = False
    End Sub

    Public Sub open(ByVal nomefile As String)
        Dim bf As New BinaryFormatter()
        If formSistemaClassico.Visible Then
            formSistemaClassico.Close()
        End If
        If isClosingCancel Then
            isClosingCancel = False
            Exit Sub
        End If
        Try
            Dim fs As New FileStream(nomefile, FileMode.Open, FileAccess.Read, FileShare.None)
            sistemaCorrente = CType(bf.Deserialize(fs), Sistema)
            fs.Close()
            Inizializza.OpenSistema()
            Inizializza.AggiornaFilerecenti(nomefile)
            pathFile = nomefile
        Catch ex As Exception
            Dim risposta As MsgBoxResult
            risposta = MsgBox(Traduci.tradDirect("Impossibile aprire il file selezionato! Vuoi eliminarlo dai file recenti?"), MsgBoxStyle.YesNo)
            If risposta = MsgBoxResult.Yes Then
                Inizializza.RimuoviFilerecenti(nomefile)
            End If
        End Try
        isUpdated = False
        isClosingCancel = False
    End Sub

End Module
