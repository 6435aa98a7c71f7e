Imports System.Data.SqlClient
Imports System.Management
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlServerCe


Namespace tallebex
Partial Public NotInheritable Class dbConnection


    ''' <summary>
    ''' Returns every PreModifier row. Online, it reads through the shared SqlConn; offline, it
    ''' reads the local SQL Server CE database at SqlCEConnStr. On any exception the message is
    ''' shown and the function ends without a Return, so the caller gets Nothing instead of a table.
    ''' </summary>
    Public Shared Function GetPreMod() As DataTable
        Try

            Dim sql As String = String.Format("SELECT  * FROM PreModifier")
            Dim ds As New DataSet

            If My.Settings.Offline = False Then
                ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql)
            Else
                ' The Using blocks dispose the CE connection, command and adapter even when Fill
                ' throws. Fill opens the closed connection itself and closes it again afterwards.
                Using mySqlConn As New SqlCeConnection(SqlCEConnStr)
                    Using cmd As SqlCeCommand = mySqlConn.CreateCommand()
                        cmd.CommandText = sql
                        Using da As New SqlCeDataAdapter(cmd)
                            da.Fill(ds)
                        End Using
                    End Using
                End Using
            End If

            ' The single SELECT fills one table, so Tables(0) holds all the rows.
            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' The lines of one invoice for the kitchen display. Every row repeats the invoice's header
    ''' fields and the cashier's name, and adds one detail line with its KDS description, monitor
    ''' and category. It only reads the server, even when the register is offline.
    ''' </summary>
    Public Shared Function GetKDSInvoice(ByVal InvoiceNumber As String) As DataTable
        Try

            ' Inventory is first joined to InvoiceDetails, and that pair is then joined to
            ' Invoices. Because every join is INNER, a detail whose ProductID has no Inventory row
            ' is dropped. An invoice whose UserID matches no user returns no rows at all. Ordering
            ' by Guest and then Category keeps each guest's lines together.
            Dim sql As String = String.Format("SELECT     Invoices.InvoiceID, Invoices.TerminalID, Invoices.DailyNumber, Users.Name, Invoices.Notes, InvoiceDetails.InvoiceDetailID,  Inventory.KDSDescription, Inventory.KDSMonitor " & _
                                     ",InvoiceDetails.Qty, Inventory.KDSCategory, Inventory.Category, InvoiceDetails.Guest, Inventory.ItemType FROM Users INNER JOIN  Invoices ON Users.IDNumber = Invoices.UserID INNER JOIN Inventory INNER JOIN InvoiceDetails ON Inventory.UPCCode = InvoiceDetails.ProductID ON Invoices.InvoiceID = InvoiceDetails.OrderID WHERE Invoices.InvoiceID = @InvoiceNumber ORDER BY InvoiceDetails.Guest, Inventory.Category")
            Dim ds As DataSet
            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql, New SqlParameter("@InvoiceNumber", InvoiceNumber))
            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' The day-close totals of completed sales. Held invoices and every Type other than 'Sale' are
    ''' excluded, and Filter narrows the rest further.
    ''' </summary>
    Public Shared Function CloseDayOPOSMain(ByVal Filter As String) As DataTable

        Try

            Dim sql As String = String.Format("SELECT     InvoiceID, OrderDate, OrderTax, OnHold, UserID, Discount, [Return], ReturnAmount, OrderSubTotal, OrderTotal,TaxExempt " & _
                " FROM  Invoices " & _
                " WHERE     (Type = N'Sale') AND (OnHold = 0) AND ?")
            ' Filter is raw SQL that replaces each "?". It is ANDed onto the WHERE clause, so it
            ' must be a complete condition, for example a date range on OrderDate.
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)


            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' This year's total sales from YTD_Sales, matched on Today's year. Unlike the methods around
    ''' it, errors are rethrown to the caller rather than shown.
    ''' </summary>
    Public Shared Function YTDSales() As Double
        Try
            Dim sql As String = String.Format("SELECT    TotalSales from YTD_Sales where Year=" & Today().Year)


            Dim ds As DataSet
            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql)
            If ds.Tables(0).Rows.Count > 0 Then
                Return CDbl(ds.Tables(0).Rows(0)(0))
            Else
                ' In a Double function, Nothing becomes 0, so a year with no row reports 0.
                Return Nothing
            End If


        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' One row per detail line of completed sales, with each line's cost and price totals. For
    ''' example, Qty 3 at UnitPrice 2.50 and Cost 1.00 gives sumPrice 7.50 and sumCost 3.00.
    ''' </summary>
    Public Shared Function CloseDayOPOSGrossSales(ByVal Filter As String) As DataTable

        Try

            Dim sql As String = String.Format("SELECT     Invoices.OnHold, InvoiceDetails.Qty, InvoiceDetails.UnitPrice, Invoices.OrderDate, Invoices.UserID, Invoices.Type, InvoiceDetails.Cost," & _
                                        " sumCost=InvoiceDetails.Qty*InvoiceDetails.Cost, sumPrice=InvoiceDetails.Qty*InvoiceDetails.UnitPrice" & _
                                        " FROM         Invoices INNER JOIN InvoiceDetails ON Invoices.InvoiceID = InvoiceDetails.OrderID" & _
                                        " WHERE (Invoices.Type = N'Sale') AND (Invoices.OnHold = 0) AND ?")
            Dim sql1 = sql.ToString.Replace("?", Filter)

            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)

            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Removed (voided) items that belong to a known cashier. A RemovedItems row whose IDCashier
    ''' matches no user is left out by the join.
    ''' </summary>
    Public Shared Function CloseDayOPOSVoids(ByVal Filter As String) As DataTable

        Try

            ' The cast gives Qty four decimal places, so fractional quantities such as weighed
            ' items keep their precision. subtotal is Qty times Price for each removed line.
            Dim sql As String = String.Format("SELECT     cast (RemovedItems.Qty as decimal(18,4)) as QTY, RemovedItems.Price, RemovedItems.Date AS OrderDate, RemovedItems.IDCashier," &
                                        " subtotal=RemovedItems.Qty*RemovedItems.Price" &
                                        " FROM Users INNER JOIN" &
                                         " RemovedItems ON Users.IDNumber = RemovedItems.IDCashier WHERE  ?")
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)


            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Function
    ''' <summary>
    ''' Cancelled invoices that match Filter.
    ''' </summary>
    Public Shared Function CloseDayOPOSCancel(ByVal Filter As String) As DataTable

        Try

            ' Both "?" are replaced by the same Filter. CountQTY is therefore the number of
            ' matching cancelled invoices, repeated on every row: three matches give three rows,
            ' each with CountQTY 3. When nothing matches, no row comes back, so there is no count
            ' either.
            Dim sql As String = String.Format("SELECT      OrderDateTime AS OrderDate, InvoiceID, OrderTax, OrderTotal, ItemQty, UserID ,(SELECT Count(*) FROM CanceledInvoices WHERE ? ) as CountQTY FROM CanceledInvoices WHERE ?")
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)


            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Function

    Public Shared Function CloseDayOPOSNoSale(ByVal Filter As String) As DataTable

        Try

            ' COUNT(*) always returns exactly one row, holding 0 when no NoSale row matches.
            Dim sql As String = String.Format("SELECT Count(*) as NoSaleCount FROM NoSale Where ?")
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet
            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)


            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Function

    ''' <summary>
    ''' The tender columns of each completed sale. Each row also carries per-tender invoice counts
    ''' that are the same on every row.
    ''' </summary>
    Public Shared Function CloseDayOPOSTender(ByVal Filter As String) As DataTable

        Try

            ' All eleven "?" get the same Filter, so the counts cover the same invoices as the
            ' outer rows. Each count includes an invoice whose amount for that tender is non-zero,
            ' so a sale paid part cash and part credit is counted under both. CountWIC also
            ' requires WIC = 1.
            Dim sql As String = String.Format("SELECT     OrderDate, InvoiceID, Type, Change, Cash, HouseAccount, DebitCard, CreditCard, GiftCard, FoodStamp, [Check], ReturnCash, ReturnCheck, ReturnCredit, ReturnDebit, ReturnFoodStamp, ReturnGiftCard, ReturnHouseAccount, OnHold, WIC, WICAmount, CashBack, EBTCash, UserID, " & _
                                        "(SELECT        Count(*) FROM Invoices WHERE               Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND Invoices.Cash <>0) as CountCash, " &
                                        "(SELECT        Count(*) FROM Invoices WHERE        (Invoices.Type = N'Sale') AND (Invoices.OnHold = 0) AND (Invoices.WIC = 1) AND ? AND  Invoices.WICAmount <>0)as CountWIC," &
                                        " (SELECT        Count(*) FROM Invoices WHERE        Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND  Invoices.CashBack <>0) as CountCashBack," &
                                        " (SELECT        Count(*) FROM Invoices WHERE              Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND Invoices.[Check] <>0) as CountCheck," &
                                        " (SELECT        Count(*) FROM Invoices WHERE               Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND  Invoices.CreditCard <>0) as CountCreditCard," &
                                        " (SELECT        Count(*) FROM Invoices WHERE               Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND Invoices.DebitCard <>0) as CountDebitCard," &
                                        " (SELECT        Count(*) FROM Invoices WHERE              Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND Invoices.FoodStamp <>0) as CountFoodStamp," &
                                        " (SELECT        Count(*) FROM Invoices WHERE               Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND Invoices.EBTCash <>0) as CountEBTCash," &
                                        " (SELECT        Count(*) FROM Invoices WHERE               Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND Invoices.GiftCard <>0) as CountGiftCard," &
                                        " (SELECT        Count(*) FROM Invoices WHERE               Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND ? AND  Invoices.HouseAccount <>0) as CountHouseAccount" &
                                        " FROM            Invoices WHERE (Invoices.Type = N'Sale') AND (Invoices.OnHold = 0) AND ? ")
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)


            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Function

    ''' <summary>
    ''' Departments whose Deposit column equals type, with their names and Deposit value.
    ''' </summary>
    Public Shared Function GetDeptOPOSNonMerchandising(ByVal type As String) As DataTable

        Try

            Dim sql As String = String.Format("SELECT Name, Deposit FROM Department WHERE (Deposit = @Type)")
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql, New SqlParameter("@Type", type))

            Return ds.Tables(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' The name of every department, in the order the server returns them.
    ''' </summary>
    Public Shared Function GetDeptList() As DataTable

        Try

            Dim sql As String = String.Format("SELECT Name FROM Department")
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql)

            Return ds.Tables(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' The IDs of all invoices currently on hold (OnHold = 1).
    ''' </summary>
    Public Shared Function GetOnHold() As DataTable

        Try

            Dim sql As String = String.Format("SELECT InvoiceID FROM Invoices WHERE OnHold = 1")
            Dim ds As DataSet
            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql)

            Return ds.Tables(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' The vouchers of one daily deal sold today, from local midnight up to midnight tomorrow. A
    ''' Nothing name is sent as an empty string.
    ''' </summary>
    Public Shared Function DailyDealSold(ByVal name As String) As DataTable

        Try

            ' Each bound is today's or tomorrow's local date, converted to text with the machine's
            ' culture, followed by a midnight time. The server parses that text, and only the name
            ' goes through a parameter.
            Dim sql As String = String.Format("SELECT     VoucherID, Name, Sold, InvoiceID, After2Only, DateSold FROM DailyDeal WHERE Name = @Name AND DateSold >= '" & CDate(Date.Today) & " 00:00AM' And DateSold < '" & CDate(Date.Today.AddDays(1)) & " 00:00AM'")
            Dim ds As DataSet
            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql, New SqlParameter("@Name", If(name, String.Empty)))

            Return ds.Tables(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' The free meals a customer has taken since the most recent Friday, counting today when today
    ''' is Friday.
    ''' </summary>
    Public Shared Function FreeMealsSold(ByVal CustID As String) As DataTable

        Try

            Dim DateEntered As String
            If Today.DayOfWeek = DayOfWeek.Friday Then
                DateEntered = Now.Date
            ElseIf Today.DayOfWeek = DayOfWeek.Saturday Then
                DateEntered = Now.AddDays(-1).Date
            Else
                ' Weekday counts Sunday as 1 and Saturday as 7, so -1 - Weekday steps back to
                ' Friday. On Sunday it is -1 - 1 = -2 days, and on Thursday it is -1 - 5 = -6
                ' days, the Friday before.
                DateEntered = DateAdd("d", -1 - Weekday(Now), Now).Date
            End If
            ' The window runs from that Friday's midnight up to, but not including, midnight
            ' tomorrow. Sales made today are therefore counted.
            Dim sql = String.Format("SELECT ID, CustID, SoldDate, InvoiceID FROM FreeMealsDetails WHERE (CustID = @CustID) AND SoldDate >= '" & DateEntered & " 00:00AM' And SoldDate < '" & CDate(Date.Today.AddDays(1)) & " 00:00AM'")
            Dim ds As DataSet
            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql, New SqlParameter("@CustID", CustID))

            Return ds.Tables(0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Marks a voucher as sold. It records the invoice, and the sale time comes from the server's
    ''' clock through GETDATE(). Only VoucherID selects the row.
    ''' </summary>
    Public Shared Sub UpdateDailyDeal(ByVal VoucherID As String, ByVal Name As String, ByVal InvoiceID As String)

        Dim strsql = String.Format("UPDATE DailyDeal SET Sold=1, InvoiceID=@InvoiceID, DateSold= GETDATE() WHERE VoucherID = @VoucherID ")

        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@InvoiceID", If(InvoiceID, String.Empty)), New SqlParameter("@VoucherID", If(VoucherID, String.Empty)))

        ' SqlConn is shared by every method of dbConnection. It is closed here if still open, so
        ' the next call finds it closed.
        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If

    End Sub


    ''' <summary>
    ''' One row per sold line with its total and DepartmentID, for completed sales. No grouping
    ''' happens here, so per-department sums are added up from these rows.
    ''' </summary>
    Public Shared Function CloseDayOPOSDept(ByVal Filter As String) As DataTable

        Try

            Dim sql As String = String.Format("SELECT     Invoices.UserID, Invoices.OrderDate, InvoiceDetails.Qty, InvoiceDetails.UnitPrice," & _
                             " InvoiceDetails.Qty * InvoiceDetails.UnitPrice AS total, Inventory.DepartmentID" & _
                             " FROM         Inventory INNER JOIN" & _
                             " InvoiceDetails ON Inventory.UPCCode = InvoiceDetails.ProductID INNER JOIN" & _
                             " Invoices ON InvoiceDetails.OrderID = Invoices.InvoiceID" & _
                             " WHERE (Invoices.Type = N'Sale') AND (Invoices.OnHold = 0) AND ? ")

            Dim sql1 = sql.ToString.Replace("?", Filter)


            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)


            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Function


    ''' <summary>
    ''' Same line totals as CloseDayOPOSDept, but the order date is cast to date. Its time is
    ''' dropped, so all of one day's lines share one InvoiceDate.
    ''' </summary>
    Public Shared Function Saleschart(ByVal Filter As String) As DataTable

        Try
            Dim sql As String = String.Format("SELECT      cast (Invoices.OrderDate as date) As InvoiceDate, InvoiceDetails.Qty, InvoiceDetails.UnitPrice," &
                                     " InvoiceDetails.Qty * InvoiceDetails.UnitPrice AS total, Inventory.DepartmentID" &
                                     " FROM         Inventory INNER JOIN" &
                                     " InvoiceDetails ON Inventory.UPCCode = InvoiceDetails.ProductID INNER JOIN" &
                                     " Invoices ON InvoiceDetails.OrderID = Invoices.InvoiceID" &
                                     " WHERE (Invoices.Type = N'Sale') AND (Invoices.OnHold = 0) AND ? ")
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)

            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' Sums OrderTotal by month number only. March of two different years both add into group 3
    ''' unless Filter keeps the range within one year.
    ''' </summary>
    Public Shared Function SaleschartYear(ByVal Filter As String) As DataTable

        Try

            Dim sql As String = String.Format("SELECT  DatePart(month, Invoices.OrderDate) As InvoiceDate,sum(OrderTotal) as Total" &
                                     " FROM  Invoices" &
                                     " WHERE (Invoices.Type = N'Sale') AND (OnHold = 0) AND ? group by DatePart(month, Invoices.OrderDate)")
            Dim sql1 = sql.ToString.Replace("?", Filter)
            Dim ds As DataSet

            ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql1)

            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try

    End Function

    ''' <summary>
    ''' The lines of one invoice with its totals and tenders, in the shape a receipt reprint needs.
    ''' Each detail row repeats the invoice-level amounts.
    ''' </summary>
    Public Shared Function getOPOSInvoice(ByVal InvoiceNumber As String) As DataTable
        Try

            ' Invoices.FoodStamp is aliased Expr1 so it does not clash with Inventory.FoodStamp in
            ' the same row. Because all joins are INNER, lines whose ProductID has no Inventory
            ' row are dropped.
            Dim sql As String = String.Format("SELECT     InvoiceDetails.ItemDescription, Inventory.Scale, Inventory.FoodStamp, Inventory.Taxed, InvoiceDetails.Qty, InvoiceDetails.UnitPrice, Invoices.Cash, Invoices.CreditCard, Invoices.[Check], Invoices.DebitCard, Invoices.EBTCash, Invoices.FoodStamp AS Expr1, Invoices.GiftCard, Invoices.OrderTax, Invoices.Cashback, " &
                             " Invoices.OrderSubTotal, Invoices.TenderAmount, Invoices.Change, Invoices.InvoiceID, Invoices.HouseAccount, Invoices.OrderTotal" &
                             " FROM Invoices INNER JOIN Users ON Invoices.UserID = Users.IDNumber INNER JOIN InvoiceDetails ON Invoices.InvoiceID = InvoiceDetails.OrderID INNER JOIN" &
                             " Inventory ON InvoiceDetails.ProductID = Inventory.UPCCode" &
                             " WHERE Invoices.InvoiceID = @InvoiceNumber")

            Dim ds As New DataSet

            If My.Settings.Offline = False Then
                ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, sql, New SqlParameter("@InvoiceNumber", InvoiceNumber))
            Else

                ' Offline, the same query runs against the local CE copy, with the invoice number
                ' passed as a CE parameter.
                Using mySqlConn As New SqlCeConnection(SqlCEConnStr)
                    Using cmd As SqlCeCommand = mySqlConn.CreateCommand()
                        cmd.CommandText = sql
                        cmd.Parameters.AddWithValue("@InvoiceNumber", InvoiceNumber)
                        Using da As New SqlCeDataAdapter(cmd)
                            da.Fill(ds)
                        End Using
                    End Using
                End Using
            End If
            Return ds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Function
    ''' <summary>
    ''' Puts an invoice on the kitchen display queue, together with its completed flag, future-order
    ''' flag and time.
    ''' </summary>
    Public Shared Sub InsertKDSInvoice(ByVal InvID As String, ByVal Completed As Integer, ByVal FutOrder As Integer, ByVal OrderTime As Date)

        ' Deleting first keeps at most one KDS row per invoice, so sending it again replaces the
        ' old entry. The two statements run separately: if the insert fails, the old row is
        ' already gone.
        Dim strsql = String.Format("Delete from KDS where InvoiceID=@InvID")
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@InvID", InvID))


        ' VALUES has no column list, so the four values must follow the KDS table's column order.
        ' OrderTime is written as text in the machine's date format.
        strsql = String.Format("INSERT INTO KDS VALUES(@InvID, {0}, {1}, '{2}')", Completed, FutOrder, OrderTime)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@InvID", InvID))

        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If

    End Sub

    ''' <summary>
    ''' Records a free meal under today's date, which is the date that FreeMealsSold's Friday-based
    ''' window counts.
    ''' </summary>
    Public Shared Sub Insertfreemeal(ByVal CustID As String, ByVal InvoiceID As String)

        Dim strsql = String.Format("INSERT INTO FreeMealsDetails VALUES(@CustID, '{0}', @InvoiceID)", Date.Today)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@CustID", CustID), New SqlParameter("@InvoiceID", InvoiceID))

        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If


    End Sub
    ''' <summary>
    ''' Empties the whole KDS queue, whatever its invoices.
    ''' </summary>
    Public Shared Sub DeleteKDS()

        Dim strsql = String.Format("DELETE FROM KDS")
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql)


        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If
    End Sub


    ''' <summary>
    ''' Reads locationinfo with no Try. A failed query throws straight to the caller instead of
    ''' showing a message.
    ''' </summary>
    Public Shared Function CheckConnection() As DataTable

        Dim ds As DataSet

        Dim strsql = String.Format("SELECT * FROM locationinfo")
        ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strsql)


        Return ds.Tables(0)
    End Function
    ''' <summary>
    ''' Writes one cash movement to Bank. VALUES has no column list, so the order is: date, cash
    ''' from bank, cash from cashier, loan amount, loan text, cash to cashier, cashier ID, paid-out
    ''' amount, paid-out recipient.
    ''' </summary>
    Public Shared Sub InsertBankTransaction(ByVal InsertedDate As Date, ByVal Cashfrombank As Double, ByVal cashfromcasheir As Double, ByVal cashloanfromother As Double, ByVal cashloanfromotherDesc As String, ByVal cashtocashier As Double, ByVal cashierid As String, ByVal paidoutamount As Double, ByVal paidoutto As String)

        ' InvariantCulture formats the numbers with a dot as the decimal point, so 12.5 stays 12.5
        ' on any locale. It writes the date as MM/dd/yyyy HH:mm:ss. The three text fields go
        ' through parameters, each with Nothing sent as an empty string.
        Dim strsql As String = String.Format(System.Globalization.CultureInfo.InvariantCulture, "INSERT INTO Bank VALUES('{0}', {1}, {2},{3},@LoanDesc,{4},@CashierID,{5},@PaidOutTo)", InsertedDate, Cashfrombank, cashfromcasheir, cashloanfromother, cashtocashier, paidoutamount)

        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@LoanDesc", If(cashloanfromotherDesc, String.Empty)), New SqlParameter("@CashierID", If(cashierid, String.Empty)), New SqlParameter("@PaidOutTo", If(paidoutto, String.Empty)))

        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If

    End Sub
    ''' <summary>
    ''' Deletes the Bank row with that ID; an ID that matches nothing changes nothing.
    ''' </summary>
    Public Shared Sub DeleteBank(ByVal ID As String)

        Dim strsql = String.Format("DELETE FROM Bank where ID=@ID")
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@ID", ID))


        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Dates is appended straight after the word Date, so it must begin with the comparison itself,
    ''' such as " &gt;= '...'" or " BETWEEN '...' AND '...'".
    ''' </summary>
    Public Shared Function SelectBank(ByVal Dates As String) As DataTable
        Dim ds As DataSet

        Dim strsql = String.Format("SELECT * FROM Bank Where Date" & Dates)
        ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strsql)

        Return ds.Tables(0)

    End Function
    ''' <summary>
    ''' The reconciliation with the highest ID, which is the newest entry. When Bank_Recon is empty,
    ''' the table has no rows.
    ''' </summary>
    Public Shared Function SelectBankRecon() As DataTable
        Dim ds As DataSet

        Dim strsql = String.Format("SELECT * FROM Bank_Recon WHERE ID = (SELECT MAX(ID)  FROM Bank_Recon)")
        ds = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strsql)

        Return ds.Tables(0)

    End Function
    ''' <summary>
    ''' Both amounts and all three dates are written with InvariantCulture, like
    ''' InsertBankTransaction. The values follow the Bank_Recon column order.
    ''' </summary>
    Public Shared Sub InsertBankRecon(ByVal InsertedDate As Date, ByVal StartingCasg As Double, ByVal EndingCash As Double, ByVal ReconStartDate As Date, ByVal ReconEndDate As Date)

        Dim strsql As String = String.Format(System.Globalization.CultureInfo.InvariantCulture, "INSERT INTO Bank_Recon VALUES('{0}', {1}, {2},'{3}','{4}')", InsertedDate, StartingCasg, EndingCash, ReconStartDate, ReconEndDate)

        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql)

        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If
    End Sub

    ''' <summary>
    ''' Adds EndingCash to every Bank_Recon row whose ReconDate equals the given text. A balance of
    ''' 100 with an amount of 25.5 becomes 125.5.
    ''' </summary>
    Public Shared Sub UpdateBankRecon(ByVal ReconDate As String, ByVal EndingCash As Double)


        Dim strsql = String.Format(System.Globalization.CultureInfo.InvariantCulture, "UPDATE Bank_Recon SET EndingCash=EndingCash+{0} WHERE ReconDate = @ReconDate ", EndingCash)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@ReconDate", If(ReconDate, String.Empty)))

        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If

    End Sub
    ''' <summary>
    ''' The mirror of UpdateBankRecon: it subtracts the amount, so 125.5 minus 25.5 brings the
    ''' balance back to 100.
    ''' </summary>
    Public Shared Sub UpdateBankReconTakeaway(ByVal ReconDate As String, ByVal EndingCash As Double)


        Dim strsql = String.Format(System.Globalization.CultureInfo.InvariantCulture, "UPDATE Bank_Recon SET EndingCash=EndingCash-{0} WHERE ReconDate = @ReconDate ", EndingCash)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strsql, New SqlParameter("@ReconDate", If(ReconDate, String.Empty)))

        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If

    End Sub

End Class
End Namespace
