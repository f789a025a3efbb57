Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Module OpenSave

    ''' <summary>
    ''' Sets pathFile before anything can fail, takes the system name from the file name, copies the
    ''' number and date from formSistemaClassico into sistemaCorrente, then writes it with
    ''' BinaryFormatter; the recent-files list and isUpdated change only after the write succeeds.
    ''' </summary>
    Public Sub save(ByVal nomefile As String)
        pathFile = nomefile
        Dim fs As FileStream
        Dim nome As String = Traduci.tradDirect("Nuovo sistema")
        Dim bf As BinaryFormatter
        Try
            ' Takes the text between the last backslash and the last dot: C:\dati\prova.sis gives
            ' Substring(8, 5) = prova; with no dot the length goes negative, the call throws and
            ' the translated default name stays.
            nome = nomefile.Substring(nomefile.LastIndexOf("\") + 1, nomefile.LastIndexOf(".") - nomefile.LastIndexOf("\") - 1)
        Catch ex As Exception
        End Try
        sistemaCorrente.nomeSistema = nome
        ' A non-numeric text throws here, out of save, before the file is touched.
        sistemaCorrente.numeroSistema = CUInt(formSistemaClassico.TextNumeroConcorso.Text)
        ' The round trip through the short date string drops the time of day.
        sistemaCorrente.dataSistema = CDate(formSistemaClassico.DataSistema.Value.ToShortDateString())
        formMain.Text = My.Application.Info.Title & " - " & nome
        bf = New BinaryFormatter()
        fs = New FileStream(nomefile, FileMode.Create, FileAccess.Write, FileShare.None)
        Using fs
            bf.Serialize(fs, sistemaCorrente)
        End Using
        Inizializza.AggiornaFilerecenti(nomefile)
        isUpdated = False
    End Sub

    Public Sub open(ByVal nomefile As String)
        ' A system file may come from someone else: it may name no type but a Sistema's own.
        Dim bf As New BinaryFormatter() With {.Binder = New SistemaBinder()}
        If formSistemaClassico.Visible Then
            formSistemaClassico.Close()
        End If
        If isClosingCancel Then
            isClosingCancel = False
            Exit Sub
        End If
        Try
            Using fs As New FileStream(nomefile, FileMode.Open, FileAccess.Read, FileShare.None)
                ' A root object that is not a Sistema throws in CType and goes to the Catch like
                ' any read failure.
                sistemaCorrente = CType(bf.Deserialize(fs), Sistema)
            End Using
            Inizializza.OpenSistema()
            Inizializza.AggiornaFilerecenti(nomefile)
            ' pathFile changes only when the read and OpenSistema both succeed.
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

    ''' <summary>
    ''' The types a saved Sistema is made of; any other type in a file stops its reading.
    ''' </summary>
    Private Class SistemaBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            For Each t In {GetType(Sistema), GetType(List(Of Boolean)), GetType(List(Of UInteger)), GetType(List(Of List(Of UInteger)))}
                If typeName = t.FullName Then Return t
            Next
            Throw New System.Runtime.Serialization.SerializationException(typeName)
        End Function
    End Class

End Module
