' Drives the purchase-order editing and receiving screens of this control. Typing non-numeric text
' in the item box fills a suggestion grid, and pressing Enter there loads an item. Rows of the
' order-details grid are edited in a side panel and saved back. The order-list grid drives
' opening, reporting, deleting and receiving an order. Shared fields such as OrderID and the
' E-prefixed edit values are set from the selected row by cmdedit_Click and cmdEditItem_Click, and
' the save and delete handlers read those fields rather than the grid, so an order or item must be
' opened first.
Imports CalneLix.tallebex
Partial Public Class ucPurchaseOrder
    Inherits System.Windows.Forms.UserControl


    Class Taxes
        Public TaxRate1 As Double
        Public IsFixed1 As Boolean
    End Class

    Private Delegate Sub printreport()
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)
    ''' <summary>
    ''' A search runs only when the trimmed text is longer than one character and is not a whole
    ''' number. With zero or one character the suggestion grid is hidden. Numeric text of two or
    ''' more characters changes nothing. A search that returns no rows leaves the grid's earlier
    ''' content and visibility as they were.
    ''' </summary>
    Private Sub txtItemNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNumber.TextChanged
        Try
            Dim dtTable As DataTable
            Dim iParsed As Long

            If txtItemNumber.Text.Length > 1 Then
                If Not Long.TryParse(txtItemNumber.Text.Trim, iParsed) Then
                    dtTable = dbConnection.GetProducts(txtItemNumber.Text.Trim, "1")

                    If dtTable.Rows.Count > 0 Then

                        ' Removes every row after row 0 before the new results are appended, so
                        ' results from an earlier search never mix with the new ones.
                        Do While C1FlexGrid1.Rows.Count > 1
                            C1FlexGrid1.Rows.Remove(1)
                        Loop
                        C1FlexGrid1.Clear(C1.Win.C1FlexGrid.ClearFlags.Content)

                        For i As Integer = 0 To dtTable.Rows.Count - 1
                            C1FlexGrid1.Rows.Add()
                            ' Each product gets a new last row, and its cells are filled by column
                            ' name, so these names must match the grid's defined columns.
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "UPCCode") = dtTable.Rows(i).Item("UPCCode").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Description") = dtTable.Rows(i).Item("ItemDescription").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Price") = dtTable.Rows(i).Item("SelectedPrice").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Department") = dtTable.Rows(i).Item("DepartmentId").ToString

                        Next
                        C1FlexGrid1.Visible = True
                    End If
                    Exit Sub
                End If
            Else
                C1FlexGrid1.Visible = False
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Loads the highlighted product through GetItemDetails, then hides the list and
                ' puts focus on the quantity box so entry can continue.
                Dim UPC As String = C1FlexGrid1.Item(C1FlexGrid1.Row, "UPCCOde").ToString
                GetItemDetails(UPC)
                C1FlexGrid1.Visible = False
                C1FlexGrid1.TopRow = C1FlexGrid1.Rows.Count - 1
                txtQty.Focus()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub


    Private Sub cmdEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditItem.Click
        Try
        ' The text boxes get only the values the user may change. The E-prefixed fields keep the
        ' row's product id, cost, tax and the detail and order ids, which the save handler sends
        ' back unchanged.
        txtDescriptionE.Text = C1FlexGrid2.Item(C1FlexGrid2.Row, "ItemDescription")
        txtQtyE.Text = C1FlexGrid2.Item(C1FlexGrid2.Row, "QTY")
        txtNewPriceE.Text = C1FlexGrid2.Item(C1FlexGrid2.Row, "UnitPrice")
        EUPC = C1FlexGrid2.Item(C1FlexGrid2.Row, "ProductID")
        EDescription = C1FlexGrid2.Item(C1FlexGrid2.Row, "ItemDescription")
        EQTY = C1FlexGrid2.Item(C1FlexGrid2.Row, "QTY")
        EPrice = C1FlexGrid2.Item(C1FlexGrid2.Row, "UnitPrice")
        ECost = C1FlexGrid2.Item(C1FlexGrid2.Row, "Cost")
        Etax = C1FlexGrid2.Item(C1FlexGrid2.Row, "Tax")
        Eitemidreceived = C1FlexGrid2.Item(C1FlexGrid2.Row, "InvoiceDetailID")
        Ereceiveid = C1FlexGrid2.Item(C1FlexGrid2.Row, "OrderID")
        ' Reparents the side panel onto the receiving tab so it shows over the detail grid. The
        ' timer started here is paired with TimerSignInFormClose, which the save handler starts.
        PanelSide.BringToFront()
        PanelSide.Parent = C1DockingTabReceiving
        TimerSignInForm.Start()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub cmsaveEditPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsaveEditPrice.Click
        Try
            ' Only emptiness is checked here. A non-numeric price makes CDbl throw, and the Catch
            ' below shows that message without saving.
            If txtQtyE.Text = String.Empty Or txtNewPriceE.Text = String.Empty Then

                Call ShowError("Empty fields detected", "Software Error")
                Exit Sub
            End If

            Call dbConnection.UpdatePOItem(Eitemidreceived, Ereceiveid, EUPC, txtQtyE.Text.Trim, CDbl(txtNewPriceE.Text.Trim), ECost, Etax, txtDescriptionE.Text.Trim)
            ' Totals are recalculated before the details are reloaded for OrderID, and the
            ' quantity box is then refreshed from the shared Qty field.
            Call GridTotalLoop()
            Me.PurchaseOrderDetailsTableAdapter.Fill(Me.POSDataSet.PurchaseOrderDetails, CInt(OrderID))
            txtQty11.Text = Qty

            txtItemNumber.Focus()
            TimerSignInFormClose.Start()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    Private Sub cmdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreport.Click
        ' Uses the current row's InvoiceId with no empty-grid check, unlike cmdedit_Click.
        showreport(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "InvoiceId").ToString)


    End Sub

    Private Sub cmdedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdedit.Click
        ' Does nothing on an empty order list. Otherwise InvoiceId is stored as both receiveid and
        ' OrderID, and later handlers use those values.
        If C1TrueDBGrid1.RowCount = 0 Then Exit Sub
        lblVendorName.Text = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "Name").ToString
        ReceiveDate = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "OrderDate").ToString
        OrderQty = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemQty").ToString
        receiveid = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "InvoiceId").ToString

        OrderID = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "InvoiceId").ToString
        VendorID = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "VendorID").ToString
        PO = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "PO").ToString
        ' From here on, any runtime error is skipped and the next statement runs. A failing date
        ' assignment or CInt(OrderID) therefore leaves the screen partly filled instead of
        ' stopping.
        On Error Resume Next
        txtPO.Text = PO
        txtIDReceived.Text = receiveid
        txtQty11.Text = OrderQty
        ' An order date stored as Date.MinValue is shown as today. Both sides are compared as
        ' strings, so both use the same culture formatting.
        If ReceiveDate = Date.MinValue.ToString Then
            C1DateEdit1.Value = Date.Now
        Else
            C1DateEdit1.Value = ReceiveDate
        End If
        ' GridTotalLoop is called both before and after the details are reloaded.
        GridTotalLoop()
        If OrderID <> String.Empty Then
            Me.PurchaseOrderDetailsTableAdapter.Fill(Me.POSDataSet.PurchaseOrderDetails, CInt(OrderID))
        End If
        GridTotalLoop()
        C1DockingTabReceiving.Show()
        txtItemNumber.Focus()
        txtItemNumber.Focus()

    End Sub
    Private Sub C1FlexGrid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1FlexGrid2.DoubleClick
        ' Double-clicking a detail row behaves exactly like pressing the edit button.
        cmdEditItem_Click(sender, e)
    End Sub

    Private Sub cmdDeleteOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteOrder.Click
        Try
            ' Deletes the order's items before the order record itself, using the OrderID set when
            ' the order was last opened. It then returns to the main tab and refills the order
            ' list.
            If Me.ErrorMsg("Are you sure you want to delete this order?", "Work Order Delete") Then
                Call dbConnection.DeletePurchaseOrderItemsbyOrderID(OrderID)
                Call dbConnection.DeletePurchaseOrderbyOrderID(OrderID)
                C1DockingTabMain.Show()


                Me.POMainTableAdapter.Fill(Me.POSDataSet.POMain)
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdReceiveOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReceiveOrder.Click

        If Me.ErrorMsg("Are you sure you want to receive this order?", "Receive Order") Then
            Dim f As New Form

            f.FormBorderStyle = FormBorderStyle.None
            f.WindowState = FormWindowState.Maximized

            f.ControlBox = False

            ' The receiving control is told that it comes from a purchase order and must not
            ' return to its own main view. Its receiving id is looked up from the current row's
            ' vendor and PO.
            Dim receive = New ucReceiving
            receive.ReturnToMain = False
            ' The receiving id is found from the vendor and PO of the grid's current row.
            ' POInvoiceID and Vendor are read from the same row.
            receive.receiveid = dbConnection.GetReceivedIDPO(C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "VendorID").ToString, C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "PO").ToString)


            receive.POInvoiceID = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "InvoiceId").ToString

            receive.Vendor = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "Name").ToString
            receive.PO = True

            receive.Dock = DockStyle.Fill
            f.Dock = DockStyle.Fill
            f.Controls.Add(receive)

            receive.Owner = f
            receive.Shown()

            ' ShowDialog blocks until the receiving form closes. The control and form are then
            ' disposed, and Shown is called on this control again.
            f.ShowDialog()
            receive.Dispose()
            f.Dispose()
            Me.Shown()
        End If
    End Sub
End Class
