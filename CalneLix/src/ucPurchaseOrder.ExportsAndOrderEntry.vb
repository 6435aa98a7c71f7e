' Exports the purchase-order report to files and runs the order-entry workflow for the
' purchase-order control. Each export button asks for a file name, renders C1Report1 in one format
' and offers to open the result. Order entry starts in cmdNew_Click, which takes a vendor and an
' order id. GetItemDetails then fills the entry boxes and the shared item fields (ItemPrice,
' ItemCost, AvgCost, itemtaxed, DepartmentID), and cmdAddItem_Click writes those as a line item.
' After each add or remove, the details table is refilled and GridTotalLoop recomputes the
' class-level Qty, Price, Cost and Tax totals, which cmdSave_Click stores before showreport
' renders the order.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms

Partial Public Class ucPurchaseOrder

    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Exports as Excel (.xls). It renders whatever report definition C1Report1 currently holds,
    ''' such as the one showreport loads.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Excel Files |*.xls"
        saveDialog.Title = "Save File"
        ' Cancelling the dialog leaves FileName empty, and the test below treats that as no
        ' export.
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            ' A dot anywhere in the full path counts as an extension. For example, "C:\Orders\po"
            ' becomes "C:\Orders\po.xls", while "C:\Orders\po.old" is kept exactly as typed.
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".xls"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.Excel)
            Dim frm As New frmError
            ' Result is preset to True and read back once the modal dialog closes. The file is
            ' opened only if Result is still True.
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                ' Opens the file with the program the shell associates with its extension.
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as rbtnExportXls_Click but bound to rbtnExportXls2, with the same filter, default
    ''' extension and Excel format.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Excel Files |*.xls"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".xls"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.Excel)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow, but renders with the OpenXml format and appends ".xlsx" when the typed name has
    ''' no dot.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Excel Files |*.xlsx"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".xlsx"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.OpenXml)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' RTF export. A name without a dot gets ".rtf".
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "RTF Files |*.rtf"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".rtf"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.RTF)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Renders with the Text format. rbtnExportToTextSinglePage_Click uses the same .txt extension
    ''' but the TextSinglePage format.
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Text Files |*.txt"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".txt"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.Text)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' TIFF export. A name without a dot gets ".tif".
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Tag Image File Format |*.tif"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".tif"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.TIFF)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shares the .rtf extension with rbtnExportRtf_Click, so the two outputs differ only in the
    ''' RTFLabels format passed to RenderToFile.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "RTF (Labels) File Format |*.rtf"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".rtf"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.RTFLabels)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Text export using the TextSinglePage format. A name without a dot gets ".txt".
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Single Page Text |*.txt"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".txt"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.TextSinglePage)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Renders with the CompressedMetafile format. This code appends ".zip" when the name has no
    ''' dot.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim saveDialog As New SaveFileDialog()
        Dim saveFileName As String = Nothing
        saveDialog.Filter = "Compressed Metafile |*.zip"
        saveDialog.Title = "Save File"
        saveDialog.ShowDialog()
        If saveDialog.FileName <> "" Then
            If saveDialog.FileName.Contains(".") Then
                saveFileName = saveDialog.FileName.ToString()
            Else
                saveFileName = saveDialog.FileName.ToString() & ".zip"
            End If
            C1Report1.RenderToFile(saveFileName, C1.C1Report.FileFormatEnum.CompressedMetafile)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = False Then
                frm.Dispose()
                frm = Nothing
                Exit Sub
            Else
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(saveFileName)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Shows a modal message. The form is disposed afterwards because a form closed after
    ''' ShowDialog is hidden, not disposed.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)

        Dim f As New frmError

        f.message = ErrorMessage
        f.Header = header
        f.ShowDialog()
        f.Dispose()
        f = Nothing

    End Sub
    ''' <summary>
    ''' Starts a new purchase order for a vendor picked in frmVendorSelect, then loads any existing
    ''' lines and totals for the returned order id.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        Dim f As New frmVendorSelect
        f.ShowDialog()
        ' The vendor fields are read after the dialog closes. An empty VendorID means no vendor
        ' was picked, and the rest of the handler is skipped.
        VendorID = f.vendorId
        VendorName = f.vendorname
        f.Dispose()
        f = Nothing
        If VendorID <> String.Empty Then
            Me.C1DockingTabReceiving.Show()
            ' The id returned by GetPOID becomes both receiveid and OrderID. OrderID is the key
            ' that every later add, remove, save and delete uses.
            receiveid = tallebex.dbConnection.GetPOID(VendorID)
            ' PO and OrderQty are class fields and are copied into the boxes as they stand.
            Me.txtPO.Text = PO
            OrderID = receiveid
            txtIDReceived.Text = receiveid
            lblVendorName.Text = VendorName
            Me.txtQty11.Text = OrderQty
            ' If ReceiveDate still equals the value parsed from this literal, the date box shows
            ' the current date. Any other stored date is shown as is.
            If Me.ReceiveDate = CDate("#12:00:00 AM#") Then
                Me.C1DateEdit1.Value = Date.Now
            Else
                Me.C1DateEdit1.Value = Me.ReceiveDate
            End If

            ' This first call totals whatever rows the grid still holds from before. The call
            ' after the refill totals the rows belonging to OrderID.
            GridTotalLoop()
            txtItemNumber.Focus()
            ' The refill runs only for a non-empty OrderID, so an empty id from GetPOID leaves the
            ' grid unchanged.
            If OrderID <> String.Empty Then
                PurchaseOrderDetailsTableAdapter.Fill(Me.POSDataSet.PurchaseOrderDetails, OrderID)
            End If
            GridTotalLoop()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the class-level totals that cmdSave_Click and the text boxes use. Qty is summed
    ''' directly, and the price, cost and tax columns are each multiplied by the row's Qty. For
    ''' example, rows (Qty 2, UnitPrice 5, Tax 0.4) and (Qty 3, UnitPrice 4, Tax 0) give Qty 5,
    ''' Price 22 and Tax 0.8.
    ''' </summary>
    Private Sub GridTotalLoop()
        Price = 0
        Cost = 0
        Tax = 0
        Qty = 0
        Dim u As Integer
        Dim CurrentQty As Double = 0
        ' Row 0 is skipped as the header row, so a grid with only a header leaves every total at
        ' 0.
        For u = 1 To Me.C1FlexGrid2.Rows.Count - 1
            Qty += Me.C1FlexGrid2(u, "Qty")
            CurrentQty = Me.C1FlexGrid2(u, "Qty")
            Price += Me.C1FlexGrid2(u, "UnitPrice") * CurrentQty
            Cost += Me.C1FlexGrid2(u, "Cost") * CurrentQty
            Tax += Me.C1FlexGrid2(u, "Tax") * CurrentQty
        Next
        txtTotalCost1.Text = Cost

        ' The "#.00" format drops the leading zero, so 22 shows "22.00", 0.8 shows ".80" and 0
        ' shows ".00". Cost above is written without formatting.
        txtTotalPrice.Text = Format(Price, "#.00")
        txtTax.Text = Format(Tax, "#.00")
        txtQty11.Text = Qty

        ' Selects the last row, which is row 0 when the grid holds no lines.
        Me.C1FlexGrid2.Row = Me.C1FlexGrid2.Rows.Count - 1
    End Sub
    ''' <summary>
    ''' Resets the entry boxes and the item fields that GetItemDetails sets, so the next
    ''' cmdAddItem_Click does not use the previous item's price, cost, tax flag or department. The
    ''' grid and totals are left alone.
    ''' </summary>
    Private Sub clearfields()
        txtItemNumber.Text = String.Empty
        txtQty.Text = String.Empty
        ItemPrice = 0
        txtDescription.Text = String.Empty
        ItemCost = 0
        itemtaxed = False
        DepartmentID = String.Empty
    End Sub
    ''' <summary>
    ''' Drives item entry from the keyboard: Enter looks up the code, then focus moves to quantity
    ''' unless the lookup was declined.
    ''' </summary>
    Private Sub txtItemNumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItemNumber.KeyDown
        Try
            If C1FlexGrid1.Visible = True Then
                ' The down arrow moves focus into C1FlexGrid1 only while that grid is visible.
                If e.KeyCode = Keys.Down Then
                    C1FlexGrid1.Focus()
                End If
            End If
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                ' A lookup needs more than three trimmed characters. "1234" is looked up, while
                ' "123" moves straight to the quantity box.
                If txtItemNumber.Text.Trim().Length > 3 Then
                    GetItemDetails(txtItemNumber.Text.Trim())
                End If
            End If
            ' GetItemDetails sets bypass when the user declines to add an unknown item. Checking
            ' it after the lookup keeps focus in the item box instead of quantity. It is cleared
            ' so the next Enter behaves normally.
            If bypass Then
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
    ''' Looks the code up in the inventory query first and then in a second order-item query, using
    ''' only the first row returned. It fills the description, puts OnHand into the quantity box,
    ''' replaces the typed code with the stored one and sets the shared item fields that
    ''' cmdAddItem_Click reads.
    ''' </summary>
    Public Sub GetItemDetails(ByVal UPCCode As String)
        Dim InvtRecords As DataTable = tallebex.dbConnection.GetInventoryItemDetails(UPCCode)
        If InvtRecords.Rows.Count > 0 Then
            Me.txtDescription.Text = InvtRecords.Rows(0).Item("ItemDescription").ToString.Trim
            ItemPrice = InvtRecords.Rows(0).Item("Price").ToString
            ' Because the quantity box receives OnHand, pressing Enter there without editing adds
            ' that amount.
            Me.txtQty.Text = InvtRecords.Rows(0).Item("OnHand").ToString
            txtItemNumber.Text = String.Empty
            txtItemNumber.Text = InvtRecords.Rows(0).Item("UPCCOde").ToString
            ItemCost = InvtRecords.Rows(0).Item("Cost").ToString
            ' Empty avgCost text becomes 0, and any other text is converted when assigned.
            If IsDBNull(InvtRecords.Rows(0).Item("avgCost").ToString) Or InvtRecords.Rows(0).Item("avgCost").ToString = "" Then
                AvgCost = 0
            Else
                AvgCost = InvtRecords.Rows(0).Item("avgCost").ToString
            End If

            itemtaxed = InvtRecords.Rows(0).Item("Taxed")
            DepartmentID = InvtRecords.Rows(0).Item("DepartmentID").ToString()


        Else
            ' This fallback runs only when the first query returns no rows. It reads the same
            ' columns but assigns avgCost without the empty-text check.
            Dim dty As DataTable = tallebex.dbConnection.GetInventoryOrderItemDetails(UPCCode)
            If dty.Rows.Count > 0 Then
                Me.txtDescription.Text = dty.Rows(0).Item("ItemDescription").ToString.Trim
                ItemPrice = dty.Rows(0).Item("Price").ToString
                Me.txtQty.Text = dty.Rows(0).Item("OnHand").ToString
                txtItemNumber.Text = String.Empty
                txtItemNumber.Text = dty.Rows(0).Item("UPCCOde").ToString
                ItemCost = dty.Rows(0).Item("Cost").ToString
                AvgCost = dty.Rows(0).Item("avgCost").ToString
                itemtaxed = dty.Rows(0).Item("Taxed")
                DepartmentID = dty.Rows(0).Item("DepartmentID").ToString

            Else
                ' Yes opens frmInventoryInput in add mode with the typed code prefilled. No clears
                ' the fields and sets bypass for txtItemNumber_KeyDown.
                If ErrorMsg("Item not found. Would you like to add it now?", "Not Found") = True Then
                    Dim f As New CalneLix.frmInventoryInput
                    f.AddItem = True
                    f.UPC = Me.txtItemNumber.Text
                    f.ShowDialog()
                Else
                    clearfields()
                    bypass = True
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Computes the line tax, writes the entry boxes as a line of OrderID, then refills and
    ''' retotals. It is Public and is also called from txtQty_KeyDown.
    ''' </summary>
    Public Sub cmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddItem.Click
        Try
            Dim ItemNumber = txtItemNumber.Text.Trim
            Dim ItemQty = txtQty.Text.Trim

            Dim UnitPrice As Double = ItemPrice
            ' This local Cost is a copy of ItemCost and hides the class-level Cost total that
            ' GridTotalLoop sets.
            Dim Cost As Double = ItemCost
            Dim Newtax As Double = 0
            Dim TotalTax As Double = 0
            Dim TaxClass As Taxes = Nothing
            Dim dtx As DataTable = tallebex.dbConnection.GetDepartmentDetails(DepartmentID)
            ' Tax is worked out only when the item is taxed, its department row exists and "Tax
            ' Rate1" parses as an Integer. Otherwise Newtax stays 0.
            If itemtaxed = True Then
                If dtx.Rows.Count > 0 Then

                    TaxClass = New Taxes
                    Dim txtt As Integer = 0
                    If Integer.TryParse(dtx.Rows(0).Item("Tax Rate1").ToString.Trim, txtt) Then
                        If Not Convert.IsDBNull(dtx.Rows(0).Item("Tax Rate1")) Then
                            Dim sqlTax As SqlDataReader = tallebex.dbConnection.GetTaxInfo(txtt)
                            If sqlTax.Read() Then
                                ' A fixed tax uses Value as a flat amount, not scaled by quantity.
                                ' Value 1.5 gives Newtax 1.5 for any quantity.
                                If Convert.ToBoolean(sqlTax.Item("TypeFixed")) Then
                                    TotalTax = Convert.ToDouble(sqlTax.Item("Value"))
                                    ' Format rounds to two decimals as text, and assigning that
                                    ' text to a Double converts it back. For example, 1.456
                                    ' becomes "1.46" and then 1.46.
                                    Newtax = Format(TotalTax, "#.00")
                                    TaxClass.IsFixed1 = True
                                    TaxClass.TaxRate1 = TotalTax
                                ElseIf Convert.ToBoolean(sqlTax.Item("TypePercent")) Then
                                    TotalTax = (Convert.ToDouble(sqlTax.Item("Value")) / 100) * (UnitPrice * CDbl(ItemQty))
                                    Newtax = Format(TotalTax, "#.00")
                                    TaxClass.IsFixed1 = False
                                    TaxClass.TaxRate1 = Convert.ToDouble(sqlTax.Item("Value"))
                                End If
                            End If
                            ' The reader is closed whether or not a row was read. When TryParse
                            ' fails, no reader is opened.
                            sqlTax.Close()
                        End If
                    End If

                End If
            End If
            ' Passes the raw text box values rather than the trimmed locals above, along with the
            ' price, cost and average cost left by GetItemDetails.
            tallebex.dbConnection.POItem(OrderID, Me.txtItemNumber.Text, Me.txtQty.Text, ItemPrice, Cost, Newtax, Me.txtDescription.Text.Trim, AvgCost)

            ' The table is refilled before totalling so the new line is counted.
            Me.PurchaseOrderDetailsTableAdapter.Fill(Me.POSDataSet.PurchaseOrderDetails, OrderID)

            Me.C1FlexGrid2.Row = Me.C1FlexGrid2.Rows.Count - 1
            clearfields()
            GridTotalLoop()

            Me.txtQty11.Text = Qty
            Me.txtItemNumber.Focus()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Enter in the quantity box adds the line without a button click. SuppressKeyPress keeps the
    ''' Enter out of the box, and focus returns to the item number for the next entry.
    ''' </summary>
    Private Sub txtQty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQty.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmdAddItem_Click(sender, e)

            Me.txtItemNumber.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Saves the order header with the current totals, renders the order report and then refreshes
    ''' the order list.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Try
            Dim ReceiveDate As Date
            Dim Price As Double
            Dim Cost As Double
            Dim Tax As Double
            Dim Qty As Double = Me.Qty
            Price = Me.Price
            Cost = Me.Cost
            Tax = Me.Tax
            ReceiveDate = Date.Now
            ' Totals are sent as the text GridTotalLoop wrote (".00" for an empty order), and
            ' txtTotalPrice.Text fills two arguments. The date comes from C1DateEdit1 and the user
            ' id from My.Settings.
            tallebex.dbConnection.UpdatePO(OrderID, My.Settings.RegisterSetup_LastUserID, C1DateEdit1.Value, txtTotalPrice.Text, txtTax.Text, txtTotalPrice.Text, VendorID, txtQty11.Text, "", txtPO.Text)
            showreport(OrderID)
            Me.POMainTableAdapter.Fill(Me.POSDataSet.POMain)
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try


    End Sub

    ''' <summary>
    ''' Loads the PurchaseOrder report for one order id and hands it to showreport1 for the preview.
    ''' </summary>
    Private Sub showreport(ByVal ItemRecID As String)
        Try


            ' A render already in progress makes this call return after a message.
            If Me.C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1DockingTabReport.Show()
            ' The definition is read fresh from Invoices.xml in a folder under the user's
            ' Documents folder on every call, so the "?" placeholder is present again each time.
            Me.C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) + "\DraleVik Corp" + "\Reports\Invoices.xml", "PurchaseOrder")
            Me.C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' Replace substitutes every "?" with the id as plain text. For example, a record
            ' source ending "= ?" with id 57 ends "= 57".
            Me.C1Report1.DataSource.RecordSource = Me.C1Report1.DataSource.RecordSource.Replace("?", ItemRecID)
            Me.C1Report1.DataSource.CommandTimeOut = 99999999
            ' The report field receives the text "True" or "False" from chkPrintPrice.
            Me.C1Report1.Fields("chkHidePrice").Value = chkPrintPrice.Checked.ToString
            mainform.ShowWaitingForm()
            Me.C1DockingTabReport.Show()
            rbtnHandTool.Pressed = True
            mydelegate = AddressOf showreport1
            Dim args() As Object = {Me.C1Report1}

            ' Invoke runs showreport1 with C1Report1 on the preview control's thread and waits for
            ' it to return, so the waiting form closes only afterwards.
            Me.C1PrintPreviewControl1.Invoke(mydelegate, args)
            mainform.closeWaitingForm()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Deletes the line selected in C1FlexGrid2, keyed by that row's InvoiceDetailID, then refills
    ''' the table and recomputes the totals.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Try
            Dim Key As String = Me.C1FlexGrid2.Item(Me.C1FlexGrid2.Row, "InvoiceDetailID")

            tallebex.dbConnection.DeletePurchaseOrderItem(Key)
            Me.PurchaseOrderDetailsTableAdapter.Fill(Me.POSDataSet.PurchaseOrderDetails, OrderID)
            Me.C1FlexGrid2.Row = Me.C1FlexGrid2.Rows.Count - 1
            GridTotalLoop()
            Me.txtQty11.Text = Qty
            Me.txtItemNumber.Focus()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Asks a yes/no question through frmError. Result is preset to True, so the function returns
    ''' False only when the dialog sets Result to False.
    ''' </summary>
    Private Function ErrorMsg(ByVal msg As String, ByVal header As String) As Boolean

        Dim f As New frmError
        f.Result = True
        f.message = msg
        f.Header = header
        f.ShowDialog()
        If f.Result = False Then
            f.Dispose()
            f = Nothing
            Return False
        Else
            f.Dispose()
            f = Nothing
            Return True
        End If
    End Function
    ''' <summary>
    ''' After confirmation, deletes the whole order, returns to the main tab and refreshes the order
    ''' list. Focus goes back to the item box whether or not the user confirmed.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If ErrorMsg("Are you sure you want to delete this order?", "Work Order Delete") = True Then
                ' Detail rows are deleted first and then the order row, so no lines remain for an
                ' order id that no longer exists.
                tallebex.dbConnection.DeletePurchaseOrderItemsbyOrderID(OrderID)
                tallebex.dbConnection.DeletePurchaseOrderbyOrderID(OrderID)
                C1DockingTabMain.Show()
                Me.POMainTableAdapter.Fill(Me.POSDataSet.POMain)
            End If
            Me.txtItemNumber.Focus()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    Private Sub cmdOrderForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrderForm.Click
        Dim f As Boolean = False

    End Sub
End Class
