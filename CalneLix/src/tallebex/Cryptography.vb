Imports System.Security.Cryptography
Imports System.Text

Namespace tallebex
    ''' <summary>
    ''' Password hashes: Base64 of the hash of the text's UTF-8 bytes plus the salt, followed by
    ''' the salt. With no salt the same text always gives the same hash, which the callers that
    ''' compare hashes directly rely on.
    ''' </summary>
    Public NotInheritable Class Cryptography

        Private Shared Function NewAlgorithm(ByVal hashAlgorithm As String) As HashAlgorithm
            Select Case If(hashAlgorithm, String.Empty).ToUpperInvariant()
                Case "SHA1" : Return New SHA1Managed()
                Case "SHA256" : Return New SHA256Managed()
                Case "SHA384" : Return New SHA384Managed()
                Case "SHA512" : Return New SHA512Managed()
                Case Else : Return New MD5CryptoServiceProvider()
            End Select
        End Function

        Public Shared Function ComputeHash(ByVal plainText As String, ByVal hashAlgorithm As String, ByVal saltBytes As Byte()) As String
            If saltBytes Is Nothing Then saltBytes = New Byte() {}
            Dim textBytes As Byte() = Encoding.UTF8.GetBytes(If(plainText, String.Empty))
            Dim salted As Byte() = textBytes.Concat(saltBytes).ToArray()
            Using algorithm As HashAlgorithm = NewAlgorithm(hashAlgorithm)
                Return Convert.ToBase64String(algorithm.ComputeHash(salted).Concat(saltBytes).ToArray())
            End Using
        End Function

        ''' <summary>
        ''' True when plainText hashes to hashValue with the salt stored at its end. A value that is
        ''' not Base64 or too short never matches.
        ''' </summary>
        Public Shared Function VerifyHash(ByVal plainText As String, ByVal hashAlgorithm As String, ByVal hashValue As String) As Boolean
            Dim hashWithSalt As Byte()
            Try
                hashWithSalt = Convert.FromBase64String(If(hashValue, String.Empty))
            Catch ex As FormatException
                Return False
            End Try
            Dim hashSize As Integer
            Using algorithm As HashAlgorithm = NewAlgorithm(hashAlgorithm)
                hashSize = algorithm.HashSize \ 8
            End Using
            If hashWithSalt.Length < hashSize Then Return False
            Dim saltBytes As Byte() = hashWithSalt.Skip(hashSize).ToArray()
            Return ComputeHash(plainText, hashAlgorithm, saltBytes) = hashValue
        End Function
    End Class
End Namespace
