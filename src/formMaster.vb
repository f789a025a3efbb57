''' <summary>
''' Base form that passes itself to Traduci.trad after the standard load.
''' </summary>
Public Class formMaster
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Traduci.trad(Me)
    End Sub

End Class
