' SKELETON: to be written (see its issue).
Public Class formAbout
    Inherits formMaster
End Class
