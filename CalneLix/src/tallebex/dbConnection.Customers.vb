Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' Adds a customer from the service desk (the phone number doubles as customer number) and
    ''' returns the new CustomerID.
    ''' </summary>
    Public Shared Function AddCustomer(ByVal Phone As String, ByVal CompanyName As String, ByVal FirstName As String, ByVal LastName As String, ByVal Address As String, ByVal Zip As String, ByVal City As String, ByVal State As String) As Integer
        ' The phone number fills both CustomerNumber and Phone, and one address fills both the
        ' billing and shipping fields; the batch ends with SELECT SCOPE_IDENTITY() so the scalar
        ' read back is the new row's identity.
        Dim strSQL As String = "INSERT INTO Customers (CustomerNumber, CompanyName, FirstName, LastName, Phone, StreetBill, ZipCodeBill, CityBill, StateBill, StreetShip, ZipCodeShip, CityShip, StateShip, CustomerBalance, PointsEarned, PriceLevel) " & _
            "VALUES (@Phone, @CompanyName, @FirstName, @LastName, @Phone, @Address, @Zip, @City, @State, @Address, @Zip, @City, @State, 0, 0, '1'); SELECT SCOPE_IDENTITY()"
        ' The INSERT gives no result set, so the scalar is the SELECT's value; the @Phone and
        ' @Address parameters are each passed once but serve two placeholders.
        Dim id As Object = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, strSQL, NewTextParameter("@Phone", Phone), NewTextParameter("@CompanyName", CompanyName), NewTextParameter("@FirstName", FirstName), NewTextParameter("@LastName", LastName), _
            NewTextParameter("@Address", Address), NewTextParameter("@Zip", Zip), NewTextParameter("@City", City), NewTextParameter("@State", State))
        ' Closes the shared connection if it is still open, as the other write helpers here do
        ' after their statement.
        CloseSqlConn()
        ' SCOPE_IDENTITY() comes back as a decimal, which CInt converts; a NULL result would make
        ' CInt throw.
        Return CInt(id)
    End Function

    Public Shared Function GetTotalCustomers() As Integer
        ' COUNT(*) counts every row, giving 0 for an empty table.
        Return CInt(SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, "SELECT COUNT(*) FROM Customers"))
    End Function

    Public Shared Function GetZipCodeDetails(ByVal Zip As String) As DataTable
        ' An unknown zip gives an empty table rather than an error, so callers check the row
        ' count.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM US_Zip_Codes WHERE ZipCode = @zip", NewTextParameter("@zip", Zip)).Tables(0)
    End Function

    ''' <summary>
    ''' A special price of an item for the customer until EndDate.
    ''' </summary>
    Public Shared Sub AddBuyDown(ByVal CustomerID As String, ByVal UPCCode As String, ByVal ItemDescription As String, ByVal Price As Double, ByVal EndDate As DateTime)
        ' The item's special price goes into the Amount column and its end date into the Date
        ' column.
        Dim strSQL As String = "INSERT INTO BuyDown (CustomerID, UPCCode, ItemDescription, Amount, Date) VALUES (@CustomerID, @UPCCode, @ItemDescription, @Price, @EndDate)"
        ' Price and EndDate go as typed SqlParameters so the server gets a number and a date, not
        ' text.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@CustomerID", CustomerID), NewTextParameter("@UPCCode", UPCCode), NewTextParameter("@ItemDescription", ItemDescription), New SqlParameter("@Price", Price), New SqlParameter("@EndDate", EndDate))
        CloseSqlConn()
    End Sub

    Public Shared Sub DeleteBuyDown(ByVal ID As String)
        ' An ID that matches no row deletes nothing and raises no error.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM BuyDown WHERE ID = @ID", NewTextParameter("@ID", ID))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The caller doubles single quotes for SQL; they are undone here since the values are
    ''' parameters.
    ''' </summary>
    Public Shared Sub InsertAuthPurcahser(ByVal CustomerID As String, ByVal Name As String, ByVal Notes As String, ByVal Inactive As Integer)
        Dim strSQL As String = "INSERT INTO AuthPurchaser (CustomerID, AuthorizedPurcahser, Notes, Inactive) VALUES (@CustomerID, @Name, @Notes, @Inactive)"
        ' For example, a Name of O''Brien is stored as O'Brien; a Nothing name or note becomes an
        ' empty string.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@CustomerID", CustomerID), NewTextParameter("@Name", If(Name, "").Replace("''", "'")), NewTextParameter("@Notes", If(Notes, "").Replace("''", "'")), New SqlParameter("@Inactive", Inactive))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' The caller doubles single quotes for SQL; they are undone here since the values are
    ''' parameters.
    ''' </summary>
    Public Shared Sub InsertPONumber(ByVal CustID As String, ByVal PONumber As String, ByVal Amount As String, ByVal Notes As String)
        Dim strSQL As String = "INSERT INTO PONumbers (CustomerID, PONumber, Amount, Notes) VALUES (@CustID, @PONumber, @Amount, @Notes)"
        ' Val reads only the leading number of Amount: "12.50 net" gives 12.5, while empty or
        ' non-numeric text gives 0.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@CustID", CustID), NewTextParameter("@PONumber", If(PONumber, "").Replace("''", "'")), New SqlParameter("@Amount", Val(If(Amount, "").Replace("''", "'"))), NewTextParameter("@Notes", If(Notes, "").Replace("''", "'")))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Customers with their tote count, for the totes screen.
    ''' </summary>
    Public Shared Function GetTotes() As DataTable
        ' Totes may be NULL for customers that never had any recorded.
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT CustomerID, CustomerNumber, CompanyName, Phone, StreetShip, CityShip, Totes FROM Customers ORDER BY CompanyName").Tables(0)
    End Function

    ''' <summary>
    ''' Adds the totes received to the customer's count.
    ''' </summary>
    Public Shared Sub UpdateCustomerTotes(ByVal TotesReceived As String, ByVal CustomerID As String)
        ' ISNULL counts a missing total as 0, so receiving 3 on a NULL count stores 3; non-numeric
        ' text becomes 0 and leaves the count unchanged, and a negative number lowers it.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "UPDATE Customers SET Totes = ISNULL(Totes, 0) + @Totes WHERE CustomerID = @CustomerID", New SqlParameter("@Totes", Val(TotesReceived)), NewTextParameter("@CustomerID", CustomerID))
        CloseSqlConn()
    End Sub

End Class
End Namespace
