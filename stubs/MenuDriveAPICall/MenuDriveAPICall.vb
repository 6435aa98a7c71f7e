' Stand-in for the MenuDrive online-ordering API client: only the members the project calls or its designer files set.
' The project only declares a field of this type.
Namespace MenuDriveAPICall

    Public Class CallAPI
    End Class

End Namespace
