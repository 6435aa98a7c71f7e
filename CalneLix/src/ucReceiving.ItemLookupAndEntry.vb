' Drives item entry on the receiving screen. Typing non-numeric item text fills a drop-down grid
' of matching products, and Enter in the text box or the grid loads one item's description, price,
' costs and quantity through GetItemDetails, which turns a case SKU into its unit item.
' cmdAddItem_Click saves the entered line against receiveid and reloads the received-items grid.
' Shown lays out the panels, copies purchase-order lines into the receipt when PO is set, and
' starts BackgroundWorker1, whose DoWork runs back on the UI thread and loads either one receipt
' or the receiving list. Fields such as bypass, CaseSku, OldQty and isEdit carry state between
' these handlers.
Imports MetroFramework
Imports System.ComponentModel
Imports CalneLix.xy
Imports CalneLix.tallebex
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports System.Xml.XPath
Imports System.Collections.Generic
Imports MenuDriveAPICall


Partial Public Class ucReceiving
    Inherits System.Windows.Forms.UserControl

    Private WithEvents cmdAddItem As MetroFramework.Controls.MetroButton
    Public WithEvents txtBOL As C1.Win.C1Input.C1TextBox

    Private Sub txtItemNumber_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtItemNumber.TextChanged
        Try
            ' Text of one character or none hides the suggestion grid; only text of two or more
            ' characters can search.
            If txtItemNumber.Text.Length > 1 Then
                Dim i As Integer
                Dim n As Long
                ' Text that parses as a whole number, such as a scanned code, is left to the Enter
                ' key. Only other text searches products, and when nothing matches, the grid keeps
                ' its earlier rows.
                If Int64.TryParse(txtItemNumber.Text.Trim, n) = False Then
                    Dim tbl As DataTable = dbConnection.GetProducts(txtItemNumber.Text.Trim, "1")
                    If tbl.Rows.Count > 0 Then
                        ' Row 0 is the header row, so removing index 1 until one row remains
                        ' leaves only the header before refilling.
                        While C1FlexGrid1.Rows.Count > 1
                            C1FlexGrid1.Rows.Remove(1)
                        End While
                        C1FlexGrid1.Clear(C1.Win.C1FlexGrid.ClearFlags.Content)
                        ' The counter is i; the parse result is held in n.
                        For i = 0 To tbl.Rows.Count - 1
                            C1FlexGrid1.Rows.Add()
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "UPCCode") = tbl.Rows(i)("UPCCode").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Description") = tbl.Rows(i)("ItemDescription").ToString
                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Price") = tbl.Rows(i)("SelectedPrice").ToString

                            C1FlexGrid1.Item(C1FlexGrid1.Rows.Count - 1, "Department") = tbl.Rows(i)("DepartmentId").ToString

                        Next
                        C1FlexGrid1.Visible = True
                    End If
                End If
            Else
                C1FlexGrid1.Visible = False
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub txtItemNumber_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtItemNumber.Leave
        ' Moving focus into the grid with the Down arrow keeps it open so a row can be picked.
        If Not C1FlexGrid1.Focused Then
            C1FlexGrid1.Visible = False
        End If
    End Sub
    Private Sub txtItemNumber_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtItemNumber.KeyDown
        Try
            If C1FlexGrid1.Visible = True AndAlso e.KeyCode = Keys.Down Then
                C1FlexGrid1.Focus()
            End If
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                ' Codes of three characters or fewer are not looked up, but Enter is still
                ' suppressed and focus still moves to quantity unless bypass is set.
                If txtItemNumber.Text.Trim.Length > 3 Then
                    GetItemDetails(txtItemNumber.Text.Trim)
                End If
            End If
            ' GetItemDetails sets bypass when the user declines to add an unknown item. Checking
            ' it after the lookup keeps focus on the item box for that one Enter instead of moving
            ' to quantity.
            If bypass = True Then
                txtItemNumber.Focus()
                bypass = False
                Exit Sub
            End If
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                txtQty.Focus()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Loads one item into the entry fields by code. A CaseSKU item is resolved through its case
    ''' row to a unit code, and the method calls itself with that code. Unknown codes offer to
    ''' create the item or clear the fields.
    ''' </summary>
    Private Sub GetItemDetails(ByVal UPCCode As String)
        Dim tbl As DataTable = dbConnection.GetInventoryItemDetails(UPCCode)
        If tbl.Rows.Count > 0 Then
            If tbl.Rows(0)("ItemType").ToString.Trim = "CaseSKU" Then
                ' The case lookup uses the UPCCode argument.
                Dim tblCase As DataTable = dbConnection.GetCaseSKUItem(UPCCode)
                If tblCase.Rows.Count > 0 Then
                    If Not IsDBNull(tblCase.Rows(0)("UPCCode")) Then
                        txtItemNumber.Text = tblCase.Rows(0)("UPCCode").ToString
                    End If
                    If Not IsDBNull(tblCase.Rows(0)("Qty")) Then
                        ' An empty quantity counts as one case. For example, empty quantity and
                        ' case Qty 12 give "12", while a quantity of "2" gives "24". CaseSku tells
                        ' the recursive call to keep this quantity instead of OnHand.
                        If txtQty.Text = String.Empty Then
                            txtQty.Text = 1
                        End If
                        Dim qty1 As Integer = txtQty.Text.Trim
                        Dim qty2 As Integer = tblCase.Rows(0)("Qty").ToString
                        txtQty.Text = qty1 * qty2
                        CaseSku = True
                    End If
                    ' The recursive call fills the fields from the unit item's row. When no case
                    ' row is found, control falls through and the case item's own row is shown.
                    GetItemDetails(tblCase.Rows(0)("UPCCode").ToString)
                    Exit Sub
                End If
            End If
        End If
        If tbl.Rows.Count > 0 Then
            txtDescription.Text = tbl.Rows(0)("ItemDescription").ToString.Trim
            ' The "#.00" format drops the leading zero, so 0.5 shows as ".50" and 0 as ".00".
            txtPrice.Text = Format(Convert.ToDouble(tbl.Rows(0)("Price")), "#.00")
            ' Without a case expansion, the quantity box shows current on-hand stock. After an
            ' expansion, the flag is reset so the next lookup starts clear.
            If CaseSku = False Then
                txtQty.Text = tbl.Rows(0)("OnHand").ToString

            Else
                CaseSku = False
            End If
            ' Blanking the text first makes TextChanged run with empty text, which hides the
            ' suggestion grid, before the code is written back.
            txtItemNumber.Text = String.Empty
            txtItemNumber.Text = tbl.Rows(0)("UPCCOde").ToString
            txtCost1.Text = Format(Convert.ToDouble(tbl.Rows(0)("cost")), "#.00")
            txtCost2.Text = Format(Convert.ToDouble(tbl.Rows(0)("cost2")), "#.00")
            If Not IsDBNull(tbl.Rows(0)("AvgCost")) Then
                txtAvgCost.Text = Format(Convert.ToDouble(tbl.Rows(0)("AvgCost")), "#.00")
            Else
                txtAvgCost.Text = "$0.00"
            End If
            ' OldQty keeps the on-hand count from this lookup, and cmdAddItem_Click passes it to
            ' SaveReceivedItem.
            OldQty = CInt(tbl.Rows(0)("OnHand").ToString)
            CurrentCost = Convert.ToDouble(tbl.Rows(0)("Cost"))
        Else
            ' The add-item dialog receives whatever text is in the item box. Declining clears the
            ' fields and sets bypass for KeyDown.
            If ErrorMsg("Item not found. Would you like to add it now?", "Item") Then
                Dim newfrm As New frmInventoryInput
                newfrm.AddItem = True

                newfrm.UPC = txtItemNumber.Text
                newfrm.ShowDialog()
                newfrm.Dispose()
            Else
                clearfields()
                bypass = True
            End If

        End If
    End Sub
    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles C1FlexGrid1.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Reads the code in the selected grid row. After loading it, the grid is hidden
                ' and scrolled so its last row is on top.
                Dim str As String = C1FlexGrid1.Item(C1FlexGrid1.Row, "UPCCOde").ToString
                GetItemDetails(str)
                C1FlexGrid1.Visible = False
                C1FlexGrid1.TopRow = C1FlexGrid1.Rows.Count - 1
                txtQty.Focus()
            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' DoWork runs on a worker thread, so the handler re-invokes itself on the UI thread and
        ' the worker waits until it returns. All control access below therefore happens on the UI
        ' thread.
        If Me.InvokeRequired Then
            Me.Invoke(New DoWorkEventHandler(AddressOf BackgroundWorker1_DoWork), sender, e)
            Exit Sub
        End If
        ' Shown sets isEdit for purchase orders. Resetting it here makes a later run load the
        ' receiving list instead.
        If isEdit = True Then
            isEdit = False
            C1DockingTabDockMain.Show()
            Me.RecevingTableAdapter.Fill(Me.POSDataSet.Receving, receiveid)
            C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1
            Me.VendorNameTableAdapter.Fill(Me.POSDataSet.VendorName)
            txtIDReceived.Text = receiveid
            cmboVendor.Text = Vendor
            txtQty11.Text = CStr(OrderQty)
            ' A receive date equal to this midnight value is treated as unset, and today's date is
            ' shown in its place.
            If ReceiveDate = CDate("#12:00:00 AM#") Then
                C1DateEdit1.Text = Today
            Else
                C1DateEdit1.Text = ReceiveDate.ToShortDateString
            End If
            txtBOL.Text = BOL
            If BOLDate = CDate("#12:00:00 AM#") Then
                txtBolDate.Text = Date.Today.ToString("MM/dd/yyyy")
            Else
                txtBolDate.Text = BOLDate.ToString("MM/dd/yyyy")
            End If
            txtCarrier.Text = Carrier
            clearfields()
            GridTotalLoop()
            ' Qty replaces the OrderQty value written earlier, after GridTotalLoop has run.
            txtQty11.Text = Qty
            str = String.Empty
            str2 = String.Empty
            str3 = String.Empty
            txtItemNumber.Focus()

        Else
            ' Outside edit mode, ReceivingTableAdapter fills the receipts list; the Receving
            ' adapter above loads one receipt's lines by receiveid.
            Me.ReceivingTableAdapter.Fill(Me.POSDataSet.Receiving)
        End If
    End Sub
    Public Sub Shown()

        Try
            C1DockingTab1.ShowTabs = False
            C1DockingTabFilter.Show()
            ' PO lines are saved into the receipt before the worker starts, so DoWork's Fill
            ' includes them.
            If PO Then
                C1DockingTabDockMain.Show()
                txtPO.TextDetached = True
                txtPO.Text = POInvoiceID
                POItems()
                isEdit = True
            End If
            PanelSide.Height = C1DockingTabDockMain.Height + 20
            ' Setting Left past the control's width puts the side panel outside the visible area.
            PanelSide.Left = Me.Width + 50
            ' RunWorkerAsync throws InvalidOperationException while the worker is still busy, and
            ' the Catch reports it.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub POItems()
        Dim tbl As DataTable = dbConnection.GetPoItems(POInvoiceID)
        ' Each purchase-order detail row becomes one received line, with the second cost saved as
        ' 0 and on-hand quantity read per product at save time. The implicit conversions throw on
        ' DBNull values.
        For i As Integer = 0 To tbl.Rows.Count - 1
            Dim prodid As String = tbl.Rows(i)("ProductID")
            Dim qty As String = tbl.Rows(i)("Qty")
            Dim Invoicedetailid As String = tbl.Rows(i)("InvoiceDetailID")
            Dim price As Double = tbl.Rows(i)("UnitPrice")
            Dim cost As Double = tbl.Rows(i)("Cost")
            Dim AvgCost As Double = tbl.Rows(i)("AvgCost")
            Dim qtyonhand As Double = dbConnection.GetOnHandQTY(prodid)
            dbConnection.SaveReceivedItem(receiveid, prodid, qty, price, cost, 0, AvgCost, qtyonhand)
        Next
    End Sub
    Private Sub cmdAddItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAddItem.Click
        Try
            ' The text box values are passed as they stand, and OldQty comes from the most recent
            ' GetItemDetails call.
            dbConnection.SaveReceivedItem(receiveid, txtItemNumber.Text, txtQty.Text, txtPrice.Text, txtCost1.Text, txtCost2.Text, txtAvgCost.Text, OldQty)
            Me.RecevingTableAdapter.Fill(Me.POSDataSet.Receving, receiveid)
            C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1
            ' The serial-number prompt runs only after the line is saved and the grid refreshed.
            If dbConnection.IsSerialized(txtItemNumber.Text.Trim) Then
                If ErrorMsg("Would you like to add serial numbers for this item now?", "Serial #'s") Then
                    Dim newUp As New frmSerialAdd
                    newUp.UPCCode = txtItemNumber.Text.Trim
                    newUp.ShowDialog()
                    newUp.Dispose()
                End If
            End If
            ' Repeats the reset sequence at the end of DoWork's edit path, leaving the screen
            ' ready for the next item.
            clearfields()
            GridTotalLoop()
            txtQty11.Text = Qty
            str = String.Empty
            str2 = String.Empty
            str3 = String.Empty
            txtItemNumber.Focus()


        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

End Class
