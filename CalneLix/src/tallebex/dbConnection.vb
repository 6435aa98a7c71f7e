' Looks up one inventory item by UPC code and builds an InvoiceItem from it, priced from the
' column that the customer's price level names. When the Offline setting is on, GetInvoiceItemCE
' does the lookup and only the not-found check happens here. Otherwise a single SQL Server query
' joins Inventory to Department and, for taxed items, pulls the four tax rates and their percent
' flags from taxinfo. Null columns mostly fall back to 0 or False, and a promotion whose window
' covers the current moment replaces the price. A missing row, a missing department or any
' exception gives Nothing.
#Region "Imports"

Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

#End Region

Namespace tallebex
    Partial Public NotInheritable Class dbConnection

        ''' <summary>
        ''' The result is Nothing in four cases: the UPC has no Inventory row; its DepartmentID
        ''' matches no Department.Name, since the join is inner; the offline lookup leaves
        ''' DepartmentID empty; or an exception is raised, which the user sees in a message box
        ''' before the function falls through to its end.
        ''' </summary>
        Public Shared Function GetInvoiceItem(UPCCode As String, CustomerPriceLevel As String) As InvoiceItem
            Dim RV As InvoiceItem
            ' A customer's level "1" to "10" (as the Customers screen saves it) names its price column.
            CustomerPriceLevel = PriceColumn(CustomerPriceLevel)

            Try
                RV = New InvoiceItem
                ' On the offline path RV is handed to GetInvoiceItemCE to fill, and none of the
                ' column handling below runs.
                If My.Settings.Offline Then
                    GetInvoiceItemCE(UPCCode, CustomerPriceLevel, RV)
                    ' In Visual Basic, comparing a String to Nothing with = is also true for "".
                    ' So a DepartmentID that was never set and one set to an empty string both
                    ' count as not found.
                    If RV.DepartmentID = Nothing Then
                        Return Nothing
                    End If
                    Return RV
                End If

                ' The price level names a column, so it cannot be passed as a parameter and is
                ' spliced into the SQL, bracketed.
                Dim cmdString As String = "SELECT     Inventory.UPCCode, Inventory.ItemDescription, Inventory.DepartmentID, Inventory.[" & CustomerPriceLevel.Replace("]", "]]") & "] , Inventory.Taxed, Inventory.ReturnCode, Inventory.PmtByWIC, " & _
                "Inventory.TX, Inventory.PriceQty, Inventory.ManualPrice, Inventory.Cost, Inventory.Cost2, Inventory.PackSize, Inventory.Points, Inventory.OnHand, " & _
                "Inventory.FoodStamp, Inventory.PromDescrip, Inventory.Scale, Inventory.PriceEmbedded, Inventory.SubMenu1, Inventory.SubMenu2, Inventory.UsePromo, " & _
                "Inventory.PromoPrice, Inventory.PromoStartDate, Inventory.PromoStartTime, Inventory.PromoEndDate, Inventory.PromoEndTime, Inventory.UseMixandMatch, " & _
                "Inventory.MixandMatchID, Inventory.ItemType, Inventory.Discontinued, Inventory.SubMenuPage2, Inventory.SubMenuPage3, Inventory.SubMenuPage4, " & _
                "Inventory.Tuesday, Inventory.Wednesday, Inventory.Thursday, Inventory.Friday, Inventory.Saturday, Inventory.Sunday, Inventory.AvgCost, " & _
                "Department.Name, Department.IDNumber, Department.AgeVerify, Department.Age, Department.[Tax Rate1], Department.[Tax Rate2], Department.[Tax Rate3], " & _
                "Department.[Tax Rate4], Department.UseTimeRestrict, Department.TimeRestrict_Start, Department.TimeRestrict_Stop, Inventory.Units, Inventory.MessageID, " & _
                "Inventory.MinimumQty, Inventory.Category, Inventory.SubMenuPage1, Inventory.UseHappyHour, Inventory.HappyHourStartTime, " & _
                "Inventory.HappyHourEndTime, Inventory.Monday" & _
                ",Inventory.Discount, CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select [value]  from taxinfo where IDNumber=Department.[Tax Rate1]) ELSE 0 END 'TaxRate1', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select TypePercent  from taxinfo where IDNumber=Department.[Tax Rate1]) ELSE 0 END 'TaxTypePercent1', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select [value]  from taxinfo where IDNumber=Department.[Tax Rate2]) ELSE 0 END 'TaxRate2', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select TypePercent  from taxinfo where IDNumber=Department.[Tax Rate2]) ELSE 0 END 'TaxTypePercent2', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select [value]  from taxinfo where IDNumber=Department.[Tax Rate3]) ELSE 0 END 'TaxRate3', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select TypePercent  from taxinfo where IDNumber=Department.[Tax Rate3]) ELSE 0 END 'TaxTypePercent3', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select [value]  from taxinfo where IDNumber=Department.[Tax Rate4]) ELSE 0 END 'TaxRate4', CASE Inventory.Taxed " & _
                " WHEN 1  THEN (select TypePercent  from taxinfo where IDNumber=Department.[Tax Rate4]) ELSE 0 END 'TaxTypePercent4' " & _
                "FROM Inventory INNER JOIN Department ON Inventory.DepartmentID = Department.Name WHERE Inventory.UPCCode = @UPCCode"

                ' The query filters on @UPCCode only, and a null UPCCode is sent as an empty
                ' string. Doubling any "]" in the price column name keeps it from closing the
                ' bracket early. Each CASE column gives the taxinfo value or TypePercent for the
                ' department's rate ID when Inventory.Taxed is 1, and 0 otherwise. An untaxed item
                ' therefore reads TaxRate1 to TaxRate4 as 0. A taxed item whose rate ID has no
                ' taxinfo row gets NULL in that column.
                Dim reader As SqlDataReader = SqlHelper.ExecuteReader(SqlConn, CommandType.Text, cmdString, New SqlParameter("@UPCCode", If(UPCCode, "")))
                ' Only the first row is read. With no ORDER BY, the server decides which row comes
                ' first if several rows share the UPC.
                If reader.Read Then
                    RV.description = reader("ItemDescription").ToString
                    RV.DepartmentID = reader("DepartmentId").ToString

                    ' DBNull.ToString gives "", which TryParse rejects. A null Cost therefore
                    ' becomes 0, and so does text that is not a number, such as "n/a".
                    If Not Double.TryParse(reader("Cost").ToString, RV.Cost) Then
                        RV.Cost = 0
                    End If
                    ' AvgCost and MinimumQty use an explicit Else, so a null column gives 0 rather
                    ' than leaving the property as it was.
                    If Not (Convert.IsDBNull(reader("AvgCost"))) Then
                        RV.AvgCost = Convert.ToDouble(reader("AvgCost"))
                    Else : RV.AvgCost = 0
                    End If

                    If Not (Convert.IsDBNull(reader("MinimumQty"))) Then
                        RV.MinQty = Convert.ToDouble(reader("MinimumQty"))
                    Else : RV.MinQty = 0
                    End If

                    ' Here and in every later check that has no Else branch, a null column leaves
                    ' the property as the new InvoiceItem set it.
                    If Not (Convert.IsDBNull(reader("MessageId"))) Then
                        RV.MessageId = reader("MessageId").ToString
                    End If
                    If Not (Convert.IsDBNull(reader("ItemDescription"))) Then
                        RV.ItemType = reader("ItemType").ToString
                    End If
                    ' The reader finds the price under the same name that was bracketed into the
                    ' SELECT. A current promotion further down can replace this value with
                    ' PromoPrice.
                    RV.price = Convert.ToDouble(reader(CustomerPriceLevel))
                    If Not (Convert.IsDBNull(reader("PackSize"))) Then
                        RV.Packsize = reader("PackSize").ToString
                    End If
                    If Not (Convert.IsDBNull(reader("points"))) Then
                        RV.Points = Convert.ToDouble(reader("points"))
                    End If
                    If Not (Convert.IsDBNull(reader("ReturnCode"))) Then
                        RV.return_code = reader("ReturnCode").ToString
                    End If
                    ' Null SubMenu flags become False and null SubMenuPage numbers become 0, so
                    ' callers always get a concrete value for these.
                    If Not (Convert.IsDBNull(reader("SubMenu1"))) Then
                        RV.SubMenu1 = Convert.ToBoolean(reader("SubMenu1"))
                    Else : RV.SubMenu1 = False
                    End If
                    If Not (Convert.IsDBNull(reader("SubMenu2"))) Then
                        RV.SubMenu2 = Convert.ToBoolean(reader("SubMenu2"))
                    Else : RV.SubMenu2 = False
                    End If

                    If Not (Convert.IsDBNull(reader("Scale"))) Then
                        RV.Scale = Convert.ToBoolean(reader("Scale"))
                    Else
                        RV.Scale = False
                    End If

                    If Not (Convert.IsDBNull(reader("SubMenuPage1"))) Then
                        RV.SubMenuPage1 = Convert.ToInt32(reader("SubMenuPage1"))
                    Else : RV.SubMenuPage1 = 0
                    End If

                    If Not (Convert.IsDBNull(reader("SubMenuPage2"))) Then
                        RV.SubMenuPage2 = Convert.ToInt32(reader("SubMenuPage2"))
                    Else : RV.SubMenuPage2 = 0
                    End If

                    If Not (Convert.IsDBNull(reader("tx"))) Then
                        RV.TX = Convert.ToBoolean(reader("tx"))
                    Else
                        RV.TX = False
                    End If

                    If Not (Convert.IsDBNull(reader("SubMenuPage3"))) Then
                        RV.SubMenuPage3 = Convert.ToInt32(reader("SubMenuPage3"))
                    Else : RV.SubMenuPage3 = 0
                    End If

                    If Not (Convert.IsDBNull(reader("SubMenuPage4"))) Then
                        RV.SubMenuPage4 = Convert.ToInt32(reader("SubMenuPage4"))
                    Else : RV.SubMenuPage4 = 0
                    End If

                    If Not (Convert.IsDBNull(reader("PriceQty"))) Then
                        RV.PriceQty = Convert.ToInt32(reader("PriceQty"))
                    Else : RV.PriceQty = 0
                    End If

                    ' MixAndMatchId is copied only when UseMixAndMatch is true. An item with the
                    ' flag off gets no ID even if the column holds one.
                    RV.UseMixnMatch = Convert.ToBoolean(reader("UseMixAndMatch"))
                    If RV.UseMixnMatch = True Then
                        If Not (Convert.IsDBNull(reader("MixAndMatchId"))) Then
                            RV.MixAndMatchID = reader("MixAndMatchId").ToString
                        End If
                    End If
                    ' UsePromo starts at 0 and becomes 1 only when a promotion applies right now.
                    ' This lets callers tell whether price came from PromoPrice.
                    RV.UsePromo = 0

                    If Convert.ToBoolean(reader("UsePromo")) Then
                        Dim PromoStartDate As Date, PromoEndDate As Date
                        Dim PromoStartTime As TimeSpan, PromoEndTime As TimeSpan
                        ' The promo dates go through their text form to Date. Only the date part
                        ' of each date column is used, and only the time of day of each time
                        ' column.
                        PromoStartDate = reader("PromoStartDate").ToString
                        PromoEndDate = reader("PromoEndDate").ToString
                        PromoStartTime = (Convert.ToDateTime(reader("PromoStartTime"))).TimeOfDay
                        ' For example, a PromoStartDate of some day combined with a PromoStartTime
                        ' column holding 09:30:15 on any day gives that day at 09:30:15.
                        ' Milliseconds are dropped.
                        Dim StartDateTime As Date = New Date(PromoStartDate.Year, PromoStartDate.Month, PromoStartDate.Day, PromoStartTime.Hours, PromoStartTime.Minutes, PromoStartTime.Seconds)
                        PromoEndTime = (Convert.ToDateTime(reader("PromoEndTime"))).TimeOfDay
                        Dim EndDateTime As Date = New Date(PromoEndDate.Year, PromoEndDate.Month, PromoEndDate.Day, PromoEndTime.Hours, PromoEndTime.Minutes, PromoEndTime.Seconds)
                        ' The window includes both ends. Outside it, price stays at the level
                        ' price and UsePromo stays 0.
                        If DateTime.Now >= StartDateTime And DateTime.Now <= EndDateTime Then
                            RV.price = Convert.ToDouble(reader("PromoPrice"))
                            RV.UsePromo = 1
                        End If
                    End If
                    ' Taxed is only ever set to True here. A null or false column leaves it as the
                    ' new InvoiceItem holds it.
                    If Not Convert.IsDBNull(reader("taxed")) Then
                        If Convert.ToBoolean(reader("taxed")) Then
                            RV.Taxed = True
                        End If
                    End If
                    RV.isManualPrice = Convert.ToBoolean(reader("ManualPrice"))
                    ' FoodStamp and PmtByWIC are set to False first, so a null column yields False
                    ' instead of keeping an earlier value.
                    RV.FoodStamp = False
                    If Not (Convert.IsDBNull(reader("FoodStamp"))) Then
                        RV.FoodStamp = Convert.ToBoolean(reader("FoodStamp"))
                    End If
                    RV.PmtByWIC = False
                    If Not (Convert.IsDBNull(reader("PmtByWIC"))) Then
                        RV.PmtByWIC = Convert.ToBoolean(reader("PmtByWIC"))
                    End If
                    ' The happy-hour start and end are kept as strings in whatever form
                    ' Convert.ToString gives for the stored value. Null columns leave them
                    ' unchanged.
                    If Not (Convert.IsDBNull(reader("UseHappyHour"))) Then
                        RV.HappyHourUse = Convert.ToBoolean(reader("UseHappyHour"))
                    End If
                    If Not (Convert.IsDBNull(reader("HappyHourStartTime"))) Then
                        RV.HappyHourStartTime = Convert.ToString(reader("HappyHourStartTime"))
                    End If
                    If Not (Convert.IsDBNull(reader("HappyHourEndTime"))) Then
                        RV.HappyHourEndTime = Convert.ToString(reader("HappyHourEndTime"))
                    End If



                    ' The Monday to Sunday columns fill the HR_ day flags one by one. A null day
                    ' keeps its current value rather than becoming False.
                    If Not (Convert.IsDBNull(reader("Monday"))) Then
                        RV.HR_Monday = Convert.ToBoolean(reader("Monday"))
                    End If
                    If Not (Convert.IsDBNull(reader("Tuesday"))) Then
                        RV.HR_Tuesday = Convert.ToBoolean(reader("Tuesday"))
                    End If
                    If Not (Convert.IsDBNull(reader("Wednesday"))) Then
                        RV.HR_Wednesday = Convert.ToBoolean(reader("Wednesday"))
                    End If
                    If Not (Convert.IsDBNull(reader("Thursday"))) Then
                        RV.HR_Thursday = Convert.ToBoolean(reader("Thursday"))
                    End If
                    If Not (Convert.IsDBNull(reader("Friday"))) Then
                        RV.HR_Friday = Convert.ToBoolean(reader("Friday"))
                    End If
                    If Not (Convert.IsDBNull(reader("Saturday"))) Then
                        RV.HR_Saturday = Convert.ToBoolean(reader("Saturday"))
                    End If
                    If Not (Convert.IsDBNull(reader("Sunday"))) Then
                        RV.HR_Sunday = Convert.ToBoolean(reader("Sunday"))
                    End If


                    If Not (Convert.IsDBNull(reader("Discontinued"))) Then
                        RV.DiscontinuedItem = Convert.ToBoolean(reader("Discontinued"))
                    End If

                    If Not (Convert.IsDBNull(reader("PriceEmbedded"))) Then
                        RV.EmbededPrice = Convert.ToBoolean(reader("PriceEmbedded"))
                    End If

                    ' DepartmentExists is true only when the department's IDNumber parses to a
                    ' nonzero number. For example, "7" gives True, while "0" or a null column
                    ' gives False.
                    If Not (Convert.IsDBNull(reader("IDNumber"))) Then
                        If CDbl(reader("IDNumber").ToString) <> 0 Then
                            RV.DepartmentExists = True
                        Else : RV.DepartmentExists = False
                        End If
                    Else : RV.DepartmentExists = False
                    End If

                    ' A nonzero Discount is copied into DiscountP. A zero or null Discount gives
                    ' 0.
                    If Not (Convert.IsDBNull(reader("Discount"))) Then
                        If CDbl(reader("Discount").ToString) <> 0 Then
                            RV.DiscountP = Convert.ToDouble(reader("Discount"))
                        Else
                            RV.DiscountP = 0
                        End If
                    Else
                        RV.DiscountP = 0
                    End If

                    ' The time-restriction flag and its start and stop times come from the
                    ' Department row. The times are kept as strings, and null columns leave the
                    ' properties unchanged.
                    If Not (Convert.IsDBNull(reader("UseTimeRestrict"))) Then
                        RV.UseTimeRestrict = Convert.ToBoolean(reader("UseTimeRestrict"))
                    End If

                    If Not (Convert.IsDBNull(reader("TimeRestrict_Start"))) Then
                        RV.TimeRestrict_Start = Convert.ToString(reader("TimeRestrict_Start"))
                    End If

                    If Not (Convert.IsDBNull(reader("TimeRestrict_Stop"))) Then
                        RV.TimeRestrict_Stop = Convert.ToString(reader("TimeRestrict_Stop"))
                    End If

                    ' OnHand is stored as text rather than a number.
                    If Not (Convert.IsDBNull(reader("OnHand"))) Then
                        RV.OnHand = Convert.ToString(reader("OnHand"))
                    End If

                    If Not (Convert.IsDBNull(reader("AgeVerify"))) Then
                        RV.AgeVerify = Convert.ToBoolean(reader("AgeVerify"))

                    End If

                    ' A null Age leaves age unchanged and an empty Age gives 0. Other text goes
                    ' through CInt, so "21" becomes 21.
                    If Not (Convert.IsDBNull(reader("Age"))) Then
                        If Convert.ToString(reader("Age")) = "" Then
                            RV.age = 0
                        Else : RV.age = CInt(Convert.ToString(reader("Age")))
                        End If

                    End If

                    ' The CASE in the query supplies 0 for untaxed items. A null therefore only
                    ' comes from a taxed item whose rate ID has no taxinfo row, and in that case
                    ' the rate is left unchanged.
                    If Not (Convert.IsDBNull(reader("TaxRate1"))) Then
                        RV.TaxRate1 = CDbl(Convert.ToString(reader("TaxRate1")))
                    End If
                    If Not (Convert.IsDBNull(reader("TaxRate2"))) Then
                        RV.TaxRate2 = CDbl(Convert.ToString(reader("TaxRate2")))
                    End If
                    If Not (Convert.IsDBNull(reader("TaxRate3"))) Then
                        RV.TaxRate3 = CDbl(Convert.ToString(reader("TaxRate3")))
                    End If
                    If Not (Convert.IsDBNull(reader("TaxRate4"))) Then
                        RV.TaxRate4 = CDbl(Convert.ToString(reader("TaxRate4")))
                    End If


                    ' The TypePercent flags follow the same pattern. An untaxed item's 0 converts
                    ' to False.
                    If Not (Convert.IsDBNull(reader("TaxTypePercent1"))) Then
                        RV.TaxTypePercent1 = Convert.ToBoolean(reader("TaxTypePercent1"))
                    End If

                    If Not (Convert.IsDBNull(reader("TaxTypePercent2"))) Then
                        RV.TaxTypePercent2 = Convert.ToBoolean(reader("TaxTypePercent2"))
                    End If

                    If Not (Convert.IsDBNull(reader("TaxTypePercent3"))) Then
                        RV.TaxTypePercent3 = Convert.ToBoolean(reader("TaxTypePercent3"))
                    End If

                    If Not (Convert.IsDBNull(reader("TaxTypePercent4"))) Then
                        RV.TaxTypePercent4 = Convert.ToBoolean(reader("TaxTypePercent4"))
                    End If

                    If Not (Convert.IsDBNull(reader("Category"))) Then
                        RV.Category = Convert.ToString(reader("Category"))
                    End If

                    ' The reader is closed before returning on both paths: when the item is found
                    ' and when no row matched.
                    reader.Close()

                    Return RV
                End If

                reader.Close()
                ' No matching row, whether from an unknown UPC or an unmatched department, gives
                ' Nothing.
                Return Nothing
            Catch ex As Exception
                ' After the message there is no Return, so execution reaches End Function and the
                ' caller receives Nothing.
                MessageBox.Show(ex.Message)
            End Try

        End Function


    End Class

End Namespace
