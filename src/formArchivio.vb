' SKELETON: to be written (see the archive issue).
Public Class formArchivio
    Inherits formMaster
    Public ColonneTableAdapter As Object
    Public archivioEurojackpotDataSet As New DataSet1
    Public txtPos As New TextBox
    Public lblCount As New Label
    Public colonneBindingSource As New BindingSource
End Class
