' Event handlers for a customer maintenance form with four tabs: customer details, authorized
' purchasers, purchase orders and item buy-downs. The Customers, AuthPurchaser, PONumbers and
' BuyDown tables in POSDataSet are filled through their table adapters, edited through binding
' sources, and written back by the navigation bar and update buttons. The customerid field is
' shared state: tab changes and the insert buttons set it from numCustomerID, and the update
' buttons reuse it to refill their lists. On the buy-down tab, typed text opens a product
' suggestion grid, a chosen item fills the description and amount, and the add button saves the
' row and reloads the list.
Imports C1.Win.C1Report

Partial Public Class frmCustomerInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach to these controls.
    ''' </summary>
    Private WithEvents cmdAddItem As MetroFramework.Controls.MetroButton
    Private WithEvents txtDate_BuyDown As DevExpress.XtraEditors.DateEdit
    Private WithEvents MetroButton1 As MetroFramework.Controls.MetroButton

    Private Sub frmCustomerInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter acts like Tab on every tab except index 3, the buy-down tab, where the UPC and
        ' amount boxes handle Enter themselves.
        If e.KeyCode = Keys.Enter And MetroTabControl1.SelectedIndex <> 3 Then
            SendKeys.Send("{TAB}")
            e.SuppressKeyPress = True
        End If


    End Sub

    ''' <summary>
    ''' Binds the navigation bar to the customers binding source and fills the ShipPay and Customers
    ''' tables before the form is shown, so Shown can add a new row to data that is already loaded.
    ''' </summary>
    Private Sub frmCustomerInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MetroNavigation1.Bind = CustomersBindingSource
        MetroNavigation1.PanelShowAll.Visible = True

        MetroTabControl1.SelectedIndex = 0
        Me.ShipPayTableAdapter.Fill(Me.POSDataSet.ShipPay)

        Me.CustomersTableAdapter.Fill(Me.POSDataSet.Customers)

        C1DockingCustInput.Visible = True

        ' Buy-down date defaults to today's date each time the form loads.
        txtDate_BuyDown.DateTime = Today

        Dim privilage As String = String.Empty
        Dim pw As String = My.Settings.RegisterSetup_LastUserPassword

        ' If the security check fails for the last signed-in user, the customer balance can be
        ' viewed but not edited.
        If Not tallebex.dbConnection.CheckSecurity(40, pw, True, privilage, My.Settings.RegisterSetup_LastUserID) Then
            numCustomerBalance.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the billing name and address into the shipping fields, overwriting whatever shipping
    ''' text was there.
    ''' </summary>
    Private Sub InputButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputButton1.Click
        txtNameShip.Text = txtCompanyName.Text
        txtStreetShip.Text = txtStreetBill.Text
        txtZipCodeShip.Text = txtZipCodeBill.Text
        txtCityShip.Text = txtCityBill.Text
        txtStateShip.Text = txtStateBill.Text
        txtCountyShip.Text = txtCountyBill.Text
        txtCountryShip.Text = txtCountryBill.Text
    End Sub


    Private Sub txtCustomerNumber_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomerNumber.Validated
        If txtCustomerNumber.Text = "" Then
            txtCustomerNumber.ErrorText = "Please Enter a Valid User Number for this Customer"
        Else
            txtCustomerNumber.ErrorText = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Looks up the trimmed billing zip code and fills city, state and county from the first
    ''' matching row; with no match the fields stay as they are. Any exception is swallowed, so
    ''' leaving the zip box never shows an error.
    ''' </summary>
    Private Sub txtZipCodeBill_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZipCodeBill.LostFocus
        Try

            Dim dt As DataTable
            Dim City As String = ""
            Dim ST As String = ""
            Dim COUNTY As String
            Dim AC As String

            COUNTY = ""
            AC = ""

            dt = tallebex.dbConnection.GetZipCodeDetails(txtZipCodeBill.Text.Trim)
            If dt.Rows.Count > 0 Then
                City = dt.Rows(0)("city")
                ST = dt.Rows(0)("state")
                COUNTY = dt.Rows(0)("county")
                AC = dt.Rows(0)("areacode")


                txtCityBill.Text = City
                txtStateBill.Text = ST
                txtCountyBill.Text = COUNTY

            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' On every focus loss the customer number overwrites the phone field.
    ''' </summary>
    Private Sub txtCustomerNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerNumber.LostFocus
        txtpHONE.Text = txtCustomerNumber.Text
    End Sub

    ''' <summary>
    ''' On every focus loss the company name overwrites first name, contact and shipping name.
    ''' </summary>
    Private Sub txtCompanyName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompanyName.LostFocus
        txtFirstName.Text = txtCompanyName.Text
        txtCONTACT.Text = txtCompanyName.Text
        txtNameShip.Text = txtCompanyName.Text
    End Sub

    ''' <summary>
    ''' Opens the license scanner modally in ID2-only mode, passing this form as the target of the
    ''' scan.
    ''' </summary>
    Private Sub InputButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputButton4.Click
        Dim f As New frmDriversLScan

        f.ScanID2Only = True
        f.ScanID2 = Me
        f.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads the current customer ID into the shared customerid field, inserts a new authorized
    ''' purchaser for it, and refills the purchaser list for that customer.
    ''' </summary>
    Private Sub cmdenrollpurchaser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdenrollpurchaser.Click

        customerid = numCustomerID.Text

        Dim responseId As String
        Dim responseName As String
        Dim responseNotes As String

        responseId = customerid
        ' Each apostrophe is doubled before the values are passed on, so O'Neil is sent as
        ' O''Neil.
        responseName = txtAuthPurchaser.Text.Replace("'", "''")
        responseNotes = txtAuthNotes.Text.Replace("'", "''")


        Try
            tallebex.dbConnection.InsertAuthPurcahser(responseId, responseName, responseNotes, 0)

            Me.AuthPurchaserTableAdapter.FillByCustomerId(Me.POSDataSet.AuthPurchaser, customerid)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Pushes grid edits into the dataset, writes them through the adapter, drops any pending edit,
    ''' then reloads the purchasers for whatever customerid was last set by a tab change or insert.
    ''' </summary>
    Private Sub cmdupdateAuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdateAuth.Click
        Try


            Me.AuthPurchaserBindingSource.EndEdit()
            Me.AuthPurchaserTableAdapter.Update(Me.POSDataSet.AuthPurchaser)
            Me.AuthPurchaserBindingSource.CancelEdit()

            Me.AuthPurchaserTableAdapter.FillByCustomerId(Me.POSDataSet.AuthPurchaser, customerid)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the purchaser insert, but for a purchase order number, amount and notes; the
    ''' amount is sent as text with apostrophes doubled.
    ''' </summary>
    Private Sub cmdSavePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSavePO.Click

        customerid = numCustomerID.Text

        Dim responseId As String
        Dim responseName As String
        Dim responseAmount As String
        Dim responseNotes As String

        responseId = customerid
        responseName = txtPONumber.Text.Replace("'", "''")
        responseAmount = txtPOAmount.Text.Replace("'", "''")
        responseNotes = txtPONotes.Text.Replace("'", "''")


        Try
            tallebex.dbConnection.InsertPONumber(responseId, responseName, responseAmount, responseNotes)

            Me.PONumbersTableAdapter.FillByCustId(Me.POSDataSet.PONumbers, customerid)


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Commits, saves and reloads purchase orders in the same order as the purchaser update, keyed
    ''' on the shared customerid.
    ''' </summary>
    Private Sub cmdUpdatePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdatePO.Click
        Try


            Me.PONumbersBindingSource.EndEdit()
            Me.PONumbersTableAdapter.Update(Me.POSDataSet.PONumbers)
            Me.PONumbersBindingSource.CancelEdit()
            Me.PONumbersTableAdapter.FillByCustId(Me.POSDataSet.PONumbers, customerid)

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try


    End Sub

    ''' <summary>
    ''' Tab indexes map to 0 customer input, 1 authorized purchasers, 2 purchase orders and 3
    ''' buy-downs. Each of tabs 1 to 3 reloads its list for the current customer when selected.
    ''' </summary>
    Private Sub MetroTabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroTabControl1.SelectedIndexChanged
        If MetroTabControl1.SelectedIndex = 0 Then

            lblHeader.Text = "Customer Input"


        ElseIf MetroTabControl1.SelectedIndex = 1 Then

            lblHeader.Text = "Authorized Purchasers"

            customerid = numCustomerID.Text

            ' An empty customer ID shows a message and reveals the docking panel so a customer can
            ' be picked.
            If customerid = String.Empty Then
                dialogs.ShowError("Please select a customer record", "Software Error")
                C1DockingCustInput.Visible = True
            End If


            Me.AuthPurchaserTableAdapter.FillByCustomerId(Me.POSDataSet.AuthPurchaser, customerid)

            txtAuthPurchaser.Focus()

        ElseIf MetroTabControl1.SelectedIndex = 2 Then

            lblHeader.Text = "Purchase Orders"

            customerid = numCustomerID.Text
            If customerid = String.Empty Then
                dialogs.ShowError("Please select a customer record", "Software Error")
                C1DockingCustInput.Visible = True
            End If

            Me.PONumbersTableAdapter.FillByCustId(Me.POSDataSet.PONumbers, customerid)

            txtPONumber.Focus()

        ElseIf MetroTabControl1.SelectedIndex = 3 Then


            ' The buy-down tab leaves the header text unchanged and fills by numCustomerID
            ' directly rather than through customerid.
            Me.BuyDownTableAdapter.Fill(Me.POSDataSet.BuyDown, numCustomerID.Text)
            txtUPC_BuyDown.Focus()

        End If


    End Sub

    Private Sub frmCustomerInput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Dispatches navigation bar buttons by the text after the first dot of the sender's string.
    ''' </summary>
    Private Sub MetroNavigation1_UC_Button1Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MetroNavigation1.UC_Button1Click
        'sender is the sender of the original event.
        Dim sTag As String

        Try
            ' For example "Nav.NavAdd" yields "NavAdd". A string with no dot throws an index
            ' error, which the Catch below shows as a message.
            sTag = sender.ToString.Split(".")(1)

            If sTag = "NavAdd" Then
                'check license 
                If My.Settings.LicensedVersion = 1 Then
                    Dim intTotalCustomers As Integer
                    intTotalCustomers = tallebex.dbConnection.GetTotalCustomers
                    ' With LicensedVersion 1, adding is blocked only when the count is above 1000:
                    ' at 1001 customers the restriction dialog appears and no row is added, while
                    ' at 1000 one more can still be added.
                    If intTotalCustomers > 1000 Then
                        Dim vr As New frmVersionRestriction
                        vr.V3 = True
                        vr.ShowDialog()
                        vr.Dispose()
                        vr = Nothing
                        Exit Sub
                    End If
                End If


                Me.CustomersBindingSource.AddNew()
                'set focus on User ID field
                txtCustomerNumber.Focus()

            ElseIf sTag = "NavUpdate" Then
                ' When chkMSA is checked, both the promotions choice and the class of trade must
                ' be selected before saving.
                If chkMSA.Checked Then
                    If cmbAcceptPromo.Text = String.Empty Then
                        dialogs.ShowError("You Must Select if customer accepts Promotions.", "User Message")
                        Exit Sub
                    End If
                    If cmbClassofTrade.Text = String.Empty Then
                        dialogs.ShowError("You Must Select class of trade.", "User Message")
                        Exit Sub

                    End If
                End If

                ' Blank key and numeric fields get defaults before saving: customer number and
                ' price level become 1, credit limit and both balances become 0.
                If txtCustomerNumber.Text = "" Then
                    txtCustomerNumber.Text = "1"
                End If
                If txtPriceLevel.Text = "" Then
                    txtPriceLevel.Text = "1"
                End If
                If numCreditLimit.Text = "" Then
                    numCreditLimit.Text = "0"
                End If
                If numBalance.Text = "" Then
                    numBalance.Text = "0"
                End If
                If numCustomerBalance.Text = "" Then
                    numCustomerBalance.Text = "0"
                End If

                ' EndEdit commits the current row to the dataset before Update writes it.
                ' CancelEdit and the refill then reload Customers from the database.
                Me.CustomersBindingSource.EndEdit()
                Me.CustomersTableAdapter.Update(Me.POSDataSet.Customers)
                dialogs.ShowToast("Record Added / Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                Me.CustomersBindingSource.CancelEdit()
                Me.CustomersTableAdapter.Fill(Me.POSDataSet.Customers)


            ElseIf sTag = "NavDel" Then


            ElseIf sTag = "NavShowAll" Then
                'relod the table data without filter - As Filter is the only way to lookup.
                Me.CustomersTableAdapter.Fill(Me.POSDataSet.Customers)
                Me.CustomersBindingSource.Filter = "" ' Please note "Filter" is everythig that is inbetween the "" - besically you can specify SQL syntax following the WHERE clause

            ElseIf sTag = "NavSearch" Then

            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Down arrow moves into the suggestion grid only while it is visible. Enter runs the item
    ''' lookup when the trimmed text is longer than three characters, so "123" does no lookup but
    ''' still moves focus to the amount box.
    ''' </summary>
    Private Sub txtUPC_BuyDown_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUPC_BuyDown.KeyDown
        Try
            If C1FlexGrid1.Visible = True Then
                If e.KeyCode = Keys.Down Then
                    C1FlexGrid1.Focus()
                End If
            End If

            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True

                If txtUPC_BuyDown.Text.Trim.Length > 3 Then
                    GetItemDetails(txtUPC_BuyDown.Text.Trim)

                End If
            End If
            If e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                txtAmount_BuyDown.Focus()

            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Hides the suggestion grid when focus leaves the UPC box, unless the grid itself has focus.
    ''' </summary>
    Private Sub txtUPC_BuyDown_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPC_BuyDown.Leave
        If C1FlexGrid1.Focused = False Then
            C1FlexGrid1.Visible = False
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' One character or none hides the grid. Non-numeric text longer than one character fills the
    ''' grid from GetProducts. A search with no rows leaves the grid's previous content and
    ''' visibility unchanged.
    ''' </summary>
    Private Sub txtUPC_BuyDown_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPC_BuyDown.TextChanged
        Try


            ' Text that parses as a whole number, a 12-digit UPC too, is taken as a UPC and waits
            ' for Enter, so "12345" lists nothing while "cola" searches.
            If txtUPC_BuyDown.Text.Length > 1 Then

                Dim i As Long

                If Not Long.TryParse(txtUPC_BuyDown.Text.Trim, i) Then

                    Dim dt As DataTable

                    dt = tallebex.dbConnection.GetProducts(txtUPC_BuyDown.Text.Trim, "1")

                    If dt.Rows.Count > 0 Then
                        ' Removes every row after the header row, then clears any remaining
                        ' content, before refilling one grid row per product.
                        Do While C1FlexGrid1.Rows.Count > 1
                            C1FlexGrid1.Rows.Remove(1)
                        Loop
                        C1FlexGrid1.Clear(C1.Win.C1FlexGrid.ClearFlags.Content)

                        ' The Long variable i is reused as the row index.
                        For i = 0 To dt.Rows.Count - 1
                            C1FlexGrid1.Rows.Add()
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "UPCCode") = dt.Rows(i)("UPCCode").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Description") = dt.Rows(i)("ItemDescription").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Price") = dt.Rows(i)("SelectedPrice").ToString
                            C1FlexGrid1(C1FlexGrid1.Rows.Count - 1, "Department") = dt.Rows(i)("DepartmentId").ToString
                        Next
                        C1FlexGrid1.Visible = True

                    End If
                End If
            Else
                C1FlexGrid1.Visible = False
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the description and amount from the first inventory row for the UPC, then replaces the
    ''' UPC box text with the stored code; with no match nothing changes.
    ''' </summary>
    Private Sub GetItemDetails(ByVal UPCCode As String)

        Dim dt As DataTable

        dt = tallebex.dbConnection.GetInventoryItemDetails(UPCCode)
        If dt.Rows.Count > 0 Then
            txtItemDescription_BuyDown.Text = dt.Rows(0)("ItemDescription").ToString.Trim
            ' The format "#.00" always shows two decimals with no leading zero, so 2.5 becomes
            ' "2.50" and 0.5 becomes ".50".
            txtAmount_BuyDown.Text = Format(Convert.ToDouble(dt.Rows(0)("Price")), "#.00")

            ' Clearing first fires TextChanged with empty text, which hides the suggestion grid.
            ' The stored code then replaces what was typed, such as a description chosen from the
            ' grid, and a numeric code starts no new search.
            txtUPC_BuyDown.Text = String.Empty
            txtUPC_BuyDown.Text = dt.Rows(0)("UPCCOde").ToString

        End If
    End Sub

    ''' <summary>
    ''' Saves a buy-down for the current customer. CDbl and CDate throw on text that cannot be
    ''' converted, and the Catch reports that as an error without saving. On success the list is
    ''' reloaded and the entry boxes are cleared; clearing the UPC also hides the suggestion grid.
    ''' </summary>
    Private Sub cmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddItem.Click
        Try
            tallebex.dbConnection.AddBuyDown(numCustomerID.Text, txtUPC_BuyDown.Text, txtItemDescription_BuyDown.Text, CDbl(txtAmount_BuyDown.Text), CDate(txtDate_BuyDown.Text))

            Me.BuyDownTableAdapter.Fill(Me.POSDataSet.BuyDown, numCustomerID.Text)

            txtUPC_BuyDown.Focus()

            txtUPC_BuyDown.Text = ""
            txtAmount_BuyDown.Text = ""
            txtItemDescription_BuyDown.Text = ""

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Enter on a suggestion row loads that row's UPC, hides the grid, scrolls the grid to its last
    ''' row, and moves focus to the amount box.
    ''' </summary>
    Private Sub C1FlexGrid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1FlexGrid1.KeyDown
        Try


            If e.KeyCode = Keys.Enter Then
                Dim upccode As String = Me.C1FlexGrid1(C1FlexGrid1.Row, "UPCCOde").ToString
                GetItemDetails(upccode)
                C1FlexGrid1.Visible = False
                C1FlexGrid1.TopRow = C1FlexGrid1.Rows.Count - 1
                txtAmount_BuyDown.Focus()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, deletes the buy-down whose ID is in the current grid row, found through
    ''' that row's bookmark, then reloads the list.
    ''' </summary>
    Private Sub cmdRemove_BuyDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove_BuyDown.Click

        If dialogs.Confirm("Delete Item?", "") Then
            tallebex.dbConnection.DeleteBuyDown(C1TrueDBGrid3(C1TrueDBGrid3.RowBookmark(C1TrueDBGrid3.Row), "ID").ToString)
            Me.BuyDownTableAdapter.Fill(Me.POSDataSet.BuyDown, numCustomerID.Text)

        End If

    End Sub

    ''' <summary>
    ''' Runs after Load has filled Customers, so when the AddNew flag is set the new blank row is
    ''' not lost to the fill.
    ''' </summary>
    Private Sub frmCustomerInput_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        If AddNew Then
            Me.CustomersBindingSource.AddNew()
        End If
        'set focus on User ID field
        txtCustomerNumber.Focus()

    End Sub

    ''' <summary>
    ''' Enter in the amount box runs the same save as clicking the add button, and the key press is
    ''' suppressed.
    ''' </summary>
    Private Sub txtAmount_BuyDown_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount_BuyDown.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmdAddItem_Click(sender, e)

        End If
    End Sub


End Class
