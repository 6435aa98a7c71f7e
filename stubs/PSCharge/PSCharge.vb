' Stand-in for the PC-Charge payment client (PSCharge COM): only the members the project calls or its designer files set.
' PC-Charge does not run on this machine: PccSysExists answers True (not running), and Send
' answers every request with an error naming where PC-Charge was looked for. The card number
' checks are done here.
Namespace PSCharge

    Public Enum CommMethod
        File_Transfer
        TCPIP
    End Enum

    Public Enum FileType
        TTYPE_INP
    End Enum

    ' What the charge, gift and batch requests share: where PC-Charge is and its answer.
    Public MustInherit Class Request
        Private _errorCode As Integer
        Private _errorDesc As String = ""

        Public Property CommMethod As CommMethod
        Public Property Path As String = ""
        Public Property IPAddress As String = ""
        Public Property Port As String = ""
        Public Property EnableSSL As Boolean
        Public Property User As String = ""
        Public Property TimeOut As String = ""
        Public Property Processor As String = ""
        Public Property MerchantNumber As String = ""

        Public ReadOnly Property PccSysExists As Boolean
            Get
                Return True
            End Get
        End Property

        Public Sub Send(Optional ByVal type As FileType = FileType.TTYPE_INP)
            _errorCode = 1
            _errorDesc = "PC-Charge is not running " &
                If(CommMethod = CommMethod.TCPIP, "at " & IPAddress & ":" & Port, "in " & Path) & "; nothing was sent."
        End Sub

        Public Function GetErrorCode() As Integer
            Return _errorCode
        End Function

        Public Function GetErrorDesc() As String
            Return _errorDesc
        End Function

        ' No answer came, so the answer's fields are empty.
        Public Function GetResult() As String
            Return ""
        End Function

        Public Function GetRespCode() As String
            Return ""
        End Function

        Public Function GetAuth() As String
            Return ""
        End Function

        Public Function GetAmountDue() As String
            Return ""
        End Function

        Public Function GetTroutD() As String
            Return ""
        End Function

        Public Sub DeleteUserFiles()
        End Sub

        Public Sub Clear()
            _errorCode = 0
            _errorDesc = ""
        End Sub
    End Class

    Public Class Charge
        Inherits Request

        Public Property Command As String = ""
        Public Property Amount As String = ""
        Public Property Card As String = ""
        Public Property ExpDate As String = ""
        Public Property Track As String = ""
        Public Property Manual As String = ""
        Public Property CVV2 As String = ""
        Public Property CustCode As String = ""
        Public Property GratuityAmount As String = ""
        Public Property member As String = ""
        Public Property Street As String = ""
        Public Property Zip As String = ""
        Public Property TaxAmt As String = ""
        Public Property Ticket As String = ""
        Public Property TroutD As String = ""
        Public Property LastValidDate As String = ""
        Public Property Multi As String = ""
        Public Property PrintReceipts As String = ""
        Public Property XMLTrans As Boolean

        Public Function GetAVS() As String
            Return ""
        End Function

        Public Function GetCVV2() As String
            Return ""
        End Function

        Public Function GetAuthAmount() As String
            Return ""
        End Function

        Public Function GetCCAvailBalance() As String
            Return ""
        End Function

        Public Function GetTraceNumber() As String
            Return ""
        End Function

        Public Function GetTransactionReferenceNumber() As String
            Return ""
        End Function

        Public Function GetCreditCardIssuer(ByVal card As String) As String
            card = card.Trim
            If card.StartsWith("4") Then Return "VISA"
            If card.Length >= 2 AndAlso card(0) = "5"c AndAlso "12345".Contains(card(1)) Then Return "MASTERCARD"
            If card.StartsWith("34") OrElse card.StartsWith("37") Then Return "AMEX"
            If card.StartsWith("6011") OrElse card.StartsWith("65") Then Return "DISCOVER"
            If card.StartsWith("36") OrElse card.StartsWith("38") OrElse card.StartsWith("30") Then Return "DINERS"
            If card.StartsWith("35") Then Return "JCB"
            Return "UNKNOWN"
        End Function

        ' American Express numbers have 15 digits, Diners Club 14, the others 16.
        Public Function ValidCardLength(ByVal card As String) As Boolean
            card = card.Trim
            If card = "" OrElse Not card.All(AddressOf Char.IsDigit) Then Return False
            Select Case GetCreditCardIssuer(card)
                Case "AMEX" : Return card.Length = 15
                Case "DINERS" : Return card.Length = 14
                Case Else : Return card.Length = 16
            End Select
        End Function

        ' The Luhn check digit.
        Public Function VerifyCreditCard(ByVal card As String) As Boolean
            card = card.Trim
            If card = "" OrElse Not card.All(AddressOf Char.IsDigit) Then Return False
            Dim sum As Integer = 0
            For i As Integer = 0 To card.Length - 1
                Dim d As Integer = AscW(card(card.Length - 1 - i)) - AscW("0"c)
                If i Mod 2 = 1 Then d = If(d * 2 > 9, d * 2 - 9, d * 2)
                sum += d
            Next
            Return sum Mod 10 = 0
        End Function
    End Class

    Public Class Gift
        Inherits Request

        Public Property Action As String = ""
        Public Property Amount As String = ""
        Public Property Card As String = ""
        Public Property ExpDate As String = ""
        Public Property Track As String = ""
        Public Property Manual As String = ""
        Public Property TIP As String = ""
        Public Property CashierID As String = ""
        Public Property TroutD As String = ""
        Public Property Refund As String = ""
        Public Property Loyalty As Boolean
        Public Property LastValidDate As String = ""
        Public Property XMLTran As Boolean

        Public Function GetGiftCardBalance() As String
            Return ""
        End Function

        Public Function GetPointsBalance() As String
            Return ""
        End Function
    End Class

    Public Class Batch
        Inherits Request

        Public Property Action As String = ""
        Public Property XMLTrans As Boolean

        Public Function GetBatches() As String
            Return ""
        End Function

        Public Function GetItemCount() As String
            Return ""
        End Function

        Public Function GetBalance() As String
            Return ""
        End Function

        Public Function GetBatchNumber() As String
            Return ""
        End Function

        Public Function GetStatus() As String
            Return ""
        End Function
    End Class

End Namespace
