Imports Eurojackpot_3000.My.MyProject
Imports Eurojackpot_3000.GlobalVar

''' <summary>
''' Elabora and the result windows: Prospetto vincite, Info sistema, Distribuzione numeri, About.
''' </summary>
Public Class ResultsTests

    ''' <summary>A system of the numbers 1..n and the euro numbers 1 and 2, as the main window sets it.</summary>
    Private Sub nuovoSistema(ByVal n As Integer, ByVal garanzia As Integer)
        sistemaCorrente = New Eurojackpot_3000.Sistema
        For i As Integer = 1 To n
            sistemaCorrente.aNumeri(i) = True
        Next
        sistemaCorrente.n = n
        sistemaCorrente.aEuroNumeri(1) = True
        sistemaCorrente.aEuroNumeri(2) = True
        sistemaCorrente.en = 2
        sistemaCorrente.colInt = n * (n - 1) * (n - 2) * (n - 3) * (n - 4) / 120
        sistemaCorrente.garanzia = garanzia
        costoColonna = 2
    End Sub

    ''' <summary>Sistema > Elabora, as the menu runs it.</summary>
    Private Sub elabora()
        Forms.formMain.menuSistema_Elabora.Enabled = True
        Forms.formMain.menuSistema_Elabora.PerformClick()
    End Sub

    <Fact>
    Public Sub ElaboraGivesReducedColumnsAndCost()
        nuovoSistema(7, 5)
        elabora()
        Assert.Equal(21, sistemaCorrente.colCond)
        Assert.Equal(21, sistemaCorrente.colRid)
        Assert.Equal(42.0F, sistemaCorrente.costoSistema)
        Assert.Equal("21", Forms.formSistemaClassico.labelColRid.Text)
        Assert.True(isUpdated)

        nuovoSistema(7, 4)
        elabora()
        Assert.Equal(21, sistemaCorrente.colCond)
        Assert.InRange(sistemaCorrente.colRid, 1, 20)
    End Sub

    <Fact>
    Public Sub EscapeDuringElaborationAsksToStop()
        nuovoSistema(30, 3)
        Dim escape = Sub(f As Form)
                         If TypeOf f Is Eurojackpot_3000.formElaborazioneClassico Then
                             ' Pressed after this answer returns, while the elaboration runs.
                             f.BeginInvoke(Sub() f.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyPressEventArgs(ChrW(27))}))
                         Else
                             f.DialogResult = DialogResult.Yes
                         End If
                     End Sub
        Dim seen = WithDialogs(AddressOf elabora, escape)
        Assert.Contains("interrompere", TextOf(seen(1)))
        Assert.False(elaborazioneSistemaOK)
        Assert.InRange(sistemaCorrente.colCond, 1, 142505)
    End Sub

End Class
