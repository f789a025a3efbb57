' SKELETON: to be written (see the Sistema issue).
Public Class formSistemaClassico
    Inherits formMaster
    Public TableLayoutPanel1 As New TableLayoutPanel
    Public TableLayoutPanel2 As New TableLayoutPanel
    Public labelNumSel, LabelEuronumSel, labelColInt, labelColCond, labelColRid, labelCostoSis As New Label
    Public TextNumeroConcorso As New TextBox
    Public DataSistema As New DateTimePicker
    Public TextData As New TextBox
    Public Sub inizializza_numeri()
    End Sub
End Class
