' Stand-in for the OPOS common control objects (OposScanner_CCO, OposScale_CCO, OPOSDRWLib COM): scanner, scale, cash drawer: only the members the project calls or its designer files set.
' The methods return the OPOS result code, 0 for success.
Namespace OposScanner_CCO

    ' A scanner that has read nothing: ScanDataLabel holds the last label scanned.
    Public Class OPOSScannerClass
        Public Property DeviceEnabled As Boolean
        Public Property DataEventEnabled As Boolean
        Public ReadOnly Property ScanDataLabel As String = ""
        ''' <summary>Raised with the status of each label read; a scanner here reads none.</summary>
        Public Event DataEvent(ByVal Status As Integer)

        Public Function Open(ByVal DeviceName As String) As Integer
            Return 0
        End Function

        Public Function ClaimDevice(ByVal Timeout As Integer) As Integer
            Return 0
        End Function

        Public Function ReleaseDevice() As Integer
            DeviceEnabled = False
            Return 0
        End Function

        Public Function Close() As Integer
            DeviceEnabled = False
            Return 0
        End Function
    End Class

End Namespace

Namespace OposScale_CCO

    Public Class OPOSScale
    End Class

End Namespace

Namespace OPOSDRWLib

    ' No drawer is attached here: OpenDrawer has nothing to open.
    Public Class OPOSDRW
        Public Property DeviceEnabled As Boolean

        Public Function Open(ByVal deviceName As String) As Integer
            Return 0
        End Function

        Public Function Claim(ByVal timeout As Integer) As Integer
            Return 0
        End Function

        Public Function OpenDrawer() As Integer
            Return 0
        End Function

        Public Function Close() As Integer
            DeviceEnabled = False
            Return 0
        End Function
    End Class

End Namespace
