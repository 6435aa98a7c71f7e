' Keeps the receiving screen's running totals, takes keyboard entry of money amounts, and writes
' the receiving order to the database on save, receive, remove and delete. It also shows an Excel
' workbook in tabs for import. GridTotalLoop fills the shared fields Qty, Price, Cost and Cost2
' from C1FlexGrid2, and cmdSave and cmdReceive pass those fields to UpdateReceiving, so totals
' must be recalculated after the grid changes and before saving. receiveid, which a double-clicked
' row can also set, picks the order that save, receive, remove and delete act on. Workbook loading
' runs cmdFile, then LoadSheet for each sheet, which converts styles through StyleFromExcel and
' its _styles cache.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Partial Public Class ucReceiving
    Inherits UserControl

    ''' <summary>
    ''' Qty is a plain sum, while Price, Cost and Cost2 are weighted by each row's quantity. Rows of
    ''' 2 at price 1.50 and 3 at 2.00 give Qty 5 and Price 9.00.
    ''' </summary>
    Private Sub GridTotalLoop()

        'Loop through all the rows in the grid and calcuate the Total
        'At the end of the loop, poulate the txtTotal in the control
        Price = 0
        Cost = 0
        Cost2 = 0
        Qty = 0
        Dim x As Integer
        Dim XQty As Double = 0

        ' Row 0 is skipped as the header row; cmdSave likewise treats a row count of 1 as having
        ' no items.
        For x = 1 To C1FlexGrid2.Rows.Count - 1
            Qty += C1FlexGrid2(x, "Qty")
            XQty = C1FlexGrid2(x, "Qty")

            Price += (C1FlexGrid2(x, "Price") * XQty)
            Cost += C1FlexGrid2(x, "Cost") * XQty
            Cost2 += C1FlexGrid2(x, "Cost2") * XQty
        Next

        ' Format "#.00" keeps two decimals but drops a zero integer part, so 0.5 shows as ".50"
        ' and 0 as ".00".
        txtTotalCost1.Text = Format(Cost, "#.00")
        txtTotalCost2.Text = Format(Cost2, "#.00")
        txtTotalPrice.Text = Format(Price, "#.00")

        'Move the contrl to last row in the grid
        C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1

    End Sub


    ''' <summary>
    ''' Clears only the entry boxes for the next item; the digit buffers str, str2 and str3 used by
    ''' the key handlers are fields and are not touched here.
    ''' </summary>
    Private Sub clearfields()
        txtItemNumber.Text = String.Empty
        txtQty.Text = String.Empty
        txtPrice.Text = String.Empty
        txtCost1.Text = String.Empty
        txtCost2.Text = String.Empty
        txtDescription.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Builds the price as implied-decimal cents: each digit key is appended to the field str and
    ''' the box is rewritten from it, with the last two digits after the point. Typing 1, 2, 3 shows
    ''' 0.01, 0.12, then 1.23. Enter moves focus to txtCost1; its key value is not a digit, so the
    ''' handler then exits without changing str.
    ''' </summary>
    Private Sub txtPrice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrice.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            txtCost1.Focus()
        End If

        Dim c As Integer = e.KeyValue

        ' Only top-row digits, keypad digits, Backspace and Delete go on; any other key leaves str
        ' and the text unchanged.
        If (IsNumeric(c) And (c >= Keys.D0 And c <= Keys.D9 Or c >= Keys.NumPad0 And c <= Keys.NumPad9 _
        Or (c = Keys.Back Or c = Keys.Delete))) Then

            e.Handled = True

        Else
            e.Handled = False
            Exit Sub
        End If


        ' if BACK, remove the last digit, otherwise add digit
        If (c = Keys.Back Or c = Keys.Delete) And str.Length > 0 Then
            str = str.Substring(0, str.Length - 1)
        ElseIf Not (c = Keys.Back Or c = Keys.Delete) Then
            If c >= Keys.NumPad0 And c <= Keys.NumPad9 Then
                ' Keypad digit codes sit 48 above the top-row digit codes, so subtracting 48 turns
                ' NumPad5 (101) into 53, the character '5'.
                c = c - 48
            End If
            str &= Convert.ToChar(c)
        End If

        ' assign to textbox
        If str.Length = 0 Then
            txtPrice.Text = ""
        ElseIf str.Length = 1 Then
            txtPrice.Text = "0.0" & str
        ElseIf str.Length = 2 Then
            txtPrice.Text = "0." & str
        ElseIf str.Length > 2 Then
            ' A leading zero from typing 0 first is dropped once four digits exist: 0, 1, 2 shows
            ' 0.12 from "012", and a further 3 turns "0123" into "123", shown as 1.23.
            If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                str = str.Substring(1)
            End If
            txtPrice.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
        End If

    End Sub
    ''' <summary>
    ''' Swallows every typed character so the box never inserts text itself; the digits shown come
    ''' only from the KeyDown handler's rewrite of Text.
    ''' </summary>
    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Deletes the selected row's received item by its ItemIDReceived. It then refills the Receving
    ''' table for the current receiveid so the grid matches the database, and recalculates the
    ''' totals.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Try
            'Capture the ItemIDReceived for the selected row
            Dim ItemIDRec As String = C1FlexGrid2.Item(C1FlexGrid2.Row, "ItemIDReceived")
            tallebex.dbConnection.DeleteReceivedItemByItemIDReceived(ItemIDRec)

            Me.RecevingTableAdapter.Fill(Me.POSDataSet.Receving, receiveid)
            'Move the contrl to last row in the grid
            C1FlexGrid2.Row = C1FlexGrid2.Rows.Count - 1
            'Refresh the grid to recalculate Totals
            GridTotalLoop()
            ' Qty here is the field just set by GridTotalLoop, the sum of all row quantities.
            txtQty11.Text = Qty

        Catch Ex As Exception
            dialogs.ShowError(Ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Saves the order header with record status 0 and the totals from the last GridTotalLoop run,
    ''' then marks the purchase order received when PO is set. It sets Received and shows the
    ''' report; it does not change item stock or costs, which cmdReceive does.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            'Check grid for rows
            If C1FlexGrid2.Rows.Count = 1 Then
                MessageBox.Show("No Item Selected")
                dialogs.ShowError("No Item selected", "Software Error")
                Exit Sub
            End If
            'Check mandatory fields
            If cmboVendor.Text = String.Empty Or C1DateEdit1.Text = String.Empty Then

                dialogs.ShowError("Vendor or Date missing", "Software Error")
                Exit Sub

            End If

            ' These locals shadow the fields of the same names, so the Me. prefix is needed to
            ' read the stored totals.
            Dim Qty As Double
            Dim Price As Double
            Dim Cost As Double
            Dim Cost2 As Double
            Qty = CDbl(Me.Qty)
            Price = Me.Price
            Cost = Me.Cost
            Cost2 = Me.Cost2
            Dim myTime As DateTime = DateTime.Now

            ' The vendor name comes from the second column (index 1) of the combo's current row,
            ' not from its displayed text.
            Dim VendorName As String = cmboVendor.Columns.Item(1).Text

            tallebex.dbConnection.UpdateReceiving(receiveid, C1DateEdit1.Value, txtPO.Text, 0, Qty, Price, Cost, Cost2, My.Settings.RegisterSetup_LastUserID, VendorName, txtBOL.Text.Trim, txtCarrier.Text.Trim, txtBolDate.Text)

            If PO = True Then
                tallebex.dbConnection.UpdatePOReceived(POInvoiceID)

            End If
            Received = True

            showreport(txtIDReceived.Text)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, the order's received items are deleted first, then its receiving record.
    ''' The screen is then reloaded through UserControl11_Click with recent entries.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If ErrorMsg("Are you sure you want to delete this order?", "Delete Order") = True Then
                tallebex.dbConnection.DeleteReceivedItemsByIDReceived(receiveid)
                tallebex.dbConnection.DeleteReceivingByIDReceived(receiveid)
                UserControl11_Click(sender, e) 'Load the grid with recent entries
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the header with record status 1 and the stored totals. Then, for each grid row, it
    ''' updates the item's on-hand count with the row quantity and writes its cost, second cost,
    ''' price and average cost. An exception partway stops the loop and skips the toast, the
    ''' purchase-order update and the report.
    ''' </summary>
    Private Sub cmdReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReceive.Click
        Try

            If cmboVendor.Text = String.Empty Or C1DateEdit1.Text = String.Empty Then

                dialogs.ShowError("Vendor or Date missing", "Software Error")
                Exit Sub

            End If


            Dim LineTotal As Double
            Dim QTY As String
            Dim Price As Double
            Dim Cost, Cost2 As Double
            Dim AvgCost As Double
            Dim ItemCode As String
            LineTotal = 0
            AvgCost = 0
            Dim VendorName As String = cmboVendor.Columns.Item(1).Text
            Dim recordstatus As Integer = 1
            tallebex.dbConnection.UpdateReceiving(receiveid, C1DateEdit1.Value, txtPO.Text, recordstatus, Me.Qty, Me.Price, Me.Cost, Me.Cost2, My.Settings.RegisterSetup_LastUserID, VendorName, txtBOL.Text.Trim, txtCarrier.Text.Trim, txtBolDate.Text)
            Dim c As Integer

            ' Item rows start at 1 after the header row; with no item rows the loop is skipped but
            ' the header has already been written.
            For c = 1 To C1FlexGrid2.Rows.Count - 1
                ItemCode = C1FlexGrid2(c, "PLU")
                QTY = C1FlexGrid2(c, "QTY")
                Price = Convert.ToDouble(C1FlexGrid2(c, "Price"))
                Cost = Convert.ToDouble(C1FlexGrid2(c, "Cost"))
                Cost2 = Convert.ToDouble(C1FlexGrid2(c, "Cost2"))
                AvgCost = Convert.ToDouble(C1FlexGrid2(c, "AvgCost"))
                tallebex.dbConnection.UpdateOnHand(ItemCode, QTY)
                tallebex.dbConnection.UpdateCostAndPrice(ItemCode, Cost, Cost2, Price, AvgCost)
            Next
            dialogs.ShowToast("Order Saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            If PO = True Then
                tallebex.dbConnection.UpdatePOReceived(POInvoiceID)

            End If

            showreport(txtIDReceived.Text)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub


    ''' <summary>
    ''' Weighted average of stock already held (OldQty at CurrentCost) and the quantity being
    ''' received (txtQty at txtCost1). For example, 10 at 2.00 plus 5 at 3.00 gives 35 / 15 = 2.333,
    ''' shown as 2.33. The text boxes are converted implicitly, so they must hold numbers.
    ''' </summary>
    Private Sub UpdateAvgCost()
        ' calculates the average cost so we can keep track of our cost
        NewQty = txtQty.Text.Trim
        NewCost = txtCost1.Text
        Dim AvgCost As Double
        Dim TotalCurrentCost, TotalNewCost As Double
        TotalCurrentCost = (OldQty * CurrentCost)
        TotalNewCost = (NewQty * NewCost)
        Dim TotalAllQty As Integer
        Dim totalcost As Double
        ' TotalAllQty is an Integer, so the combined quantity is rounded to a whole number before
        ' dividing.
        TotalAllQty = NewQty + OldQty
        totalcost = TotalCurrentCost + TotalNewCost
        AvgCost = totalcost / TotalAllQty
        ' "0.##" shows up to two decimals and drops trailing zeros, so 2.50 shows as 2.5.
        txtAvgCost.Text = Format(AvgCost, "0.##")
    End Sub

    ''' <summary>
    ''' Same implied-decimal entry as txtPrice_KeyDown, buffered in str2. Enter first recomputes the
    ''' average cost from the current txtCost1 text, then moves focus to txtCost2.
    ''' </summary>
    Private Sub txtCost1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCost1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            UpdateAvgCost()
            txtCost2.Focus()
        End If

        Dim c As Integer = e.KeyValue

        If (IsNumeric(c) And (c >= Keys.D0 And c <= Keys.D9 Or c >= Keys.NumPad0 And c <= Keys.NumPad9 _
        Or (c = Keys.Back Or c = Keys.Delete))) Then

            e.Handled = True

        Else
            e.Handled = False
            Exit Sub
        End If


        ' if BACK, remove the last digit, otherwise add digit
        If (c = Keys.Back Or c = Keys.Delete) And str2.Length > 0 Then
            str2 = str2.Substring(0, str2.Length - 1)
        ElseIf Not (c = Keys.Back Or c = Keys.Delete) Then
            If c >= Keys.NumPad0 And c <= Keys.NumPad9 Then
                c = c - 48
            End If
            str2 &= Convert.ToChar(c)
        End If

        ' assign to textbox
        If str2.Length = 0 Then
            txtCost1.Text = ""
        ElseIf str2.Length = 1 Then
            txtCost1.Text = "0.0" & str2
        ElseIf str2.Length = 2 Then
            txtCost1.Text = "0." & str2
        ElseIf str2.Length > 2 Then
            If str2.Length >= 4 And str2.Substring(0, 1) = "0" Then
                str2 = str2.Substring(1)
            End If
            txtCost1.Text = str2.Substring(0, str2.Length - 2) & "." & str2.Substring(str2.Length - 2)
        End If
    End Sub

    ''' <summary>
    ''' Same implied-decimal entry as txtPrice_KeyDown, buffered in str3; Enter adds the item
    ''' through cmdAddItem_Click.
    ''' </summary>
    Private Sub txtCost2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCost2.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Call cmdAddItem_Click(sender, e)
        End If

        Dim c As Integer = e.KeyValue

        If (IsNumeric(c) And (c >= Keys.D0 And c <= Keys.D9 Or c >= Keys.NumPad0 And c <= Keys.NumPad9 _
        Or (c = Keys.Back Or c = Keys.Delete))) Then

            e.Handled = True

        Else
            e.Handled = False
            Exit Sub
        End If


        ' if BACK, remove the last digit, otherwise add digit
        If (c = Keys.Back Or c = Keys.Delete) And str3.Length > 0 Then
            str3 = str3.Substring(0, str3.Length - 1)
        ElseIf Not (c = Keys.Back Or c = Keys.Delete) Then
            If c >= Keys.NumPad0 And c <= Keys.NumPad9 Then
                c = c - 48
            End If
            str3 &= Convert.ToChar(c)
        End If

        ' assign to textbox
        If str3.Length = 0 Then
            txtCost2.Text = ""
        ElseIf str3.Length = 1 Then
            txtCost2.Text = "0.0" & str3
        ElseIf str3.Length = 2 Then
            txtCost2.Text = "0." & str3
        ElseIf str3.Length > 2 Then
            If str3.Length >= 4 And str3.Substring(0, 1) = "0" Then
                str3 = str3.Substring(1)
            End If
            txtCost2.Text = str3.Substring(0, str3.Length - 2) & "." & str3.Substring(str3.Length - 2)
        End If
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Call cmdAddItem_Click(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' Like txtPrice_KeyPress, these block typed characters so the KeyDown handlers alone control
    ''' the cost text.
    ''' </summary>
    Private Sub txtCost1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCost1.KeyPress
        e.Handled = True
    End Sub
    Private Sub txtCost2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCost2.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Quantity is typed normally with no digit filtering; Enter only moves focus to txtPrice.
    ''' </summary>
    Private Sub txtQty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQty.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            txtPrice.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the double-clicked row into the side panel's edit fields and sets receiveid from the
    ''' row's IDReceived, which later save, receive, remove and delete calls use. The side panel is
    ''' then placed on the main dock tab and brought to the front, and TimerSignInForm is started.
    ''' </summary>
    Private Sub C1FlexGrid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1FlexGrid2.DoubleClick
        UPC1 = C1FlexGrid2(C1FlexGrid2.Row, "PLU")
        txtDescription1.Text = C1FlexGrid2(C1FlexGrid2.Row, "ItemDescription")
        txtQty1.Text = C1FlexGrid2(C1FlexGrid2.Row, "QTY")
        txtNewPrice1.Text = C1FlexGrid2(C1FlexGrid2.Row, "Price")
        txtNewCost1.Text = C1FlexGrid2(C1FlexGrid2.Row, "Cost")
        cost21 = C1FlexGrid2(C1FlexGrid2.Row, "Cost2")
        itemidreceived1 = C1FlexGrid2(C1FlexGrid2.Row, "itemidreceived")
        receiveid = C1FlexGrid2(C1FlexGrid2.Row, "IDReceived")


        PanelSide.Parent = C1DockingTabDockMain
        PanelSide.BringToFront()

        TimerSignInForm.Start()
        PanelSide.Parent = C1DockingTabDockMain
        PanelSide.BringToFront()

    End Sub


    ''' <summary>
    ''' Shows the import tab; cmdReturn shows the main tab again.
    ''' </summary>
    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        C1DockingTabDockImport.Show()

    End Sub


    Private Sub cmdReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturn.Click
        C1DockingTabDockMain.Show()
    End Sub

    ''' <summary>
    ''' Loads the chosen workbook into _book and rebuilds _tab with one grid per sheet. _flex acts
    ''' as a template whose border, merging and dock settings each new grid copies, so its page is
    ''' kept rather than disposed.
    ''' </summary>
    Private Sub cmdFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFile.Click
        ' open file dialog
        Try
            Dim dlg As New OpenFileDialog()
            dlg.DefaultExt = "xls"
            dlg.FileName = "*.xls"
            If dlg.ShowDialog() <> DialogResult.OK Then
                Exit Sub
            End If

            ' load the book and display
            _book.Clear()
            ' The pages are copied into a list before the collection is cleared, so they can still
            ' be reached and disposed afterwards.
            Dim oldPages As New List(Of TabPage)
            For Each oldPage As TabPage In _tab.TabPages
                oldPages.Add(oldPage)
            Next
            _tab.TabPages.Clear()
            For Each oldPage As TabPage In oldPages
                If Not oldPage.Contains(_flex) Then
                    oldPage.Dispose()
                End If
            Next

            _book.Load(dlg.FileName)
            'end load
            For Each sheet As C1.C1Excel.XLSheet In _book.Sheets
                ' create grid to view sheet
                Dim flex As New C1FlexGrid()
                flex.BorderStyle = _flex.BorderStyle
                flex.AllowMerging = _flex.AllowMerging
                flex.Dock = _flex.Dock
                LoadSheet(flex, sheet, True)

                ' put grid into a tab and add tab to control
                Dim pg As New TabPage()
                pg.Text = sheet.Name
                flex.Name = sheet.Name
                pg.Controls.Add(flex)
                _tab.TabPages.Add(pg)
            Next

            ' select active sheet
            _tab.SelectedIndex = _book.Sheets.SelectedIndex
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Sizes flex to the sheet plus its fixed rows and columns, optionally labels the fixed cells,
    ''' then copies row and column sizes and styles and each cell's value and style. Sheet cell r, c
    ''' maps to grid cell r + f, c + cf, so with one fixed row and column, sheet cell 0,0 lands in
    ''' grid cell 1,1.
    ''' </summary>
    Private Sub LoadSheet(ByVal flex As C1FlexGrid, ByVal sheet As XLSheet, ByVal fixedCells As Boolean)
        Dim r, c, f, cf As Integer

        f = flex.Rows.Fixed
        cf = flex.Cols.Fixed
        flex.Rows.Count = sheet.Rows.Count + f
        flex.Cols.Count = sheet.Columns.Count + cf

        ' add row and column headers
        If fixedCells AndAlso f > 0 AndAlso cf > 0 Then
            flex.Styles.Fixed.TextAlign = TextAlignEnum.CenterCenter
            ' Row labels are grid row numbers, so the first sheet row is labelled 1.
            For r = 1 To flex.Rows.Count - 1
                flex(r, 0) = r
            Next
            For c = 1 To flex.Cols.Count - 1
                ' Column labels are letters counted from A, so column 1 is "A",
                ' column 26 is "Z" and column 27 is "AA".
                flex(0, c) = [String].Format("{0}", ColumnLetter(c))
            Next
        End If

        ' set default size and font
        flex.Font = sheet.Book.DefaultFont
        ' Workbook sizes are in twips and are converted to pixels for the grid.
        flex.Rows.DefaultSize = C1XLBook.TwipsToPixels(sheet.DefaultRowHeight)
        flex.Cols.DefaultSize = C1XLBook.TwipsToPixels(sheet.DefaultColumnWidth)

        ' create new style table
        _styles = New Hashtable()

        ' load row styles
        Dim row As C1.Win.C1FlexGrid.Row
        ' The style cache has just been replaced, so cached styles are shared only within this
        ' grid; StyleFromExcel depends on that table existing.
        Dim xlRow As XLRow
        Dim style As CellStyle
        For r = 0 To sheet.Rows.Count - 1
            row = flex.Rows(r + f)
            xlRow = sheet.Rows(r)
            ' Only rows with a non-negative height get a size, visibility and style; other rows
            ' keep the default size set above.
            If xlRow.Height >= 0 Then
                row.Height = C1XLBook.TwipsToPixels(xlRow.Height)
                row.Visible = xlRow.Visible
                style = StyleFromExcel(flex, xlRow.Style)
                If style IsNot Nothing Then
                    row.Style = style
                End If
            End If
        Next

        ' get column style
        Dim col As Column
        Dim xlColumn As XLColumn
        For c = 0 To sheet.Columns.Count - 1
            col = flex.Cols(c + cf)
            xlColumn = sheet.Columns(c)
            ' Columns follow the same rule: a negative width leaves the column at the default
            ' width and style.
            If xlColumn.Width >= 0 Then
                col.Width = C1XLBook.TwipsToPixels(xlColumn.Width)
                col.Visible = xlColumn.Visible
                style = StyleFromExcel(flex, xlColumn.Style)
                If style IsNot Nothing Then
                    col.Style = style
                End If
            End If
        Next

        ' load cell data and styles
        Dim cell As XLCell
        For r = 0 To sheet.Rows.Count - 1
            For c = 0 To sheet.Columns.Count - 1
                ' get data and style for this cell
                cell = sheet.GetCell(r, c)

                ' Added check for NULL CELL VALUE, this avoids a NULL REF EXCEPTION.
                If cell IsNot Nothing Then
                    ' Cells that GetCell returns as Nothing are left empty, with the grid's
                    ' default value and style.
                    flex(r + f, c + cf) = cell.Value

                    style = StyleFromExcel(flex, cell.Style)
                    If style IsNot Nothing Then
                        flex.SetCellStyle(r + f, c + cf, style)
                    End If
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Decrementing n before each Mod makes each place run from A to Z with no zero digit. For 28,
    ''' 27 Mod 26 = 1 gives "B", then n = 1 gives "A", so the result is "AB"; zero or less returns
    ''' an empty string.
    ''' </summary>
    Private Function ColumnLetter(ByVal n As Integer) As String
        Dim s As String = String.Empty
        While n > 0
            n -= 1
            s = Chr(65 + (n Mod 26)) & s
            n \= 26
        End While
        Return s
    End Function

    ''' <summary>
    ''' Converts an Excel cell, row or column style into a grid CellStyle, caching by the XLStyle so
    ''' each style seen creates one grid style. Returns Nothing for no style. New styles are named
    ''' by the cache count ("0", "1" and so on), which stays unique because _styles starts empty for
    ''' each grid.
    ''' </summary>
    Private Function StyleFromExcel(ByVal flex As C1FlexGrid, ByVal style As XLStyle) As CellStyle
        ' check for no style
        If style Is Nothing Then
            Return Nothing
        End If

        ' check in cache
        If _styles.Contains(style) Then
            Return TryCast(_styles(style), CellStyle)
        End If

        ' create new style and convert
        Dim newstyle As CellStyle = flex.Styles.Add(_styles.Count.ToString())
        If style.Font IsNot Nothing Then
            newstyle.Font = style.Font
        End If
        ' Transparent is treated as unset, so the grid's own color is kept.
        If style.ForeColor <> Color.Transparent Then
            newstyle.ForeColor = style.ForeColor
        End If
        If style.BackColor <> Color.Transparent Then
            newstyle.BackColor = style.BackColor
        End If
        ' Alignment and word wrap are copied only when the style has a number format; a style
        ' without one keeps the grid's default alignment.
        If style.Format IsNot Nothing AndAlso style.Format.Length <> 0 Then
            newstyle.Format = XLStyle.FormatXLToDotNet(style.Format)
            ' Each horizontal case pairs with the vertical alignment: Top and Center map directly,
            ' and any other value becomes Bottom. Horizontal values other than Center, Right and
            ' Left use General alignment.
            Select Case style.AlignHorz
                Case C1.C1Excel.XLAlignHorzEnum.Center
                    newstyle.WordWrap = style.WordWrap
                    Select Case style.AlignVert
                        Case C1.C1Excel.XLAlignVertEnum.Top
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterTop
                        Case C1.C1Excel.XLAlignVertEnum.Center
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter
                        Case Else
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterBottom
                    End Select
                Case C1.C1Excel.XLAlignHorzEnum.Right
                    newstyle.WordWrap = style.WordWrap
                    Select Case style.AlignVert
                        Case C1.C1Excel.XLAlignVertEnum.Top
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightTop
                        Case C1.C1Excel.XLAlignVertEnum.Center
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightCenter
                        Case Else
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.RightBottom
                    End Select
                Case C1.C1Excel.XLAlignHorzEnum.Left
                    newstyle.WordWrap = style.WordWrap
                    Select Case style.AlignVert
                        Case C1.C1Excel.XLAlignVertEnum.Top
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.LeftTop
                        Case C1.C1Excel.XLAlignVertEnum.Center
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.LeftCenter
                        Case Else
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.LeftBottom
                    End Select
                Case Else
                    newstyle.WordWrap = style.WordWrap
                    Select Case style.AlignVert
                        Case C1.C1Excel.XLAlignVertEnum.Top
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.GeneralTop
                        Case C1.C1Excel.XLAlignVertEnum.Center
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.GeneralCenter
                        Case Else
                            newstyle.TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.GeneralBottom
                    End Select
            End Select
        End If

        ' add to cache and return
        _styles.Add(style, newstyle)
        Return newstyle
    End Function
End Class
