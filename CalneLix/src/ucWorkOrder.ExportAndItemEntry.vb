' Holds two groups of handlers for the work order control. The first group exports C1Report1: each
' export handler asks for a file name, renders the report in one format, then offers to open the
' file. The second group handles item entry, and the keyboard moves focus from item number to
' quantity to price. On Enter in the price box, a line is saved under OrderID and the items are
' reloaded into C1FlexGrid2. GridTotalLoop then recomputes the totals. Shared fields carry state
' between handlers: ItemCost, itemtaxed and DepartmentID are set by GetItemDetails and read by
' cmdAddItem_Click, str holds the typed price digits, and bypass keeps focus on the item box after
' a declined lookup.
Imports CalneLix.tallebex
Imports DevComponents.Editors.ComboItem
Imports DevComponents.DotNetBar
Imports C1.Win.C1Input
Imports C1.Win.C1Command
Imports DevComponents.DotNetBar.Controls

Partial Public Class ucWorkOrder
    Inherits System.Windows.Forms.UserControl

#Region "Export events"

    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        ' Export steps: pick a file, render C1Report1 to it, then ask whether to open it. A new
        ' dialog starts with an empty FileName, so a cancelled dialog leaves it empty and nothing
        ' is rendered.
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "HTML Files |*.html"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            ' The extension is appended only when the chosen name has no dot anywhere. For
            ' example, "C:\out\report" becomes "C:\out\report.html", while a name typed as
            ' "report.htm" is kept as it is.
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".html"
            End If

            ' Renders the report as paged HTML, overwriting any existing file of that name.
            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.HTMLPaged)
            Dim Form As New frmError
            ' Result is preset to True, so the file is opened unless the prompt form sets Result
            ' to False.
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            ' Opens the file with whatever program the system associates with its extension.
            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the HTML export, but uses the legacy Excel format and defaults to the .xls
    ''' extension.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Excel Files |*.xls"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".xls"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.Excel)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Behaves the same as rbtnExportXls_Click: same filter, extension and render format.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Excel Files |*.xls"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".xls"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.Excel)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' This handler writes the OpenXml Excel format with an .xlsx extension.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Excel Files |*.xlsx"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".xlsx"
            End If

            ' OpenXml is the format enum value used here for the .xlsx output.
            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.OpenXml)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the HTML export, rendering as RTF with a .rtf default extension.
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "RTF Files |*.rtf"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".rtf"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.RTF)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the HTML export, rendering as plain text with a .txt default extension.
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Text Files |*.txt"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".txt"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.Text)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the HTML export, rendering as a TIFF image with a .tif default extension.
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Tag Image File Format |*.tif"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".tif"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.TIFF)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the RTF export but renders with the RTFLabels format, still defaulting to
    ''' .rtf.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "RTF (Labels) File Format |*.rtf"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".rtf"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.RTFLabels)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the text export but uses TextSinglePage rather than Text, so the render format
    ''' differs even though the extension is also .txt.
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Single Page Text |*.txt"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".txt"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.TextSinglePage)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the other exports, rendering as CompressedMetafile with a .zip default
    ''' extension.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim sddfile As New SaveFileDialog
        Dim filename As String = Nothing
        sddfile.Filter = "Compressed Metafile |*.zip"
        sddfile.Title = "Save File"
        sddfile.ShowDialog()
        If Not sddfile.FileName = "" Then
            If sddfile.FileName.Contains(".") Then
                filename = sddfile.FileName.ToString
            Else
                filename = sddfile.FileName.ToString & ".zip"
            End If

            C1Report1.RenderToFile(filename, C1.C1Report.FileFormatEnum.CompressedMetafile)
            Dim Form As New frmError
            Form.Result = True
            Form.message = "Would you like to open the file?"
            Form.Header = "Open file"
            Form.ShowDialog()
            If Not Form.Result Then
                Form.Dispose()
                Form = Nothing
                Exit Sub
            Else
                Form.Dispose()
                Form = Nothing
            End If

            System.Diagnostics.Process.Start(filename)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Fills the entry boxes and the per-item fields from the first inventory row that matches the
    ''' code. When no row matches, it either opens the inventory form to add the item or clears the
    ''' entry and sets bypass.
    ''' </summary>
    Private Sub GetItemDetails(ByVal UPCCode As String)
        Dim dtb As DataTable = dbConnection.GetInventoryItemDetails(UPCCode)

        If dtb.Rows.Count > 0 Then
            ' Only row 0 is read; any further rows returned for the same code are ignored.
            txtDescription.Text = dtb.Rows(0)("ItemDescription").ToString.Trim
            ' "#.00" always shows two decimals and drops a leading zero. For example, 5 becomes
            ' "5.00" and 0.5 becomes ".50".
            txtPrice.Text = Format(Convert.ToDouble(dtb.Rows(0)("Price")), "#.00")
            txtQty.Text = dtb.Rows(0)("OnHand").ToString
            txtItemNumber.Text = String.Empty
            ' The box is refilled with the code as stored in the row. This assignment raises
            ' txtItemNumber_TextChanged, which runs no name search when the code parses as a whole
            ' number.
            txtItemNumber.Text = dtb.Rows(0)("UPCCOde").ToString
            ' An empty AvgCost is treated as zero cost, so cmdAddItem_Click still gets a number to
            ' save.
            If dtb.Rows(0)("AvgCost").ToString = "" Then
                ItemCost = 0
            Else
                ItemCost = dtb.Rows(0)("AvgCost").ToString
            End If
            ' itemtaxed decides whether cmdAddItem_Click looks up a tax, and DepartmentID is the
            ' key for that lookup.
            itemtaxed = dtb.Rows(0)("Taxed")
            DepartmentID = dtb.Rows(0)("DepartmentID").ToString
        Else
            ' The add-item form gets the code typed so far. The entry fields are not filled
            ' afterwards, so the code must be looked up again.
            If dialogs.Confirm("Item not found. Would you like to add it now?", "Add Item") Then
                Dim iForm As frmInventoryInput = New frmInventoryInput
                iForm.AddItem = True
                iForm.UPC = txtItemNumber.Text
                iForm.ShowDialog()
            Else
                clearfields()
                ' bypass tells txtItemNumber_KeyDown to keep focus on the item box instead of
                ' moving to quantity.
                bypass = True
            End If
        End If

    End Sub

    Private Sub txtItemNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemNumber.Leave
        ' Moving focus from the item box into the suggestion grid must not hide the grid. Moving
        ' anywhere else hides it.
        If Not C1FlexGrid1.Focused Then
            C1FlexGrid1.Visible = False
        End If
    End Sub

    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' An error before the tab is shown jumps to the label, skipping the rest of the setup.
        On Error GoTo errhnadler
        Dim WOCusForm As frmCustomerList = New frmCustomerList
        ' Opens the customer picker modally, then copies the chosen CustomerID and name before
        ' disposing it.
        WOCusForm.WorkOrder = True
        WOCusForm.ShowDialog()
        Me.CustomerID = WOCusForm.CustomerID
        customername = WOCusForm.customername
        WOCusForm.Dispose()
        WOCusForm = Nothing
        ' An empty CustomerID skips the rest, so no work order ID is requested.
        If Not CustomerID = String.Empty Then
            ' Gets a work order ID for the customer, which becomes OrderID, the key used by every
            ' item save, reload and delete below.
            Dim TransID As Integer = dbConnection.GetWorkOrderID(CustomerID)
            OrderID = TransID

            C1DockingTabReceiving.Show()
            ' From here on, any failing step is skipped and setup continues with the next one.
            On Error Resume Next
            txtPO.Text = PO
            txtIDReceived.Text = TransID
            lblCustomerName.Text = customername
            txtQty11.Text = OrderQty
            ' When ReceiveDate equals this text, the date box gets the current date and time.
            ' Otherwise it shows ReceiveDate.
            If ReceiveDate = "#12:00:00 AM#" Then
                C1DateEdit1.Value = DateTime.Now
            Else
                C1DateEdit1.Value = ReceiveDate
            End If

            GridTotalLoop()
            txtItemNumber.Focus()

            ' Loads the order's existing items into the bound dataset, so the second GridTotalLoop
            ' call totals what was just loaded.
            WorkOrderItemsTableAdapter.Fill(Me.POSDataSet.WorkOrderItems, CInt(OrderID))
            GridTotalLoop()
            Exit Sub
errhnadler:
        End If

    End Sub

    Private Sub txtItemNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemNumber.TextChanged
        Try
            ' A single character does not trigger a search. Text that parses as a whole number,
            ' such as a 12-digit UPC, is taken as a code and gets no name search.
            If txtItemNumber.Text.Length > 1 Then
                ' num only receives the parse result; it is used solely to decide whether the text
                ' is a code or a name.
                Dim num As Long

                If Not Long.TryParse(txtItemNumber.Text.Trim, num) Then
                    ' Name search: the trimmed text goes to GetProducts, and any matches replace
                    ' the suggestion grid's contents.
                    Dim dtb As DataTable = dbConnection.GetProducts(txtItemNumber.Text.Trim, "1")
                    If dtb.Rows.Count > 0 Then
                        ' Row 0 is kept and every row below it is removed, so each search starts
                        ' from an empty grid.
                        While C1FlexGrid1.Rows.Count > 1
                            C1FlexGrid1.Rows.Remove(1)
                        End While
                        C1FlexGrid1.Clear(C1.Win.C1FlexGrid.ClearFlags.Content)

                        ' Adds one grid row per match, filling code, description, price and
                        ' department by column name.
                        For i As Integer = 0 To dtb.Rows.Count - 1
                            C1FlexGrid1.Rows.Add()
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "UPCCode") = dtb.Rows(i)("UPCCode").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Description") = dtb.Rows(i)("ItemDescription").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Price") = dtb.Rows(i)("SelectedPrice").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Department") = dtb.Rows(i)("DepartmentId").ToString
                        Next

                        C1FlexGrid1.Visible = True
                    End If
                    ' Exits after a name search. Numeric text falls through and leaves the grid as
                    ' it is.
                    Exit Sub
                End If
            Else
                C1FlexGrid1.Visible = False
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown
        Try
            ' Enter in the suggestion grid picks the current row's item code, loads its details
            ' and sends focus to quantity.
            If e.KeyCode = Keys.Enter Then
                Dim qupc As String = C1FlexGrid1(C1FlexGrid1.Row, "UPCCOde").ToString
                GetItemDetails(qupc)
                C1FlexGrid1.Visible = False
                ' Scrolls the grid to its last row so the next search opens at the bottom of the
                ' previous list.
                C1FlexGrid1.TopRow = C1FlexGrid1.Rows.Count - 1
                txtQty.Focus()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the order totals from every data row of C1FlexGrid2 (row 0 is skipped). Results
    ''' go to the shared Price, Cost, Tax and Qty fields and to the total boxes.
    ''' </summary>
    Private Sub GridTotalLoop()
        Price = 0
        Cost = 0
        Tax = 0
        Qty = 0
        Dim quantity As Double = 0
        For i As Integer = 1 To C1FlexGrid2.Rows.Count - 1
            Qty += C1FlexGrid2(i, "Qty")
            quantity = quantity + C1FlexGrid2(i, "Qty")
            ' Price and Cost are per-unit values times quantity, while Tax is already a per-line
            ' amount, as saved by cmdAddItem_Click. Example: a line of qty 2 at 3.50 with tax .49
            ' plus a line of qty 1 at 10.00 with no tax gives a price of 17.00, tax of .49, a
            ' total of 17.49 and a quantity of 3.
            Price += C1FlexGrid2(i, "UnitPrice") * C1FlexGrid2(i, "Qty")
            Cost += C1FlexGrid2(i, "Cost") * C1FlexGrid2(i, "Qty")
            Tax += C1FlexGrid2(i, "Tax")
        Next



        txtTotalCost1.Text = Format(Cost, "#.00")
        txtTotalPrice.Text = Format(Price, "#.00")
        txtTax.Text = Format(Tax, "#.00")
        txtQty11.Text = quantity
        txtTotal.Text = Format(Price + Tax, "#.00")
        ' Makes the last item the grid's current row.
        C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1

    End Sub

    ''' <summary>
    ''' Resets the entry boxes and the per-item fields that GetItemDetails set. str is not reset
    ''' here; cmdAddItem_Click clears it separately.
    ''' </summary>
    Private Sub clearfields()
        txtItemNumber.Text = String.Empty
        txtQty.Text = String.Empty
        txtPrice.Text = String.Empty
        txtDescription.Text = String.Empty
        ItemCost = 0
        itemtaxed = False
        DepartmentID = String.Empty
    End Sub

    Private Sub txtPrice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrice.KeyDown
        ' Enter in the price box adds the line and returns to the item box for the next entry.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmdAddItem_Click(sender, e)
            txtItemNumber.Focus()
            Exit Sub
        End If
        Dim num As Integer = e.KeyValue
        ' Only top-row digits (48 to 57), keypad digits (96 to 105), Backspace (8) and Delete (46)
        ' are taken over. Any other key gets default handling and leaves str unchanged.
        If IsNumeric(num) And ((num >= 48 And num <= 57) Or (num >= 96 And num <= 105) Or (num = 8 Or num = 46)) Then
            e.Handled = True
        Else
            e.Handled = False
            Exit Sub
        End If

        ' Backspace and Delete both remove the last typed digit, not the character at the caret.
        ' For example, "125" becomes "12", shown as "0.12".
        If (num = 8 Or num = 46) And str.Length > 0 Then
            str = str.Substring(0, str.Length - 1)
        ElseIf Not (num = 8 Or num = 46) Then
            ' Keypad codes are shifted down by 48 to the matching character code, so keypad 5
            ' (101) becomes "5" (53).
            If num >= 96 And num <= 105 Then
                num -= 48
            End If

            ' str collects the typed digits, which are shown as cents.
            str += Convert.ToChar(num)
        End If


        ' The last two digits are always the cents. Typing 1, 2, 5 gives "0.01", then "0.12", then
        ' "1.25".
        If str.Length = 0 Then
            txtPrice.Text = ""
        ElseIf str.Length = 1 Then
            txtPrice.Text = "0.0" + str
        ElseIf str.Length = 2 Then
            txtPrice.Text = "0." + str
        ElseIf str.Length > 2 Then
            ' A leading zero is dropped once there are four digits. For example, typing 0, 5, 9, 1
            ' gives "0.59" at three digits and "5.91" at four.
            If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                str = str.Substring(1)
            End If
            txtPrice.Text = str.Substring(0, str.Length - 2) + "." + str.Substring(str.Length - 2)
        End If

    End Sub


    ''' <summary>
    ''' Saves the entered line under OrderID, computing its tax from the department's first tax
    ''' rate. It then reloads the items and resets the entry. The conversions from the quantity and
    ''' price boxes throw on non-numeric text, and the error is shown through the Catch block.
    ''' </summary>
    Private Sub cmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddItem.Click
        Try
            Dim itemnumber As String = txtItemNumber.Text.Trim
            Dim itemQty As Integer = txtQty.Text.Trim
            Dim itemPrice As Double = txtPrice.Text.Trim
            Dim Cost As Double = ItemCost, Tax1 As Double = 0, totaltax As Double = 0
            Dim taxrate As Taxes = Nothing

            ' DepartmentID comes from GetItemDetails; without a lookup it holds whatever the last
            ' clearfields or lookup left in it.
            Dim DTBDEPT As DataTable = dbConnection.GetDepartmentDetails(DepartmentID)
            Dim taxid As Integer = 0

            ' Tax stays 0 unless the item is taxed, the department row exists and its "Tax Rate1"
            ' value parses as an integer tax ID.
            If itemtaxed Then
                If DTBDEPT.Rows.Count > 0 Then
                    taxrate = New Taxes
                    Dim bound As Integer = 0
                    If Integer.TryParse(DTBDEPT.Rows(0)("Tax Rate1").ToString.Trim, bound) Then
                        If Not IsDBNull(DTBDEPT.Rows(0)("Tax Rate1")) Then
                            Dim drtb As SqlClient.SqlDataReader = dbConnection.GetTaxInfo(bound)
                            If drtb.Read Then

                                ' A fixed tax is applied once per line, whatever the quantity. A
                                ' percentage tax scales with price times quantity: for example,
                                ' 8.25 percent on 2 × 10.00 gives 1.65.
                                If Convert.ToBoolean(drtb("TypeFixed")) Then
                                    totaltax = Convert.ToDouble(drtb("Value"))
                                    ' Passing through Format rounds the tax to cents before it is
                                    ' stored as a Double.
                                    Tax1 = Format(totaltax, "#.00")
                                    taxrate.IsFixed1 = True
                                    taxrate.TaxRate1 = totaltax
                                ElseIf Convert.ToBoolean(drtb("TypePercent")) Then
                                    totaltax = (Convert.ToDouble(drtb("Value")) / 100) * (itemPrice * itemQty)
                                    Tax1 = Format(totaltax, "#.00")
                                    taxrate.IsFixed1 = False
                                    taxrate.TaxRate1 = Convert.ToDouble(drtb("Value"))
                                End If
                            End If
                            ' The reader is closed only when the tax ID lookup was reached.
                            drtb.Close()
                        End If
                    End If

                End If
            End If

            ' The quantity and price are passed as the box text, not as the converted values
            ' above. Cost comes from ItemCost and the tax from Tax1.
            dbConnection.SaveWorkOrderItem(OrderID, txtItemNumber.Text, txtQty.Text, txtPrice.Text, Cost, Tax1, txtDescription.Text.Trim)
            ' Reloads the order's items from the database so C1FlexGrid2 shows the saved line.
            ' GridTotalLoop then totals the reloaded rows.
            WorkOrderItemsTableAdapter.Fill(Me.POSDataSet.WorkOrderItems, CInt(OrderID))
            C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1
            clearfields()
            GridTotalLoop()
            ' Clears the typed price digits so the next price starts from an empty entry.
            str = String.Empty
            txtItemNumber.Focus()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub txtItemNumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtItemNumber.KeyDown
        Try
            ' Down arrow moves into the suggestion grid, but only while it is showing.
            If C1FlexGrid1.Visible AndAlso e.KeyCode = Keys.Down Then
                C1FlexGrid1.Focus()
            End If

            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True

                ' Enter looks up the item only when the code is longer than three characters.
                ' Shorter text still moves focus to quantity.
                If txtItemNumber.Text.Trim.Length > 3 Then
                    GetItemDetails(txtItemNumber.Text.Trim)
                End If
            End If

            ' Set by a declined lookup in GetItemDetails. This check runs for any key, and it
            ' resets the flag after keeping focus in the item box once.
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Try

            ' The current grid row's "InvoiceDetailID" value is the key of the item deleted.
            Dim DetailID As String = C1FlexGrid2(C1FlexGrid2.Row, "InvoiceDetailID")
            dbConnection.DeleteWorkOrderItem(DetailID)
            WorkOrderItemsTableAdapter.Fill(Me.POSDataSet.WorkOrderItems, CInt(OrderID))
            C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1
            GridTotalLoop()
            ' Qty was just recomputed by GridTotalLoop, so this writes the same count that
            ' GridTotalLoop already put in the box.
            txtQty11.Text = Qty
            txtItemNumber.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            ' When confirmed, the order's items are deleted first and then the order itself, and
            ' the main tab is shown. Focus returns to the item box whether or not the delete was
            ' confirmed.
            If dialogs.Confirm("Are you sure you want to delete this order?", "Work Order Delete") Then
                dbConnection.DeleteWorkOrderItemsbyOrderID(OrderID)
                dbConnection.DeleteWorkOrderbyOrderID(OrderID)
                C1DockingTabMain.Show()
            End If

            txtItemNumber.Focus()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub txtQty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQty.KeyDown
        ' Enter moves from quantity to price. SuppressKeyPress keeps the Enter key out of the text
        ' box.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            txtPrice.Focus()

        End If
    End Sub


End Class
