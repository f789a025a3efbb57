' SKELETON: to be written (see its issue).
Public Class formPari
    Inherits formMaster
End Class
