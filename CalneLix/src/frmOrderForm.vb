''' <summary>
''' Lets a user pick products from search grids and either pass them to the invoice form held in
''' `classic` or record buy-down prices for a customer. Searches by department, by description text
''' or by item-number text fill grid 1 with UPC, description, department and price in columns 0 to
''' 3. The user types quantities into column 4. The add buttons hide this form, then feed each row
''' with a positive quantity into the invoice's item-number and quantity boxes and fire its Enter
''' handler, so `classic` must be set before they are used. Grid 2 is a manual entry grid where
''' Enter looks up a typed item number, and grid 3 lists items by category for buy-down entry using
''' `CustomerID` and the date picker.
''' </summary>
Public Class frmOrderForm
    ''' <summary>
    ''' Invoice form that receives the picked items; every add handler writes into its
    ''' `txtItemNumber` and `txtQuantity` boxes and calls its `txtItemNumber_KeyDown`.
    ''' </summary>
    Public classic As tallebex.frmInvoiceClassic
    ''' <summary>
    ''' When True, loading shows the buy-down tab and puts focus on the category combo.
    ''' </summary>
    Public IsBuyDown As Boolean = False
    ''' <summary>
    ''' Customer recorded with every buy-down row in `MetroButton2_Click`; it must be set before
    ''' that button is used.
    ''' </summary>
    Public CustomerID As String


    Private Sub frmOrderForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CategoryTableAdapter.Fill(POSDataSet.Category)
        C1DockingTabPage1.Visible = True
        ' The short date string is converted back to a Date on assignment, so the picker holds
        ' today's date with no time part.
        C1DateEdit1.DateTime = Date.Today.ToShortDateString
        DepartmentNameTableAdapter.Fill(POSDataSet.DepartmentName)
        C1TrueDBGrid2.SetDataBinding()
        If IsBuyDown Then
            C1DockingTabPage3.Show()
            Me.ActiveControl = cmboCat
        End If
    End Sub

    Private Sub cmdSearch_Click(sender As System.Object, e As System.EventArgs) Handles cmdSearch.Click
        ' The grid is emptied each time, so a department search replaces earlier results rather
        ' than appending to them.
        C1TrueDBGrid1.SetDataBinding()
        C1TrueDBGrid1.Rows.Clear()
        Dim deptid As String = cboDept.Text
        Dim preadt As DataTable = tallebex.dbConnection.GetItemsByDeptId(deptid)
        ' Columns are copied by position from the query result; column 4, the quantity, is left
        ' unset, and the add handlers treat an unset quantity as zero.
        For i As Integer = 0 To preadt.Rows.Count - 1
            Dim prrow As DataRow = C1TrueDBGrid1.NewRow
            prrow.Item(0) = preadt.Rows(i).Item("UPCCode")
            prrow.Item(1) = preadt.Rows(i).Item("ItemDescription")
            prrow.Item(2) = preadt.Rows(i).Item("DepartmentID")
            prrow.Item(3) = preadt.Rows(i).Item("Price")
            C1TrueDBGrid1.Rows.Add(prrow)
        Next
    End Sub

    Private Sub txtItemDescription_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtItemDescription.TextChanged
        ' A search starts only once there are at least two characters.
        If txtItemDescription.Text.Length > 1 Then
            Dim v As Long
            ' Text that parses as a whole number, such as "123" or a 12-digit UPC, starts no search
            ' here. Only text like "ab" queries products.
            Dim f As Boolean = Long.TryParse(txtItemDescription.Text.Trim, v)
            If f = False Then
                Dim upcc As String = txtItemDescription.Text.Trim
                Dim precdt As DataTable = tallebex.dbConnection.GetProducts(upcc)
                ' When nothing matches, the grid keeps its previous rows instead of being cleared.
                If precdt.Rows.Count > 0 Then

                    C1TrueDBGrid1.SetDataBinding()
                    C1TrueDBGrid1.Rows.Clear()
                    For i As Integer = 0 To precdt.Rows.Count - 1
                        Dim prrow As DataRow = C1TrueDBGrid1.NewRow
                        prrow.Item(0) = precdt.Rows(i).Item("UPCCode")
                        prrow.Item(1) = precdt.Rows(i).Item("ItemDescription")
                        prrow.Item(2) = precdt.Rows(i).Item("DepartmentID")
                        ' These product searches fill column 3 from `SelectedPrice`, whereas the
                        ' department and category searches use `Price`.
                        prrow.Item(3) = precdt.Rows(i).Item("SelectedPrice")
                        C1TrueDBGrid1.Rows.Add(prrow)
                    Next

                End If
            End If
        End If
    End Sub


    Private Sub txtUpcCode_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtUpcCode.TextChanged
        ' There is no numeric check here, so digits typed in this box query by item number, while
        ' the description box ignores them.
        If txtUpcCode.Text.Length > 1 Then
            Dim upcc As String = txtUpcCode.Text.Trim
            Dim precdt As DataTable = tallebex.dbConnection.GetProductsByItemNumber(upcc)
            If precdt.Rows.Count > 0 Then
                C1TrueDBGrid1.SetDataBinding()
                C1TrueDBGrid1.Rows.Clear()
                For i As Integer = 0 To precdt.Rows.Count - 1
                    Dim prrow As DataRow = C1TrueDBGrid1.NewRow
                    prrow.Item(0) = precdt.Rows(i).Item("UPCCode")
                    prrow.Item(1) = precdt.Rows(i).Item("ItemDescription")
                    prrow.Item(2) = precdt.Rows(i).Item("DepartmentID")
                    prrow.Item(3) = precdt.Rows(i).Item("SelectedPrice")
                    C1TrueDBGrid1.Rows.Add(prrow)
                Next
            End If
        End If
    End Sub

    Private Sub cmdAddItem_Click(sender As System.Object, e As System.EventArgs) Handles cmdAddItem.Click
        ' The form is hidden before the loop. If an exception is raised, the message is shown and
        ' `Close` is never reached, so the form stays hidden but open.
        Me.Hide()
        Try
            Dim itemnumber As String
            Dim qty As Integer
            For i As Integer = 0 To C1TrueDBGrid1.Rows.Count - 1
                itemnumber = C1TrueDBGrid1.Rows.Item(i).Item(0)
                qty = 0
                ' An unset quantity counts as 0, and rows with 0 or a negative quantity are
                ' skipped.
                If Convert.IsDBNull(C1TrueDBGrid1.Rows.Item(i).Item(4)) = False Then
                    qty = C1TrueDBGrid1.Rows.Item(i).Item(4)
                End If

                If qty > 0 Then
                    classic.txtItemNumber.Text = itemnumber
                    classic.txtQuantity.Text = qty
                    ' For example, a row with UPC in column 0 and quantity 3 puts that UPC and "3"
                    ' into the invoice boxes, then runs the invoice's Enter handling. Rows go
                    ' through one at a time, each overwriting the boxes left by the row before.
                    classic.txtItemNumber_KeyDown(sender, New KeyEventArgs(Keys.Enter))
                End If
            Next
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmdkeepshopping_Click(sender As System.Object, e As System.EventArgs) Handles cmdkeepshopping.Click
        ' The invoice's `keepshopping` flag is set before any item is added. After that, the loop
        ' is the same as `cmdAddItem_Click`.
        classic.keepshopping = True
        Me.Hide()

        Try
            Dim itemnumber As String
            Dim qty As Integer
            For i As Integer = 0 To C1TrueDBGrid1.Rows.Count - 1
                itemnumber = C1TrueDBGrid1.Rows.Item(i).Item(0)
                qty = 0
                If Convert.IsDBNull(C1TrueDBGrid1.Rows.Item(i).Item(4)) = False Then
                    qty = C1TrueDBGrid1.Rows.Item(i).Item(4)
                End If

                If qty > 0 Then
                    classic.txtItemNumber.Text = itemnumber
                    classic.txtQuantity.Text = qty
                    classic.txtItemNumber_KeyDown(sender, New KeyEventArgs(Keys.Enter))
                End If
            Next
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub C1TrueDBGrid2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles C1TrueDBGrid2.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' Suppressing the key stops the grid's own Enter handling, so only the column
                ' moves below take effect.
                e.SuppressKeyPress = True
                If C1TrueDBGrid2.Col = 0 Then
                    Dim PrDt As DataTable = tallebex.dbConnection.GetInventoryItemDetails(C1TrueDBGrid2.Columns("Item Number").Text)
                    ' An unknown item leaves the cursor in column 0 so the user can retype it.
                    If PrDt.Rows.Count = 0 Then
                        MessageBox.Show("No Item Found", "Order Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        C1TrueDBGrid2.Focus()
                        C1TrueDBGrid2.Col = 0
                        Exit Sub
                    End If
                    C1TrueDBGrid2.Item(C1TrueDBGrid2.Row, "Description") = PrDt.Rows(0).Item("ItemDescription").ToString
                    ' The typed value is replaced with the `UPCCode` the lookup returned, so
                    ' `Button2_Click` later reads that code from column 0.
                    C1TrueDBGrid2.Item(C1TrueDBGrid2.Row, "Item Number") = PrDt.Rows(0).Item("UPCCode").ToString
                    C1TrueDBGrid2.Focus()
                    ' Column 2 is the quantity that `Button2_Click` reads.
                    C1TrueDBGrid2.Col = 2
                ElseIf C1TrueDBGrid2.Col = 2 Then
                    ' Setting `Row` to the row count targets the position after the last existing
                    ' row, so Enter on a quantity begins a new entry line in column 0. The queued
                    ' LEFT key is handled after this method returns.
                    C1TrueDBGrid2.Row = C1TrueDBGrid2.Rows.Count
                    C1TrueDBGrid2.Focus()
                    C1TrueDBGrid2.Col = 0
                    Dim sendkey As String = "{LEFT}"
                    SendKeys.Send(sendkey)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Try
            Dim itemnumber As String
            Dim qty As Integer
            ' Grid 2 keeps the item number in column 0 and the quantity in column 2, unlike grid
            ' 1, which keeps the quantity in column 4.
            For i As Integer = 0 To C1TrueDBGrid2.Rows.Count - 1
                itemnumber = C1TrueDBGrid2.Rows.Item(i).Item(0)
                qty = 0
                If Convert.IsDBNull(C1TrueDBGrid2.Rows.Item(i).Item(2)) = False Then
                    qty = C1TrueDBGrid2.Rows.Item(i).Item(2)
                End If
                If qty > 0 Then
                    classic.txtItemNumber.Text = itemnumber
                    classic.txtQuantity.Text = qty
                    classic.txtItemNumber_KeyDown(sender, New KeyEventArgs(Keys.Enter))
                End If
            Next
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub



    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        C1TrueDBGrid3.SetDataBinding()
        C1TrueDBGrid3.Rows.Clear()
        ' The category combo's text is passed as the category id.
        Dim deptid As String = cmboCat.Text
        Dim preadt As DataTable = tallebex.dbConnection.GetItemsByCattId(deptid)
        For i As Integer = 0 To preadt.Rows.Count - 1
            Dim prrow As DataRow = C1TrueDBGrid3.NewRow
            prrow.Item(0) = preadt.Rows(i).Item("UPCCode")
            prrow.Item(1) = preadt.Rows(i).Item("ItemDescription")
            prrow.Item(2) = preadt.Rows(i).Item("DepartmentID")
            prrow.Item(3) = preadt.Rows(i).Item("Price")
            C1TrueDBGrid3.Rows.Add(prrow)
        Next
    End Sub

    ''' <summary>
    ''' This handler does not hide the form first, and it calls no invoice method.
    ''' </summary>
    Private Sub MetroButton2_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton2.Click

        Try
            Dim itemnumber, ItemDes, price As String
            Dim qty As Integer
            For i As Integer = 0 To C1TrueDBGrid3.Rows.Count - 1

                qty = 0
                If Convert.IsDBNull(C1TrueDBGrid3.Rows.Item(i).Item(4)) = False Then
                    qty = C1TrueDBGrid3.Rows.Item(i).Item(4)
                End If

                ' The quantity only selects the row; 1 and 5 have the same effect, since the
                ' amount is not passed to `AddBuyDown`.
                If qty > 0 Then
                    itemnumber = C1TrueDBGrid3.Rows.Item(i).Item(0)
                    ItemDes = C1TrueDBGrid3.Rows.Item(i).Item(1)
                    price = C1TrueDBGrid3.Rows.Item(i).Item(3)
                    ' The price text is converted with `CDbl`, and the picker's date is passed
                    ' without its time part.
                    tallebex.dbConnection.AddBuyDown(CustomerID, itemnumber, ItemDes, CDbl(price), CDate(C1DateEdit1.DateTime.ToShortDateString))
                End If
            Next
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
