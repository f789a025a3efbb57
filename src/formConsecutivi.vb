' SKELETON: to be written (see its issue).
Public Class formConsecutivi
    Inherits formMaster
End Class
