' Manages the tabbed pages of the inventory item form: the discounted sell price, lot matrix,
' serial, kit, alternate SKU and case SKU pages, and the navigation bar that adds, saves,
' discontinues, reloads and searches items. Most handlers share the current item's UPC from
' txtUPCCode with the typed POSDataSet and its table adapters, which reload or filter rows to that
' code. A row of Metro labels acts as a tab strip for C1DockingTab1: a click shows a page, hover
' turns a label pink, and the selected index decides which label is silver. Licence checks on
' My.Settings.LicensedVersion gate adding items past 1000 and opening two input groups.
Imports MetroFramework
Imports CalneLix.Business
Imports C1.Win.C1Input
Imports C1.Win.C1TrueDBGrid
Imports System.Drawing.Printing
Imports Microsoft.PointOfService
Imports DevComponents.Editors

Partial Public Class frmInventoryInput
    Inherits System.Windows.Forms.Form

#Region "Form Events"


    ''' <summary>
    ''' Treats DiscountAmount.Value as a fraction of the price: a price of 20 with a discount of
    ''' 0.25 gives 20 - 5 = 15, shown as "15.00". Under the "#.00" format a result below one has no
    ''' leading digit, so 0.5 shows as ".50".
    ''' </summary>
    Private Sub DiscountAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscountAmount.TextChanged
        ' If the price text is not numeric, CDbl throws and the assignment is skipped, so the
        ' label keeps its previous value.
        On Error Resume Next
        lblSellAmount.Text = Format(CDbl(numPrice.Text) - (CDbl(numPrice.Text) * Convert.ToDouble(DiscountAmount.Value)), "#.00")
    End Sub

    Private Sub MetroTabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
    End Sub

    Private Sub LotMatrix()
        ' Loads the whole LotMatrix table and then narrows only the binding source to the current
        ' UPC, so grids bound to it show that item's rows alone.
        Me.LotMatrixTableAdapter.Fill(Me.POSDataSet.LotMatrix)
        Me.LotMatrixBindingSource.Filter = "UPCCode ='" & txtUPCCode.Text & "'"
    End Sub

    Private Sub cmdupdateMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdupdateMatrix.Click
        Try
            LotMatrix()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub frmInventoryInput_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Focusing the input panel before the UPC box and setting the text between two focus calls
        ' leaves txtUPCCode focused and holding the UPC value when the form first appears.
        C1InputPanel1.Focus()
        txtUPCCode.Focus()
        txtUPCCode.Text = UPC
        txtUPCCode.Focus()
    End Sub

    Private Sub cmdUpdateSerial_Click(sender As Object, e As System.EventArgs) Handles cmdUpdateSerial.Click
        ' EndEdit commits any row still being edited in the grid into the data table, so the
        ' adapter's Update sees it; without it the last edited cell would not be saved.
        SerialBindingSource.EndEdit()
        SerialTableAdapter.Update(Me.POSDataSet.Serial)
    End Sub

    Private Sub cmdAddSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSerial.Click
        ' A serial is attached to a UPC, so adding one without a current item is refused.
        If txtUPCCode.Text.Trim = String.Empty Then
            dialogs.ShowError("No Item Selected", "Software Error")
            Exit Sub
        End If

        Dim frm As New frmSerialAdd With {.UPCCode = txtUPCCode.Text}
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing

        ' Saves the Serial table through the same path as the update button once the add dialog
        ' closes.
        cmdUpdateSerial_Click(sender, e)
    End Sub

    Private Sub cmdDelAltSKU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelAltSKU.Click
        ' The grid's current row supplies the AltUPCCode to delete, so an empty grid has nothing
        ' to act on.
        If C1TrueDBGrid6.RowCount = 0 Then Exit Sub
        If dialogs.Confirm("Are you sure you want to delte this item?", "Delte Item") = True Then
            tallebex.dbConnection.DeleteAltSku(CStr(C1TrueDBGrid6(C1TrueDBGrid6.Row, "AltUPCCode")))
            ' Reloads the alternate SKUs for the current UPC so the deleted row disappears from
            ' the grid.
            AlternateSKUTableAdapter.FillBy(POSDataSet.AlternateSKU, txtUPCCode.Text)
        End If
    End Sub

    Private Sub cmdCaseAdd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCaseAdd.Click
        ' When a case SKU row already exists, it must be deleted and saved before the entry group
        ' for a new case UPC is shown; declining the prompt leaves everything as it was.
        If C1TrueDBGrid7.RowCount > 0 Then
            If dialogs.Confirm("Delete current item and add a new UPCCode?", "Case SKU") = True Then
                C1TrueDBGrid7.Delete()
                CaseSkuBindingSource.EndEdit()
                CaseSkuTableAdapter.Update(Me.POSDataSet.CaseSku)
                GroupCase.Visible = True
                txtCaseUPCCode.Focus()
            End If
            Exit Sub
        Else
            GroupCase.Visible = True
            txtCaseUPCCode.Focus()
        End If
    End Sub

    Private Sub C1DockingTab1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1DockingTab1.SelectedIndexChanged

        ' Refreshes the alternate SKU rows for the current UPC whenever the tab changes while that
        ' page is visible.
        If TabAltSku.Visible = True Then
            AlternateSKUTableAdapter.FillBy(POSDataSet.AlternateSKU, txtUPCCode.Text)
        End If
        ' Index order is Inventory, Lot Matrix, Serial, Kit, Alt SKU, Case SKU, Vendor: the label
        ' for the selected page turns silver and the rest white, and an index outside 0 to 6
        ' leaves the styles unchanged. The same table appears in lblInventory_MouseLeave, so the
        ' two must be kept in step.
        If C1DockingTab1.SelectedIndex = 0 Then
            lblInventory.Style = MetroColorStyle.Silver
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 1 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.Silver
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 2 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.Silver
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 3 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.Silver
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 4 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.Silver
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 5 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.Silver
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 6 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.Silver
        End If
    End Sub

    Private Sub frmInventoryInput_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub


#End Region

#Region "Metro Tabs"

    ''' <summary>
    ''' One handler serves all seven labels and picks the page by the control's Name, so renaming a
    ''' label in the designer makes its click do nothing.
    ''' </summary>
    Private Sub lblInventory_Click(sender As System.Object, e As System.EventArgs) Handles lblVendor.Click, lblCaseSKU.Click, lblAltSKU.Click, lblKit.Click, lblSerial.Click, lblLotMatrix.Click, lblInventory.Click
        Dim lbl As MetroFramework.Controls.MetroLabel
        lbl = CType(sender, MetroFramework.Controls.MetroLabel)
        If lbl.Name = "lblVendor" Then
            TabVendor.Show()
        ElseIf lbl.Name = "lblSerial" Then
            TabSerial.Show()
        ElseIf lbl.Name = "lblLotMatrix" Then
            TabLotMatrix.Show()
        ElseIf lbl.Name = "lblKit" Then
            TabKit.Show()
        ElseIf lbl.Name = "lblInventory" Then
            TabInventoryInput.Show()
        ElseIf lbl.Name = "lblCaseSKU" Then
            TabCaseSku.Show()
        ElseIf lbl.Name = "lblAltSKU" Then
            TabAltSku.Show()
        End If
    End Sub

    Private Sub lblInventory_MouseEnter(sender As System.Object, e As System.EventArgs) Handles lblVendor.MouseEnter, lblCaseSKU.MouseEnter, lblAltSKU.MouseEnter, lblKit.MouseEnter, lblSerial.MouseEnter, lblLotMatrix.MouseEnter, lblInventory.MouseEnter
        Dim lbl As MetroFramework.Controls.MetroLabel
        lbl = CType(sender, MetroFramework.Controls.MetroLabel)

        ' Hover colour only; lblInventory_MouseLeave recomputes every label's style from the
        ' selected tab, not just this one.
        lbl.Style = MetroColorStyle.Pink
    End Sub

    Private Sub lblInventory_MouseLeave(sender As System.Object, e As System.EventArgs) Handles lblVendor.MouseLeave, lblCaseSKU.MouseLeave, lblAltSKU.MouseLeave, lblKit.MouseLeave, lblSerial.MouseLeave, lblLotMatrix.MouseLeave, lblInventory.MouseLeave
        ' Restores the silver label for the selected page after the pink hover, using the same
        ' index mapping as C1DockingTab1_SelectedIndexChanged.
        If C1DockingTab1.SelectedIndex = 0 Then
            lblInventory.Style = MetroColorStyle.Silver
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 1 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.Silver
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 2 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.Silver
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 3 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.Silver
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 4 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.Silver
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 5 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.Silver
            lblVendor.Style = MetroColorStyle.White
        ElseIf C1DockingTab1.SelectedIndex = 6 Then
            lblInventory.Style = MetroColorStyle.White
            lblLotMatrix.Style = MetroColorStyle.White
            lblSerial.Style = MetroColorStyle.White
            lblKit.Style = MetroColorStyle.White
            lblAltSKU.Style = MetroColorStyle.White
            lblCaseSKU.Style = MetroColorStyle.White
            lblVendor.Style = MetroColorStyle.Silver
        End If
    End Sub

#End Region

#Region "Kit"
    ''' <summary>
    ''' Picks the component item for a kit from the inventory list and keeps its UPC in upcKit,
    ''' which cmdKitAdd_Click later passes to AddKitEntry.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click

        Dim serial As String
        Dim frmX As New frmInventoryList()
        frmX.ShowDialog()
        upcKit = frmX.UPCCode
        serial = frmX.SerialInput
        frmX.Dispose()
        frmX = Nothing
        ' For a serialized component, shows only that UPC's serial rows so one can be chosen in
        ' cmboSerial before the entry is added.
        If serial = "Serialized" Then
            SerialTableAdapter.Fill(POSDataSet.Serial)
            SerialBindingSource.Filter = String.Format("UPCCode='{0}'", upcKit)
            grpserial.Visible = True
        End If

        ' Switches to the add page and focuses txtAddKit, then calls Kit().
        TabKitAddItem.Show()
        txtAddKit.Focus()
        Kit()
    End Sub

    Private Sub cmdReturnKit_Click(sender As System.Object, e As System.EventArgs) Handles cmdReturnKit.Click
        TabKitMain.Show()
    End Sub

    Private Sub cmdKitAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKitAdd.Click
        Try
            ' Records the kit line from the parent UPC, the component chosen in ButtonX2_Click,
            ' the txtAddKit text, the current time and the serial combo text; the text box is
            ' cleared only when the call succeeds.
            tallebex.dbConnection.AddKitEntry(txtUPCCode.Text.Trim, upcKit, txtAddKit.Text.Trim, Now, cmboSerial.Text.Trim)
            txtAddKit.Text = ""
            Kit()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        ' Outside the Try, so the main kit page is shown again whether or not the add failed.
        TabKitMain.Show()
    End Sub
    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        Kit()
    End Sub


    Private Sub txtAddKit_KeyDown(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddKit.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress stops the Enter key from reaching the text box after it has
            ' triggered the add.
            e.SuppressKeyPress = True
            cmdKitAdd_Click(sender, e)
        End If
    End Sub

#End Region

#Region "Metro Navigation"

    Private Sub MetroNavigation1_UC_Button1Click(sender As System.Object, e As System.EventArgs) Handles MetroNavigation1.UC_Button1Click
        Try
            ' Takes the text after the first dot of the sender's string form as the button name,
            ' so "X.NavAdd" gives "NavAdd"; a string with no dot throws, and the outer Catch
            ' reports it.
            Dim btn As String = sender.ToString().Split("."c)(1)
            If btn = "NavAdd" Then
                ' On licence version 1, adding is blocked once the inventory count passes 1000:
                ' with 1001 items the restriction form is shown and no row is added.
                If CDbl(My.Settings.LicensedVersion) = 1 Then
                    Dim iTotal As Integer = tallebex.dbConnection.GetTotalInventory()
                    If iTotal > 1000 Then
                        Dim frm As New frmVersionRestriction()
                        frm.V3 = True
                        frm.ShowDialog()
                        frm.Dispose()
                        frm = Nothing
                        Exit Sub
                    End If
                End If
                InventoryBindingSource.AddNew()
                Exit Sub
            ElseIf btn = "NavUpdate" Then
                Try
                    ' MSA items need a category code, and an MSA item marked "Y" for promotion
                    ' also needs a promo description; either gap stops the save before anything is
                    ' written.
                    If chkMSA.Checked = True Then
                        If txtMSACatCode.Text = String.Empty Then
                            dialogs.ShowError("MSA Category Code is blank.", "Software Error")
                            Exit Sub
                        End If
                        If cmboPromotion.Text = "Y" Then
                            If txtPromDescrip.Text = String.Empty Then
                                dialogs.ShowError("Item is checked as promotion. Please fill in the Promo Description", "Software Error")
                                Exit Sub
                            End If
                        End If
                    End If
                    ' UPCCode holds the code the record was loaded with. When editing and the box
                    ' now differs, the change can be carried into invoice, layaway, work order and
                    ' receiving rows, and the four returned counts are summed into one total.
                    If UPCCode.Equals(txtUPCCode.Text.Trim) = False And IsEdit = True Then
                        Dim msg As String
                        msg = String.Format("The UPC has changed from {0} would you like to update the system with the new UPC Code {1}?", UPCCode, txtUPCCode.Text.Trim)
                        If dialogs.Confirm(msg, "Change UPC?") = True Then
                            Dim iAffected As Integer = 0
                            iAffected = tallebex.dbConnection.UpdateUPCInInvoiceDetails(txtUPCCode.Text.Trim, UPCCode)
                            iAffected = iAffected + CInt(tallebex.dbConnection.UpdateUPCInLayawayDetails(txtUPCCode.Text.Trim, UPCCode))
                            iAffected = iAffected + CInt(tallebex.dbConnection.UpdateUPCInWorkOrderDetails(txtUPCCode.Text.Trim, UPCCode))
                            iAffected = iAffected + CInt(tallebex.dbConnection.UpdateUPCInReceiving_Items(txtUPCCode.Text.Trim, UPCCode))
                            msg = String.Format("Total number of records changed: {0}", iAffected)
                            dialogs.ShowError(msg, "Records Updated")
                            UPCCode = txtUPCCode.Text
                        Else
                            ' Declining puts the old code back in the box and skips the save
                            ' entirely.
                            txtUPCCode.Text = UPCCode
                            Exit Sub
                        End If
                    End If
                    ' The date picker is stamped before EndEdit so the saved row carries the time
                    ' of this update.
                    InputDatePicker1.Value = Date.Now
                    InventoryBindingSource.EndEdit()
                    InventoryTableAdapter.Update(POSDataSet.Inventory)
                    dialogs.ShowToast("Record Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                    ' Resets the baseline UPC after saving so the next update compares against the
                    ' code just stored.
                    UPCCode = txtUPCCode.Text
                    If DandH = True Then
                        If dialogs.Confirm("Update DandH Item", "DandH") Then
                            tallebex.dbConnection.UpdateInventoryFromDandHItemListbyUPC(txtUPCCode.Text.Trim)
                        End If

                    End If
                    If CmbIDCategory.Text.Trim <> String.Empty Then
                        If dialogs.Confirm("would you like to change the price for all items in this category", "Category") = True Then
                            tallebex.dbConnection.UpdatePricesByCategoryId(CmbIDCategory.Text.Trim, Convert.ToDouble(numCost.Text), Convert.ToDouble(numPrice.Text), Convert.ToDouble(numPriceTwo.Text), Convert.ToDouble(numPriceThree.Text), Convert.ToDouble(numPriceFour.Text), Convert.ToDouble(numPriceFive.Text), Convert.ToDouble(numPriceSix.Text), Convert.ToDouble(numPriceSeven.Text), Convert.ToDouble(numPriceEight.Text), Convert.ToDouble(numPriceNine.Text), Convert.ToDouble(numPriceTen.Text))
                        End If
                    End If

                    ' Reached only if every step above succeeded.
                    Type()

                Catch ex As Exception
                    dialogs.ShowError(ex.Message, "Software Error")
                End Try
            End If
            ' The later checks on btn do not match once an earlier branch has run, so at most one
            ' action runs per click.
            If btn = "NavDel" Then
                Try
                    If dialogs.Confirm("Are you sure you want to Discontinue this item?", "Discontinue Item") = True Then
                        ' The UPC is checked only after the prompt; an empty code leaves the Try
                        ' without writing anything.
                        If txtUPCCode.Text = String.Empty Then Exit Try
                        ' Discontinuing sets a flag of 1 for the UPC instead of deleting the row,
                        ' then reloads the full table and clears any filter.
                        Dim itemDiscontinue As Integer = 1
                        tallebex.dbConnection.UpdateItemDiscontinue(txtUPCCode.Text.Trim, itemDiscontinue)
                        InventoryTableAdapter.Fill(POSDataSet.Inventory)
                        InventoryBindingSource.Filter = ""
                    End If

                Catch ex As Exception
                    dialogs.ShowError(ex.Message, "Software Error")
                End Try

            End If
            If btn = "NavShowAll" Then
                InventoryTableAdapter.Fill(POSDataSet.Inventory)
                InventoryBindingSource.Filter = ""
                ' Makes the current box value the baseline used by the UPC-change check on the
                ' next update.
                UPCCode = txtUPCCode.Text.Trim
            End If
            If btn = "NavSearch" Then
                Dim frm As New frmInventoryList()
                frm.ShowDialog()
                UPCCodefromList = frm.UPCCode
                frm.Dispose()
                frm = Nothing
                ' No code means the list closed without a choice, and the current data is left as is.
                If UPCCodefromList <> "" Then
                    ' Replaces the Inventory table's rows with the rows for the chosen UPC only.
                    InventoryTableAdapter.FillByUPC(Me.POSDataSet.Inventory, UPCCodefromList)
                End If
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


#End Region

#Region "Mix and match"
    Private Sub MixnMatch_Click(sender As System.Object, e As System.EventArgs) Handles MixnMatch.Click
        ' Licence version 1 cannot open the mix and match group; the restriction form is shown and
        ' the group is forced back to collapsed.
        If CDbl(My.Settings.LicensedVersion) = 1 Then
            Dim frmVersion As New frmVersionRestriction()
            frmVersion.V2 = True
            frmVersion.V3 = True
            frmVersion.ShowDialog()
            frmVersion.Dispose()
            frmVersion = Nothing
            MixnMatch.Collapsed = True
            Exit Sub
        End If
        MixnMatch.Collapsed = False
    End Sub
#End Region
    Private Sub InputGroupHeader3_Click(sender As System.Object, e As System.EventArgs) Handles InputGroupHeader3.Click
        ' Licence versions 1 and 2 are both blocked from this group, and the header is collapsed
        ' again after the restriction form closes.
        If CDbl(My.Settings.LicensedVersion) = 1 Or CDbl(My.Settings.LicensedVersion) = 2 Then
            Dim frmVersion As New frmVersionRestriction()
            frmVersion.V3 = True
            frmVersion.ShowDialog()
            frmVersion.Dispose()
            frmVersion = Nothing
            InputGroupHeader3.Collapsed = True
            Exit Sub
        End If
        InputGroupHeader3.Collapsed = False
    End Sub
End Class
