Imports Eurojackpot_3000.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub MsgBoxCanBeAnswered()
        Dim r As MsgBoxResult
        Dim seen = WithDialogs(Sub() r = MsgBox("Vuoi azzerare il sistema?", MsgBoxStyle.YesNo), Answering(DialogResult.No))
        Assert.Equal(MsgBoxResult.No, r)
        Assert.Contains("Vuoi azzerare", TextOf(seen(0)))
    End Sub
End Class
