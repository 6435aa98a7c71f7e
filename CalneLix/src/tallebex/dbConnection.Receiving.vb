Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ' Receiving: header rows in Receiving (IDReceived), lines in Receiving_Items. Purchase orders:
    ' header rows in PurchaseOrder (InvoiceID), lines in PurchaseOrderDetails.

    Private Shared Function NewID(ByVal strSQL As String, ParamArray pars As SqlParameter()) As Integer
        ' NewID appends "; SELECT SCOPE_IDENTITY()" to the caller's INSERT, so one batch both
        ' inserts and returns the identity value that INSERT generated in this scope.
        ' ExecuteScalar yields the first column of the first row, which is that identity.
        Dim id As Object = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, strSQL & "; SELECT SCOPE_IDENTITY()", pars)
        CloseSqlConn()
        ' SCOPE_IDENTITY is typed numeric in SQL Server, so CInt converts it to the Integer the
        ' callers return.
        Return CInt(id)
    End Function

    ''' <summary>
    ''' Starts a new receiving record and returns its ID.
    ''' </summary>
    Public Shared Function GetReceivedID() As Integer
        ' The header holds only the server's current date and RecordStatus 0. Vendor, PO, totals
        ' and user are written later by UpdateReceiving, keyed by the ID returned here.
        Return NewID("INSERT INTO Receiving (ReceivedDate, RecordStatus) VALUES (GETDATE(), 0)")
    End Function

    ''' <summary>
    ''' The open receiving record of the vendor's purchase order, started when there is none.
    ''' </summary>
    Public Shared Function GetReceivedIDPO(ByVal VendorID As String, ByVal PONumber As String) As Integer
        ' Looks for a header with this vendor and PO that is still at RecordStatus 0, saved but
        ' not received. Reopening the same PO then resumes that receiving instead of starting a
        ' second one.
        Dim dt As DataTable = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT IDReceived FROM Receiving WHERE VendorID = @VendorID AND PO = @PONumber AND RecordStatus = 0", NewTextParameter("@VendorID", VendorID), NewTextParameter("@PONumber", PONumber)).Tables(0)
        ' When several open headers match, only the first returned row is used. The query has no
        ' ORDER BY, so which one comes first is not fixed.
        If dt.Rows.Count > 0 Then Return CInt(dt.Rows(0)(0))
        ' With no open header, a new one is inserted carrying the vendor and PO. The next call
        ' with the same pair then finds it through the SELECT above, as long as it is still at
        ' status 0.
        Return NewID("INSERT INTO Receiving (ReceivedDate, VendorID, PO, RecordStatus) VALUES (GETDATE(), @VendorID, @PONumber, 0)", NewTextParameter("@VendorID", VendorID), NewTextParameter("@PONumber", PONumber))
    End Function

    ''' <summary>
    ''' The lines of a purchase order.
    ''' </summary>
    Public Shared Function GetPoItems(ByVal OrderID As String) As DataTable
        ' SELECT * returns every column of the matching lines, including those POItem writes,
        ' ordered by InvoiceDetailID. An unknown OrderID gives an empty table.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM PurchaseOrderDetails WHERE OrderID = @OrderID ORDER BY InvoiceDetailID", NewTextParameter("@OrderID", OrderID)).Tables(0)
    End Function

    ''' <summary>
    ''' A received line; OldQty is the stock on hand before it.
    ''' </summary>
    Public Shared Sub SaveReceivedItem(ByVal IDReceived As String, ByVal PLU As String, ByVal Qty As Double, ByVal Price As Double, ByVal Cost As Double, ByVal Cost2 As Double, ByVal AvgCost As Double, ByVal OldQty As Double)
        ' Each call adds one line row, tied to its header by IDReceived. OldQty is stored next to
        ' the received quantity, so the stock level before this line is kept with it.
        Dim strSQL As String = "INSERT INTO Receiving_Items (IDReceived, PLU, QTY, Price, Cost, Cost2, AvgCost, OldQty) VALUES (@IDReceived, @PLU, @QTY, @Price, @Cost, @Cost2, @AvgCost, @OldQty)"
        ' IDReceived and PLU go through NewTextParameter. The numbers use plain SqlParameter,
        ' whose SQL type is inferred from the Double value.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@IDReceived", IDReceived), NewTextParameter("@PLU", PLU), New SqlParameter("@QTY", Qty), New SqlParameter("@Price", Price), _
            New SqlParameter("@Cost", Cost), New SqlParameter("@Cost2", Cost2), New SqlParameter("@AvgCost", AvgCost), New SqlParameter("@OldQty", OldQty))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteReceivedItemByItemIDReceived(ByVal ItemIDReceived As String)
        ' Removes one line by its own key. The header and the other lines of that receiving are
        ' untouched.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM Receiving_Items WHERE ItemIDReceived = @ID", NewTextParameter("@ID", ItemIDReceived))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteReceivedItemsByIDReceived(ByVal IDReceived As String)
        ' Removes every line of one receiving but leaves the header row. Pair it with
        ' DeleteReceivingByIDReceived to remove a receiving completely.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM Receiving_Items WHERE IDReceived = @ID", NewTextParameter("@ID", IDReceived))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteReceivingByIDReceived(ByVal IDReceived As String)
        ' Deletes only the header row. Lines in Receiving_Items are removed by
        ' DeleteReceivedItemsByIDReceived, not here.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM Receiving WHERE IDReceived = @ID", NewTextParameter("@ID", IDReceived))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Writes the receiving header; RecordStatus 1 = received into stock, 0 = saved only.
    ''' </summary>
    Public Shared Sub UpdateReceiving(ByVal IDReceived As String, ByVal DateReceived As DateTime, ByVal PONumber As String, ByVal RecordStatus As Integer, ByVal Qty As String, ByVal Price As Double, ByVal Cost As Double, ByVal Cost2 As Double, ByVal UserID As String, ByVal VendorName As String, ByVal BOL As String, ByVal Carrier As String, ByVal BOLDate As String)
        ' VendorID is not taken from the caller; it is looked up from the vendor name. MIN picks
        ' the lowest VendorID when several vendors share the name, and a name with no match sets
        ' VendorID to NULL. ItemQty receives @QTY and Total receives @Price.
        Dim strSQL As String = "UPDATE Receiving SET ReceivedDate = @DateReceived, PO = @PONumber, RecordStatus = @RecordStatus, ItemQty = @QTY, Total = @Price, Cost = @Cost, Cost2 = @Cost2, UserID = @UserID, VendorName = @VendorName, VendorID = (SELECT MIN(VendorID) FROM Vendors WHERE Name = @VendorName), BOL = @BOL, Carrier = @Carrier, BOLDate = @BOLDate WHERE IDReceived = @IDReceived"
        ' Qty arrives as text and Val turns it into a Double. Val reads leading digits after
        ' dropping blanks, so "12 cases" gives 12 and "abc" gives 0.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, New SqlParameter("@DateReceived", DateReceived), NewTextParameter("@PONumber", PONumber), New SqlParameter("@RecordStatus", RecordStatus), New SqlParameter("@QTY", Val(Qty)), _
            New SqlParameter("@Price", Price), New SqlParameter("@Cost", Cost), New SqlParameter("@Cost2", Cost2), NewTextParameter("@UserID", UserID), NewTextParameter("@VendorName", VendorName), NewTextParameter("@BOL", BOL), _
            NewTextParameter("@Carrier", Carrier), NewTextParameter("@BOLDate", BOLDate), NewTextParameter("@IDReceived", IDReceived))
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdatePOReceived(ByVal OrderID As String)
        ' Sets the Received flag that GetPOID starts at 0. The header is matched on InvoiceID.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE PurchaseOrder SET Received = 1 WHERE InvoiceID = @OrderID", NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The UPC of the item with this vendor order item number, or an empty string.
    ''' </summary>
    Public Shared Function GetUPCfromOrderITem(ByVal OrderItemNumber As String) As String
        ' When several items share the order item number, only the first row's UPC is used. A NULL
        ' UPCCode also becomes an empty string, because DBNull.ToString returns "".
        Dim dt As DataTable = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT UPCCode FROM Inventory WHERE OrderItemNumber = @OrderItemNumber", NewTextParameter("@OrderItemNumber", OrderItemNumber)).Tables(0)
        If dt.Rows.Count > 0 Then Return dt.Rows(0)(0).ToString
        Return String.Empty
    End Function

    ''' <summary>
    ''' The item with this vendor order item number.
    ''' </summary>
    Public Shared Function GetInventoryOrderItemDetails(ByVal OrderItemNumber As String) As DataTable
        ' Returns every matching item; the table is empty when none match.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM Inventory WHERE OrderItemNumber = @OrderItemNumber", NewTextParameter("@OrderItemNumber", OrderItemNumber)).Tables(0)
    End Function

    ''' <summary>
    ''' Starts a purchase order to the vendor and returns its ID.
    ''' </summary>
    Public Shared Function GetPOID(ByVal VendorID As String) As Integer
        ' The user comes from My.Settings.RegisterSetup_LastUserID as it stands when this runs,
        ' not from a parameter. Received starts at 0 until UpdatePOReceived sets it.
        Return NewID("INSERT INTO PurchaseOrder (VendorID, OrderDate, UserID, Received) VALUES (@VendorID, GETDATE(), @UserID, 0)", NewTextParameter("@VendorID", VendorID), NewTextParameter("@UserID", My.Settings.RegisterSetup_LastUserID))
    End Function

    Public Shared Sub POItem(ByVal OrderID As String, ByVal ProductID As String, ByVal Qty As Double, ByVal UnitPrice As Double, ByVal Cost As Double, ByVal Tax As Double, ByVal ItemDescription As String, ByVal AvgCost As Double)
        ' Adds a line to order OrderID. AvgCost is written only here, since UpdatePOItem leaves it
        ' unchanged.
        Dim strSQL As String = "INSERT INTO PurchaseOrderDetails (OrderID, ProductID, Qty, UnitPrice, Cost, Tax, ItemDescription, AvgCost) VALUES (@OrderID, @ProductID, @Qty, @UnitPrice, @Cost, @Tax, @ItemDescription, @AvgCost)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@OrderID", OrderID), NewTextParameter("@ProductID", ProductID), New SqlParameter("@Qty", Qty), New SqlParameter("@UnitPrice", UnitPrice), _
            New SqlParameter("@Cost", Cost), New SqlParameter("@Tax", Tax), NewTextParameter("@ItemDescription", ItemDescription), New SqlParameter("@AvgCost", AvgCost))
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdatePOItem(ByVal InvoiceDetailID As String, ByVal OrderID As String, ByVal ProductID As String, ByVal Qty As Double, ByVal UnitPrice As Double, ByVal Cost As Double, ByVal Tax As Double, ByVal ItemDescription As String)
        ' Matching on both InvoiceDetailID and OrderID means a detail ID that belongs to another
        ' order updates nothing.
        Dim strSQL As String = "UPDATE PurchaseOrderDetails SET ProductID = @ProductID, Qty = @Qty, UnitPrice = @UnitPrice, Cost = @Cost, Tax = @Tax, ItemDescription = @ItemDescription WHERE InvoiceDetailID = @InvoiceDetailID AND OrderID = @OrderID"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@ProductID", ProductID), New SqlParameter("@Qty", Qty), New SqlParameter("@UnitPrice", UnitPrice), New SqlParameter("@Cost", Cost), _
            New SqlParameter("@Tax", Tax), NewTextParameter("@ItemDescription", ItemDescription), NewTextParameter("@InvoiceDetailID", InvoiceDetailID), NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Writes the purchase order's totals when it is saved.
    ''' </summary>
    Public Shared Sub UpdatePO(ByVal OrderID As String, ByVal UserID As String, ByVal OrderDate As DateTime, ByVal SubTotal As Double, ByVal Tax As Double, ByVal Total As Double, ByVal VendorID As String, ByVal ItemQty As Double, ByVal Comments As String, ByVal PONumber As String)
        ' The header row is found by InvoiceID. The Received flag is not touched here.
        Dim strSQL As String = "UPDATE PurchaseOrder SET UserID = @UserID, OrderDate = @OrderDate, OrderSubTotal = @SubTotal, OrderTax = @Tax, OrderTotal = @Total, VendorID = @VendorID, ItemQty = @ItemQty, Comments = @Comments, PO = @PONumber WHERE InvoiceID = @OrderID"
        ' The party's placeholder name is passed in as "@VendorID" to match the statement above.
        ' OrderParameters supplies the other placeholders under the names this SQL uses.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, OrderParameters(OrderID, UserID, OrderDate, SubTotal, Tax, Total, "@VendorID", VendorID, ItemQty, Comments, PONumber))
        CloseSqlConn()
    End Sub

    Private Shared Function OrderParameters(ByVal OrderID As String, ByVal UserID As String, ByVal OrderDate As DateTime, ByVal SubTotal As Double, ByVal Tax As Double, ByVal Total As Double, ByVal PartyName As String, ByVal Party As String, ByVal ItemQty As Double, ByVal Comments As String, ByVal PONumber As String) As SqlParameter()
        ' Any statement using this array must name exactly @UserID, @OrderDate, @SubTotal, @Tax,
        ' @Total, @ItemQty, @Comments, @PONumber and @OrderID, plus whatever PartyName the caller
        ' chose.
        Return {NewTextParameter("@UserID", UserID), New SqlParameter("@OrderDate", OrderDate), New SqlParameter("@SubTotal", SubTotal), New SqlParameter("@Tax", Tax), New SqlParameter("@Total", Total), _
                NewTextParameter(PartyName, Party), New SqlParameter("@ItemQty", ItemQty), NewTextParameter("@Comments", Comments), NewTextParameter("@PONumber", PONumber), NewTextParameter("@OrderID", OrderID)}
    End Function

    Public Shared Sub DeletePurchaseOrderItem(ByVal InvoiceDetailID As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM PurchaseOrderDetails WHERE InvoiceDetailID = @ID", NewTextParameter("@ID", InvoiceDetailID))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeletePurchaseOrderItemsbyOrderID(ByVal OrderID As String)
        ' Removes every line of the order but leaves its PurchaseOrder header.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM PurchaseOrderDetails WHERE OrderID = @OrderID", NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeletePurchaseOrderbyOrderID(ByVal OrderID As String)
        ' Deletes only the header; DeletePurchaseOrderItemsbyOrderID removes the lines.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM PurchaseOrder WHERE InvoiceID = @OrderID", NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

End Class
End Namespace
