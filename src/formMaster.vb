Public Class formMaster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Base OnLoad raises Load first, so handlers run before Traduci.trad.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Traduci.trad(Me)
    End Sub

    ''' <summary>
    ''' The dialogs end with Me.Dispose() inside ShowDialog. Mono gives back the windows that
    ''' ShowDialog disabled only on FormClosed, which a disposed dialog never raises, so raise it.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Modal Then OnFormClosed(New FormClosedEventArgs(CloseReason.None))
        MyBase.Dispose(disposing)
    End Sub

End Class
