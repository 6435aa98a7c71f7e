Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' Writes the tendered sale into its Invoices row (InvoiceID = OrderID), adding the row when
    ''' the register has not stored it yet. The US_ amounts are the returned (negative) tenders.
    ''' Returns False, after showing why, when the row could not be written.
    ''' </summary>
    Public Shared Function SaveInvoice(ByVal OrderID As Integer, ByVal OrderDate As DateTime, ByVal SubTotal As Double, ByVal TaxTotal As Double, ByVal Total As Double, _
            ByVal CRVQty As Double, ByVal ItemQty As Double, ByVal CustomerID As Integer, ByVal Cash As Double, ByVal Debit As Double, _
            ByVal Credit As Double, ByVal HouseAccount As Double, ByVal GiftCard As Double, _
            ByVal FoodStamp As Double, ByVal Check As Double, ByVal Discount As Double, ByVal UserID As String, ByVal Report As String, ByVal ReportName As String, _
            ByVal TerminalID As String, ByVal DailyNumber As String, ByVal TaxRate1 As String, ByVal TaxRate2 As String, ByVal TaxRate3 As String, ByVal TaxRate4 As String, _
            ByVal InvoiceType As String, _
            ByVal SalesRep As String, ByVal Returned As Integer, ByVal ReturnAmount As Double, ByVal BalanceDue As Double, _
            ByVal TenderAmount As Double, ByVal PaidOut As Double, ByVal SafeDrop As Double, ByVal SafeLoan As Double, ByVal PaidIn As Double, ByVal PONumber As String, ByVal US_Cash As Double, _
            ByVal US_Credit As Double, ByVal US_Debit As Double, ByVal US_Check As Double, ByVal US_FoodStamp As Double, ByVal US_HouseAccount As Double, ByVal ReturnAmountTax As Double, ByVal US_GiftCard As Double, ByVal TaxExempt As Double, _
            ByVal OrderStatus As String, ByVal Comments As String, ByVal WIC As Integer, ByVal CashBack As Double, ByVal WICAmount As Double, ByVal EBTCash As Double, ByVal ControlCounter As Integer, ByVal EndTransactionHeader As String, ByVal FoodStampTax As Double) As Boolean
        ' Keys are Invoices column names; Check and Return are bracketed because they are reserved
        ' words in T-SQL. A key's position becomes its @p number in both statements below, and
        ' Dictionary keeps Keys and Values in matching order, so InvoiceParameters lines up with
        ' them. OrderTime gets the same DateTime as OrderDate. Change is the overpayment: a
        ' BalanceDue of -3.50 stores Change 3.50, and any BalanceDue of zero or more stores 0.
        Dim values As New Dictionary(Of String, Object) From {
            {"UserID", UserID}, {"OrderDate", OrderDate}, {"OrderTime", OrderDate}, {"OnHold", 0}, {"OrderSubTotal", SubTotal}, {"OrderTax", TaxTotal}, {"OrderTotal", Total},
            {"CRVQty", CRVQty}, {"ItemQty", ItemQty}, {"CustomerID", CustomerID}, {"Cash", Cash}, {"DebitCard", Debit}, {"CreditCard", Credit}, {"HouseAccount", HouseAccount},
            {"GiftCard", GiftCard}, {"FoodStamp", FoodStamp}, {"[Check]", Check}, {"Discount", Discount}, {"Report", Report}, {"ReportName", ReportName},
            {"TerminalID", TerminalID}, {"DailyNumber", DailyNumber}, {"TaxRate1", TaxRate1}, {"TaxRate2", TaxRate2}, {"TaxRate3", TaxRate3}, {"TaxRate4", TaxRate4},
            {"Type", InvoiceType}, {"SalesRep", SalesRep}, {"[Return]", Returned}, {"ReturnAmount", ReturnAmount}, {"BalanceDue", BalanceDue},
            {"TenderAmount", TenderAmount}, {"PaidOut", PaidOut}, {"SafeDrop", SafeDrop}, {"SafeLoan", SafeLoan}, {"PaidIn", PaidIn}, {"PONumber", PONumber}, {"ReturnCash", US_Cash},
            {"ReturnCredit", US_Credit}, {"ReturnDebit", US_Debit}, {"ReturnCheck", US_Check}, {"ReturnFoodStamp", US_FoodStamp}, {"ReturnHouseAccount", US_HouseAccount}, {"ReturnAmountTax", ReturnAmountTax}, {"ReturnGiftCard", US_GiftCard}, {"TaxExempt", TaxExempt},
            {"OrderStatus", OrderStatus}, {"Comments", Comments}, {"WIC", WIC}, {"CashBack", CashBack}, {"WICAmount", WICAmount}, {"EBTCash", EBTCash}, {"ControlCounter", ControlCounter}, {"EndTransactionHeader", EndTransactionHeader}, {"FoodStampTax", FoodStampTax},
            {"Change", If(BalanceDue < 0, -BalanceDue, 0)}}
        Try
            ' The Select index becomes the placeholder number, giving "UPDATE Invoices SET UserID
            ' = @p0, OrderDate = @p1, OrderTime = @p2, …" and so on for every key, then the WHERE
            ' on @InvoiceID.
            Dim strSQL As String = "UPDATE Invoices SET " & String.Join(", ", values.Keys.Select(Function(k, i) k & " = @p" & i)) & " WHERE InvoiceID = @InvoiceID"
            ' Offline, the register took the row in the local copy.
            If My.Settings.Offline Then
                ' Offline, only the UPDATE is sent to ExecuteOffline. There is no insert fallback
                ' and no stock adjustment, and True is returned without the TenderAmount check.
                ExecuteOffline(strSQL, InvoiceParameters(values, OrderID))
                Return True
            End If
            ' A sale not tendered before takes its quantities off the stock; a return's negative quantity puts them back.
            Dim tendered As Object = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, "SELECT TenderAmount FROM Invoices WHERE InvoiceID = @InvoiceID", New SqlParameter("@InvoiceID", OrderID))
            ' ExecuteNonQuery returns the number of rows changed. Zero means no Invoices row with
            ' this InvoiceID exists yet.
            If SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, InvoiceParameters(values, OrderID)) = 0 Then
                ' IDENTITY_INSERT lets the explicit OrderID go into the identity column InvoiceID.
                ' It is switched off in the same batch because SQL Server allows it ON for only
                ' one table per session. The column list and the @p placeholders come from the
                ' same key order as the UPDATE.
                strSQL = "SET IDENTITY_INSERT Invoices ON; INSERT INTO Invoices (InvoiceID, " & String.Join(", ", values.Keys) & ") VALUES (@InvoiceID, " & String.Join(", ", values.Keys.Select(Function(k, i) "@p" & i)) & "); SET IDENTITY_INSERT Invoices OFF"
                SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, InvoiceParameters(values, OrderID))
            End If
            ' Stock moves only when the row had no tender before, meaning it was missing or its
            ' TenderAmount was NULL. Saving an already tendered invoice again leaves stock alone,
            ' and a stored 0 counts as tendered because it is not NULL.
            If tendered Is Nothing OrElse IsDBNull(tendered) Then
                ' Lines with an empty ProductID are skipped.
                For Each line As DataRow In SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT ProductID, Qty FROM InvoiceDetails WHERE OrderID = @InvoiceID AND ProductID <> ''", New SqlParameter("@InvoiceID", OrderID)).Tables(0).Rows
                    ' The line quantity is negated before UpdateOnHand: a sale of 2 passes -2, and
                    ' a return line of -1 passes 1. A NULL Qty prints as "" and Val("") is 0.
                    UpdateOnHand(line("ProductID").ToString, -Val(line("Qty").ToString))
                Next
            End If
            CloseSqlConn()
            Return True
        Catch ex As Exception
            CloseSqlConn()
            ' Any exception from the lookup, the write or the stock loop ends here. The caller
            ' sees only False, after the message box has shown the error text.
            MessageBox.Show(ex.Message)
            Return False
        End Try
    End Function

    Private Shared Function InvoiceParameters(ByVal values As Dictionary(Of String, Object), ByVal InvoiceID As Integer) As SqlParameter()
        ' Each value becomes @p plus its position, matching the key order in SaveInvoice. A
        ' Nothing value, such as a null Comments string, is sent as an empty string rather than
        ' NULL.
        Dim pars As List(Of SqlParameter) = values.Values.Select(Function(v, i) New SqlParameter("@p" & i, If(v, CObj(String.Empty)))).ToList()
        ' @InvoiceID is added last. SQL Server binds parameters by name, so its position does not
        ' matter.
        pars.Add(New SqlParameter("@InvoiceID", InvoiceID))
        Return pars.ToArray()
    End Function

    Public Shared Sub UpdateInvoiceDetailTaxes(ByVal InvoiceDetailID As Integer, ByVal Tax1 As Double, ByVal Tax2 As Double, ByVal Tax3 As Double, ByVal Tax4 As Double)
        Dim strSQL As String = "UPDATE InvoiceDetails SET TaxRate1 = @Tax1, TaxRate2 = @Tax2, TaxRate3 = @Tax3, TaxRate4 = @Tax4, Tax = @Tax WHERE InvoiceDetailID = @ID"
        ' The stored Tax is the sum of the four rates' amounts, so 0.50, 0.25, 0 and 0 store 0.75.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@Tax1", Tax1), New SqlParameter("@Tax2", Tax2), New SqlParameter("@Tax3", Tax3), New SqlParameter("@Tax4", Tax4), New SqlParameter("@Tax", Tax1 + Tax2 + Tax3 + Tax4), New SqlParameter("@ID", InvoiceDetailID))
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdateInvoiceDetailUnitPrice(ByVal InvoiceDetailID As Integer, ByVal UnitPrice As Double)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE InvoiceDetails SET UnitPrice = @UnitPrice WHERE InvoiceDetailID = @ID", New SqlParameter("@UnitPrice", UnitPrice), New SqlParameter("@ID", InvoiceDetailID))
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdateInvoiceDetailUnitPriceQTY(ByVal InvoiceDetailID As Integer, ByVal UnitPrice As Double, ByVal Qty As Integer)
        ' Qty is an Integer here, so this call cannot set a fractional quantity.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE InvoiceDetails SET UnitPrice = @UnitPrice, Qty = @Qty WHERE InvoiceDetailID = @ID", New SqlParameter("@UnitPrice", UnitPrice), New SqlParameter("@Qty", Qty), New SqlParameter("@ID", InvoiceDetailID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The drive-thru order of the invoice has been totaled: its row starts over with the tax and
    ''' total, not yet paid.
    ''' </summary>
    Public Shared Sub UpdatedrivethruTotalTotaled(ByVal InvoiceID As String, ByVal Tax As Double, ByVal Total As Double)
        ' Deleting before inserting makes a repeated call replace the invoice's row instead of
        ' adding another. Each call also resets Paid to 0 and the time to now.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM DriveThru WHERE InvoiceID = @InvoiceID", NewTextParameter("@InvoiceID", InvoiceID))
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO DriveThru (InvoiceID, Tax, Total, Totaled, Paid, DateTime) VALUES (@InvoiceID, @Tax, @Total, 1, 0, GETDATE())", NewTextParameter("@InvoiceID", InvoiceID), New SqlParameter("@Tax", Tax), New SqlParameter("@Total", Total))
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdatedrivethruTotalPaid(ByVal InvoiceID As String, ByVal Tax As Double, ByVal Total As Double)
        ' This only updates. If UpdatedrivethruTotalTotaled never ran for the invoice, there is no
        ' row and nothing changes.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE DriveThru SET Tax = @Tax, Total = @Total, Paid = 1 WHERE InvoiceID = @InvoiceID", New SqlParameter("@Tax", Tax), New SqlParameter("@Total", Total), NewTextParameter("@InvoiceID", InvoiceID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Records what was tendered and given back on the invoice, for the cashier monitor.
    ''' </summary>
    Public Shared Sub UpdateCashierMonitoring(ByVal InvoiceID As String, ByVal CustomerID As Integer, ByVal TenderAmount As Decimal, ByVal Change As Decimal)
        ' Every call adds a new row; earlier rows for the invoice stay.
        Dim strSQL As String = "INSERT INTO CashierMonitoring (InvoiceID, CustomerID, TenderAmount, Change, DateTime) VALUES (@InvoiceID, @CustomerID, @TenderAmount, @Change, GETDATE())"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@InvoiceID", InvoiceID), New SqlParameter("@CustomerID", CustomerID), New SqlParameter("@TenderAmount", TenderAmount), New SqlParameter("@Change", Change))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The last sale the cashier tendered, with its totals.
    ''' </summary>
    Public Shared Function GetCashierMonitoringByUserId(ByVal UserID As String) As DataTable
        ' The INNER JOIN keeps only monitoring rows whose invoice exists and belongs to the user.
        ' TOP 1 with ID DESC returns the single row with the highest CashierMonitoring.ID, or an
        ' empty table.
        Dim strSQL As String = "SELECT TOP 1 Invoices.InvoiceID, Invoices.OrderSubTotal, Invoices.OrderTax, Invoices.OrderTotal, Invoices.Discount, CashierMonitoring.TenderAmount, CashierMonitoring.Change " & _
            "FROM CashierMonitoring INNER JOIN Invoices ON CashierMonitoring.InvoiceID = Invoices.InvoiceID WHERE Invoices.UserID = @UserID ORDER BY CashierMonitoring.ID DESC"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, NewTextParameter("@UserID", UserID)).Tables(0)
    End Function

    ''' <summary>
    ''' Puts a house-account sale on the customer's bill. PONumber, Notes and AmountPaid (the
    ''' register passes none yet) have no column in BillingInvoices.
    ''' </summary>
    Public Shared Sub AddBillingInvoice(ByVal CustID As Integer, ByVal OrderID As String, ByVal PONumber As String, ByVal Amount As Double, ByVal CreatedDate As DateTime, ByVal DueDate As DateTime, ByVal DaysLate As String, ByVal PaidInFull As Integer, ByVal Notes As String, ByVal Status As String, ByVal AmountPaid As Double)
        Dim strSQL As String = "INSERT INTO BillingInvoices (CustID, OrderID, Amount, CreatedDate, DueDate, DaysLate, PaidInFull, [status]) VALUES (@CustID, @OrderID, @Amount, @CreatedDate, @DueDate, @DaysLate, @PaidInFull, @Status)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@CustID", CustID), NewTextParameter("@OrderID", OrderID), New SqlParameter("@Amount", Amount), New SqlParameter("@CreatedDate", CreatedDate), _
            New SqlParameter("@DueDate", DueDate), NewTextParameter("@DaysLate", DaysLate), New SqlParameter("@PaidInFull", PaidInFull), NewTextParameter("@Status", Status))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteBillingInvoicesByOrderId(ByVal OrderID As String)
        ' Removes every bill row for the order, whichever customer it belongs to.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM BillingInvoices WHERE OrderID = @OrderID", NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Adds the house-account part of a sale to the customer's balance and the points earned.
    ''' </summary>
    Public Shared Sub UpdateCustomer(ByVal HouseAccount As Double, ByVal CustomerID As Integer, ByVal Points As Double)
        ' ISNULL makes a NULL balance or point total start from 0, so a NULL balance plus 12.00
        ' becomes 12.00 instead of staying NULL. Both values are added, so a negative HouseAccount
        ' lowers the balance.
        Dim strSQL As String = "UPDATE Customers SET CustomerBalance = ISNULL(CustomerBalance, 0) + @HouseAccount, PointsEarned = ISNULL(PointsEarned, 0) + @Points WHERE CustomerID = @CustomerID"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@HouseAccount", HouseAccount), New SqlParameter("@Points", Points), New SqlParameter("@CustomerID", CustomerID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Stores the customer's signature image (PNG bytes) with the invoice.
    ''' </summary>
    Public Shared Sub SaveInvoiceSignatue(ByVal Signature As Byte(), ByVal InvoiceID As String)
        ' The type is set explicitly so the parameter stays VarBinary even when its value is
        ' DBNull.
        Dim sig As New SqlParameter("@Signature", SqlDbType.VarBinary)
        ' A Nothing array is sent as DBNull.Value, which clears any stored signature.
        sig.Value = If(Signature, CObj(DBNull.Value))
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Invoices SET Signature = @Signature WHERE InvoiceID = @InvoiceID", sig, NewTextParameter("@InvoiceID", InvoiceID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Logs a receipt or kitchen ticket sent to a printer.
    ''' </summary>
    Public Shared Sub InsertIntoPrinted(ByVal InvoiceID As String, ByVal Printer As String, ByVal Copies As Integer, ByVal PrintedDate As DateTime, ByVal Skipped As Boolean)
        Dim strSQL As String = "INSERT INTO Printed (InvoiceID, Printer, Copies, DateTime, Skipped) VALUES (@InvoiceID, @Printer, @Copies, @DateTime, @Skipped)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@InvoiceID", InvoiceID), NewTextParameter("@Printer", Printer), New SqlParameter("@Copies", Copies), New SqlParameter("@DateTime", PrintedDate), New SqlParameter("@Skipped", Skipped))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Logs a drawer opening without a sale.
    ''' </summary>
    Public Shared Sub NoSale(ByVal UserID As String)
        ' The terminal comes from My.Settings.RegisterSetupTerminalNumber, not from the caller.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO NoSale (UserID, DateTime, TerminalID) VALUES (@UserID, GETDATE(), @TerminalID)", NewTextParameter("@UserID", UserID), NewTextParameter("@TerminalID", My.Settings.RegisterSetupTerminalNumber))
        CloseSqlConn()
    End Sub

    Public Shared Function GetReceiptSetup(ByVal ReportID As Integer) As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM ReceiptSetup WHERE ReportID = @ReportID", New SqlParameter("@ReportID", ReportID)).Tables(0)
    End Function

    Public Shared Function GetCustomerIdForInvoice(ByVal InvoiceID As String) As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT CustomerID FROM Invoices WHERE InvoiceID = @InvoiceID", NewTextParameter("@InvoiceID", InvoiceID)).Tables(0)
    End Function

    ''' <summary>
    ''' Records which discount reason was given on the invoice.
    ''' </summary>
    Public Shared Sub InsertDiscountCode(ByVal InvoiceID As String, ByVal DiscountID As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO InvoiceDiscount (InvoiceID, DiscountID, DateTime) VALUES (@InvoiceID, @DiscountID, GETDATE())", NewTextParameter("@InvoiceID", InvoiceID), NewTextParameter("@DiscountID", DiscountID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' A safe drop, safe loan, paid in or paid out, stored as an Invoices row of type
    ''' "Financial" so it stays out of the sales. Returns its InvoiceID.
    ''' </summary>
    Public Shared Function AddFinancialOperation(ByVal UserID As String, ByVal OrderDate As DateTime, ByVal SafeDrop As Double, ByVal SafeLoan As Double, ByVal PaidIn As Double, ByVal PaidOut As Double, ByVal Comments As String) As Integer
        ' The row's subtotal, tax and total are fixed at 0. OrderTime gets the same @OrderDate
        ' value as OrderDate.
        Dim strSQL As String = "INSERT INTO Invoices (UserID, OrderDate, OrderTime, OnHold, Type, SafeDrop, SafeLoan, PaidIn, PaidOut, Comments, TerminalID, OrderSubTotal, OrderTax, OrderTotal) " & _
            "VALUES (@UserID, @OrderDate, @OrderDate, 0, N'Financial', @SafeDrop, @SafeLoan, @PaidIn, @PaidOut, @Comments, @TerminalID, 0, 0, 0); SELECT SCOPE_IDENTITY()"
        ' The trailing SELECT SCOPE_IDENTITY() makes ExecuteScalar return the new InvoiceID, which
        ' CInt converts below.
        Dim id As Object = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, strSQL, NewTextParameter("@UserID", UserID), New SqlParameter("@OrderDate", OrderDate), New SqlParameter("@SafeDrop", SafeDrop), New SqlParameter("@SafeLoan", SafeLoan), _
            New SqlParameter("@PaidIn", PaidIn), New SqlParameter("@PaidOut", PaidOut), NewTextParameter("@Comments", Comments), NewTextParameter("@TerminalID", My.Settings.RegisterSetupTerminalNumber))
        CloseSqlConn()
        Return CInt(id)
    End Function

    Public Shared Sub UpdateLayawayRemainingAmount(ByVal InvoiceID As String, ByVal RemainingAmount As Double)
        ' Paid is derived in SQL from the same amount: a RemainingAmount of 0 or less sets Paid to
        ' 1, so 0 gives 1 and 5.25 gives 0.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Layaway SET RemainingAmount = @RemainingAmount, Paid = CASE WHEN @RemainingAmount <= 0 THEN 1 ELSE 0 END WHERE InvoiceID = @InvoiceID", New SqlParameter("@RemainingAmount", RemainingAmount), NewTextParameter("@InvoiceID", InvoiceID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The classic register's keys, in key order.
    ''' </summary>
    Public Shared Function GetKeyboardSettings() As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM KeyboardSetup ORDER BY ID").Tables(0)
    End Function

    ''' <summary>
    ''' The Toshiba register's keys, in key order.
    ''' </summary>
    Public Shared Function GetToshibaKeyboardSettings() As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM ToshibaKeyboard ORDER BY ID").Tables(0)
    End Function

    Public Shared Sub UpdateKeyboardButton(ByVal ButtonID As String, ByVal Visible As Integer, ByVal Text As String, ByVal Font As String, ByVal Bold As Integer, ByVal Italic As Integer, ByVal Strikeout As Integer, ByVal Underline As Integer, ByVal Size As String, ByVal TextColor As String, ByVal ButtonColor As String, ByVal ItemUPC As String)
        ' Both keyboards share SaveKey; only the table name passed differs.
        SaveKey("KeyboardSetup", ButtonID, Visible, Text, Font, Bold, Italic, Strikeout, Underline, Size, TextColor, ButtonColor, ItemUPC)
    End Sub

    Public Shared Sub UpdateToshibaKey(ByVal ButtonID As String, ByVal Visible As Integer, ByVal Text As String, ByVal Font As String, ByVal Bold As Integer, ByVal Italic As Integer, ByVal Strikeout As Integer, ByVal Underline As Integer, ByVal Size As String, ByVal TextColor As String, ByVal ButtonColor As String, ByVal ItemUPC As String)
        SaveKey("ToshibaKeyboard", ButtonID, Visible, Text, Font, Bold, Italic, Strikeout, Underline, Size, TextColor, ButtonColor, ItemUPC)
    End Sub

    ''' <summary>
    ''' Updates the key's row in the keyboard table, adding the row when the key has none yet.
    ''' </summary>
    Private Shared Sub SaveKey(ByVal Table As String, ByVal ButtonID As String, ByVal Visible As Integer, ByVal Text As String, ByVal Font As String, ByVal Bold As Integer, ByVal Italic As Integer, ByVal Strikeout As Integer, ByVal Underline As Integer, ByVal Size As String, ByVal TextColor As String, ByVal ButtonColor As String, ByVal ItemUPC As String)
        ' names and values are parallel arrays, where index i of one belongs with index i of the
        ' other. ButtonID is first so Skip(1) below leaves it out of SET and it serves only in the
        ' WHERE.
        Dim names As String() = {"ButtonID", "Visible", "Text", "Font", "Bold", "Italic", "Strikeout", "Underline", "Size", "TextColor", "ButtonColor", "ItemUPC"}
        ' Null strings become "", so those columns receive empty text rather than NULL.
        Dim values As Object() = {If(ButtonID, ""), Visible, If(Text, ""), If(Font, ""), Bold, Italic, Strikeout, Underline, If(Size, ""), If(TextColor, ""), If(ButtonColor, ""), If(ItemUPC, "")}
        ' The table name is joined into the SQL text because a table name cannot be a parameter.
        ' Only the two fixed names from UpdateKeyboardButton and UpdateToshibaKey are passed.
        Dim strSQL As String = "UPDATE " & Table & " SET " & String.Join(", ", names.Skip(1).Select(Function(n) n & " = @" & n)) & " WHERE ButtonID = @ButtonID"
        ' Every column gets a parameter named @ plus its column name. Zero rows changed means the
        ' key has no row yet.
        If SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, names.Select(Function(n, i) New SqlParameter("@" & n, values(i))).ToArray()) = 0 Then
            ' The screens style the keys by row order, so the keys before this one get their empty rows first.
            For k As Integer = 1 To CInt(Val(ButtonID.Substring(ButtonID.LastIndexOf("_"c) + 1))) - 1
                ' The number after the last underscore sets the range, so "cmdTouch_5" runs k from
                ' 1 to 4. A ButtonID without a number gives Val 0 and no loop. IF NOT EXISTS
                ' leaves rows that already exist untouched, and the new ones get only their
                ' ButtonID.
                SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "IF NOT EXISTS (SELECT * FROM " & Table & " WHERE ButtonID = @ButtonID) INSERT INTO " & Table & " (ButtonID) VALUES (@ButtonID)", NewTextParameter("@ButtonID", "cmdTouch_" & k))
            Next
            ' With the earlier keys in place, the full row for this key is inserted using the same
            ' parameters as the UPDATE.
            strSQL = "INSERT INTO " & Table & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n) "@" & n)) & ")"
            SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, names.Select(Function(n, i) New SqlParameter("@" & n, values(i))).ToArray())
        End If
        CloseSqlConn()
    End Sub

End Class
End Namespace
