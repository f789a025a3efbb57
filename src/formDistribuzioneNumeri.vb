' SKELETON: to be written (see its issue).
Public Class formDistribuzioneNumeri
    Inherits formMaster
End Class
