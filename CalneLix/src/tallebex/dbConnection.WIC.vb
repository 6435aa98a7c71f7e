Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' The store's own record (LocationInfo): vendor ID, address, contact and WIC login.
    ''' </summary>
    Public Shared Function GetHID() As DataTable
        ' Returns every LocationInfo row unfiltered; if the store record is missing, the table is
        ' empty rather than an error.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM LocationInfo").Tables(0)
    End Function

    ''' <summary>
    ''' The items reported to the MSA (tobacco) program.
    ''' </summary>
    Public Shared Function GetBID() As DataTable
        ' Only inventory rows flagged MSA = 1 are returned, sorted by UPCCode.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM Inventory WHERE MSA = 1 ORDER BY UPCCode").Tables(0)
    End Function

    ''' <summary>
    ''' The customers reported to the MSA program.
    ''' </summary>
    Public Shared Function GetCustomers() As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM Customers WHERE MSA = 1 ORDER BY CustomerID").Tables(0)
    End Function

    ''' <summary>
    ''' Sales lines of MSA items to customers from StartDate through EndDate.
    ''' </summary>
    Public Shared Function GetPUR(ByVal StartDate As String, ByVal EndDate As String) As DataTable
        ' The inner joins keep only detail lines whose ProductID matches an Inventory UPCCode
        ' flagged MSA. Lines with no inventory row are dropped. Only sale invoices that are not on
        ' hold count.
        Dim strSQL As String = "SELECT Invoices.CustomerID, Invoices.InvoiceID, Invoices.OrderDate, InvoiceDetails.ProductID AS UPCCode, InvoiceDetails.Qty, InvoiceDetails.UnitPrice " & _
            "FROM Invoices INNER JOIN InvoiceDetails ON Invoices.InvoiceID = InvoiceDetails.OrderID INNER JOIN Inventory ON InvoiceDetails.ProductID = Inventory.UPCCode " & _
            "WHERE Inventory.MSA = 1 AND Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND Invoices.OrderDate >= @Start AND Invoices.OrderDate < @End"
        ' The range runs from StartDate at midnight up to, but not including, midnight after
        ' EndDate, so the whole end day is counted. For example, a sale at 23:59 on EndDate is
        ' kept, while one at 00:00 the next day is not. CDate throws if either text cannot be read
        ' as a date.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, New SqlParameter("@Start", CDate(StartDate).Date), New SqlParameter("@End", CDate(EndDate).Date.AddDays(1))).Tables(0)
    End Function

    Public Shared Function GetWICPriceGroup(ByVal FoodItemNbr As String) As DataTable
        ' FoodItemNbr is matched exactly as a text parameter, and every WICPriceGroup row for that
        ' number is returned, one per peer group when several exist.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM WICPriceGroup WHERE FoodItemNbr = @FoodItemNbr", NewTextParameter("@FoodItemNbr", FoodItemNbr)).Tables(0)
    End Function

    Public Shared Sub DeleteFromWICPriceGroup()
        ' Clears every row of WICPriceGroup, so the table holds nothing until rows are inserted
        ' again with InsertToWICPriceGroup.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM WICPriceGroup")
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' One row of the imported price list, in the column order of WICPriceGroup.
    ''' </summary>
    Public Shared Sub InsertToWICPriceGroup(ByVal PeerGroup As String, ByVal FoodItemNbr As Integer, ByVal CurMARDate As DateTime, ByVal CurMAR As Double, ByVal FutMARDate As String, ByVal FutMAR As Double, ByVal AllowSplitTender As Integer)
        ' CurMARDate arrives as a DateTime already; FutMARDate arrives as text and may be blank.
        Dim strSQL As String = "INSERT INTO WICPriceGroup (PeerGroup, FoodItemNbr, CurMARDate, CurMAR, FutMARDate, FutMAR, AllowSplitTender) VALUES (@PeerGroup, @FoodItemNbr, @CurMARDate, @CurMAR, @FutMARDate, @FutMAR, @AllowSplitTender)"
        Dim futDate As DateTime
        ' When FutMARDate cannot be parsed, including when it is empty, the row is still inserted
        ' with a NULL future date instead of failing.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@PeerGroup", PeerGroup), New SqlParameter("@FoodItemNbr", FoodItemNbr), New SqlParameter("@CurMARDate", CurMARDate), New SqlParameter("@CurMAR", CurMAR), _
            New SqlParameter("@FutMARDate", If(DateTime.TryParse(FutMARDate, futDate), CObj(futDate), DBNull.Value)), New SqlParameter("@FutMAR", FutMAR), New SqlParameter("@AllowSplitTender", AllowSplitTender))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The WIC check serial numbers taken from StartDate through EndDate.
    ''' </summary>
    Public Shared Function GetWICSerials(ByVal StartDate As String, ByVal EndDate As String) As DataTable
        ' The WicSerial <> '' test drops blank serials, and rows with a NULL serial fail the
        ' comparison too. The date range works as in GetPUR.
        Dim strSQL As String = "SELECT WicSerial AS Serial FROM Invoices WHERE WIC = 1 AND WicSerial <> '' AND OrderDate >= @Start AND OrderDate < @End"
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, New SqlParameter("@Start", CDate(StartDate).Date), New SqlParameter("@End", CDate(EndDate).Date.AddDays(1))).Tables(0)
    End Function

    Public Shared Function GetWICSerialFTP(ByVal SerialNumber As String) As DataTable
        ' An empty table means the serial number has no row in WICFTP.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM WICFTP WHERE SerialNumber = @SerialNumber", NewTextParameter("@SerialNumber", SerialNumber)).Tables(0)
    End Function

    ''' <summary>
    ''' Queues a WIC check serial number for upload.
    ''' </summary>
    Public Shared Sub InsertToWICFTP(ByVal SerialNumber As String)
        ' Each queued row starts unsent (Sent = 0) and is stamped with the database server's clock
        ' through GETDATE().
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "INSERT INTO WICFTP (SerialNumber, DateAdded, Sent) VALUES (@SerialNumber, GETDATE(), 0)", NewTextParameter("@SerialNumber", SerialNumber))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteFromWICFTP(ByVal Id As Integer)
        ' Removes a single row by its Id, not by serial number.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM WICFTP WHERE Id = @Id", New SqlParameter("@Id", Id))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Marks the serial number uploaded.
    ''' </summary>
    Public Shared Sub UpdateWICFTP(ByVal Id As Integer)
        ' Only the row with this Id is flagged; other rows with the same serial keep their Sent
        ' value.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE WICFTP SET Sent = 1 WHERE Id = @Id", New SqlParameter("@Id", Id))
        CloseSqlConn()
    End Sub

End Class
End Namespace
