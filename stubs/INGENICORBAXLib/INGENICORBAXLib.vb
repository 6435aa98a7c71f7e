' Stand-in for the Ingenico RBA pin-pad control (COM): only the members the project calls or its designer files set.
' No pin pad is attached here. A run feeds it what the customer would do on the pad: the card's
' Track2, the PIN and the signature. Each request is answered from those: Init succeeds,
' DoTransaction gives the tender type asked, the track and, with a PIN, a PIN block and key
' serial, GetSignature gives the signature fed. A debit or EBT transaction with no PIN fed shows
' the pad's keypad on screen (the VeriFone stand-in's) and takes the PIN keyed there (an error when the customer cancels).
Imports System.Xml

Namespace INGENICORBAXLib

    Public Class IngenicoRBAX
        Public Shared Property Track2 As String = ""
        Public Shared Property Pin As String = ""
        Public Shared Property Signature As String = ""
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
                Case "Init"
                    Return Answer("Success", "<TextResponse>Initialized</TextResponse>")
                Case "GetSignature"
                    Return Answer("Success", "<Signature>" & System.Security.SecurityElement.Escape(Signature) & "</Signature>")
                Case "DoTransaction"
                    Dim tranType As String = doc.SelectSingleNode("//TranType")?.InnerText
                    Dim account As String = If(doc.SelectSingleNode("//AccountNo")?.InnerText, Track2.Split("="c)(0))
                    Dim keyed As String = Pin
                    If keyed = "" AndAlso {"Debit", "EBTCash", "EBTFood"}.Contains(tranType) Then
                        keyed = VER1000XLib.PinKeypad.Ask(If(doc.SelectSingleNode("//Purchase")?.InnerText, ""))
                        If keyed = "" Then Return Answer("Error", "<TextResponse>Cancelled</TextResponse>")
                    End If
                    Dim pinFields As String = PinBlock(keyed, account)
                    If tranType Is Nothing Then Return Answer("Success", pinFields)
                    Return Answer("Success", "<TranType>" & tranType & "</TranType><Track2>" & System.Security.SecurityElement.Escape(Track2) & "</Track2>" & pinFields)
            End Select
            Return Answer("Error", "<TextResponse>" & System.Security.SecurityElement.Escape(command & " not known") & "</TextResponse>")
        End Function

        ' The PIN block is the PIN and account digits xor-ed as in ISO format 0, sent as hex with a key serial.
        Friend Shared Function PinBlock(ByVal pin As String, ByVal account As String) As String
            If pin = "" Then Return "<PINBlock></PINBlock><DervdKey></DervdKey>"
            Dim pinField As String = ("0" & pin.Length.ToString("X") & pin).PadRight(16, "F"c)
            Dim pan As String = ("0000" & account.PadLeft(13, "0"c).Substring(account.PadLeft(13, "0"c).Length - 13, 12))
            Dim block As String = ""
            For i As Integer = 0 To 15
                block &= (Convert.ToInt32(pinField(i).ToString, 16) Xor Convert.ToInt32(pan(i).ToString, 16)).ToString("X")
            Next
            _keySerial += 1
            Return "<PINBlock>" & block & "</PINBlock><DervdKey>FFFF0000" & _keySerial.ToString("X12") & "</DervdKey>"
        End Function

        Private Shared Function Answer(ByVal status As String, ByVal fields As String) As String
            Return "<?xml version=""1.0""?>" & vbCrLf & "<ResponseStream><ResponseOrigin>Client</ResponseOrigin>" &
                "<CmdStatus>" & status & "</CmdStatus>" & fields & "</ResponseStream>"
        End Function
    End Class

End Namespace
