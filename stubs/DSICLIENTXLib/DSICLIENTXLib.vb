' Stand-in for the Datacap/Mercury DSIClientX payment control (COM): only the members the project calls or its designer files set.
' No payment processor is reached from here: each request is answered from what it holds. A sale
' is approved for the amount it asks, prepaid (gift) and EBT cards keep their balance here (opened
' from CardBalances.txt beside it), and a batch summary or close reports the approved transactions
' since the last close. Setting
' DeclineWith makes every transaction come back declined with that text.
Imports System.Security.SecurityElement
Imports System.Xml

Namespace DSICLIENTXLib

    Public Class DSICLientX
        Private _servers As String = ""
        Private _timeout As Short

        ' When not empty, every transaction is declined with this text.
        Public Shared Property DeclineWith As String = ""

        ' What prepaid (gift) and EBT cards hold, by account number: opened from CardBalances.txt beside this library
        ' (a card number and its balance a line); a card not in it holds 0. A run can put a card's balance here too.
        Public Shared ReadOnly Balances As Dictionary(Of String, Decimal) = Opened()
        Private Shared ReadOnly _batch As New List(Of KeyValuePair(Of String, Decimal))
        Private Shared _refNo As Integer
        Private Shared _batchNo As Integer = 1

        Private Shared Function Opened() As Dictionary(Of String, Decimal)
            Dim held As New Dictionary(Of String, Decimal)
            Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(DSICLientX).Assembly.Location), "CardBalances.txt")
            If IO.File.Exists(file) Then
                For Each line As String In IO.File.ReadAllLines(file)
                    Dim parts() As String = line.Split(New Char() {" "c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries)
                    Dim balance As Decimal
                    If parts.Length = 2 AndAlso Decimal.TryParse(parts(1), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, balance) Then held(parts(0)) = balance
                Next
            End If
            Return held
        End Function

        Public Sub SetConnectTimeout(ByVal seconds As Short)
            ' The timeout is stored but nothing in this stub reads it, because no connection is
            ' ever opened, whereas the real control uses it as the limit for reaching its payment
            ' servers.
            _timeout = seconds
        End Sub

        ' Keeps the server list and answers with the number of servers it holds.
        Public Function ServerIPConfig(ByVal serverList As String, ByVal option1 As Short) As String
            _servers = serverList
            Dim count As Integer = serverList.Split(New Char() {";"c, ","c}, StringSplitOptions.RemoveEmptyEntries).Length
            Return Response("Success", count.ToString(), "", "")
        End Function

        Public Function ProcessTransaction(ByVal request As String, ByVal option1 As Short, ByVal password As String, ByVal userTrace As String) As String
            Dim doc As New XmlDocument With {.XmlResolver = Nothing}
            Try
                doc.LoadXml(request)
            Catch ex As XmlException
                Return Response("Error", "Request is not valid XML: " & ex.Message, "", "")
            End Try
            If _servers = "" Then Return Response("Error", "No payment servers set", "", "")
            Dim tranCode As String = Value(doc, "TranCode")
            SyncLock _batch
                If doc.SelectSingleNode("/TStream/Admin") IsNot Nothing Then Return Admin(doc, tranCode)
                Return Transaction(doc, tranCode)
            End SyncLock
        End Function

        Private Shared Function Transaction(ByVal doc As XmlDocument, ByVal tranCode As String) As String
            Dim tranType As String = Value(doc, "TranType")
            Dim account As String = Value(doc, "AcctNo")
            If account = "" Then account = Value(doc, "Track2").Split("="c)(0)
            Dim purchase As Decimal = Amount(doc, "Purchase")
            Dim authorize As Decimal = If(doc.SelectSingleNode("//Authorize") Is Nothing, purchase, Amount(doc, "Authorize"))
            Dim cashBack As Decimal = Amount(doc, "CashBack")
            Dim charged As Decimal = authorize + cashBack
            Dim tran As String = Echo(doc, "MerchantID") & "<AcctNo>" & Escape(Masked(account)) & "</AcctNo>" &
                "<CardType>" & CardType(tranType, account) & "</CardType>" & "<TranCode>" & Escape(tranCode) & "</TranCode>"
            If DeclineWith <> "" Then
                Return Response("Declined", DeclineWith, tran & Echo(doc, "InvoiceNo") & Echo(doc, "RefNo"), "")
            End If
            ' Prepaid and EBT cards keep a balance: issue and reload add to it, a sale takes from it.
            Dim held As Boolean = tranType = "PrePaid" OrElse tranType = "EBT"
            Dim balance As Decimal = 0
            If held Then
                Balances.TryGetValue(account, balance)
                Select Case tranCode
                    Case "Issue", "Reload", "Return", "VoidSale" : balance += charged
                    Case "Sale", "NoNSFSale", "CashOut", "VoidIssue"
                        If charged > balance Then Return Response("Declined", "Insufficient funds", tran, "<Balance>" & balance.ToString("0.00") & "</Balance>")
                        balance -= charged
                End Select
                Balances(account) = balance
            End If
            _refNo += 1
            Dim refNo As String = _refNo.ToString("0000")
            Select Case tranCode
                Case "Sale", "PreAuthCapture", "VoiceAuth", "NoNSFSale", "Issue", "Reload", "CashOut"
                    _batch.Add(New KeyValuePair(Of String, Decimal)(tranType & "Purchase", charged))
                Case "Return"
                    _batch.Add(New KeyValuePair(Of String, Decimal)(tranType & "Return", charged))
            End Select
            Dim authCode As String = If(tranCode = "VoiceAuth", Value(doc, "AuthCode"), "A" & refNo)
            Return Response("Approved", "AP", tran & "<AuthCode>" & Escape(authCode) & "</AuthCode>" &
                "<CaptureStatus>Captured</CaptureStatus><RefNo>" & refNo & "</RefNo>" & Echo(doc, "InvoiceNo") & Echo(doc, "OperatorID") &
                "<Amount><Purchase>" & purchase.ToString("0.00") & "</Purchase><Authorize>" & charged.ToString("0.00") & "</Authorize>" &
                If(cashBack > 0, "<CashBack>" & cashBack.ToString("0.00") & "</CashBack>", "") & "</Amount>" &
                If(held, "<Balance>" & balance.ToString("0.00") & "</Balance>", "") & "<AcqRefData>" & refNo & "</AcqRefData>", "")
        End Function

        ' Batch summary and close report what was approved since the last close; a close starts a new batch.
        Private Shared Function Admin(ByVal doc As XmlDocument, ByVal tranCode As String) As String
            Select Case tranCode
                Case "BatchSummary", "BatchClose"
                    Dim fields As String = "<MerchantID>" & Escape(Value(doc, "MerchantID")) & "</MerchantID><BatchNo>" & _batchNo & "</BatchNo>" &
                        "<BatchItemCount>" & _batch.Count & "</BatchItemCount><NetBatchTotal>" & (Total("CreditPurchase") + Total("DebitPurchase") - Total("CreditReturn") - Total("DebitReturn")).ToString("0.00") & "</NetBatchTotal>"
                    For Each name As String In {"CreditPurchase", "DebitPurchase", "CreditReturn", "DebitReturn"}
                        fields &= "<" & name & "Count>" & _batch.FindAll(Function(t) t.Key = name).Count & "</" & name & "Count>" &
                            "<" & name & "Amount>" & Total(name).ToString("0.00") & "</" & name & "Amount>"
                    Next
                    If tranCode = "BatchClose" Then
                        _batch.Clear()
                        _batchNo += 1
                    End If
                    Return Response("Success", tranCode, "", "<" & tranCode & ">" & fields & "</" & tranCode & ">")
                Case "BatchClear"
                    _batch.Clear()
                    Return Response("Success", tranCode, "", "")
            End Select
            Return Response("Error", "Unknown admin command " & tranCode, "", "")
        End Function

        Private Shared Function Total(ByVal name As String) As Decimal
            Dim sum As Decimal = 0
            For Each t As KeyValuePair(Of String, Decimal) In _batch
                If t.Key = name Then sum += t.Value
            Next
            Return sum
        End Function

        Private Shared Function Value(ByVal doc As XmlDocument, ByVal name As String) As String
            Dim node As XmlNode = doc.SelectSingleNode("//" & name)
            Return If(node Is Nothing, "", node.InnerText.Trim)
        End Function

        Private Shared Function Amount(ByVal doc As XmlDocument, ByVal name As String) As Decimal
            Dim result As Decimal
            Decimal.TryParse(Value(doc, name), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, result)
            Return result
        End Function

        Private Shared Function Echo(ByVal doc As XmlDocument, ByVal name As String) As String
            Return "<" & name & ">" & Escape(Value(doc, name)) & "</" & name & ">"
        End Function

        Private Shared Function Masked(ByVal account As String) As String
            Return If(account.Length > 4, New String("X"c, account.Length - 4) & account.Substring(account.Length - 4), account)
        End Function

        Private Shared Function CardType(ByVal tranType As String, ByVal account As String) As String
            If tranType = "EBT" OrElse tranType = "Debit" Then Return tranType
            If tranType = "PrePaid" Then Return "Gift"
            Select Case account.Substring(0, Math.Min(1, account.Length))
                Case "4" : Return "VISA"
                Case "5" : Return "M/C"
                Case "6" : Return "DCVR"
                Case "3" : Return "AMEX"
            End Select
            Return "OTHER"
        End Function

        Private Shared Function Response(ByVal status As String, ByVal text As String, ByVal tran As String, ByVal extra As String) As String
            Return "<?xml version=""1.0""?>" & vbCrLf & "<RStream><CmdResponse>" &
                "<ResponseOrigin>" & If(status = "Error", "Client", "Processor") & "</ResponseOrigin>" &
                "<DSIXReturnCode>" & If(status = "Error", "000001", "000000") & "</DSIXReturnCode>" &
                "<CmdStatus>" & status & "</CmdStatus>" &
                "<TextResponse>" & Escape(text) & "</TextResponse>" &
                "</CmdResponse>" & If(tran = "", "", "<TranResponse>" & tran & "</TranResponse>") & extra & "</RStream>"
        End Function
    End Class

End Namespace
