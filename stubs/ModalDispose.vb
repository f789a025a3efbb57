' STAND-IN (Windows' ending of a self-disposed dialog): on Windows a form shown with ShowDialog
' that disposes itself (the forms' OK handlers call Me.Dispose()) ends its dialog and the windows
' behind it are enabled again. Mono enables them again only when the dialog ends with a
' DialogResult, so they stayed disabled. Compiled in off Windows only: a modal form disposed with
' no DialogResult gets Cancel first, which ShowDialog returns on Windows in that case.
Partial Public Class formMaster

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Modal AndAlso DialogResult = DialogResult.None Then DialogResult = DialogResult.Cancel
        MyBase.Dispose(disposing)
    End Sub

End Class
