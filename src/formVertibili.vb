' SKELETON: to be written (see its issue).
Public Class formVertibili
    Inherits formMaster
End Class
