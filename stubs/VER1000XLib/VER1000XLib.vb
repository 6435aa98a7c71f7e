' Stand-in for the VeriFone pin-pad control (COM): only the members the project calls or its designer files set.
' No pin pad is attached here. A run feeds it the PIN the customer would key in. Init and
' ResetPinPad succeed; GetPin answers with the PIN block of that PIN for the account it was sent,
' or an error when no PIN was fed.
Imports System.Xml

Namespace VER1000XLib

    Public Class Ver1000X
        Public Shared Property Pin As String = ""
        Private Shared _keySerial As Integer

        Public Function ProcessRequest(ByVal request As String, ByVal option1 As Short) As String
            Dim doc As New XmlDocument With {.XmlResolver = Nothing}
            Try
                doc.LoadXml(request)
            Catch ex As XmlException
                Return Answer("Error", "<TextResponse>Request is not valid XML</TextResponse>")
            End Try
            Dim command As String = doc.SelectSingleNode("//Command")?.InnerText
            Select Case command
                Case "Init", "ResetPinPad"
                    Return Answer("Success", "<TextResponse>" & command & "</TextResponse>")
                Case "GetPin"
                    If Pin = "" Then Return Answer("Error", "<TextResponse>No PIN entered</TextResponse>")
                    Dim account As String = If(doc.SelectSingleNode("//AccountNo")?.InnerText, "")
                    ' The PIN block is the PIN and account digits xor-ed as in ISO format 0, sent as hex.
                    Dim pinField As String = ("0" & Pin.Length.ToString("X") & Pin).PadRight(16, "F"c)
                    Dim pan As String = "0000" & account.PadLeft(13, "0"c).Substring(account.PadLeft(13, "0"c).Length - 13, 12)
                    Dim block As String = ""
                    For i As Integer = 0 To 15
                        block &= (Convert.ToInt32(pinField(i).ToString, 16) Xor Convert.ToInt32(pan(i).ToString, 16)).ToString("X")
                    Next
                    _keySerial += 1
                    Return Answer("Success", "<PINBlock>" & block & "</PINBlock><DervdKey>FFFF0000" & _keySerial.ToString("X12") & "</DervdKey>")
            End Select
            Return Answer("Error", "<TextResponse>" & System.Security.SecurityElement.Escape(command & " not known") & "</TextResponse>")
        End Function

        Private Shared Function Answer(ByVal status As String, ByVal fields As String) As String
            Return "<?xml version=""1.0""?>" & vbCrLf & "<ResponseStream><ResponseOrigin>Client</ResponseOrigin>" &
                "<CmdStatus>" & status & "</CmdStatus>" & fields & "</ResponseStream>"
        End Function
    End Class

End Namespace
