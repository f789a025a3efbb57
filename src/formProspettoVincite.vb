' SKELETON: to be written (see its issue).
Public Class formProspettoVincite
    Inherits formMaster
End Class
