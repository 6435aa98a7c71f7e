Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ' D and H distributor: its item list file is loaded into DandHItemList (matched to Inventory by
    ' OrderItemNumber = ItemNumber), and order lines are kept in DandHOrder.

    Public Shared Sub DeleteAllFromDandHItemList()
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM DandHItemList")
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' One record of the item list file. Its fields in file order: item number, UPC code,
    ''' description, quantity on hand, unit cost; later fields are not kept.
    ''' </summary>
    Public Shared Sub ImportFileToDandHItemList(ByVal Fields As String())
        Dim f As String() = If(Fields, New String() {}).Concat(Enumerable.Repeat(String.Empty, 5)).Take(5).Select(Function(s) s.Trim).ToArray()
        Dim strSQL As String = "INSERT INTO DandHItemList (ItemNumber, UPCCode, Description, QuantityonHand, UnitCost) VALUES (@ItemNumber, @UPCCode, @Description, @QuantityonHand, @UnitCost)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@ItemNumber", f(0)), NewTextParameter("@UPCCode", f(1)), NewTextParameter("@Description", f(2)), New SqlParameter("@QuantityonHand", Val(f(3))), New SqlParameter("@UnitCost", Val(f(4))))
        CloseSqlConn()
    End Sub

    Private Const DandHCost As String = "UPDATE Inventory SET Cost = (SELECT MAX(UnitCost) FROM DandHItemList WHERE DandHItemList.ItemNumber = Inventory.OrderItemNumber) WHERE OrderItemNumber IN (SELECT ItemNumber FROM DandHItemList)"

    ''' <summary>
    ''' Gives every item on the distributor's list its cost from the list.
    ''' </summary>
    Public Shared Sub UpdateInventoryFromDandHItemList()
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, DandHCost)
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdateInventoryFromDandHItemListbyUPC(ByVal UPCCode As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, DandHCost & " AND UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Ties the item to the distributor's item number.
    ''' </summary>
    Public Shared Sub UpdateInventory(ByVal UPCCode As String, ByVal ItemNumber As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Inventory SET OrderItemNumber = @ItemNumber WHERE UPCCode = @UPCCode", NewTextParameter("@ItemNumber", ItemNumber), NewTextParameter("@UPCCode", UPCCode))
        CloseSqlConn()
    End Sub

    Public Shared Function GetDandHOrderItemDetail(ByVal ItemNumber As String) As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM DandHItemList WHERE ItemNumber = @ItemNumber", NewTextParameter("@ItemNumber", ItemNumber)).Tables(0)
    End Function

    ''' <summary>
    ''' One ordered line; the item of that distributor number gives its UPC and description, by which the received order is applied.
    ''' </summary>
    Public Shared Sub AddItemToDandHOrder(ByVal OrderID As String, ByVal OrderItemID As String, ByVal Qty As Double, ByVal NewCost As Double, ByVal CurrentCost As Double, ByVal CurrentPrice As Double, ByVal NewPrice As Double)
        Dim strSQL As String = "INSERT INTO DandHOrder (OrderID, OrderItemID, UPCCode, ItemDescription, Qty, Cost, OldCost, CurrentPrice, NewPrice) VALUES (@OrderID, @OrderItemID, " & _
            "(SELECT MAX(UPCCode) FROM Inventory WHERE OrderItemNumber = @OrderItemID), (SELECT MAX(ItemDescription) FROM Inventory WHERE OrderItemNumber = @OrderItemID), @Qty, @NewCost, @CurrentCost, @CurrentPrice, @NewPrice)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@OrderID", OrderID), NewTextParameter("@OrderItemID", OrderItemID), New SqlParameter("@Qty", Qty), New SqlParameter("@NewCost", NewCost), _
            New SqlParameter("@CurrentCost", CurrentCost), New SqlParameter("@CurrentPrice", CurrentPrice), New SqlParameter("@NewPrice", NewPrice))
        CloseSqlConn()
    End Sub

    Public Shared Sub UpdateDandHOrderPrice(ByVal OrderID As String, ByVal OrderItemID As String, ByVal NewPrice As Double)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE DandHOrder SET NewPrice = @NewPrice WHERE OrderID = @OrderID AND OrderItemID = @OrderItemID", New SqlParameter("@NewPrice", NewPrice), NewTextParameter("@OrderID", OrderID), NewTextParameter("@OrderItemID", OrderItemID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Received distributor goods: the new price, and Qty added to stock.
    ''' </summary>
    Public Shared Sub UpdatPriceAndOnHand(ByVal UPCCode As String, ByVal Price As Double, ByVal Qty As Double)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Inventory SET Price = @Price, OnHand = ISNULL(OnHand, 0) + @Qty WHERE UPCCode = @UPCCode", New SqlParameter("@Price", Price), New SqlParameter("@Qty", Qty), NewTextParameter("@UPCCode", UPCCode))
        CloseSqlConn()
    End Sub

    Private Const DandHInventory As String = "SELECT Inventory.UPCCode, Inventory.OrderItemNumber, Inventory.ItemDescription, Inventory.Cost, Inventory.OnHand, Inventory.MinimumQty, Inventory.Price, " & _
        "(SELECT SUM(InvoiceDetails.Qty) FROM InvoiceDetails INNER JOIN Invoices ON InvoiceDetails.OrderID = Invoices.InvoiceID WHERE InvoiceDetails.ProductID = Inventory.UPCCode AND Invoices.Type = N'Sale' AND Invoices.OrderDate >= @Start AND Invoices.OrderDate < @End) AS QTY_Sold, " & _
        "DandHItemList.QuantityonHand AS AvailableQty, DandHItemList.UnitCost AS NewCost FROM Inventory INNER JOIN DandHItemList ON Inventory.OrderItemNumber = DandHItemList.ItemNumber"

    ''' <summary>
    ''' The date at the start of the caller's text (it passes "date 00:00AM' " and the like).
    ''' </summary>
    Private Shared Function LeadingDate(ByVal Text As String) As DateTime
        Return CDate(If(Text, String.Empty).Trim.Split(" "c)(0)).Date
    End Function

    ''' <summary>
    ''' The distributor's items with their sales from StartDate through EndDate.
    ''' </summary>
    Public Shared Function GetInventoryData(ByVal StartDate As String, ByVal EndDate As String) As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, DandHInventory & " ORDER BY Inventory.ItemDescription", New SqlParameter("@Start", LeadingDate(StartDate)), New SqlParameter("@End", LeadingDate(EndDate).AddDays(1))).Tables(0)
    End Function

    ''' <summary>
    ''' One distributor item, with its sales of the last 30 days.
    ''' </summary>
    Public Shared Function GetInventoryDataByUPCCode(ByVal UPCCode As String) As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, DandHInventory & " WHERE Inventory.UPCCode = @UPCCode", New SqlParameter("@Start", Today.AddDays(-30)), New SqlParameter("@End", Today.AddDays(1)), NewTextParameter("@UPCCode", UPCCode)).Tables(0)
    End Function

End Class
End Namespace
