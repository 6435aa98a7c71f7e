' Fills the form's dataset with lookup tables and with the inventory item being added or edited,
' then shows only the tabs for the chosen item type and reloads that type's detail table. Load
' either adds a new row and resets the input controls, stopping early when a licence limit is hit,
' or refills Inventory for the item being edited. It then runs Type and stores the trimmed UPC in
' UPCCode, which txtUPCCode_LostFocus compares against to decide whether to look up an existing
' item. numCost's GotFocus and LostFocus share oldcost so the user is asked about average cost
' only when the cost really changed.
Imports C1.C1Excel
Imports C1.C1Preview
Imports C1.C1Report


Partial Public Class frmInventoryInput
    Inherits System.Windows.Forms.Form

    Private Sub frmInventoryInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MetroNavigation1.Bind = InventoryBindingSource
        Me.MetroNavigation1.PanelShowAll.Visible = True
        Me.MetroNavigation1.PanelFind.Visible = True
        C1DockingTab2.ShowTabs = False
        C1DockingTab1.ShowTabs = False
        Me.VendorName2TableAdapter.Fill(Me.POSDataSet.VendorName2)
        Me.VendorName1TableAdapter.Fill(Me.POSDataSet.VendorName1)
        Me.SubMenuTableAdapter.Fill(Me.POSDataSet.SubMenu)
        Me.CategoryTableAdapter.Fill(Me.POSDataSet.Category)
        Me.PriceGroupTableAdapter.Fill(Me.POSDataSet.PriceGroup)

        ' This fill uses whatever txtUPCCode shows before the add or edit branch below changes the
        ' current row.
        Me.AlternateSKUTableAdapter.FillBy(Me.POSDataSet.AlternateSKU, Me.txtUPCCode.Text)
        If AddItem = True Then
            IsEdit = False
            ' When LicensedVersion is 1 and the inventory count is over 1000 (1001 is blocked,
            ' 1000 is not), the restriction dialog is shown and Load exits. No new row is added,
            ' and ItemType, MixandMatch, Department and ItemMessages are not filled, nor is Type
            ' run.
            If My.Settings.LicensedVersion = 1 Then
                Dim count As Integer = tallebex.dbConnection.GetTotalInventory
                If count > 1000 Then
                    Dim VR As New frmVersionRestriction
                    VR.V3 = True
                    VR.ShowDialog()
                    VR.Dispose()
                    VR = Nothing
                    Exit Sub
                End If
            End If
            ' The new row comes first so that setdefaults writes its blanks and zeros while the
            ' new record is current.
            Me.InventoryBindingSource.AddNew()
            setdefaults()


            Me.txtUPCCode.Focus()
        End If
        ' The add branch sets IsEdit to False, so this refill only happens on the edit path.
        If IsEdit = True Then
            Me.InventoryTableAdapter.FillByUPC(Me.POSDataSet.Inventory, UPC)
        End If

        Me.ItemTypeTableAdapter.Fill(Me.POSDataSet.ItemType)
        Me.MixandMatchTableAdapter.Fill(Me.POSDataSet.MixandMatch)
        Me.DepartmentTableAdapter.Fill(Me.POSDataSet.Department)
        Me.ItemMessagesTableAdapter.Fill(Me.POSDataSet.ItemMessages)
        ' Runs after ItemType is filled so the combo text it tests is already set.
        Type()
        Me.C1InputPanel1.Focus()
        UPCCode = Me.txtUPCCode.Text.Trim

    End Sub
    ''' <summary>
    ''' Does the same add-and-reset steps as the add branch of Load, but without the licence count
    ''' check.
    ''' </summary>
    Public Sub openfrominvoice()
        Me.InventoryBindingSource.AddNew()
        setdefaults()


        Me.txtUPCCode.Focus()
    End Sub

    Private Sub frmInventoryInput_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

    End Sub

    Private Sub InputButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputButton2.Click
        ' R.upc is copied whatever the dialog result was, so closing the search without choosing
        ' still overwrites txtReturnCode.
        Dim R As New frmReturnCode
        R.SearchScreen = True
        R.ShowDialog()
        txtReturnCode.Text = R.upc
        R.Dispose()
    End Sub

    ''' <summary>
    ''' Unchecks every flag box, sets each price and both cost fields to "0.00" and on-hand to "0".
    ''' numPercent and the combos are left as they are.
    ''' </summary>
    Public Sub setdefaults()
        chkTaxed.CheckState = CheckState.Unchecked
        chkPmtByWIC.CheckState = CheckState.Unchecked
        chkManualPrice.CheckState = CheckState.Unchecked
        chkFoodStamp.CheckState = CheckState.Unchecked
        InputCheckBox1.CheckState = CheckState.Unchecked
        InputCheckBox2.CheckState = CheckState.Unchecked
        InputCheckBox3.CheckState = CheckState.Unchecked
        chkSubMenu1.CheckState = CheckState.Unchecked
        chkPrintKitchen.CheckState = CheckState.Unchecked
        CheckUsePromo.CheckState = CheckState.Unchecked
        CheckUseMixnMatch.CheckState = CheckState.Unchecked
        chkMSA.CheckState = CheckState.Unchecked
        chkMSA2.CheckState = CheckState.Unchecked
        numPrice.Text = "0.00"
        numCost.Text = "0.00"
        numPriceTwo.Text = "0.00"
        numPriceThree.Text = "0.00"
        numPriceFour.Text = "0.00"
        numPriceFive.Text = "0.00"
        numPriceSix.Text = "0.00"
        numPriceSeven.Text = "0.00"
        numPriceEight.Text = "0.00"
        numPriceNine.Text = "0.00"
        numPriceTen.Text = "0.00"
        numCost2.Text = "0.00"
        numOnHand.Text = "0"

    End Sub

    Private Sub cmdAddSerial1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim S As New frmSerialAdd
        S.UPCCode = Me.txtUPCCode.Text
        S.ShowDialog()

        ' Reloads the serial grid after the dialog closes so that serials just added show up.
        Me.Serialized()
    End Sub

    Private Sub ItemType_ChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemType.ChangeCommitted
        Type()
    End Sub
    ''' <summary>
    ''' Each known type hides the other tabs and labels, shows its own and then reloads its data.
    ''' Standard, Modifier and Non-Inventory hide all four. Any other text, empty included, leaves
    ''' visibility as it was.
    ''' </summary>
    Public Sub Type()

        If ItemType.Text = "Standard" Or (ItemType.Text = "Modifier") Or (ItemType.Text = "Non-Inventory") Then
            Me.TabLotMatrix.TabVisible = False
            Me.TabKit.TabVisible = False
            Me.TabSerial.TabVisible = False
            lblLotMatrix.Visible = False
            lblKit.Visible = False
            lblSerial.Visible = False
            Me.TabCaseSku.TabVisible = False
            Me.lblCaseSKU.Visible = False
        ElseIf ItemType.Text = "Matrix" Then
            Me.TabLotMatrix.TabVisible = True
            Me.lblLotMatrix.Visible = True
            Me.TabKit.TabVisible = False
            Me.TabSerial.TabVisible = False
            Me.lblLotMatrix.Visible = True
            Me.lblKit.Visible = False
            Me.lblSerial.Visible = False
            Me.TabCaseSku.TabVisible = False
            Me.lblCaseSKU.Visible = False
            LotMatrix()
        ElseIf ItemType.Text = "Kit" Then
            Me.TabKit.TabVisible = True
            Me.TabSerial.TabVisible = False
            Me.TabLotMatrix.TabVisible = False
            Me.lblLotMatrix.Visible = False
            Me.lblKit.Visible = True
            Me.lblSerial.Visible = False
            Me.TabCaseSku.TabVisible = False
            Me.lblCaseSKU.Visible = False
            Kit()
        ElseIf ItemType.Text = "Serialized" Then
            Me.TabSerial.TabVisible = True
            Me.TabLotMatrix.TabVisible = False
            Me.TabKit.TabVisible = False
            Me.lblLotMatrix.Visible = False
            Me.lblKit.Visible = False
            Me.lblSerial.Visible = True
            Me.TabCaseSku.TabVisible = False
            Me.lblCaseSKU.Visible = False
            Serialized()

        ElseIf ItemType.Text = "CaseSKU" Then
            Me.TabCaseSku.TabVisible = True
            Me.TabSerial.TabVisible = False
            Me.TabLotMatrix.TabVisible = False
            Me.TabKit.TabVisible = False
            Me.lblLotMatrix.Visible = False
            Me.lblKit.Visible = False
            Me.lblSerial.Visible = False
            Me.lblCaseSKU.Visible = True
            CaseSku()
        End If
    End Sub
    Private Sub CaseSku()
        ' The trimmed UPC is used here, the same value Button1_Click uses when it refills CaseSku.
        Me.CaseSkuTableAdapter.FillBy(Me.POSDataSet.CaseSku, Me.txtUPCCode.Text.Trim)
    End Sub
    Public Sub Serialized()
        Try
            ' The whole Serial table is loaded and then narrowed on the client by the
            ' binding-source filter. Errors from either step are shown in a dialog instead of
            ' being thrown.
            Me.SerialTableAdapter.Fill(Me.POSDataSet.Serial)
            Me.SerialBindingSource.Filter = "UPCCode ='" & Me.txtUPCCode.Text & "'"
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    Public Sub Kit()
        Try
            Me.KitDisplayTableAdapter.Fill(Me.POSDataSet.KitDisplay)
            ' Same pattern as Serialized, filtering kit lines on MainUPCCode against the untrimmed
            ' text box value.
            Me.KitDisplayBindingSource.Filter = "MainUPCCode ='" & Me.txtUPCCode.Text & "'"
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    Public Sub C1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Serialized()
    End Sub

    Private Sub cmdAddLotMatrix_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddLotMatrix.Click
        Dim L As New frmLotMatrixAdd
        L.UPCCode = txtUPCCode.Text
        L.ShowDialog()
        L.Dispose()
        L = Nothing
        ' Reloads the lot/matrix data after the add dialog has closed and been disposed.
        LotMatrix()
    End Sub

    Private Sub txtUPCCode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUPCCode.LostFocus
        Try
        ' An unchanged code skips the lookup but still reaches the SKU copy below. UPCCode is not
        ' updated here, so leaving the box again with the same new code repeats the lookup.
        If UPCCode = txtUPCCode.Text.Trim Then Exit Try
        Dim UPC As String = txtUPCCode.Text.Trim
        Dim dt As DataTable
        dt = tallebex.dbConnection.GetInventoryItemDetails(UPC)
        ' When a row exists for the typed code, the dataset is refilled with that item, which
        ' turns the form into an edit of the existing record.
        If dt.Rows.Count > 0 Then
            Me.InventoryTableAdapter.FillByUPC(Me.POSDataSet.Inventory, UPC)

            Me.txtItemDescription.Focus()
        End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

        ' Runs after the Try whether or not the lookup succeeded, so SKU always mirrors the
        ' untrimmed UPC text.
        Me.txtSKU.Text = Me.txtUPCCode.Text
        Exit Sub

    End Sub



    Private Sub ItemType_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemType.LostFocus
        ' Also reruns Type when focus leaves the combo, so typed-in text updates the tabs even
        ' without a ChangeCommitted event.
        Type()
    End Sub

    Private Sub cmdupdatekittable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Kit()
    End Sub

    Private Sub cmdDeleteKit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both keys come from the grid's current row through its bookmark. These reads sit outside
        ' the Try, so a failure here is not turned into an error dialog.
        Dim upccode As String = Me.C1TrueDBGrid5(C1TrueDBGrid5.RowBookmark(C1TrueDBGrid5.Row), "UPCCODE").ToString
        Dim mainupccode As String = Me.C1TrueDBGrid5(C1TrueDBGrid5.RowBookmark(C1TrueDBGrid5.Row), "MainUPCCode").ToString
        Try
            tallebex.dbConnection.DeleteKitEntry(mainupccode, upccode)
            Kit()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try


    End Sub

    Private Sub numPercent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPercent.ValueChanged
        ' Price is cost plus cost times percent, so the percent is a fraction. For example, cost
        ' 10 and percent 0.25 give 10 × 0.25 + 10 = 12.5.
        Me.numPrice.Text = CType(((numPercent.Value * numCost.Value) + numCost.Value), String)
    End Sub


    Private Sub InputButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputButton1.Click
        Dim file As String = String.Empty
        Me.OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            file = OpenFileDialog1.FileName
            Me.txtImagePath.Text = file
            ' Image.FromFile keeps the file locked until disposed. Copying into a new Bitmap lets
            ' the loaded image be disposed here, which frees the file while the picture stays
            ' shown.
            Using loaded As Image = Image.FromFile(file)
                Me.ItemImage.Image = New Bitmap(loaded)
            End Using
        End If
    End Sub

    Private Sub cmdSkuupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkuupdate.Click
        Try
            ' Only opens the alternate-UPC entry group. Button4 saves the entry and Button3 closes
            ' the group.
            Me.GroupAlternate.Visible = True
            Me.txtAltUpc.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try


    End Sub

    Private Sub TabAltSku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Refills the alternate SKUs for the untrimmed UPC text, the same way Load and
            ' Button4_Click do.
            Me.AlternateSKUTableAdapter.FillBy(Me.POSDataSet.AlternateSKU, Me.txtUPCCode.Text)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub cmboDepartment_ChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboDepartment.ChangeCommitted
        Try
            Dim dt As DataTable = tallebex.dbConnection.GetDeptDetails(Me.cmboDepartment.Text)
            ' Copies the department's defaults into the item's flags: Scale goes to InputCheckBox2
            ' and PriceEmbedded goes to InputCheckBox1. A null column leaves that box as it is,
            ' and an unknown department changes nothing.
            If dt.Rows.Count > 0 Then
                If Not Convert.IsDBNull(dt.Rows(0).Item("Taxed")) Then
                    Me.chkTaxed.Checked = dt.Rows(0).Item("Taxed")
                End If
                If Not Convert.IsDBNull(dt.Rows(0).Item("ManualPrice")) Then
                    Me.chkManualPrice.Checked = dt.Rows(0).Item("ManualPrice")
                End If
                If Not Convert.IsDBNull(dt.Rows(0).Item("FoodStamp")) Then
                    Me.chkFoodStamp.Checked = dt.Rows(0).Item("FoodStamp")
                End If
                If Not Convert.IsDBNull(dt.Rows(0).Item("Scale")) Then
                    Me.InputCheckBox2.Checked = dt.Rows(0).Item("Scale")
                End If

                If Not Convert.IsDBNull(dt.Rows(0).Item("PriceEmbedded")) Then
                    Me.InputCheckBox1.Checked = dt.Rows(0).Item("PriceEmbedded")
                End If

            End If


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.GroupCase.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Quantity is passed as trimmed text. There is no Try, so an insert failure is thrown
        ' before the group is hidden or the grid refilled.
        tallebex.dbConnection.InsertCaseSKU(Me.txtUPCCode.Text.Trim, Me.txtCaseUPCCode.Text.Trim, Me.txtQty.Text.Trim)
        Me.GroupCase.Visible = False
        Me.CaseSkuTableAdapter.FillBy(Me.POSDataSet.CaseSku, Me.txtUPCCode.Text.Trim)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.GroupAlternate.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' If the insert fails, the lines after it are skipped, so the group stays open with
            ' the entered code for another try.
            tallebex.dbConnection.InsertAlternateUPC(Me.txtAltUpc.Text.Trim, Me.txtUPCCode.Text.Trim)
            Me.AlternateSKUTableAdapter.FillBy(Me.POSDataSet.AlternateSKU, Me.txtUPCCode.Text)
            Me.txtAltUpc.Text = String.Empty
            Me.GroupAlternate.Visible = False

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    Private Sub numCost_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles numCost.LostFocus
        Dim cost As Double = numCost.Value
        ' oldcost is set on GotFocus. For example, entering at 4.00 and leaving at 4.50 prompts,
        ' and confirming sets AvgCost to 4.50. Declining, or leaving at 4.00, keeps the average
        ' cost.
        If cost = oldcost Then Exit Sub
        If dialogs.Confirm("The cost has changed for this item. Would you like to update the average cost to reflect new cost", "Average Cost") = True Then
            Me.AvgCost.Text = numCost.Value
        End If
    End Sub

    Private Sub numCost_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles numCost.GotFocus
        ' Records the cost on entry so LostFocus prompts only for a real change.
        oldcost = numCost.Value
    End Sub


End Class
