' Stand-in for the Ingenico RBA pin-pad control (COM): only the members the project calls or its designer files set.
' No pin pad is attached here. A run feeds it what the customer would do on the pad: the card's
' Track2, the PIN and the signature. Each request is answered from those: Init succeeds,
' DoTransaction gives the tender type asked, the track and, with a PIN, a PIN block and key
' serial, GetSignature gives the signature fed. A debit or EBT transaction with no PIN fed shows
' the pad's keypad on screen and takes the PIN keyed there (an error when the customer cancels).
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
                        keyed = PinKeypad.Ask(If(doc.SelectSingleNode("//Purchase")?.InnerText, ""))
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

    ''' <summary>The pad's own keypad, shown on screen: the customer keys the PIN and presses Enter, or Cancel.</summary>
    Public Class PinKeypad
        Inherits Form
        Private ReadOnly _entry As New TextBox With {.PasswordChar = "*"c, .MaxLength = 12, .Font = New Font(FontFamily.GenericSansSerif, 16), .Bounds = New Rectangle(8, 48, 230, 30)}

        Private Sub New(ByVal amount As String)
            Text = "PIN Pad"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            ControlBox = False
            TopMost = True
            ClientSize = New Size(246, 340)
            Controls.Add(New Label With {.Text = "Amount " & amount & vbCrLf & "Enter PIN", .Bounds = New Rectangle(8, 6, 230, 40)})
            Controls.Add(_entry)
            Dim keys As String() = {"1", "2", "3", "4", "5", "6", "7", "8", "9", "Cancel", "0", "Enter"}
            For i As Integer = 0 To keys.Length - 1
                Dim b As New Button With {.Text = keys(i), .Bounds = New Rectangle(8 + (i Mod 3) * 78, 86 + (i \ 3) * 62, 74, 58)}
                AddHandler b.Click, AddressOf Key_Click
                Controls.Add(b)
                If keys(i) = "Enter" Then AcceptButton = b
            Next
        End Sub

        ''' <summary>The PIN keyed on the pad, or "" when the customer cancelled.</summary>
        Public Shared Function Ask(ByVal amount As String) As String
            Using pad As New PinKeypad(amount)
                Return If(pad.ShowDialog() = DialogResult.OK, pad._entry.Text, "")
            End Using
        End Function

        Private Sub Key_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim key As String = CType(sender, Button).Text
            If key = "Cancel" Then
                DialogResult = DialogResult.Cancel
            ElseIf key = "Enter" Then
                ' A PIN has 4 to 12 digits.
                If _entry.Text.Length >= 4 AndAlso _entry.Text.All(AddressOf Char.IsDigit) Then DialogResult = DialogResult.OK
            Else
                _entry.AppendText(key)
            End If
        End Sub
    End Class

End Namespace
