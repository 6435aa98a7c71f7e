Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' One card or benefit authorization of an invoice (PC Charge or Mercury), in CreditCard.
    ''' </summary>
    Public Shared Sub SaveTransactionDetails(ByVal InvoiceID As String, ByVal Result As String, ByVal Response As String, ByVal Reference As String, ByVal TroutD As String, ByVal CardNumber As String, ByVal MemberName As String, ByVal CardType As String, ByVal EBTBalance As Double, ByVal EBTCashBalance As Double, ByVal PurchaseAmount As Double, ByVal BillingInvoice As Integer)
        ' OrderDate comes from the database server's clock through GETDATE(), not from the
        ' terminal. Every call adds a new row, so an authorization saved twice is stored twice.
        Dim strSQL As String = "INSERT INTO CreditCard (InvoiceID, Result, Response, Reference, TroutD, CardNumber, MemberName, OrderDate, CardType, EBTBalance, EBTCashBalance, PurchaseAmount, BillingInvoice) " & _
            "VALUES (@InvoiceID, @Result, @Response, @Reference, @TroutD, @CardNumber, @MemberName, GETDATE(), @CardType, @EBTBalance, @EBTCashBalance, @PurchaseAmount, @BillingInvoice)"
        ' String values go through NewTextParameter, while numeric values use the plain
        ' SqlParameter constructor, whose type is inferred from the value; a Double maps to float.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@InvoiceID", InvoiceID), NewTextParameter("@Result", Result), NewTextParameter("@Response", Response), NewTextParameter("@Reference", Reference), _
            NewTextParameter("@TroutD", TroutD), NewTextParameter("@CardNumber", CardNumber), NewTextParameter("@MemberName", MemberName), NewTextParameter("@CardType", CardType), _
            New SqlParameter("@EBTBalance", EBTBalance), New SqlParameter("@EBTCashBalance", EBTCashBalance), New SqlParameter("@PurchaseAmount", PurchaseAmount), New SqlParameter("@BillingInvoice", BillingInvoice))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The card authorizations of an invoice, oldest first, for the receipt.
    ''' </summary>
    Public Shared Function GetCreditSalesDetails(ByVal InvoiceID As String) As DataTable
        ' Reads the server directly; unlike the button reads, there is no offline branch.
        Dim strSQL As String = "SELECT * FROM CreditCard WHERE InvoiceID = @InvoiceID ORDER BY ID"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@InvoiceID", InvoiceID)).Tables(0)
    End Function

    ''' <summary>
    ''' The account number of the check that paid the invoice, or an empty string.
    ''' </summary>
    Public Shared Function GetCheckAccount(ByVal InvoiceID As String) As String
        ' If several check rows share the invoice, the one with the highest ID is used.
        Dim strSQL As String = "SELECT TOP 1 Account FROM Checks WHERE InvoiceID = @InvoiceID ORDER BY ID DESC"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@InvoiceID", InvoiceID))
        ' Takes the first column of the single row; a NULL Account becomes an empty string through
        ' DBNull's ToString.
        If ds.Tables(0).Rows.Count > 0 Then Return ds.Tables(0).Rows(0)(0).ToString
        Return String.Empty
    End Function

    ''' <summary>
    ''' A PC Charge gift card sale, in GiftCardTransaction.
    ''' </summary>
    Public Shared Sub SaveGiftCardTransaction(ByVal TransactionDate As DateTime, ByVal AuthCode As String, ByVal Amount As Double, ByVal TipAmount As Double, ByVal TransactionID As String, ByVal CardNumber As String, ByVal TransactionType As Double, ByVal InvoiceID As String)
        ' Dates and amounts come from the caller, not the server clock. TransactionType is bound
        ' as a Double.
        Dim strSQL As String = "INSERT INTO GiftCardTransaction (DateTime, AuthCode, Amount, TipAmount, TransactionID, CardNumber, TransactionType, InvoiceID) VALUES (@DateTime, @AuthCode, @Amount, @TipAmount, @TransactionID, @CardNumber, @TransactionType, @InvoiceID)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@DateTime", TransactionDate), NewTextParameter("@AuthCode", AuthCode), New SqlParameter("@Amount", Amount), New SqlParameter("@TipAmount", TipAmount), _
            NewTextParameter("@TransactionID", TransactionID), NewTextParameter("@CardNumber", CardNumber), New SqlParameter("@TransactionType", TransactionType), NewTextParameter("@InvoiceID", InvoiceID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' One gift card transaction (issue, reload, balance, sale, return), in
    ''' GiftCardTransactionDetails.
    ''' </summary>
    Public Shared Sub SaveGiftCardTransactionDetails(ByVal TransactionDate As DateTime, ByVal AuthCode As String, ByVal Balance As Double, ByVal Purchase As Double, ByVal TranCode As String, ByVal CardNumber As String, ByVal Amount As Double, ByVal InvoiceID As String)
        Dim strSQL As String = "INSERT INTO GiftCardTransactionDetails (DateTime, AuthCode, Balance, Purchase, TranCode, CardNumber, Amount, InvoiceID) VALUES (@DateTime, @AuthCode, @Balance, @Purchase, @TranCode, @CardNumber, @Amount, @InvoiceID)"
        ' Shares its parameter builder with UpdateGiftCardTransactionDetails, so the insert and
        ' the update bind the same names from the same arguments.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, GiftCardParameters(TransactionDate, AuthCode, Balance, Purchase, TranCode, CardNumber, Amount, InvoiceID))
        CloseSqlConn()
    End Sub

    Private Shared Function GiftCardParameters(ByVal TransactionDate As DateTime, ByVal AuthCode As String, ByVal Balance As Double, ByVal Purchase As Double, ByVal TranCode As String, ByVal CardNumber As String, ByVal Amount As Double, ByVal InvoiceID As String) As SqlParameter()
        Return {New SqlParameter("@DateTime", TransactionDate), NewTextParameter("@AuthCode", AuthCode), New SqlParameter("@Balance", Balance), New SqlParameter("@Purchase", Purchase), _
                NewTextParameter("@TranCode", TranCode), NewTextParameter("@CardNumber", CardNumber), New SqlParameter("@Amount", Amount), NewTextParameter("@InvoiceID", InvoiceID)}
    End Function

    ''' <summary>
    ''' Opens a new gift card transaction row and returns its ID, which is sent to the processor as
    ''' the invoice number and later filled by UpdateGiftCardTransactionDetails.
    ''' </summary>
    Public Shared Function GetGiftCardID() As String
        ' The insert and SCOPE_IDENTITY run in one batch, so the identity returned belongs to this
        ' insert. The new row holds only the server time until UpdateGiftCardTransactionDetails
        ' fills it.
        Dim strSQL As String = "INSERT INTO GiftCardTransactionDetails (DateTime) VALUES (GETDATE()); SELECT SCOPE_IDENTITY()"
        Dim id As Object = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, strSQL)
        CloseSqlConn()
        ' SCOPE_IDENTITY comes back as a decimal; CLng makes it a whole number before it is turned
        ' into text, for example 1042.
        Return CLng(id).ToString
    End Function

    Public Shared Sub UpdateGiftCardTransactionDetails(ByVal ID As String, ByVal TransactionDate As DateTime, ByVal AuthCode As String, ByVal Balance As Double, ByVal Purchase As Double, ByVal TranCode As String, ByVal CardNumber As String, ByVal Amount As Double, ByVal InvoiceID As String)
        ' Overwrites every column of the reserved row, including DateTime, so the GETDATE()
        ' placeholder from GetGiftCardID is replaced by the caller's date.
        Dim strSQL As String = "UPDATE GiftCardTransactionDetails SET DateTime = @DateTime, AuthCode = @AuthCode, Balance = @Balance, Purchase = @Purchase, TranCode = @TranCode, CardNumber = @CardNumber, Amount = @Amount, InvoiceID = @InvoiceID WHERE ID = @ID"
        Dim pars As New List(Of SqlParameter)(GiftCardParameters(TransactionDate, AuthCode, Balance, Purchase, TranCode, CardNumber, Amount, InvoiceID))
        ' The ID string that GetGiftCardID returned goes back as a text parameter for the WHERE
        ' clause.
        pars.Add(NewTextParameter("@ID", ID))
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, pars.ToArray())
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The newest stored Mercury batch summary (MercuryBatch row with the summary flag).
    ''' </summary>
    Public Shared Function GetMercuryBatchSummary() As DataTable
        ' Only rows written with Summary 1 qualify, and the highest ID wins. The table is empty
        ' when no summary has been saved.
        Dim strSQL As String = "SELECT TOP 1 * FROM MercuryBatch WHERE Summary = 1 ORDER BY ID DESC"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL).Tables(0)
    End Function

    Public Shared Sub SaveMercuryBatch(ByVal BatchDate As DateTime, ByVal MerchantID As String, ByVal BatchNO As String, ByVal BatchItemCount As Integer, ByVal NetBatchTotal As Double, ByVal CreditCardPurchaseCount As Integer, ByVal CreditPurchaseAmount As Double, ByVal DebitPurchaseCount As Integer, ByVal DebitPurchaseAmount As Double, ByVal CreditReturnCount As Integer, ByVal CreditReturnAmount As Double, ByVal DebitReturnCount As Integer, ByVal DebitReturnAmount As Double)
        ' Flag 0 marks an ordinary batch row, which GetMercuryBatchSummary never returns.
        InsertMercuryBatch(0, BatchDate, MerchantID, BatchNO, BatchItemCount, NetBatchTotal, CreditCardPurchaseCount, CreditPurchaseAmount, DebitPurchaseCount, DebitPurchaseAmount, CreditReturnCount, CreditReturnAmount, DebitReturnCount, DebitReturnAmount)
    End Sub

    Public Shared Sub SaveMercuryBatchSummary(ByVal BatchDate As DateTime, ByVal MerchantID As String, ByVal BatchNO As String, ByVal BatchItemCount As Integer, ByVal NetBatchTotal As Double, ByVal CreditCardPurchaseCount As Integer, ByVal CreditPurchaseAmount As Double, ByVal DebitPurchaseCount As Integer, ByVal DebitPurchaseAmount As Double, ByVal CreditReturnCount As Integer, ByVal CreditReturnAmount As Double, ByVal DebitReturnCount As Integer, ByVal DebitReturnAmount As Double)
        ' Flag 1 marks the row that GetMercuryBatchSummary reads back.
        InsertMercuryBatch(1, BatchDate, MerchantID, BatchNO, BatchItemCount, NetBatchTotal, CreditCardPurchaseCount, CreditPurchaseAmount, DebitPurchaseCount, DebitPurchaseAmount, CreditReturnCount, CreditReturnAmount, DebitReturnCount, DebitReturnAmount)
    End Sub

    Private Shared Sub InsertMercuryBatch(ByVal Summary As Integer, ByVal BatchDate As DateTime, ByVal MerchantID As String, ByVal BatchNO As String, ByVal BatchItemCount As Integer, ByVal NetBatchTotal As Double, ByVal CreditCardPurchaseCount As Integer, ByVal CreditPurchaseAmount As Double, ByVal DebitPurchaseCount As Integer, ByVal DebitPurchaseAmount As Double, ByVal CreditReturnCount As Integer, ByVal CreditReturnAmount As Double, ByVal DebitReturnCount As Integer, ByVal DebitReturnAmount As Double)
        ' The column list and the VALUES list are paired by position and line up here, even though
        ' their order differs from the argument order. Parameters bind by name, so the argument
        ' order does not matter.
        Dim strSQL As String = "INSERT INTO MercuryBatch (DateTime, MerchantID, BatchNO, BatchItemCount, NetBatchTotal, CreditCardPurchaseCount, CreditPurchaseAmount, CreditReturnCount, CreditReturnAmount, DebitPurchaseCount, DebitPurchaseAmount, DebitReturnAmount, DebitReturnCount, Summary) " & _
            "VALUES (@DateTime, @MerchantID, @BatchNO, @BatchItemCount, @NetBatchTotal, @CreditCardPurchaseCount, @CreditPurchaseAmount, @CreditReturnCount, @CreditReturnAmount, @DebitPurchaseCount, @DebitPurchaseAmount, @DebitReturnAmount, @DebitReturnCount, @Summary)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@DateTime", BatchDate), NewTextParameter("@MerchantID", MerchantID), NewTextParameter("@BatchNO", BatchNO), New SqlParameter("@BatchItemCount", BatchItemCount), _
            New SqlParameter("@NetBatchTotal", NetBatchTotal), New SqlParameter("@CreditCardPurchaseCount", CreditCardPurchaseCount), New SqlParameter("@CreditPurchaseAmount", CreditPurchaseAmount), New SqlParameter("@CreditReturnCount", CreditReturnCount), _
            New SqlParameter("@CreditReturnAmount", CreditReturnAmount), New SqlParameter("@DebitPurchaseCount", DebitPurchaseCount), New SqlParameter("@DebitPurchaseAmount", DebitPurchaseAmount), New SqlParameter("@DebitReturnAmount", DebitReturnAmount), _
            New SqlParameter("@DebitReturnCount", DebitReturnCount), New SqlParameter("@Summary", Summary))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' A PC Charge batch settlement that the processor accepted.
    ''' </summary>
    Public Shared Sub SaveBatchSettle(ByVal Status As String, ByVal Result As String, ByVal BatchNumber As String, ByVal ItemCount As String, ByVal Balance As Double)
        ' ItemCount is stored through a text parameter, and the time comes from the server clock.
        Dim strSQL As String = "INSERT INTO BatchSettle (DateTime, Status, Result, BatchNumber, ItemCount, Balance) VALUES (GETDATE(), @Status, @Result, @BatchNumber, @ItemCount, @Balance)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@Status", Status), NewTextParameter("@Result", Result), NewTextParameter("@BatchNumber", BatchNumber), NewTextParameter("@ItemCount", ItemCount), New SqlParameter("@Balance", Balance))
        CloseSqlConn()
    End Sub

    Public Shared Function GetCreditCardConfig() As DataTable
        ' There is no ORDER BY, so this relies on the table holding the single row that
        ' UpdateCreditCardConfig keeps.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT TOP 1 * FROM CreditCardConfig").Tables(0)
    End Function

    ''' <summary>
    ''' Writes the one PC Charge configuration row, adding it when there is none.
    ''' </summary>
    Public Shared Sub UpdateCreditCardConfig(ByVal optIP As Integer, ByVal Path As String, ByVal IP As String, ByVal Port As Integer, ByVal chkSSL As Integer, ByVal UserId As String, ByVal CProc As String, ByVal CMerch As String, ByVal DProc As String, ByVal DMerch As String, ByVal EProc As String, ByVal EMerch As String, ByVal GProc As String, ByVal GMerch As String, ByVal ChProc As String, ByVal ChMerch As String, ByVal LVD As String, ByVal Timeout As Integer, ByVal Settelment As String, ByVal chkMulti As Object, ByVal optService As String)
        ' Each name serves as both the column name and the parameter name, so the SET list, the
        ' INSERT columns and the placeholders all come from this one array.
        Dim names As String() = {"optIP", "Path", "IP", "Port", "chkSSL", "UserId", "CProc", "CMerch", "DProc", "DMerch", "EProc", "EMerch", "GProc", "GMerch", "ChProc", "ChMerch", "LVD", "Timeout", "Settelment", "chkMulti", "optService"}
        ' Nothing strings become empty strings. chkMulti becomes 0 when Nothing, otherwise CInt of
        ' it; for example, True gives -1 and "1" gives 1.
        Dim values As Object() = {optIP, If(Path, ""), If(IP, ""), Port, chkSSL, If(UserId, ""), If(CProc, ""), If(CMerch, ""), If(DProc, ""), If(DMerch, ""), If(EProc, ""), If(EMerch, ""), If(GProc, ""), If(GMerch, ""), If(ChProc, ""), If(ChMerch, ""), If(LVD, ""), Timeout, If(Settelment, ""), If(chkMulti Is Nothing, 0, CInt(chkMulti)), If(optService, "")}
        ' Index i pairs each name with the value at the same position, so the two arrays must stay
        ' in the same order.
        Dim pars As SqlParameter() = names.Select(Function(n, i) New SqlParameter("@" & n, values(i))).ToArray()
        ' The UPDATE has no WHERE clause, so it rewrites every row in the table.
        Dim strSQL As String = "UPDATE CreditCardConfig SET " & String.Join(", ", names.Select(Function(n) n & " = @" & n))
        ' Zero rows affected means the table is empty; only then is the row inserted.
        If SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, pars) = 0 Then
            ' A fresh parameter array is built for the INSERT, so no SqlParameter object is shared
            ' between the two commands.
            pars = names.Select(Function(n, i) New SqlParameter("@" & n, values(i))).ToArray()
            strSQL = "INSERT INTO CreditCardConfig (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "@" & n)) & ")"
            SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, pars)
        End If
        ' Runs once, after either the update alone or the update followed by the insert.
        CloseSqlConn()
    End Sub

    Public Shared Function GetMercuryConfig() As DataTable
        ' No ORDER BY; this reads the single row that SaveMercuryInfo maintains.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT TOP 1 * FROM MercuryConfig").Tables(0)
    End Function

    ''' <summary>
    ''' Writes the one Mercury Pay configuration row, adding it when there is none.
    ''' </summary>
    Public Shared Sub SaveMercuryInfo(ByVal Server1 As String, ByVal Server2 As String, ByVal Server3 As String, ByVal Server4 As String, ByVal TimeOut As String, ByVal MerchantID As String, ByVal MerchantID2 As String)
        ' The TimOut spelling is used for both the column and the placeholder, so the TimeOut
        ' argument is stored in the TimOut column.
        Dim names As String() = {"Server1", "Server2", "Server3", "Server4", "TimOut", "MerchantID", "MerchantID2"}
        ' Values pair with names by position; all seven are bound as text parameters.
        Dim values As String() = {Server1, Server2, Server3, Server4, TimeOut, MerchantID, MerchantID2}
        Dim strSQL As String = "UPDATE MercuryConfig SET " & String.Join(", ", names.Select(Function(n) n & " = @" & n))
        ' Like the PC Charge config, the UPDATE has no WHERE clause and touches every row; a count
        ' of 0 means there is no row yet.
        If SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, names.Select(Function(n, i) NewTextParameter("@" & n, values(i))).ToArray()) = 0 Then
            strSQL = "INSERT INTO MercuryConfig (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "@" & n)) & ")"
            ' The insert gets its own parameter array from the same Select, with the same names
            ' and values as the update.
            SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, names.Select(Function(n, i) NewTextParameter("@" & n, values(i))).ToArray())
        End If
        ' Runs after either path, once the configuration has been written.
        CloseSqlConn()
    End Sub

End Class
End Namespace
