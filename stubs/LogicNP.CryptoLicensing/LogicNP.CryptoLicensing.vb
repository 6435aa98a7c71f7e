' Stand-in for LogicNP CryptoLicensing: never finds or accepts a licence: only the members the project calls or its designer files set.
' No licence is ever found here: Load answers False, Status is never Valid, no feature is
' present and there are no usage days. Save keeps nothing.
Namespace LogicNP.CryptoLicensing

    Public Enum LicenseFeatures
        Serverless
        Server
        MaxCustomerNumber
    End Enum

    Public Enum LicenseStorageMode
        CurrentUserRegistry
    End Enum

    Public Enum LicenseStatus
        NotLoaded
        Valid
    End Enum

    Public Class CryptoLicense
        Implements IDisposable

        Public Property ValidationKey As String = ""
        Public Property LicenseServiceURL As String = ""
        Public Property StorageMode As LicenseStorageMode
        Public Property RegistryStoragePath As String = ""
        Public Property LicenseCode As String = ""

        Public ReadOnly Property Status As LicenseStatus
            Get
                Return LicenseStatus.NotLoaded
            End Get
        End Property

        Public ReadOnly Property HasMaxUsageDays As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property MaxUsageDays As Integer
            Get
                Return 0
            End Get
        End Property

        Public ReadOnly Property CurrentUsageDays As Integer
            Get
                Return 0
            End Get
        End Property

        Public Function Load() As Boolean
            Return False
        End Function

        Public Sub Save()
        End Sub

        Public Function IsFeaturePresent(ByVal feature As LicenseFeatures, ByVal checkAll As Boolean) As Boolean
            Return False
        End Function

        ' This machine's code: a hash of its name, in base 64.
        Public Function GetLocalMachineCodeAsString() As String
            Using sha As System.Security.Cryptography.SHA1 = System.Security.Cryptography.SHA1.Create()
                Return Convert.ToBase64String(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Environment.MachineName)))
            End Using
        End Function

        ' Base 32 (A-Z, 2-7, no padding) of the bytes a base 64 string holds.
        Public Function Base64StringToBase32String(ByVal base64 As String) As String
            Const digits As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ234567"
            Dim result As New System.Text.StringBuilder
            Dim buffer As Integer = 0, bits As Integer = 0
            For Each b As Byte In Convert.FromBase64String(base64)
                buffer = (buffer << 8) Or b
                bits += 8
                Do While bits >= 5
                    bits -= 5
                    result.Append(digits((buffer >> bits) And 31))
                Loop
            Next
            If bits > 0 Then result.Append(digits((buffer << (5 - bits)) And 31))
            Return result.ToString()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
