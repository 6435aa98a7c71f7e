' Stand-in for the PC-Charge payment client (PSCharge COM): only the members the project calls or its designer files set.
' PC-Charge itself is not reached: Send answers each request from what it holds. A charge is
' captured for the amount asked, gift cards keep their balance here, and a batch inquiry or
' settlement reports the charges captured since the last settlement. Setting DeclineWith makes
' every charge and gift request come back declined with that text. The card number checks are
' done here.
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
        Protected _result As String = ""
        Protected _auth As String = ""
        Protected _troutD As String = ""
        Protected _amountDue As String = ""

        ' When not empty, every charge and gift request is declined with this text.
        Public Shared Property DeclineWith As String = ""
        Protected Shared ReadOnly Batch As New List(Of Decimal)
        Private Shared _troutDs As Integer

        Public Property CommMethod As CommMethod
        Public Property Path As String = ""
        Public Property IPAddress As String = ""
        Public Property Port As String = ""
        Public Property EnableSSL As Boolean
        Public Property User As String = ""
        Public Property TimeOut As String = ""
        Public Property Processor As String = ""
        Public Property MerchantNumber As String = ""

        ' False: the answering side is there (True would mean PC-Charge is not running).
        Public ReadOnly Property PccSysExists As Boolean
            Get
                Return False
            End Get
        End Property

        Public Sub Send(Optional ByVal type As FileType = FileType.TTYPE_INP)
            Clear()
            SyncLock Batch
                Answer()
            End SyncLock
        End Sub

        Protected MustOverride Sub Answer()

        ' A captured request gets the next TroutD and an auth code made from it.
        Protected Sub Captured(ByVal result As String)
            _troutDs += 1
            _troutD = _troutDs.ToString
            _auth = "A" & _troutDs.ToString("00000")
            _result = result
        End Sub

        Protected Sub Failed(ByVal code As Integer, ByVal text As String)
            _errorCode = code
            _errorDesc = text
        End Sub

        Protected Shared Function Money(ByVal text As String) As Decimal
            Dim result As Decimal
            Decimal.TryParse(text, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, result)
            Return result
        End Function

        Public Function GetErrorCode() As Integer
            Return _errorCode
        End Function

        Public Function GetErrorDesc() As String
            Return _errorDesc
        End Function

        Public Function GetResult() As String
            Return _result
        End Function

        Public Function GetRespCode() As String
            Return If(_result = "", "", If(_result = "NOT CAPTURED", "05", "00"))
        End Function

        Public Function GetAuth() As String
            Return _auth
        End Function

        Public Function GetAmountDue() As String
            Return _amountDue
        End Function

        Public Function GetTroutD() As String
            Return _troutD
        End Function

        Public Sub DeleteUserFiles()
        End Sub

        Public Sub Clear()
            _errorCode = 0
            _errorDesc = ""
            _result = ""
            _auth = ""
            _troutD = ""
            _amountDue = ""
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
        Private _authAmount As String = ""

        ' Commands "1 " sale, "2 " credit, "3 " void ... "P1" balance inquiry: the first two characters of the choice.
        Protected Overrides Sub Answer()
            _authAmount = ""
            If Card.Trim = "" AndAlso Track.Trim = "" AndAlso TroutD.Trim = "" Then
                Failed(2, "No card or TroutD given")
            ElseIf DeclineWith <> "" Then
                _result = "NOT CAPTURED"
                _amountDue = Amount
                Failed(0, DeclineWith)
            Else
                Dim charged As Decimal = Money(Amount) + Money(GratuityAmount)
                Captured("CAPTURED")
                _authAmount = charged.ToString("0.00")
                Select Case Command.Trim
                    Case "1", "5", "8", "10", "14" : Batch.Add(charged)
                    Case "2", "9" : Batch.Add(-charged)
                End Select
            End If
        End Sub

        Public Function GetAVS() As String
            Return If(_result = "CAPTURED" AndAlso Zip <> "", "Y", "")
        End Function

        Public Function GetCVV2() As String
            Return If(_result = "CAPTURED" AndAlso CVV2 <> "", "M", "")
        End Function

        Public Function GetAuthAmount() As String
            Return _authAmount
        End Function

        Public Function GetCCAvailBalance() As String
            Return ""
        End Function

        Public Function GetTraceNumber() As String
            Return _troutD
        End Function

        Public Function GetTransactionReferenceNumber() As String
            Return _troutD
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
        Private Shared ReadOnly Balances As New Dictionary(Of String, Decimal)
        Private _balance As String = ""

        ' Actions: 18 balance, 25 redemption, 27 add value and 0E activate or reload (add to what is held; a card not held is issued), 28 activate, 29 void, 0A deactivate, 0B refund, 0T cash out.
        Protected Overrides Sub Answer()
            _balance = ""
            Dim key As String = If(Card.Trim <> "", Card.Trim, Track.Split("="c)(0).Trim(";"c, " "c))
            If key = "" Then
                Failed(2, "No gift card given")
                Return
            End If
            If DeclineWith <> "" Then
                _result = "NOT CAPTURED"
                Failed(0, DeclineWith)
                Return
            End If
            Dim amt As Decimal = Money(Amount)
            Dim active As Boolean = Balances.ContainsKey(key)
            Dim held As Decimal = If(active, Balances(key), 0D)
            Select Case Action.Trim
                Case "28"
                    held = amt
                Case "0E", "27"
                    held += amt
                Case "0B"
                    If Not active Then Failed(3, "Card not active") : Return
                    held += amt
                Case "25", "0T"
                    If Not active Then Failed(3, "Card not active") : Return
                    If amt > held Then
                        _result = "NOT CAPTURED"
                        _amountDue = (amt - held).ToString("0.00")
                        _balance = held.ToString("0.00")
                        Return
                    End If
                    held -= amt
                Case "0A"
                    Balances.Remove(key)
                    Captured("CAPTURED")
                    _balance = "0.00"
                    Return
                Case "18", "29", "0V", "0I"
                    If Not active Then Failed(3, "Card not active") : Return
            End Select
            Balances(key) = held
            Captured("CAPTURED")
            _balance = held.ToString("0.00")
        End Sub

        Public Function GetGiftCardBalance() As String
            Return _balance
        End Function

        Public Function GetPointsBalance() As String
            Return _balance
        End Function
    End Class

    Public Class Batch
        Inherits Request

        Public Property Action As String = ""
        Public Property XMLTrans As Boolean
        Private Shared _batchNumber As Integer = 1
        Private _count As Integer
        Private _total As Decimal
        Private _number As Integer

        ' Actions: 30 batch inquiry, 31 batch settlement (which starts the next batch).
        Protected Overrides Sub Answer()
            _count = Batch.Count
            _total = Batch.Sum()
            _number = _batchNumber
            Select Case Action.Trim
                Case "30" : _result = "INQUIRY"
                Case "31"
                    _result = "SETTLED"
                    Batch.Clear()
                    _batchNumber += 1
                Case Else : Failed(4, "Batch action " & Action & " not known")
            End Select
        End Sub

        Public Function GetBatches() As String
            Return "1"
        End Function

        Public Function GetItemCount() As String
            Return _count.ToString
        End Function

        Public Function GetBalance() As String
            Return _total.ToString("0.00")
        End Function

        Public Function GetBatchNumber() As String
            Return _number.ToString
        End Function

        Public Function GetStatus() As String
            Return _result
        End Function
    End Class

End Namespace
