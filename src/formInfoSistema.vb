' SKELETON: to be written (see its issue).
Public Class formInfoSistema
    Inherits formMaster
End Class
