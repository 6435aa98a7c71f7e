Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ' Work orders: header rows in WorkOrder (InvoiceID), lines in WorkOrderDetails. Service desk:
    ' tickets in ServiceDept, diagnoses in ServiceDeptDiagnostic.

    ''' <summary>
    ''' Starts a work order for the customer and returns its ID.
    ''' </summary>
    Public Shared Function GetWorkOrderID(ByVal CustomerID As String) As Integer
        ' OrderDate comes from GETDATE(), so it is the database server's clock. The user and
        ' terminal come from My.Settings, which the register setup must have filled before a work
        ' order is started.
        Return NewID("INSERT INTO WorkOrder (UserID, OrderDate, CustomerID, TerminalID) VALUES (@UserID, GETDATE(), @CustomerID, @TerminalID)", _
            NewTextParameter("@UserID", My.Settings.RegisterSetup_LastUserID), NewTextParameter("@CustomerID", CustomerID), NewTextParameter("@TerminalID", My.Settings.RegisterSetupTerminalNumber))
    End Function

    ''' <summary>
    ''' Adds one line to a work order. DepartmentID is not passed in but looked up from Inventory by
    ''' the product code. If several inventory rows share that code, the smallest DepartmentID is
    ''' used, so departments "A" and "B" give "A". If no row matches, the subquery yields NULL.
    ''' </summary>
    Public Shared Sub SaveWorkOrderItem(ByVal OrderID As String, ByVal ProductID As String, ByVal Qty As Double, ByVal UnitPrice As Double, ByVal Cost As Double, ByVal Tax As Double, ByVal ItemDescription As String)
        Dim strSQL As String = "INSERT INTO WorkOrderDetails (OrderID, ProductID, Qty, UnitPrice, Cost, Tax, ItemDescription, DepartmentID) VALUES (@OrderID, @ProductID, @Qty, @UnitPrice, @Cost, @Tax, @ItemDescription, (SELECT MIN(DepartmentID) FROM Inventory WHERE UPCCode = @ProductID))"
        ' The numeric values are passed as SqlParameter objects built from Doubles. The codes and
        ' description go through NewTextParameter.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@OrderID", OrderID), NewTextParameter("@ProductID", ProductID), New SqlParameter("@Qty", Qty), New SqlParameter("@UnitPrice", UnitPrice), _
            New SqlParameter("@Cost", Cost), New SqlParameter("@Tax", Tax), NewTextParameter("@ItemDescription", ItemDescription))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Edits one existing line in place. DepartmentID is not in the SET list, so it keeps the value
    ''' looked up when the line was inserted, even if ProductID changes.
    ''' </summary>
    Public Shared Sub UpdateWOItem(ByVal InvoiceDetailID As String, ByVal OrderID As String, ByVal ProductID As String, ByVal Qty As Double, ByVal UnitPrice As Double, ByVal Cost As Double, ByVal Tax As Double, ByVal ItemDescription As String)
        ' The WHERE clause needs both the line ID and the order ID to match, so a line ID
        ' belonging to another order updates nothing.
        Dim strSQL As String = "UPDATE WorkOrderDetails SET ProductID = @ProductID, Qty = @Qty, UnitPrice = @UnitPrice, Cost = @Cost, Tax = @Tax, ItemDescription = @ItemDescription WHERE InvoiceDetailID = @InvoiceDetailID AND OrderID = @OrderID"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@ProductID", ProductID), New SqlParameter("@Qty", Qty), New SqlParameter("@UnitPrice", UnitPrice), New SqlParameter("@Cost", Cost), _
            New SqlParameter("@Tax", Tax), NewTextParameter("@ItemDescription", ItemDescription), NewTextParameter("@InvoiceDetailID", InvoiceDetailID), NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteWorkOrderItem(ByVal InvoiceDetailID As String)
        ' Only the line ID is matched here, with no order check like the one in UpdateWOItem.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM WorkOrderDetails WHERE InvoiceDetailID = @ID", NewTextParameter("@ID", InvoiceDetailID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Writes the work order's totals when it is saved.
    ''' </summary>
    Public Shared Sub UpdateWorkOrder(ByVal OrderID As String, ByVal UserID As String, ByVal OrderDate As DateTime, ByVal SubTotal As Double, ByVal Tax As Double, ByVal Total As Double, ByVal CustomerID As String, ByVal ItemQty As Double, ByVal Comments As String, ByVal PONumber As String)
        ' OrderDate is overwritten with the caller's value, replacing the GETDATE() time set when
        ' the order was created. The order's key column is InvoiceID.
        Dim strSQL As String = "UPDATE WorkOrder SET UserID = @UserID, OrderDate = @OrderDate, OrderSubTotal = @SubTotal, OrderTax = @Tax, OrderTotal = @Total, CustomerID = @CustomerID, ItemQty = @ItemQty, Comments = @Comments, PO = @PONumber WHERE InvoiceID = @OrderID"
        ' The parameter names produced for this call must match those in strSQL, including
        ' "@CustomerID", which is passed in by name.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, OrderParameters(OrderID, UserID, OrderDate, SubTotal, Tax, Total, "@CustomerID", CustomerID, ItemQty, Comments, PONumber))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Removing a whole order takes this call and DeleteWorkOrderbyOrderID. They run as separate
    ''' statements, and nothing here joins them in one transaction.
    ''' </summary>
    Public Shared Sub DeleteWorkOrderItemsbyOrderID(ByVal OrderID As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM WorkOrderDetails WHERE OrderID = @OrderID", NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteWorkOrderbyOrderID(ByVal OrderID As String)
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM WorkOrder WHERE InvoiceID = @OrderID", NewTextParameter("@OrderID", OrderID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' DiagDate is the caller's value rather than server time, unlike the GETDATE() used for new
    ''' work orders.
    ''' </summary>
    Public Shared Sub SaveServiceDigonstics(ByVal ServiceID As String, ByVal DiagCode As String, ByVal Other As String, ByVal DiagDate As DateTime, ByVal UserID As String)
        Dim strSQL As String = "INSERT INTO ServiceDeptDiagnostic (ServiceID, DiagCode, Other, DateTime, UserID) VALUES (@ServiceID, @DiagCode, @Other, @DateTime, @UserID)"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@ServiceID", ServiceID), NewTextParameter("@DiagCode", DiagCode), NewTextParameter("@Other", Other), New SqlParameter("@DateTime", DiagDate), NewTextParameter("@UserID", UserID))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteDiag(ByVal ID As String)
        ' The row is matched by the diagnostic's own ID, not by ServiceID.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM ServiceDeptDiagnostic WHERE ID = @ID", NewTextParameter("@ID", ID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Marks the service ticket completed.
    ''' </summary>
    Public Shared Sub UpdateSO(ByVal ID As String)
        ' The return value of ExecuteNonQuery is ignored, so an ID that matches no ticket changes
        ' nothing and raises no error.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE ServiceDept SET Completed = 1 WHERE ID = @ID", NewTextParameter("@ID", ID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Puts a completed service ticket back to pending.
    ''' </summary>
    Public Shared Sub UpdateSOPending(ByVal ID As String)
        ' This only resets the Completed flag to 0, the reverse of UpdateSO. Other ticket fields
        ' are left as they are.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE ServiceDept SET Completed = 0 WHERE ID = @ID", NewTextParameter("@ID", ID))
        CloseSqlConn()
    End Sub

End Class
End Namespace
