' SKELETON: to be written (see its issue).
Public Class formSimmetrie
    Inherits formMaster
End Class
