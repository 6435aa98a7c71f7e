Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' Inventory's price columns by price level 1 to 10.
    ''' </summary>
    Private Shared ReadOnly PriceColumns As String() = {"Price", "PriceTwo", "PriceThree", "PriceFour", "PriceFive", "PriceSix", "PriceSeven", "PriceEight", "PriceNine", "PriceTen"}

    ''' <summary>
    ''' Turns a price level into one of the ten Inventory price column names. "3" parses to 3 and
    ''' gives PriceColumns(2), "PriceThree". "pricefive" is not a number but matches a column name
    ''' ignoring case, so it comes back as passed. "0", "11", an empty string or Nothing fall
    ''' through to "Price". The result is always one of the ten names, though its casing may vary,
    ''' and GetProducts and UpdateInventoryPrice splice it into SQL text.
    ''' </summary>
    Private Shared Function PriceColumn(ByVal PriceLevel As String) As String
        Dim level As Integer
        If Integer.TryParse(PriceLevel, level) AndAlso level >= 1 AndAlso level <= 10 Then Return PriceColumns(level - 1)
        If PriceColumns.Contains(PriceLevel, StringComparer.OrdinalIgnoreCase) Then Return PriceLevel
        Return "Price"
    End Function

    ''' <summary>
    ''' Runs a parameterized text query on the shared SqlConn and returns the first table of the
    ''' resulting DataSet, which has no rows when nothing matches. Unlike InventoryNonQuery, it does
    ''' not call CloseSqlConn afterwards.
    ''' </summary>
    Private Shared Function InventoryTable(ByVal strSQL As String, ParamArray pars As SqlParameter()) As DataTable
        Return SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, pars).Tables(0)
    End Function

    ''' <summary>
    ''' Runs one statement and returns SqlHelper's affected-row count, which UpdateSerialInfo and
    ''' the UpdateUPCIn methods pass back to their callers. CloseSqlConn is called after each
    ''' statement that goes through here. If the statement throws, the exception propagates before
    ''' that call is reached.
    ''' </summary>
    Private Shared Function InventoryNonQuery(ByVal strSQL As String, ParamArray pars As SqlParameter()) As Integer
        Dim rows As Integer = SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, pars)
        CloseSqlConn()
        Return rows
    End Function

    ''' <summary>
    ''' Returns every Inventory column for an exact code match; the table has no rows for an unknown
    ''' code.
    ''' </summary>
    Public Shared Function GetInventoryItemDetails(ByVal UPCCode As String) As DataTable
        Return InventoryTable("SELECT * FROM Inventory WHERE UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
    End Function

    ''' <summary>
    ''' Items whose description or code contains Text, with SelectedPrice at the price level.
    ''' </summary>
    Public Shared Function GetProducts(ByVal Text As String, Optional ByVal PriceLevel As String = "1") As DataTable
        ' The price column is the only piece built by concatenation, and PriceColumn limits it to
        ' the ten fixed names: level "2" yields "PriceTwo AS SelectedPrice", while Price is still
        ' returned beside it. @Text is matched anywhere in the description or code, and LIKE
        ' treats any % or _ inside it as wildcards. Items with a NULL Discontinued count as
        ' active.
        Dim strSQL As String = "SELECT UPCCode, ItemDescription, DepartmentID, OnHand, Price, " & PriceColumn(PriceLevel) & " AS SelectedPrice FROM Inventory " & _
            "WHERE (ItemDescription LIKE '%' + @Text + '%' OR UPCCode LIKE '%' + @Text + '%') AND ISNULL(Discontinued, 0) = 0 ORDER BY ItemDescription"
        Return InventoryTable(strSQL, NewTextParameter("@Text", Text))
    End Function

    ''' <summary>
    ''' Items whose order item number starts with ItemNumber.
    ''' </summary>
    Public Shared Function GetProductsByItemNumber(ByVal ItemNumber As String) As DataTable
        ' Prefix match on OrderItemNumber, so "AB" finds "AB12" but not "XAB". SelectedPrice
        ' repeats Price, so callers reading SelectedPrice get level 1 here. Unlike GetProducts,
        ' discontinued items are not filtered out.
        Return InventoryTable("SELECT UPCCode, ItemDescription, DepartmentID, Price, Price AS SelectedPrice FROM Inventory WHERE OrderItemNumber LIKE @ItemNumber + '%' ORDER BY ItemDescription", NewTextParameter("@ItemNumber", ItemNumber))
    End Function

    Public Shared Function GetItemsByDeptId(ByVal DepartmentID As String) As DataTable
        ' Exact department match. As in GetProductsByItemNumber, SelectedPrice is the level-1
        ' Price and discontinued items are included.
        Return InventoryTable("SELECT UPCCode, ItemDescription, DepartmentID, Price, Price AS SelectedPrice FROM Inventory WHERE DepartmentID = @DepartmentID ORDER BY ItemDescription", NewTextParameter("@DepartmentID", DepartmentID))
    End Function

    Public Shared Function GetItemsByCattId(ByVal Category As String) As DataTable
        ' Unlike the three item lists above, this result has no SelectedPrice column.
        Return InventoryTable("SELECT UPCCode, ItemDescription, DepartmentID, Price FROM Inventory WHERE Category = @Category ORDER BY ItemDescription", NewTextParameter("@Category", Category))
    End Function

    Public Shared Function GetTotalInventory() As Integer
        ' Counts every row, discontinued items included. It calls SqlHelper directly, so
        ' CloseSqlConn is not called here.
        Return CInt(SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, "SELECT COUNT(*) FROM Inventory"))
    End Function

    ''' <summary>
    ''' The department row by name (items keep their department's name in DepartmentID).
    ''' </summary>
    Public Shared Function GetDeptDetails(ByVal Name As String) As DataTable
        ' Exact match on Name; an unknown name gives an empty table.
        Return InventoryTable("SELECT * FROM Department WHERE Name = @Name", NewTextParameter("@Name", Name))
    End Function

    Public Shared Function GetDepartmentDetails(ByVal DepartmentID As String) As DataTable
        ' The DepartmentID value is looked up against Department.Name, so both methods return the
        ' same table for the same string.
        Return GetDeptDetails(DepartmentID)
    End Function

    ''' <summary>
    ''' The tax rate row. The reader has its own connection, which closes with the reader.
    ''' </summary>
    Public Shared Function GetTaxInfo(ByVal TaxID As Integer) As SqlDataReader
        ' A separate connection is built from SqlConn's connection string, so the returned reader
        ' does not tie up the shared connection. The caller must close or dispose the reader to
        ' release it.
        Dim con As New SqlConnection(SqlConn.ConnectionString)
        Dim cmd As New SqlCommand("SELECT * FROM TaxInfo WHERE IDNumber = @IDNumber", con)
        cmd.Parameters.Add(New SqlParameter("@IDNumber", TaxID))
        con.Open()
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    Public Shared Function GetItemDescription(ByVal UPCCode As String) As DataTable
        ' Price here is the level-1 column, whatever level the customer uses.
        Return InventoryTable("SELECT ItemDescription, Price, Cost FROM Inventory WHERE UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
    End Function

    Public Shared Sub UpdatePrices(ByVal UPCCode As String, ByVal Price As Double)
        ' Changes only the level-1 Price column; other levels go through UpdateInventoryPrice. No
        ' history row is written, since AddPriceChangeHistory is a separate call.
        InventoryNonQuery("UPDATE Inventory SET Price = @Price WHERE UPCCode = @UPCCode", New SqlParameter("@Price", Price), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    Public Shared Sub AddPriceChangeHistory(ByVal UPCCode As String, ByVal Price As Double, ByVal Cost As Double, ByVal PriceLevel As String, ByVal DateChanged As DateTime, ByVal UserID As String)
        ' Only appends to PriceChangeHistory; Inventory itself is not touched. PriceLevel is
        ' stored as the text given, not passed through PriceColumn, so "2" and "PriceTwo" are kept
        ' as different values.
        InventoryNonQuery("INSERT INTO PriceChangeHistory (UPCCode, Price, Cost, PriceLevel, Date, UserID) VALUES (@UPCCode, @Price, @Cost, @PriceLevel, @DateChanged, @UserID)", _
            NewTextParameter("@UPCCode", UPCCode), New SqlParameter("@Price", Price), New SqlParameter("@Cost", Cost), NewTextParameter("@PriceLevel", PriceLevel), New SqlParameter("@DateChanged", DateChanged), NewTextParameter("@UserID", UserID))
    End Sub

    ''' <summary>
    ''' Sets the item's price of one price level (1 to 10 or the column name; Price otherwise).
    ''' </summary>
    Public Shared Sub UpdateInventoryPrice(ByVal UPCCode As String, ByVal Price As Double, ByVal PriceLevel As String)
        ' Level "10" gives "UPDATE Inventory SET PriceTen = @Price ...". An unrecognized level
        ' falls back to Price, so the level-1 price is the one changed.
        InventoryNonQuery("UPDATE Inventory SET " & PriceColumn(PriceLevel) & " = @Price WHERE UPCCode = @UPCCode", New SqlParameter("@Price", Price), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    ''' <summary>
    ''' Splits the caller's list of quoted codes ('a','b''c') into one parameter each.
    ''' </summary>
    Private Shared Function UPCList(ByVal QuotedList As String, ByVal pars As List(Of SqlParameter)) As String
        ' Each quoted code becomes its own parameter. The pattern takes a quote, then any run of
        ' non-quote characters or doubled quotes, then a closing quote; text between codes, such
        ' as commas and spaces, is ignored. For 'a','b''c' it finds a and b''c, un-doubles the
        ' quote to give b'c, adds @u0 and @u1 to pars and returns "@u0, @u1".
        Dim names As New List(Of String)
        For Each code As String In System.Text.RegularExpressions.Regex.Matches(If(QuotedList, ""), "'((?:[^']|'')*)'").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value.Replace("''", "'"))
            ' Names are numbered from the count so far, so they are unique within one call and do
            ' not collide with the callers' own @DepartmentID or @PriceGroup.
            names.Add("@u" & names.Count)
            pars.Add(NewTextParameter(names.Last, code))
        Next
        ' When no codes are found, including a Nothing list, the clause becomes IN (NULL). That
        ' matches no rows, so the UPDATE changes nothing instead of failing on an empty IN ().
        If names.Count = 0 Then Return "NULL"
        Return String.Join(", ", names)
    End Function

    Public Shared Sub ChangeDepartment(ByVal UPCCodes As String, ByVal DepartmentID As String)
        ' @DepartmentID goes in first. UPCList appends the code parameters while the SQL argument
        ' is evaluated, and because arguments are evaluated left to right, pars.ToArray() runs
        ' afterwards and holds them all.
        Dim pars As New List(Of SqlParameter) From {NewTextParameter("@DepartmentID", DepartmentID)}
        InventoryNonQuery("UPDATE Inventory SET DepartmentID = @DepartmentID WHERE UPCCode IN (" & UPCList(UPCCodes, pars) & ")", pars.ToArray())
    End Sub

    Public Shared Sub ChangePriceGroup(ByVal UPCCodes As String, ByVal PriceGroup As String)
        Dim pars As New List(Of SqlParameter) From {NewTextParameter("@PriceGroup", PriceGroup)}
        ' Same parameter handling as ChangeDepartment, with @PriceGroup as the leading parameter.
        InventoryNonQuery("UPDATE Inventory SET PriceGroup = @PriceGroup WHERE UPCCode IN (" & UPCList(UPCCodes, pars) & ")", pars.ToArray())
    End Sub

    ''' <summary>
    ''' Deletes the item together with its sales lines.
    ''' </summary>
    Public Shared Sub DeleteItem(ByVal UPCCode As String)
        ' The item's sales lines are removed first. They go through SqlHelper directly, so
        ' CloseSqlConn runs only once, after the second delete. The two deletes are separate
        ' statements with no transaction around them.
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, "DELETE FROM InvoiceDetails WHERE ProductID = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
        InventoryNonQuery("DELETE FROM Inventory WHERE UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
    End Sub

    Public Shared Sub UpdateItemDiscontinue(ByVal UPCCode As String, ByVal Discontinued As Integer)
        ' Any nonzero value hides the item from GetProducts and GetInventoryList, which keep only
        ' rows where ISNULL(Discontinued, 0) = 0.
        InventoryNonQuery("UPDATE Inventory SET Discontinued = @Discontinued WHERE UPCCode = @UPCCode", New SqlParameter("@Discontinued", Discontinued), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    ''' <summary>
    ''' Gives every item of the category the cost and the ten prices.
    ''' </summary>
    Public Shared Sub UpdatePricesByCategoryId(ByVal Category As String, ByVal Cost As Double, ByVal Price As Double, ByVal PriceTwo As Double, ByVal PriceThree As Double, ByVal PriceFour As Double, ByVal PriceFive As Double, ByVal PriceSix As Double, ByVal PriceSeven As Double, ByVal PriceEight As Double, ByVal PriceNine As Double, ByVal PriceTen As Double)
        ' prices is listed in PriceColumns order, so index i pairs prices(i) with PriceColumns(i).
        Dim prices As Double() = {Price, PriceTwo, PriceThree, PriceFour, PriceFive, PriceSix, PriceSeven, PriceEight, PriceNine, PriceTen}
        Dim pars As New List(Of SqlParameter) From {New SqlParameter("@Cost", Cost), NewTextParameter("@Category", Category)}
        ' Each parameter is named after its column, @Price through @PriceTen, so the SET clause
        ' below can be generated from the same array.
        pars.AddRange(PriceColumns.Select(Function(c, i) New SqlParameter("@" & c, prices(i))))
        ' The generated clause reads "Price = @Price, PriceTwo = @PriceTwo, ..., PriceTen =
        ' @PriceTen". Every item whose Category matches exactly gets the same cost and ten prices.
        InventoryNonQuery("UPDATE Inventory SET Cost = @Cost, " & String.Join(", ", PriceColumns.Select(Function(c) c & " = @" & c)) & " WHERE Category = @Category", pars.ToArray())
    End Sub

    ''' <summary>
    ''' Moves sales lines from the old code to the new one and returns how many rows changed. The
    ''' layaway, work-order and receiving versions below do the same for their tables, each as a
    ''' separate statement followed by CloseSqlConn.
    ''' </summary>
    Public Shared Function UpdateUPCInInvoiceDetails(ByVal NewUPCCode As String, ByVal OldUPCCode As String) As Integer
        Return InventoryNonQuery("UPDATE InvoiceDetails SET ProductID = @New WHERE ProductID = @Old", NewTextParameter("@New", NewUPCCode), NewTextParameter("@Old", OldUPCCode))
    End Function

    Public Shared Function UpdateUPCInLayawayDetails(ByVal NewUPCCode As String, ByVal OldUPCCode As String) As Integer
        Return InventoryNonQuery("UPDATE LayawayDetails SET ProductID = @New WHERE ProductID = @Old", NewTextParameter("@New", NewUPCCode), NewTextParameter("@Old", OldUPCCode))
    End Function

    Public Shared Function UpdateUPCInWorkOrderDetails(ByVal NewUPCCode As String, ByVal OldUPCCode As String) As Integer
        Return InventoryNonQuery("UPDATE WorkOrderDetails SET ProductID = @New WHERE ProductID = @Old", NewTextParameter("@New", NewUPCCode), NewTextParameter("@Old", OldUPCCode))
    End Function

    ''' <summary>
    ''' Receiving_Items keeps the code in PLU rather than ProductID.
    ''' </summary>
    Public Shared Function UpdateUPCInReceiving_Items(ByVal NewUPCCode As String, ByVal OldUPCCode As String) As Integer
        Return InventoryNonQuery("UPDATE Receiving_Items SET PLU = @New WHERE PLU = @Old", NewTextParameter("@New", NewUPCCode), NewTextParameter("@Old", OldUPCCode))
    End Function

    Public Shared Sub InsertAlternateUPC(ByVal AltUPCCode As String, ByVal UPCCode As String)
        ' Links an extra scanned code to an existing item's main code.
        InventoryNonQuery("INSERT INTO AlternateSKU (AltUPCCode, UPCCode) VALUES (@AltUPCCode, @UPCCode)", NewTextParameter("@AltUPCCode", AltUPCCode), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    Public Shared Sub DeleteAltSku(ByVal AltUPCCode As String)
        ' Removes every row with this alternate code, whatever main code it points to.
        InventoryNonQuery("DELETE FROM AlternateSKU WHERE AltUPCCode = @AltUPCCode", NewTextParameter("@AltUPCCode", AltUPCCode))
    End Sub

    ''' <summary>
    ''' A case code that sells or receives Qty units of the item.
    ''' </summary>
    Public Shared Sub InsertCaseSKU(ByVal UPCCode As String, ByVal CaseUPCCode As String, ByVal Qty As String)
        ' Qty goes through Val, which reads the leading number and stops at the first character it
        ' cannot use: "12 pcs" stores 12, "1,5" stores 1 and "abc" stores 0.
        InventoryNonQuery("INSERT INTO CaseSku (UPCCode, CaseUPCCode, Qty) VALUES (@UPCCode, @CaseUPCCode, @Qty)", NewTextParameter("@UPCCode", UPCCode), NewTextParameter("@CaseUPCCode", CaseUPCCode), New SqlParameter("@Qty", Val(Qty)))
    End Sub

    ''' <summary>
    ''' The unit item of a case code, with the case's Qty.
    ''' </summary>
    Public Shared Function GetCaseSKUItem(ByVal CaseUPCCode As String) As DataTable
        ' Inner join, so a case code whose UPCCode has no Inventory row gives an empty table. The
        ' result holds every Inventory column plus Qty, the number of units in the case.
        Return InventoryTable("SELECT Inventory.*, CaseSku.Qty FROM CaseSku INNER JOIN Inventory ON CaseSku.UPCCode = Inventory.UPCCode WHERE CaseSku.CaseUPCCode = @CaseUPCCode", NewTextParameter("@CaseUPCCode", CaseUPCCode))
    End Function

    Public Shared Sub AddKitEntry(ByVal MainUPCCode As String, ByVal UPCCode As String, ByVal Description As String, ByVal DateAdded As DateTime, ByVal Serial As String)
        ' Each row ties one part code to the kit's main code, with an optional serial for that
        ' part.
        InventoryNonQuery("INSERT INTO Kits (MainUPCCode, UPCCODE, Description, DateAdded, Serial) VALUES (@MainUPCCode, @UPCCode, @Description, @DateAdded, @Serial)", _
            NewTextParameter("@MainUPCCode", MainUPCCode), NewTextParameter("@UPCCode", UPCCode), NewTextParameter("@Description", Description), New SqlParameter("@DateAdded", DateAdded), NewTextParameter("@Serial", Serial))
    End Sub

    Public Shared Sub DeleteKitEntry(ByVal MainUPCCode As String, ByVal UPCCode As String)
        ' Deletes every row for this main code and part code pair, so duplicate entries are
        ' removed together.
        InventoryNonQuery("DELETE FROM Kits WHERE MainUPCCode = @MainUPCCode AND UPCCODE = @UPCCode", NewTextParameter("@MainUPCCode", MainUPCCode), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    ''' <summary>
    ''' The serial numbers set on the parts of a kit.
    ''' </summary>
    Public Shared Function GetSerialForKit(ByVal MainUPCCode As String) As DataTable
        ' Rows with an empty serial are dropped, and so are NULL serials, because NULL <> '' is
        ' not true in SQL.
        Return InventoryTable("SELECT Serial FROM Kits WHERE MainUPCCode = @MainUPCCode AND Serial <> ''", NewTextParameter("@MainUPCCode", MainUPCCode))
    End Function

    Public Shared Sub AddSerial(ByVal UPCCode As String, ByVal Serial As String, ByVal DateAdded As DateTime)
        ' New serials start with Sold = 0; UpdateSerialInfo later sets Sold and DateSold.
        InventoryNonQuery("INSERT INTO Serial (UPCCode, SerialID, DateAdded, Sold) VALUES (@UPCCode, @Serial, @DateAdded, 0)", NewTextParameter("@UPCCode", UPCCode), NewTextParameter("@Serial", Serial), New SqlParameter("@DateAdded", DateAdded))
    End Sub

    ''' <summary>
    ''' Marks the serial number sold; returns how many rows carried it (0 = unknown serial).
    ''' </summary>
    Public Shared Function UpdateSerialInfo(ByVal Serial As String, ByVal DateSold As DateTime) As Integer
        ' All rows carrying this SerialID are updated, so a serial entered twice for different
        ' items is marked sold on both.
        Return InventoryNonQuery("UPDATE Serial SET Sold = 1, DateSold = @DateSold WHERE SerialID = @Serial", New SqlParameter("@DateSold", DateSold), NewTextParameter("@Serial", Serial))
    End Function

    Public Shared Function IsSerialized(ByVal UPCCode As String) As Boolean
        Dim dt As DataTable = InventoryTable("SELECT ItemType FROM Inventory WHERE UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
        ' Returns False both for an unknown code and for a NULL ItemType, since DBNull's text is
        ' empty. Trim lets values padded with spaces still match.
        Return dt.Rows.Count > 0 AndAlso dt.Rows(0)(0).ToString.Trim = "Serialized"
    End Function

    ''' <summary>
    ''' Adds Qty (negative to take away) to the item's stock.
    ''' </summary>
    Public Shared Sub UpdateOnHand(ByVal UPCCode As String, ByVal Qty As Double)
        ' The sum is worked out in the UPDATE itself, with NULL stock treated as 0: OnHand NULL
        ' and Qty -2 leave -2, and OnHand 5 and Qty 3 leave 8.
        InventoryNonQuery("UPDATE Inventory SET OnHand = ISNULL(OnHand, 0) + @Qty WHERE UPCCode = @UPCCode", New SqlParameter("@Qty", Qty), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    Public Shared Sub UpdateCostAndPrice(ByVal UPCCode As String, ByVal Cost As Double, ByVal Cost2 As Double, ByVal Price As Double, ByVal AvgCost As Double)
        ' Writes both costs, the average cost and only the level-1 Price; the other nine price
        ' levels are left as they are.
        InventoryNonQuery("UPDATE Inventory SET Cost = @Cost, Cost2 = @Cost2, Price = @Price, AVGCost = @AvgCost WHERE UPCCode = @UPCCode", _
            New SqlParameter("@Cost", Cost), New SqlParameter("@Cost2", Cost2), New SqlParameter("@Price", Price), New SqlParameter("@AvgCost", AvgCost), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    Public Shared Function GetOnHandQTY(ByVal UPCCode As String) As Double
        Dim dt As DataTable = InventoryTable("SELECT OnHand FROM Inventory WHERE UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
        ' An unknown code and a NULL OnHand both return 0, so a caller cannot tell them apart from
        ' a real zero stock.
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return 0
        Return Convert.ToDouble(dt.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Puts a low-stock item on the order list.
    ''' </summary>
    Public Shared Sub AddOrderListEntry(ByVal UPCCode As String, ByVal UserID As String, ByVal DateAdded As DateTime)
        ' Nothing checks for an existing entry, so adding the same item twice gives two rows.
        InventoryNonQuery("INSERT INTO OrderList (UPCCode, UserID, DateAdded) VALUES (@UPCCode, @UserID, @DateAdded)", NewTextParameter("@UPCCode", UPCCode), NewTextParameter("@UserID", UserID), New SqlParameter("@DateAdded", DateAdded))
    End Sub

    Public Shared Function GetInventoryList() As DataTable
        ' Active items only, with the level-1 Price.
        Return InventoryTable("SELECT UPCCode, ItemDescription, Price FROM Inventory WHERE ISNULL(Discontinued, 0) = 0 ORDER BY ItemDescription")
    End Function

    ''' <summary>
    ''' The item as the shelf label screen shows it.
    ''' </summary>
    Public Shared Function GetItemDetails(ByVal UPCCode As String) As DataTable
        ' These are the columns UpdateItemDetails writes, plus Scale, which it leaves alone.
        Return InventoryTable("SELECT UPCCode, ItemDescription, PackSize, Price, PriceQty, Scale, UsePromo, PromoPrice, PromoStartDate, PromoEndDate FROM Inventory WHERE UPCCode = @UPCCode", NewTextParameter("@UPCCode", UPCCode))
    End Function

    Public Shared Sub UpdateItemDetails(ByVal UPCCode As String, ByVal ItemDescription As String, ByVal PackSize As String, ByVal Price As Double, ByVal UsePromo As Integer, ByVal PromoPrice As Double, ByVal PromoStartDate As DateTime, ByVal PromoEndDate As DateTime, ByVal PriceQty As Integer)
        ' All promo fields are written every time, so placeholder dates passed with UsePromo 0
        ' overwrite the stored ones.
        InventoryNonQuery("UPDATE Inventory SET ItemDescription = @ItemDescription, PackSize = @PackSize, Price = @Price, UsePromo = @UsePromo, PromoPrice = @PromoPrice, PromoStartDate = @PromoStartDate, PromoEndDate = @PromoEndDate, PriceQty = @PriceQty WHERE UPCCode = @UPCCode", _
            NewTextParameter("@ItemDescription", ItemDescription), NewTextParameter("@PackSize", PackSize), New SqlParameter("@Price", Price), New SqlParameter("@UsePromo", UsePromo), New SqlParameter("@PromoPrice", PromoPrice), _
            New SqlParameter("@PromoStartDate", PromoStartDate), New SqlParameter("@PromoEndDate", PromoEndDate), New SqlParameter("@PriceQty", PriceQty), NewTextParameter("@UPCCode", UPCCode))
    End Sub

    ''' <summary>
    ''' Queues one shelf label.
    ''' </summary>
    Public Shared Sub InsertToLabels(ByVal UPCCode As String, ByVal Description As String, ByVal Note As String, ByVal PrintedPrice As String)
        ' Labels start with Selected = 0, outside the print run, until UpdateLabels sets it.
        InventoryNonQuery("INSERT INTO Labels (UPCCode, Description, Note, PrintedPrice, Selected) VALUES (@UPCCode, @Description, @Note, @PrintedPrice, 0)", _
            NewTextParameter("@UPCCode", UPCCode), NewTextParameter("@Description", Description), NewTextParameter("@Note", Note), NewTextParameter("@PrintedPrice", PrintedPrice))
    End Sub

    ''' <summary>
    ''' Selected = 1 puts the label in the print run.
    ''' </summary>
    Public Shared Sub UpdateLabels(ByVal Id As Integer, ByVal Selected As Integer)
        InventoryNonQuery("UPDATE Labels SET Selected = @Selected WHERE Id = @Id", New SqlParameter("@Selected", Selected), New SqlParameter("@Id", Id))
    End Sub

    Public Shared Sub DeleteFromLabels(ByVal Id As Integer)
        ' Removes one queued label by its Id.
        InventoryNonQuery("DELETE FROM Labels WHERE Id = @Id", New SqlParameter("@Id", Id))
    End Sub

End Class
End Namespace
