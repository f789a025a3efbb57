' SKELETON: to be written (see its issue).
Public Class formCadenze
    Inherits formMaster
End Class
