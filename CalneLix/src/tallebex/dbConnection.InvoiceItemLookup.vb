Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.ApplicationBlocks.Data
Imports System.Management
Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' Read from frmOffline.SqlCEConnStr once, when the class's shared fields are initialized. A
    ''' later change to that value is not seen here unless this field is assigned again.
    ''' </summary>
    Public Shared SqlCEConnStr As String = frmOffline.SqlCEConnStr

    ''' <summary>
    ''' Looks an item up in the local SQL Server Compact database and fills the InvoiceItem passed
    ''' in, returning that same object, or Nothing when no row is found. CustomerPriceLevel is used
    ''' twice: as a column in the select list and as the reader key for the price. It therefore has
    ''' to be an exact Inventory column name such as PriceTwo, because a level number like "2" is
    ''' not translated the way PriceColumn does. With no declared type, the function returns Object.
    ''' </summary>
    Public Shared Function GetInvoiceItemCE(ByVal UPCCode As String, ByVal CustomerPriceLevel As String, ByVal invoice_item As InvoiceItem)
        Try
            ' Inner join on Department.Name, so an item whose DepartmentID names no Department row
            ' gives no row at all, the same as an unknown code. The Department columns supply the
            ' age check, the time restriction and up to four tax-rate IDs.
            Dim Query As String = "SELECT     Inventory.UPCCode, Inventory.ItemDescription, Inventory.DepartmentID, Inventory." & CustomerPriceLevel & " , Inventory.Taxed, Inventory.ReturnCode, Inventory.PmtByWIC, Inventory.TX, Inventory.PriceQty, Inventory.ManualPrice, Inventory.Cost, Inventory.Cost2, Inventory.PackSize, Inventory.Points, Inventory.OnHand, Inventory.FoodStamp, Inventory.PromDescrip, Inventory.Scale, Inventory.PriceEmbedded, Inventory.SubMenu1, Inventory.SubMenu2, Inventory.UsePromo, Inventory.PromoPrice, Inventory.PromoStartDate, Inventory.PromoStartTime, Inventory.PromoEndDate, Inventory.PromoEndTime, Inventory.UseMixandMatch, Inventory.MixandMatchID, Inventory.ItemType, Inventory.Discontinued, Inventory.SubMenuPage2, Inventory.SubMenuPage3, Inventory.SubMenuPage4, Inventory.Tuesday, Inventory.Wednesday, Inventory.Thursday, Inventory.Friday, Inventory.Saturday, Inventory.Sunday, Inventory.AvgCost, Department.Name, Department.IDNumber, Department.AgeVerify, Department.Age, Department.[Tax Rate1], Department.[Tax Rate2], Department.[Tax Rate3], Department.[Tax Rate4], Department.UseTimeRestrict, Department.TimeRestrict_Start, Department.TimeRestrict_Stop, Inventory.Units, Inventory.MessageID, Inventory.MinimumQty, Inventory.Category, Inventory.SubMenuPage1, Inventory.UseHappyHour, Inventory.HappyHourStartTime, Inventory.HappyHourEndTime, Inventory.Monday, Inventory.Discount FROM Inventory INNER JOIN Department ON Inventory.DepartmentID = Department.Name WHERE Inventory.UPCCode = @UPCCode"

            ' Both Using blocks close the connection and the reader on every path, including the
            ' early Return and an exception.
            Using con As SqlCeConnection = New SqlCeConnection(SqlCEConnStr)
            Dim cmd = con.CreateCommand
            con.Open()
            cmd.CommandText = Query
            ' A Nothing code is sent as an empty string, which matches only an item stored with an
            ' empty code.
            cmd.Parameters.AddWithValue("@UPCCode", If(UPCCode, ""))
            Using reader As SqlCeDataReader = cmd.ExecuteReader()
            ' The promo start and end are rebuilt below from a date column plus a separate time
            ' column.
            Dim PromoStartTempTime, PromoEndTempTime, PromoStartDateTime, PromoEndDateTime As DateTime
            Dim PromoStartTime, PromoEndTime As TimeSpan
            If reader.Read() Then
                ' Fields follow two patterns. Some are reset to a default (0 or False) when the
                ' column is NULL. Others are only assigned when a value is present, so a reused
                ' InvoiceItem keeps its earlier value for those.
                invoice_item.description = reader("ItemDescription").ToString()
                invoice_item.DepartmentID = reader("DepartmentId").ToString()
                ' A NULL Cost gives empty text, which fails to parse and leaves Cost at 0.
                If Double.TryParse((reader("Cost").ToString), invoice_item.Cost) = False Then
                    invoice_item.Cost = 0
                End If
                If Not Convert.IsDBNull(reader("AvgCost")) Then
                    invoice_item.AvgCost = Convert.ToDouble(reader("AvgCost"))
                Else
                    invoice_item.AvgCost = 0
                End If
                If Not Convert.IsDBNull(reader("MessageId")) Then
                    invoice_item.MessageId = reader("MessageId").ToString()
                End If
                If Not Convert.IsDBNull(reader("ItemDescription")) Then
                    invoice_item.ItemType = reader("ItemType").ToString
                End If
                ' The level price has no DBNull check. A NULL there raises an exception, which the
                ' Catch below turns into a message and a Nothing result.
                invoice_item.price = Convert.ToDouble((reader(CustomerPriceLevel)))
                If Not Convert.IsDBNull(reader("PackSize")) Then
                    invoice_item.Packsize = reader("PackSize").ToString()
                End If
                If Not Convert.IsDBNull(reader("points")) Then
                    invoice_item.Points = Convert.ToDouble((reader("points")))
                End If
                If Not Convert.IsDBNull(reader("ReturnCode")) Then
                    invoice_item.return_code = reader("ReturnCode").ToString()
                End If
                If Not Convert.IsDBNull(reader("SubMenu1")) Then

                    invoice_item.SubMenu1 = Convert.ToBoolean(reader("SubMenu1"))
                Else
                    invoice_item.SubMenu1 = False
                End If
                If Not Convert.IsDBNull(reader("SubMenu2")) Then
                    invoice_item.SubMenu2 = Convert.ToBoolean(reader("SubMenu2"))
                Else
                    invoice_item.SubMenu2 = False
                End If
                If Not Convert.IsDBNull(reader("Scale")) Then
                    invoice_item.Scale = Convert.ToBoolean(reader("Scale"))
                Else
                    invoice_item.Scale = False
                End If
                If Not Convert.IsDBNull(reader("SubMenuPage1")) Then
                    invoice_item.SubMenuPage1 = Convert.ToInt32(reader("SubMenuPage1"))
                Else
                    invoice_item.SubMenuPage1 = 0
                End If
                If Not Convert.IsDBNull(reader("SubMenuPage2")) Then
                    invoice_item.SubMenuPage2 = Convert.ToInt32(reader("SubMenuPage2"))
                Else
                    invoice_item.SubMenuPage2 = 0
                End If

                If Not Convert.IsDBNull(reader("tx")) Then
                    invoice_item.TX = Convert.ToBoolean(reader("tx"))
                Else
                    invoice_item.TX = False
                End If
                If Not Convert.IsDBNull(reader("SubMenuPage3")) Then

                    invoice_item.SubMenuPage3 = Convert.ToInt32(reader("SubMenuPage3"))
                Else
                    invoice_item.SubMenuPage3 = 0
                End If
                If Not Convert.IsDBNull(reader("SubMenuPage4")) Then
                    invoice_item.SubMenuPage4 = Convert.ToInt32(reader("SubMenuPage4"))
                Else
                    invoice_item.SubMenuPage4 = 0
                End If
                If Not Convert.IsDBNull(reader("PriceQty")) Then
                    invoice_item.PriceQty = Convert.ToInt32(reader("PriceQty"))
                Else
                    invoice_item.PriceQty = 0
                End If
                ' UseMixAndMatch, UsePromo and ManualPrice are converted without a DBNull check,
                ' so a NULL in any of them also ends in the Catch.
                invoice_item.UseMixnMatch = Convert.ToBoolean(reader("UseMixAndMatch"))
                If invoice_item.UseMixnMatch Then
                    ' The group ID is read only when mix and match is on; otherwise MixAndMatchID
                    ' keeps whatever it held.
                    If Not Convert.IsDBNull(reader("MixAndMatchId")) Then
                        invoice_item.MixAndMatchID = reader("MixAndMatchId").ToString()
                    End If
                End If
                ' UsePromo stays 0 unless the promo window includes the current moment.
                invoice_item.UsePromo = 0
                If Convert.ToBoolean(reader("UsePromo")) Then
                    ' The date columns go through text and VB's String-to-Date conversion, and
                    ' only their year, month and day are kept.
                    PromoStartDateTime = reader("PromoStartDate").ToString()
                    PromoEndDateTime = (reader("PromoEndDate")).ToString()
                    PromoStartTime = Convert.ToDateTime(reader("PromoStartTime")).TimeOfDay
                    ' The date comes from PromoStartDate and the time from PromoStartTime, to
                    ' whole seconds. A start time of 08:00:00 and an end time of 20:00:00 make the
                    ' promo run from 08:00 on the start date to 20:00 on the end date.
                    PromoStartTempTime = New DateTime(PromoStartDateTime.Year, PromoStartDateTime.Month, PromoStartDateTime.Day, PromoStartTime.Hours, PromoStartTime.Minutes, PromoStartTime.Seconds)
                    PromoEndTime = Convert.ToDateTime(reader("PromoEndTime")).TimeOfDay
                    PromoEndTempTime = New DateTime(PromoEndDateTime.Year, PromoEndDateTime.Month, PromoEndDateTime.Day, PromoEndTime.Hours, PromoEndTime.Minutes, PromoEndTime.Seconds)
                    ' Both ends are inclusive and are compared against local time.
                    If ((DateTime.Now >= PromoStartTempTime) And (DateTime.Now <= PromoEndTempTime)) Then
                        ' The promo price replaces the level price read above.
                        invoice_item.price = Convert.ToDouble(reader("PromoPrice"))
                        invoice_item.UsePromo = 1
                    End If
                End If
                ' Taxed is only ever set to True here, never back to False, so a reused object
                ' that was taxed stays taxed.
                If Not Convert.IsDBNull(reader("taxed")) Then
                    If Convert.ToBoolean(reader("taxed")) = True Then
                        invoice_item.Taxed = True
                    End If
                End If
                invoice_item.isManualPrice = Convert.ToBoolean(reader("ManualPrice"))
                ' FoodStamp and PmtByWIC are reset to False first, so a NULL column means not
                ' allowed.
                invoice_item.FoodStamp = False
                If Not Convert.IsDBNull(reader("FoodStamp")) Then
                    invoice_item.FoodStamp = Convert.ToBoolean(reader("FoodStamp"))
                End If
                invoice_item.PmtByWIC = False
                If Not Convert.IsDBNull(reader("PmtByWIC")) Then
                    invoice_item.PmtByWIC = Convert.ToBoolean(reader("PmtByWIC"))
                End If

                ' Happy-hour flags and times are copied as they are; nothing in this method
                ' decides whether happy hour is in effect.
                If Not Convert.IsDBNull(reader("UseHappyHour")) Then
                    invoice_item.HappyHourUse = Convert.ToBoolean(reader("UseHappyHour"))
                End If
                If Not Convert.IsDBNull(reader("HappyHourStartTime")) Then
                    invoice_item.HappyHourStartTime = Convert.ToString(reader("HappyHourStartTime"))
                End If
                If Not Convert.IsDBNull(reader("HappyHourEndTime")) Then
                    invoice_item.HappyHourEndTime = Convert.ToString(reader("HappyHourEndTime"))
                End If
                If Not Convert.IsDBNull(reader("Monday")) Then
                    invoice_item.HR_Monday = Convert.ToBoolean(reader("Monday"))
                End If
                If Not Convert.IsDBNull(reader("Tuesday")) Then
                    invoice_item.HR_Tuesday = Convert.ToBoolean(reader("Tuesday"))
                End If
                If Not Convert.IsDBNull(reader("Wednesday")) Then
                    invoice_item.HR_Wednesday = Convert.ToBoolean(reader("Wednesday"))
                End If
                If Not Convert.IsDBNull(reader("Thursday")) Then
                    invoice_item.HR_Thursday = Convert.ToBoolean(reader("Thursday"))
                End If
                If Not Convert.IsDBNull(reader("Friday")) Then
                    invoice_item.HR_Friday = Convert.ToBoolean(reader("Friday"))
                End If
                If Not Convert.IsDBNull(reader("Saturday")) Then
                    invoice_item.HR_Saturday = Convert.ToBoolean(reader("Saturday"))
                End If
                If Not Convert.IsDBNull(reader("Sunday")) Then
                    invoice_item.HR_Sunday = Convert.ToBoolean(reader("Sunday"))
                End If
                If Not Convert.IsDBNull(reader("Discontinued")) Then
                    invoice_item.DiscontinuedItem = Convert.ToBoolean(reader("Discontinued"))
                End If
                If Not Convert.IsDBNull(reader("PriceEmbedded")) Then
                    invoice_item.EmbededPrice = Convert.ToBoolean(reader("PriceEmbedded"))
                End If
                ' IDNumber's text is compared with the number 0 through VB's loose comparison, so
                ' ID 5 gives "5" <> 0, which is True. Since the join always supplies a Department
                ' row, False comes from an ID of 0 or NULL.
                If Not Convert.IsDBNull(reader("IDNumber")) Then
                    If (reader("IDNumber")).ToString <> 0 Then
                        invoice_item.DepartmentExists = True
                    Else
                        invoice_item.DepartmentExists = False
                    End If
                Else
                    invoice_item.DepartmentExists = False
                End If

                ' Discount 10 sets DiscountP to 10; 0 or NULL set it to 0.
                If Not Convert.IsDBNull(reader("Discount")) Then
                    If (reader("Discount")).ToString <> 0 Then
                        invoice_item.DiscountP = Convert.ToDouble(reader("Discount"))
                    Else
                        invoice_item.DiscountP = 0
                    End If
                Else
                    invoice_item.DiscountP = 0
                End If

                ' The time restriction settings come from the department as text; they are not
                ' checked against the clock here.
                If Not Convert.IsDBNull(reader("UseTimeRestrict")) Then
                    invoice_item.UseTimeRestrict = Convert.ToBoolean(reader("UseTimeRestrict"))
                End If
                If Not Convert.IsDBNull(reader("TimeRestrict_Start")) Then
                    invoice_item.TimeRestrict_Start = Convert.ToString(reader("TimeRestrict_Start"))
                End If
                If Not Convert.IsDBNull(reader("TimeRestrict_Stop")) Then
                    invoice_item.TimeRestrict_Stop = Convert.ToString(reader("TimeRestrict_Stop"))
                End If
                If Not Convert.IsDBNull(reader("OnHand")) Then
                    invoice_item.OnHand = Convert.ToString(reader("OnHand"))
                End If
                If Not Convert.IsDBNull(reader("AgeVerify")) Then
                    invoice_item.AgeVerify = Convert.ToBoolean(reader("AgeVerify"))
                End If

                ' An empty Age string becomes 0, and any other text is assigned as read. A NULL
                ' Age leaves age unchanged.
                If Not Convert.IsDBNull(reader("Age")) Then
                    If Convert.ToString(reader("Age")) = "" Then
                        invoice_item.age = 0
                    Else
                        invoice_item.age = Convert.ToString(reader("Age"))

                    End If
                End If
                ' For a taxed item, each of the department's four tax-rate columns holds a taxinfo
                ' IDNumber, and each one is looked up for its value and TypePercent. A missing
                ' taxinfo row sets that rate to 0 and not a percent. A NULL department column
                ' leaves that rate untouched.
                If invoice_item.Taxed Then
                    Dim dT As DataTable = New DataTable
                    Dim SqlCecon As SqlCeConnection = New SqlCeConnection(SqlCEConnStr)
                    ' The command is created on con, the connection the reader is still using.
                    Dim cmd1 = con.CreateCommand
                    If Not Convert.IsDBNull(reader("Tax Rate1")) Then
                        cmd1.CommandText = "select [value], TypePercent  from taxinfo where IDNumber=" + (reader("Tax Rate1")).ToString.Trim
                        Dim dA As SqlCeDataAdapter = New SqlCeDataAdapter(cmd1)
                        dA.Fill(dT)
                        If dT.Rows.Count > 0 Then
                            invoice_item.TaxRate1 = Convert.ToDouble(dT.Rows(0).Item(0))
                            invoice_item.TaxTypePercent1 = Convert.ToBoolean(dT.Rows(0).Item(1))
                        Else
                            invoice_item.TaxRate1 = 0
                            invoice_item.TaxTypePercent1 = False
                        End If
                    End If

                    If Not Convert.IsDBNull(reader("Tax Rate2")) Then
                        cmd1.CommandText = "select [value], TypePercent  from taxinfo where IDNumber=" + (reader("Tax Rate2")).ToString.Trim
                        Dim dA1 As SqlCeDataAdapter = New SqlCeDataAdapter(cmd1)
                        ' The table is cleared before each refill. Otherwise Fill would append,
                        ' and Rows(0) would still be the Tax Rate1 row.
                        dT.Clear()
                        dA1.Fill(dT)
                        If dT.Rows.Count > 0 Then
                            invoice_item.TaxRate2 = Convert.ToDouble(dT.Rows(0).Item(0))
                            invoice_item.TaxTypePercent2 = Convert.ToBoolean(dT.Rows(0).Item(1))
                        Else
                            invoice_item.TaxRate2 = 0
                            invoice_item.TaxTypePercent2 = False
                        End If
                    End If
                    If Not Convert.IsDBNull(reader("Tax Rate3")) Then

                        cmd1.CommandText = "select [value], TypePercent  from taxinfo where IDNumber=" + (reader("Tax Rate3")).ToString.Trim
                        Dim dA2 As SqlCeDataAdapter = New SqlCeDataAdapter(cmd1)
                        dT.Clear()
                        dA2.Fill(dT)
                        If dT.Rows.Count > 0 Then
                            invoice_item.TaxRate3 = Convert.ToDouble(dT.Rows(0).Item(0))
                            invoice_item.TaxTypePercent3 = Convert.ToBoolean(dT.Rows(0).Item(1))
                        Else
                            invoice_item.TaxRate3 = 0
                            invoice_item.TaxTypePercent3 = False
                        End If
                    End If
                    If Not Convert.IsDBNull(reader("Tax Rate4")) Then
                        cmd1.CommandText = "select [value], TypePercent  from taxinfo where IDNumber=" + (reader("Tax Rate4")).ToString.Trim
                        Dim dA3 As SqlCeDataAdapter = New SqlCeDataAdapter(cmd1)
                        dT.Clear()
                        dA3.Fill(dT)
                        If dT.Rows.Count > 0 Then
                            invoice_item.TaxRate4 = Convert.ToDouble(dT.Rows(0).Item(0))
                            invoice_item.TaxTypePercent4 = Convert.ToBoolean(dT.Rows(0).Item(1))
                        Else
                            invoice_item.TaxRate4 = 0
                            invoice_item.TaxTypePercent4 = False
                        End If
                    End If
                    dT.Dispose()
                    SqlCecon.Close()
                End If
                reader.Close()
                Return invoice_item
            End If
            reader.Close()
            End Using
            End Using


            ' Reached when reader.Read() finds no row.
            Return Nothing
        Catch ex As Exception
            ' After the message, the function ends without a Return and so yields Nothing, the
            ' same result a caller gets for an unknown code.
            MessageBox.Show(ex.Message)
        End Try
    End Function


    ''' <summary>
    ''' Returns one row per detail line of the work order, with the header columns repeated on each.
    ''' A work order with no lines gives an empty table because of the inner join.
    ''' </summary>
    Public Shared Function GetWODetailID(ByVal WOID As String) As DataTable
        Dim query As String = "SELECT     WorkOrder.InvoiceID, WorkOrder.UserID, WorkOrder.OrderDate, WorkOrder.OrderSubTotal, WorkOrder.OrderTax, WorkOrder.OrderTotal, WorkOrder.CustomerID, WorkOrder.Comments, WorkOrder.ItemQty, WorkOrderDetails.InvoiceDetailID FROM WorkOrder INNER JOIN WorkOrderDetails ON WorkOrder.InvoiceID = WorkOrderDetails.OrderID WHERE (WorkOrder.InvoiceID = @WOID)"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, System.Data.CommandType.Text, query, New SqlParameter("@WOID", If(WOID, "")))
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Rebuilds an InvoiceItem from a saved work-order line. Description, quantity, cost and
    ''' UnitPrice come from the line as it was saved, while DepartmentID, Taxed and ItemType come
    ''' from the current Inventory row. A line whose product is no longer in Inventory is dropped by
    ''' the inner join and gives Nothing. Unlike GetInvoiceItemCE, no promo or tax rates are applied
    ''' here.
    ''' </summary>
    Public Shared Function GetWorkOrderItem(ByVal WODetailid As String) As InvoiceItem
        Dim invoice_item As New InvoiceItem
        Dim query As String = "SELECT WorkOrderDetails.InvoiceDetailID, WorkOrderDetails.OrderID, WorkOrderDetails.ProductID, WorkOrderDetails.Qty, WorkOrderDetails.UnitPrice, WorkOrderDetails.Cost, WorkOrderDetails.Tax, WorkOrderDetails.ItemDescription, Inventory.DepartmentID, Inventory.Taxed, Inventory.ItemType FROM WorkOrderDetails INNER JOIN Inventory ON WorkOrderDetails.ProductID = Inventory.UPCCode WHERE   (WorkOrderDetails.InvoiceDetailID = @WODetailid)"
        Dim dr As SqlDataReader = SqlHelper.ExecuteReader(SqlConn, System.Data.CommandType.Text, query, New SqlParameter("@WODetailid", If(WODetailid, "")))
        If dr.Read() Then

            invoice_item.description = dr("ItemDescription").ToString()
            invoice_item.DepartmentID = dr("DepartmentId").ToString()
            invoice_item.WOUPCCode = dr("ProductID").ToString()
            ' QTY has no DBNull check, so a NULL quantity throws to the caller; there is no Catch
            ' in this method.
            invoice_item.WOQTY = Convert.ToDouble(dr("QTY"))
            If Double.TryParse(dr("Cost").ToString, invoice_item.Cost) = False Then
                invoice_item.Cost = 0
            End If
            If Not Convert.IsDBNull(dr("ItemType")) Then
                invoice_item.ItemType = dr("ItemType").ToString
            End If
            ' The saved UnitPrice is kept; current level or promo prices are not looked up.
            invoice_item.price = Convert.ToDouble(dr("UnitPrice"))
            invoice_item.UsePromo = 0

            If Not Convert.IsDBNull(dr("taxed")) Then
                If Convert.ToBoolean(dr("taxed")) = True Then
                    invoice_item.Taxed = True
                End If
            End If
            ' The reader is closed on both paths before returning.
            dr.Close()
            Return invoice_item
        End If
        dr.Close()
        Return Nothing

    End Function


    ''' <summary>
    ''' Returns the deal's Price and Qty for one mix-and-match group.
    ''' </summary>
    Public Shared Function GetMixAndMatchDetails(ByVal MixAndMatchId As String) As DataTable
        Dim query As String = "SELECT Id, Description, Price, Qty FROM MixAndMatch WHERE Id=@MixAndMatchId"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, System.Data.CommandType.Text, query, New SqlParameter("@MixAndMatchId", If(MixAndMatchId, "")))
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' With no declared return type, the DataTable comes back as Object.
    ''' </summary>
    Public Shared Function GetSameMixMatchInventory(ByVal MixMatchId As Integer)
        ' MixMatchId is an Integer, so the formatted text is only digits and an optional sign.
        ' Only items with the mix-and-match flag set are returned.
        Dim query As String = String.Format("SELECT UPCCode FROM Inventory WHERE UseMixAndMatch=1 AND MixAndMatchID={0}", MixMatchId)
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, System.Data.CommandType.Text, query)
        Return ds.Tables(0)
    End Function

    Public Shared Function RecalledHouseAccountAmount(ByVal invoiceId As String) As DataTable
        ' Returns the amount charged to the house account on this invoice, or an empty table for
        ' an unknown InvoiceID.
        Dim query As String = "SELECT HouseAccount from Invoices WHERE InvoiceID=@InvoiceID"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, System.Data.CommandType.Text, query, New SqlParameter("@InvoiceID", If(invoiceId, "")))
        Return ds.Tables(0)
    End Function

    Public Shared Function GetMessageDetails(ByVal MessageId As String) As DataTable
        ' Returns all columns of the item message whose IDNumber matches the MessageId stored on
        ' the item.
        Dim query As String = "SELECT * FROM ItemMessages WHERE IDNumber=@MessageId"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, System.Data.CommandType.Text, query, New SqlParameter("@MessageId", If(MessageId, "")))
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Charges CustAmount to the customer's balance and records the same amount on the invoice, so
    ''' ResetHouseAccountOnRecall can later take exactly that amount back off. The amount is
    ''' formatted with the invariant culture, so the decimal separator is always a point: 12.5
    ''' becomes '12.5' even where the local format would write 12,5. The two updates are separate
    ''' statements.
    ''' </summary>
    Public Shared Sub RecallHouseAccount(ByVal invoiceId As String, ByVal CustomerId As String, ByVal CustAmount As Double)
        Dim SqlQuery As String = String.Format("UPDATE Customers SET CustomerBalance = CustomerBalance + '{0}' WHERE CustomerID = @CustomerID", CustAmount.ToString(System.Globalization.CultureInfo.InvariantCulture))
        SqlHelper.ExecuteNonQuery(SqlConn, System.Data.CommandType.Text, SqlQuery, New SqlParameter("@CustomerID", If(CustomerId, "")))
        SqlQuery = String.Format("UPDATE Invoices SET HouseAccount = '{0}' WHERE InvoiceId = @InvoiceID", CustAmount.ToString(System.Globalization.CultureInfo.InvariantCulture))
        SqlHelper.ExecuteNonQuery(SqlConn, System.Data.CommandType.Text, SqlQuery, New SqlParameter("@InvoiceID", If(invoiceId, "")))
        ' The shared connection is closed at the end only if it is still open.
        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reverses RecallHouseAccount. The balance update must run first, while the invoice still
    ''' holds its amount: balance 100 and HouseAccount 30 give balance 70, and then HouseAccount is
    ''' set to 0. In the other order, the subtraction would read 0 and the balance would not change.
    ''' </summary>
    Public Shared Sub ResetHouseAccountOnRecall(ByVal invoiceId As String, ByVal CustomerId As String)
        Dim SqlQuery As String = "UPDATE Customers SET CustomerBalance = CustomerBalance - (SELECT HouseAccount From Invoices WHERE InvoiceID = @InvoiceID) WHERE CustomerID = @CustomerID"
        SqlHelper.ExecuteNonQuery(SqlConn, System.Data.CommandType.Text, SqlQuery, New SqlParameter("@InvoiceID", If(invoiceId, "")), New SqlParameter("@CustomerID", If(CustomerId, "")))
        SqlQuery = "UPDATE Invoices SET HouseAccount = 0 WHERE InvoiceId = @InvoiceID"
        SqlHelper.ExecuteNonQuery(SqlConn, System.Data.CommandType.Text, SqlQuery, New SqlParameter("@InvoiceID", If(invoiceId, "")))
        If SqlConn.State = ConnectionState.Open Then
            SqlConn.Close()
        End If
    End Sub


End Class
End Namespace
