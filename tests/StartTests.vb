<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Imports Eurojackpot_3000.My.MyProject

Public Class StartTests
    <Fact>
    Public Sub MainFormLoadReadsTheSettings()
        Forms.formMain.Show()
        Assert.Equal("it", Eurojackpot_3000.GlobalVar.lingua)
    End Sub
End Class
