Module Nuovo
    Sub sistemaClassico()
        If formSistemaClassico.Visible Then
            formSistemaClassico.Close()
        End If
        If isClosingCancel Then
            isClosingCancel = False
            Exit Sub
        End If
        Inizializza.disabilitaControlli("N")
        sistemaCorrente = New Sistema()
        ' The new system has no conditions: the window opens again with none ticked.
        formCondizionamenti.Close()
        formSistemaClassico.MdiParent = formMain
        formSistemaClassico.Show()
        Inizializza.abilitaControlli("N")
        isUpdated = False
        isClosingCancel = False
    End Sub
End Module
