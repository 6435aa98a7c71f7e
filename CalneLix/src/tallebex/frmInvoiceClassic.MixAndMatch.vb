' Applies mix-and-match group pricing to the invoice grid lines that share a deal with the item
' just handled. The deal's group quantity and group price come from the database, and the grid is
' scanned for matching lines that are not yet marked as mixed. A line whose quantity is a whole
' number of groups is repriced in place. A line with leftover units is split into a group-priced
' part and a new residue line. A line smaller than a group is combined with the next matching
' line. Every repriced line has its price, quantity and taxes written back to the invoice detail
' records by their grid "id", and its tax and total columns recomputed.
Namespace tallebex
    Partial Public Class frmInvoiceClassic
        Inherits DevComponents.DotNetBar.Metro.MetroAppForm

        ''' <summary>
        ''' Walks the invoice grid once and reprices every line that belongs to the same deal as
        ''' MixAndMatchId. The item argument supplies the taxed flag, the four tax rates and whether
        ''' each rate is a percentage or a fixed amount, and these are applied to every repriced
        ''' line. Lines already flagged "mix" are left alone, so calling this again after an earlier
        ''' pass only affects new or residue lines. The method returns nothing; its results are the
        ''' edited grid cells and the database updates.
        ''' </summary>
        Public Sub CheckMixAndMatch(ByVal MixAndMatchId As String, ByVal UPCCode As String, ByVal item As InvoiceItem)
            'Call the database method and retrieve the mixandmatch information using the Mix&match id from the inventory record
            Dim MixandMatchData As DataTable = dbConnection.GetMixAndMatchDetails(MixAndMatchId.Trim) 'Get the details of this mixandmatch id
            ' Number of units that form one priced group. The Mod tests below divide by it, so it
            ' is expected to be positive.
            Dim MixAndMatchQty As Integer = Convert.ToInt32(MixandMatchData.Rows(0).Item("Qty")) 'Get the quantity for this mixandmatch id
            ' Price charged for one whole group of MixAndMatchQty units. For example, with Qty 3
            ' and Price 5, six units cost 6 / 3 * 5 = 10.
            Dim MixAndMatchPrice As Double = Convert.ToDouble(MixandMatchData.Rows(0).Item("Price")) 'Get the price for this mixandmatch id
            ' Each grid line's Plu is tested against this table through IsSameMixMatch to decide
            ' whether the line takes part in the deal.
            Dim MixMatchIdsOfSamePriceAndQty As DataTable 'Holds a datatable containing all the mixandmatchid which has the same price and quantity.
            Dim i As Integer 'a helper variable to hold the loop counter (control variable)

            ' The four tax amounts are declared once for the whole call and start at 0. After its
            ' tax block, each branch reads them to fill the tax and total columns.
            Dim Tax1 As Double = 0
            Dim Tax2 As Double = 0
            Dim Tax3 As Double = 0
            Dim Tax4 As Double = 0
            ' A new Taxes object is created for each taxed line that is repriced. It records, for
            ' each of the four taxes, whether the rate is fixed and the rate used.
            Dim objcustomerTax As Taxes = Nothing 'Create a new taxes object

            'First Get all the items with the same mix&match id

            Dim itemPrice As Double
            ' Leftover units that do not fill a whole group in the split branch, for example 7 Mod
            ' 3 = 1.
            Dim itemQuantity As Integer

            ' Convert.ToInt32 throws a FormatException when the id text is not an integer.
            MixMatchIdsOfSamePriceAndQty = dbConnection.GetSameMixMatchInventory(Convert.ToInt32(MixAndMatchId)) 'Retrieve the mix and match ids 
            ' Rows are read from index 1 on. The upper bound of a VB For loop is evaluated once,
            ' so residue rows appended inside this loop are not visited by it.
            For i = 1 To flexGridInvoice.Rows.Count - 1
                If IsSameMixMatch(flexGridInvoice(i, "Plu").ToString.Trim, MixMatchIdsOfSamePriceAndQty) Then
                    ' A row already marked "mix" has group pricing applied and is skipped, so a
                    ' line is never repriced twice.
                    If Convert.ToBoolean(flexGridInvoice(i, "mix")) = False Then
                        ' Three cases follow: at least one group with an exact multiple, at least
                        ' one group with leftover units, or fewer units than one group, which
                        ' looks for a partner row.
                        If flexGridInvoice(i, "Quantity") >= MixAndMatchQty Then
                            ' Exact multiple case. With Qty 3 and Price 5, a line of 6 units gets
                            ' subtotal 6 / 3 * 5 = 10 and unit price 10 / 6, about 1.667.
                            If flexGridInvoice(i, "Quantity") Mod MixAndMatchQty = 0 Then
                                ' VB's "/" is floating-point division, so a quantity that is a
                                ' whole number of groups yields a whole number of group prices.
                                flexGridInvoice(i, "SubTotal") = (flexGridInvoice(i, "Quantity") / MixAndMatchQty * MixAndMatchPrice)
                                ' The unit price is derived back from the group subtotal, so price
                                ' times quantity equals the group subtotal.
                                flexGridInvoice(i, "Price") = flexGridInvoice(i, "SubTotal") / flexGridInvoice(i, "Quantity")
                                flexGridInvoice(i, "mix") = True

                                ' Only the unit price is persisted here because the quantity is
                                ' unchanged in this case.
                                dbConnection.UpdateInvoiceDetailUnitPrice(CInt(flexGridInvoice(i, "id")), CDbl(flexGridInvoice(i, "Price")))
                                ' Taxes are recomputed from the new group subtotal only when the
                                ' item is taxed. Otherwise the tax and total columns are filled
                                ' from the four tax variables as they stand.
                                If item.Taxed = True Then
                                    objcustomerTax = New Taxes

                                    ' Begin tax 1
                                    If Not item.TaxRate1 = 0 Then
                                        ' A percentage tax is rate / 100 times the row subtotal,
                                        ' for example 8 percent of 10 gives 0.8. A fixed tax uses
                                        ' the rate itself as the amount.
                                        If item.TaxTypePercent1 = True Then
                                            Tax1 = (invoice_item.TaxRate1 / 100) * flexGridInvoice(i, "SubTotal")

                                            objcustomerTax.IsFixed1 = False
                                            objcustomerTax.TaxRate1 = Convert.ToDouble(invoice_item.Taxed)
                                        Else
                                            Tax1 = Convert.ToDouble(item.TaxRate1)
                                            objcustomerTax.IsFixed1 = True
                                            objcustomerTax.TaxRate1 = Tax1

                                        End If
                                    End If
                                    ' The TaxRate columns receive the computed tax amount, not the
                                    ' rate.
                                    flexGridInvoice(i, "TaxRate1") = Tax1
                                    ' End tax 1


                                    ' Begin tax 2
                                    If Not item.TaxRate2 = 0 Then
                                        If item.TaxTypePercent2 = True Then
                                            Tax2 = (item.TaxRate2 / 100) * flexGridInvoice(i, "SubTotal")
                                            objcustomerTax.IsFixed2 = False
                                            objcustomerTax.TaxRate2 = item.TaxRate2

                                        Else
                                            Tax2 = item.TaxRate2
                                            objcustomerTax.IsFixed2 = True
                                            objcustomerTax.TaxRate2 = Tax2

                                        End If
                                        flexGridInvoice(i, "TaxRate2") = Tax2

                                    End If
                                    ' End tax 2

                                    ' Begin tax 3 
                                    If Not item.TaxRate3 = 0 Then
                                        If item.TaxTypePercent3 = True Then
                                            Tax3 = (item.TaxRate3 / 100) * flexGridInvoice(i, "SubTotal")
                                            objcustomerTax.IsFixed3 = False
                                            objcustomerTax.TaxRate3 = item.TaxRate3

                                        Else
                                            Tax3 = item.TaxRate3
                                            objcustomerTax.IsFixed3 = True
                                            objcustomerTax.TaxRate3 = Tax3

                                        End If
                                        flexGridInvoice(i, "TaxRate3") = Tax3

                                    End If
                                    ' End tax 3


                                    ' Begin tax 4 
                                    If Not item.TaxRate4 = 0 Then
                                        If item.TaxTypePercent4 = True Then
                                            Tax4 = (item.TaxRate4 / 100) * flexGridInvoice(i, "SubTotal")
                                            objcustomerTax.IsFixed4 = False
                                            objcustomerTax.TaxRate4 = item.TaxRate4

                                        Else
                                            Tax4 = item.TaxRate4
                                            objcustomerTax.IsFixed4 = True
                                            objcustomerTax.TaxRate4 = Tax4

                                        End If

                                        flexGridInvoice(i, "TaxRate4") = Tax4

                                    End If

                                    ' End Tax 4
                                    dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(i, "id")), Tax1, Tax2, Tax3, Tax4)
                                End If
                                ' The tax column is the sum of the four amounts and the total is
                                ' the subtotal plus that sum. For example, subtotal 10 with taxes
                                ' 0.8 and 0 gives a total of 10.8.
                                flexGridInvoice(i, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                flexGridInvoice(i, "total") = flexGridInvoice(i, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4
                            Else
                                ' Split case: the line keeps the whole groups and a new line takes
                                ' the leftover units. The price from before the deal is saved for
                                ' that new line.
                                Dim originalPrice As Double = flexGridInvoice(i, "Price")
                                itemQuantity = flexGridInvoice(i, "Quantity") Mod MixAndMatchQty '(qty - mix&matchqty)
                                Dim newItemQuantitySameMixMatch As Integer
                                ' Whole-group quantity, for example 7 - 1 = 6 with Qty 3.
                                newItemQuantitySameMixMatch = flexGridInvoice(i, "Quantity") - itemQuantity
                                flexGridInvoice(i, "Quantity") = newItemQuantitySameMixMatch 'quantity - residue = new quantity
                                ' With Qty 3 and Price 5, the 6 kept units get subtotal 10. The
                                ' leftover 1 unit moves to the new row below.
                                flexGridInvoice(i, "SubTotal") = (newItemQuantitySameMixMatch / MixAndMatchQty * MixAndMatchPrice)
                                flexGridInvoice(i, "Price") = flexGridInvoice(i, "SubTotal") / newItemQuantitySameMixMatch

                                flexGridInvoice(i, "mix") = True
                                ' Both price and quantity are persisted because the quantity of
                                ' this line was reduced.
                                dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(i, "id")), CDbl(flexGridInvoice(i, "Price")), CInt(flexGridInvoice(i, "Quantity")))

                                ' Taxes for the reduced line are computed from its new group
                                ' subtotal, in the same way as in the exact multiple case.
                                If item.Taxed = True Then
                                    objcustomerTax = New Taxes

                                    ' Begin tax 1
                                    If Not item.TaxRate1 = 0 Then
                                        If item.TaxTypePercent1 = True Then
                                            Tax1 = (invoice_item.TaxRate1 / 100) * flexGridInvoice(i, "SubTotal")

                                            objcustomerTax.IsFixed1 = False
                                            objcustomerTax.TaxRate1 = Convert.ToDouble(invoice_item.Taxed)
                                        Else
                                            Tax1 = Convert.ToDouble(item.TaxRate1)
                                            objcustomerTax.IsFixed1 = True
                                            objcustomerTax.TaxRate1 = Tax1

                                        End If
                                        flexGridInvoice(i, "TaxRate1") = Tax1

                                    End If
                                    ' Begin tax 2
                                    If Not item.TaxRate2 = 0 Then
                                        If item.TaxTypePercent2 = True Then
                                            Tax2 = (item.TaxRate2 / 100) * flexGridInvoice(i, "SubTotal")
                                            objcustomerTax.IsFixed2 = False
                                            objcustomerTax.TaxRate2 = item.TaxRate2

                                        Else
                                            Tax2 = item.TaxRate2
                                            objcustomerTax.IsFixed2 = True
                                            objcustomerTax.TaxRate2 = Tax2

                                        End If
                                        flexGridInvoice(i, "TaxRate2") = Tax2
                                    End If
                                    ' Begin tax 3 
                                    If Not item.TaxRate3 = 0 Then
                                        If item.TaxTypePercent3 = True Then
                                            Tax3 = (item.TaxRate3 / 100) * flexGridInvoice(i, "SubTotal")

                                            objcustomerTax.IsFixed3 = False
                                            objcustomerTax.TaxRate3 = item.TaxRate3

                                        Else
                                            Tax3 = item.TaxRate3
                                            objcustomerTax.IsFixed3 = True
                                            objcustomerTax.TaxRate3 = Tax3

                                        End If
                                        flexGridInvoice(i, "TaxRate3") = Tax3

                                    End If
                                    ' Begin tax 4 
                                    If Not item.TaxRate4 = 0 Then
                                        If item.TaxTypePercent4 = True Then
                                            Tax4 = (item.TaxRate4 / 100) * flexGridInvoice(i, "SubTotal")
                                            objcustomerTax.IsFixed4 = False
                                            objcustomerTax.TaxRate4 = item.TaxRate4

                                        Else
                                            Tax4 = item.TaxRate4
                                            objcustomerTax.IsFixed4 = True
                                            objcustomerTax.TaxRate4 = Tax4

                                        End If
                                        flexGridInvoice(i, "TaxRate4") = Tax4
                                    End If

                                    ' Saves the taxes of the reduced line before the tax variables
                                    ' are reused for the residue line.
                                    dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(i, "id")), Tax1, Tax2, Tax3, Tax4)
                                End If
                                flexGridInvoice(i, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                flexGridInvoice(i, "total") = flexGridInvoice(i, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4
                                ' Creates a new invoice detail for the leftover units, using the
                                ' same plu, description, cost and the tax amounts just computed
                                ' for row i. The returned value is stored as the new grid row's
                                ' id.
                                Dim trancsNew As Integer = InsertInvoiceItem(CStr(flexGridInvoice(i, "plu")), String.Empty, CustomerPriceLevel, Tax1, Tax2, Tax3, Tax4, CDbl(flexGridInvoice(i, "Cost")), invoice_item.UsePromo, CStr(flexGridInvoice(i, "description")), "", invoice_item.AvgCost)
                                ' The new row is appended at the end, so every reference to it
                                ' below uses index Rows.Count - 1.
                                flexGridInvoice.Rows.Add()
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "id") = trancsNew
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "plu") = flexGridInvoice(i, "plu")
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "description") = flexGridInvoice(i, "description")
                                ' The residue row is charged at the original unit price, for
                                ' example 1 unit at the old price rather than the group rate.
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "price") = originalPrice
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "subtotal") = originalPrice * itemQuantity
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "quantity") = itemQuantity
                                ' Cost, department, pack size, points and FS are copied from the
                                ' source row so the residue line carries the same item attributes.
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "Cost") = flexGridInvoice(i, "Cost")
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "Department") = flexGridInvoice(i, "Department")
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "Packsize") = flexGridInvoice(i, "Packsize")
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "Points") = flexGridInvoice(i, "Points")
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "FS") = flexGridInvoice(i, "FS")
                                ' The residue row is left unmarked, so a later call can still
                                ' combine it into a group.
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "mix") = False
                                ' Persists the residue's original price and leftover quantity on
                                ' the newly created detail.
                                dbConnection.UpdateInvoiceDetailUnitPriceQTY(trancsNew, originalPrice, itemQuantity)

                                ' Scrolls the grid so the newly added residue row is visible.
                                flexGridInvoice.TopRow = flexGridInvoice.Rows.Count - 1
                                ' Taxes for the residue row are computed from its own subtotal,
                                ' originalPrice times the leftover quantity.
                                If item.Taxed = True Then
                                    objcustomerTax = New Taxes

                                    If Not item.TaxRate1 = 0 Then
                                        If item.TaxTypePercent1 = True Then
                                            Tax1 = (invoice_item.TaxRate1 / 100) * flexGridInvoice(flexGridInvoice.Rows.Count - 1, "SubTotal")
                                            objcustomerTax.IsFixed1 = False
                                            objcustomerTax.TaxRate1 = Convert.ToDouble(invoice_item.Taxed)
                                        Else
                                            Tax1 = Convert.ToDouble(item.TaxRate1)
                                            objcustomerTax.IsFixed1 = True
                                            objcustomerTax.TaxRate1 = Tax1

                                        End If
                                        flexGridInvoice(flexGridInvoice.Rows.Count - 1, "TaxRate1") = Tax1

                                    End If

                                    ' Begin tax 2
                                    If Not item.TaxRate2 = 0 Then
                                        If item.TaxTypePercent2 = True Then
                                            Tax2 = (item.TaxRate2 / 100) * flexGridInvoice(flexGridInvoice.Rows.Count - 1, "SubTotal")
                                            objcustomerTax.IsFixed2 = False
                                            objcustomerTax.TaxRate2 = item.TaxRate2

                                        Else
                                            Tax2 = item.TaxRate2
                                            objcustomerTax.IsFixed2 = True
                                            objcustomerTax.TaxRate2 = Tax2

                                        End If
                                        flexGridInvoice(flexGridInvoice.Rows.Count - 1, "TaxRate2") = Tax2

                                    End If

                                    ' Begin tax 3 
                                    If Not item.TaxRate3 = 0 Then
                                        If item.TaxTypePercent3 = True Then
                                            Tax3 = (item.TaxRate3 / 100) * flexGridInvoice(flexGridInvoice.Rows.Count - 1, "SubTotal")
                                            objcustomerTax.IsFixed3 = False
                                            objcustomerTax.TaxRate3 = item.TaxRate3

                                        Else
                                            Tax3 = item.TaxRate3
                                            objcustomerTax.IsFixed3 = True
                                            objcustomerTax.TaxRate3 = Tax3

                                        End If
                                        flexGridInvoice(flexGridInvoice.Rows.Count - 1, "TaxRate3") = Tax3

                                    End If

                                    ' Begin tax 4 
                                    If Not item.TaxRate4 = 0 Then
                                        If item.TaxTypePercent4 = True Then
                                            Tax4 = (item.TaxRate4 / 100) * flexGridInvoice(flexGridInvoice.Rows.Count - 1, "SubTotal")
                                            objcustomerTax.IsFixed4 = False
                                            objcustomerTax.TaxRate4 = item.TaxRate4

                                        Else
                                            Tax4 = item.TaxRate4
                                            objcustomerTax.IsFixed4 = True
                                            objcustomerTax.TaxRate4 = Tax4


                                        End If

                                        flexGridInvoice(flexGridInvoice.Rows.Count - 1, "TaxRate4") = Tax4

                                    End If

                                    ' Persists the residue row's taxes against the id returned by
                                    ' InsertInvoiceItem.
                                    dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(flexGridInvoice.Rows.Count - 1, "id")), Tax1, Tax2, Tax3, Tax4)
                                End If
                                ' The residue row's tax and total are filled in the same way as
                                ' for the other rows.
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                flexGridInvoice(flexGridInvoice.Rows.Count - 1, "total") = flexGridInvoice(flexGridInvoice.Rows.Count - 1, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4
                            End If
                        ElseIf flexGridInvoice(i, "Quantity") < MixAndMatchQty Then
                            ' Only rows after i are searched, and only the first matching one is
                            ' used, because every path below ends the search.
                            For j = i + 1 To flexGridInvoice.Rows.Count - 1

                                ' Rows that are not in the same deal are skipped over while
                                ' searching for a partner.
                                If IsSameMixMatch(flexGridInvoice(j, "Plu").ToString.Trim, MixMatchIdsOfSamePriceAndQty) Then

                                    ' Combined units of the two lines, for example 2 + 4 = 6.
                                    Dim vSum As Integer = flexGridInvoice(i, "Quantity") + flexGridInvoice(j, "Quantity")
                                    ' If even the pair does not fill one group, the search stops
                                    ' and both rows stay at their current prices.
                                    If vSum < MixAndMatchQty Then
                                        Exit For
                                    Else
                                        ' Divide the total sum by 2
                                        If vSum Mod MixAndMatchQty = 0 AndAlso vSum Mod 2 = 0 Then
                                            ' The sum is even here, so the half is exact. For
                                            ' example, 6 gives 3 for each row.
                                            Dim vHalfQty As Integer = vSum / 2
                                            flexGridInvoice(i, "Quantity") = vHalfQty
                                            flexGridInvoice(j, "Quantity") = vHalfQty

                                            ' With Qty 3 and Price 5, each half of 3 units gets
                                            ' subtotal 3 / 3 * 5 = 5 and unit price 5 / 3.
                                            flexGridInvoice(i, "subtotal") = (vHalfQty / MixAndMatchQty * MixAndMatchPrice)
                                            flexGridInvoice(j, "subtotal") = (vHalfQty / MixAndMatchQty * MixAndMatchPrice)

                                            flexGridInvoice(i, "Price") = flexGridInvoice(i, "subtotal") / vHalfQty
                                            flexGridInvoice(j, "Price") = flexGridInvoice(j, "subtotal") / vHalfQty

                                            ' Both rows are marked so that neither is repriced
                                            ' again by a later pass.
                                            flexGridInvoice(i, "mix") = True
                                            flexGridInvoice(j, "mix") = True

                                            ' Both quantities changed, so both records get price
                                            ' and quantity updates.
                                            dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(i, "id")), CDbl(flexGridInvoice(i, "Price")), CInt(flexGridInvoice(i, "Quantity")))
                                            dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(j, "id")), CDbl(flexGridInvoice(j, "Price")), CInt(flexGridInvoice(j, "Quantity")))


                                            ' The two rows have equal subtotals, so the taxes are
                                            ' computed once from row i and written to both rows.
                                            If item.Taxed = True Then
                                                objcustomerTax = New Taxes

                                                If Not item.TaxRate1 = 0 Then


                                                    If item.TaxTypePercent1 = True Then
                                                        Tax1 = (invoice_item.TaxRate1 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed1 = False
                                                        objcustomerTax.TaxRate1 = Convert.ToDouble(invoice_item.Taxed)
                                                    Else
                                                        Tax1 = Convert.ToDouble(item.TaxRate1)
                                                        objcustomerTax.IsFixed1 = True
                                                        objcustomerTax.TaxRate1 = Tax1
                                                    End If
                                                    flexGridInvoice(i, "TaxRate1") = Tax1
                                                    flexGridInvoice(j, "TaxRate1") = Tax1

                                                End If
                                                ' Begin tax 2
                                                If Not item.TaxRate2 = 0 Then
                                                    If item.TaxTypePercent2 = True Then
                                                        Tax2 = (item.TaxRate2 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed2 = False
                                                        objcustomerTax.TaxRate2 = item.TaxRate2

                                                    Else
                                                        Tax2 = item.TaxRate2
                                                        objcustomerTax.IsFixed2 = True
                                                        objcustomerTax.TaxRate2 = Tax2

                                                    End If
                                                    flexGridInvoice(i, "TaxRate2") = Tax2
                                                    flexGridInvoice(j, "TaxRate2") = Tax2

                                                End If

                                                ' Begin tax 3 
                                                If Not item.TaxRate3 = 0 Then
                                                    If item.TaxTypePercent3 = True Then
                                                        Tax3 = (item.TaxRate3 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed3 = False
                                                        objcustomerTax.TaxRate3 = item.TaxRate3

                                                    Else
                                                        Tax3 = item.TaxRate3
                                                        objcustomerTax.IsFixed3 = True
                                                        objcustomerTax.TaxRate3 = Tax3

                                                    End If
                                                    flexGridInvoice(i, "TaxRate3") = Tax3
                                                    flexGridInvoice(j, "TaxRate3") = Tax3

                                                End If

                                                ' Begin tax 4 
                                                If Not item.TaxRate4 = 0 Then
                                                    If item.TaxTypePercent4 = True Then
                                                        Tax4 = (item.TaxRate4 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed4 = False
                                                        objcustomerTax.TaxRate4 = item.TaxRate4

                                                    Else
                                                        Tax4 = item.TaxRate4
                                                        objcustomerTax.IsFixed4 = True
                                                        objcustomerTax.TaxRate4 = Tax4


                                                    End If
                                                    flexGridInvoice(i, "TaxRate4") = Tax4
                                                    flexGridInvoice(j, "TaxRate4") = Tax4

                                                End If

                                                ' The same four tax amounts are persisted for both
                                                ' details.
                                                dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(i, "id")), Tax1, Tax2, Tax3, Tax4)
                                                dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(j, "id")), Tax1, Tax2, Tax3, Tax4)
                                            End If
                                            ' Each of the two rows gets the same tax and a total
                                            ' based on its own subtotal, and those subtotals are
                                            ' equal.
                                            flexGridInvoice(i, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                            flexGridInvoice(i, "total") = flexGridInvoice(i, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4
                                            flexGridInvoice(j, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                            flexGridInvoice(j, "total") = flexGridInvoice(j, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4

                                        Else

                                            ' Remaining pairing case: row i takes all whole groups
                                            ' and row j keeps the leftover units. With Qty 3, sums
                                            ' 2 + 3 = 5 give row i 3 units at subtotal 5 and row j
                                            ' 2 units. An odd multiple such as 9 leaves a residual
                                            ' of 0, so row i holds all 9 units and row j gets
                                            ' quantity 0.
                                            itemPrice = flexGridInvoice(i, "Price")
                                            Dim itemQtyResidual As Integer = vSum Mod MixAndMatchQty
                                            Dim newItemQuantity As Integer = vSum - itemQtyResidual
                                            flexGridInvoice(i, "Quantity") = newItemQuantity
                                            ' The subtotal is group pricing on the whole-group
                                            ' quantity, newItemQuantity / MixAndMatchQty *
                                            ' MixAndMatchPrice.
                                            flexGridInvoice(i, "SubTotal") = (newItemQuantity / MixAndMatchQty * MixAndMatchPrice)
                                            flexGridInvoice(i, "Price") = flexGridInvoice(i, "SubTotal") / newItemQuantity
                                            flexGridInvoice(i, "mix") = True


                                            ' Row j's leftover units are charged at row i's price
                                            ' from before the deal, captured in itemPrice, not at
                                            ' row j's own price.
                                            flexGridInvoice(j, "price") = itemPrice
                                            flexGridInvoice(j, "subtotal") = itemPrice * itemQtyResidual
                                            flexGridInvoice(j, "quantity") = itemQtyResidual
                                            ' Row j stays unmarked, so its leftover units can be
                                            ' grouped on a later call.
                                            flexGridInvoice(j, "mix") = False

                                            ' Price and quantity of both rows are persisted after
                                            ' the regrouping.
                                            dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(i, "id")), CDbl(flexGridInvoice(i, "Price")), CInt(flexGridInvoice(i, "Quantity")))
                                            dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(j, "id")), CDbl(flexGridInvoice(j, "Price")), CInt(flexGridInvoice(j, "Quantity")))

                                            dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(i, "id")), CDbl(flexGridInvoice(i, "Price")), CInt(flexGridInvoice(i, "Quantity")))
                                            dbConnection.UpdateInvoiceDetailUnitPriceQTY(CInt(flexGridInvoice(j, "id")), CDbl(flexGridInvoice(j, "Price")), CInt(flexGridInvoice(j, "Quantity")))

                                            ' Row i's taxes are computed from its group subtotal
                                            ' and saved before the shared tax variables are reused
                                            ' for row j.
                                            If item.Taxed = True Then
                                                objcustomerTax = New Taxes
                                                If Not item.TaxRate1 = 0 Then
                                                    If item.TaxTypePercent1 = True Then
                                                        Tax1 = (invoice_item.TaxRate1 / 100) * flexGridInvoice(i, "SubTotal")

                                                        objcustomerTax.IsFixed1 = False
                                                        objcustomerTax.TaxRate1 = Convert.ToDouble(invoice_item.Taxed)
                                                    Else
                                                        Tax1 = Convert.ToDouble(item.TaxRate1)
                                                        objcustomerTax.IsFixed1 = True
                                                        objcustomerTax.TaxRate1 = Tax1

                                                    End If
                                                    flexGridInvoice(i, "TaxRate1") = Tax1

                                                End If
                                                ' Begin tax 2
                                                If Not item.TaxRate2 = 0 Then
                                                    If item.TaxTypePercent2 = True Then
                                                        Tax2 = (item.TaxRate2 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed2 = False
                                                        objcustomerTax.TaxRate2 = item.TaxRate2

                                                    Else
                                                        Tax2 = item.TaxRate2
                                                        objcustomerTax.IsFixed2 = True
                                                        objcustomerTax.TaxRate2 = Tax2

                                                    End If
                                                    flexGridInvoice(i, "TaxRate2") = Tax2

                                                End If

                                                ' Begin tax 3 
                                                If Not item.TaxRate3 = 0 Then
                                                    If item.TaxTypePercent3 = True Then
                                                        Tax3 = (item.TaxRate3 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed3 = False
                                                        objcustomerTax.TaxRate3 = item.TaxRate3

                                                    Else
                                                        Tax3 = item.TaxRate3
                                                        objcustomerTax.IsFixed3 = True
                                                        objcustomerTax.TaxRate3 = Tax3

                                                    End If
                                                    flexGridInvoice(i, "TaxRate3") = Tax3

                                                End If

                                                ' Begin tax 4 
                                                If Not item.TaxRate4 = 0 Then
                                                    If item.TaxTypePercent4 = True Then
                                                        Tax4 = (item.TaxRate4 / 100) * flexGridInvoice(i, "SubTotal")
                                                        objcustomerTax.IsFixed4 = False
                                                        objcustomerTax.TaxRate4 = item.TaxRate4

                                                    Else
                                                        Tax4 = item.TaxRate4
                                                        objcustomerTax.IsFixed4 = True
                                                        objcustomerTax.TaxRate4 = Tax4


                                                    End If
                                                    flexGridInvoice(i, "TaxRate4") = Tax4

                                                End If

                                                dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(i, "id")), Tax1, Tax2, Tax3, Tax4)

                                            End If

                                            ' Row i's tax and total are filled now, while the tax
                                            ' variables still hold its values.
                                            flexGridInvoice(i, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                            flexGridInvoice(i, "total") = flexGridInvoice(i, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4

                                            ' Row j's taxes are computed separately from its
                                            ' residual subtotal, because the two rows no longer
                                            ' have equal subtotals.
                                            If item.Taxed = True Then
                                                objcustomerTax = New Taxes

                                                If Not item.TaxRate1 = 0 Then
                                                    If item.TaxTypePercent1 = True Then
                                                        Tax1 = (invoice_item.TaxRate1 / 100) * flexGridInvoice(j, "SubTotal")

                                                        objcustomerTax.IsFixed1 = False
                                                        objcustomerTax.TaxRate1 = Convert.ToDouble(invoice_item.Taxed)
                                                    Else
                                                        Tax1 = Convert.ToDouble(item.TaxRate1)
                                                        objcustomerTax.IsFixed1 = True
                                                        objcustomerTax.TaxRate1 = Tax1

                                                    End If
                                                    flexGridInvoice(j, "TaxRate1") = Tax1

                                                End If


                                                ' Begin tax 2
                                                If Not item.TaxRate2 = 0 Then
                                                    If item.TaxTypePercent2 = True Then
                                                        Tax2 = (item.TaxRate2 / 100) * flexGridInvoice(j, "SubTotal")
                                                        objcustomerTax.IsFixed2 = False
                                                        objcustomerTax.TaxRate2 = item.TaxRate2

                                                    Else
                                                        Tax2 = item.TaxRate2
                                                        objcustomerTax.IsFixed2 = True
                                                        objcustomerTax.TaxRate2 = Tax2

                                                    End If
                                                    flexGridInvoice(j, "TaxRate2") = Tax2

                                                End If

                                                ' Begin tax 3 
                                                If Not item.TaxRate3 = 0 Then
                                                    If item.TaxTypePercent3 = True Then
                                                        Tax3 = (item.TaxRate3 / 100) * flexGridInvoice(j, "SubTotal")
                                                        objcustomerTax.IsFixed3 = False
                                                        objcustomerTax.TaxRate3 = item.TaxRate3

                                                    Else
                                                        Tax3 = item.TaxRate3
                                                        objcustomerTax.IsFixed3 = True
                                                        objcustomerTax.TaxRate3 = Tax3

                                                    End If
                                                    flexGridInvoice(j, "TaxRate3") = Tax3

                                                End If

                                                ' Begin tax 4 
                                                If Not item.TaxRate4 = 0 Then
                                                    If item.TaxTypePercent4 = True Then
                                                        Tax4 = (item.TaxRate4 / 100) * flexGridInvoice(j, "SubTotal")
                                                        objcustomerTax.IsFixed4 = False
                                                        objcustomerTax.TaxRate4 = item.TaxRate4

                                                    Else
                                                        Tax4 = item.TaxRate4
                                                        objcustomerTax.IsFixed4 = True
                                                        objcustomerTax.TaxRate4 = Tax4

                                                    End If
                                                    flexGridInvoice(j, "TaxRate4") = Tax4

                                                End If

                                                ' Persists row j's taxes for its residual line.
                                                dbConnection.UpdateInvoiceDetailTaxes(CInt(flexGridInvoice(j, "id")), Tax1, Tax2, Tax3, Tax4)
                                            End If
                                            ' Row j's tax and total use the amounts computed for
                                            ' its residual subtotal.
                                            flexGridInvoice(j, "tax") = Tax1 + Tax2 + Tax3 + Tax4
                                            flexGridInvoice(j, "total") = flexGridInvoice(j, "SubTotal") + Tax1 + Tax2 + Tax3 + Tax4
                                            ' Scrolls the grid to the last row after regrouping.
                                            flexGridInvoice.TopRow = flexGridInvoice.Rows.Count - 1
                                        End If
                                    End If
                                    ' After the first matching partner row has been handled, the
                                    ' search ends and the outer loop moves on to the next row.
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
            Next
        End Sub
    End Class
End Namespace
