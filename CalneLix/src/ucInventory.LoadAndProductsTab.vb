' Runs the inventory screen: it loads the inventory and lookup tables into the shared POSDataSet,
' switches the docking tab pages to follow the ribbon, and opens add and edit dialogs after a
' security check. Shown binds the navigators, fills the lookup tables, and then starts
' BackgroundWorker1. DoWork either loads product sales history, when the History flag is set, or
' loads inventory and sets up the grid. Every fill and grid change goes back to the screen's
' thread through Me.Invoke. RunWorkerCompleted then closes the waiting form, selects the Products
' ribbon tab and focuses the search box. The hover highlight keeps the last hovered grid row in
' rowIndex between mouse moves.
Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These fields are declared WithEvents so that handlers in the class can attach to them with a
    ''' Handles clause.
    ''' </summary>
    Private WithEvents C1NavBarInventory As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents C1NavBarPriceChange As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents C1NavBarQuickAdd As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Private WithEvents ProductSalesHistoryBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MixandMatchBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents hdrMixandMatch As C1.Win.C1InputPanel.InputGroupHeader
    Private WithEvents navMixandMatch As C1.Win.C1InputPanel.InputDataNavigator
    Private WithEvents sepLine As C1.Win.C1InputPanel.InputSeparator
    Private WithEvents lblId As C1.Win.C1InputPanel.InputLabel
    Private WithEvents lblDescription As C1.Win.C1InputPanel.InputLabel
    Private WithEvents lblPrice As C1.Win.C1InputPanel.InputLabel
    Private WithEvents lblQty As C1.Win.C1InputPanel.InputLabel
    Private WithEvents StockFinderBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents QuickItemAddBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Runs on the worker thread, but it only reads controls or fills the bound dataset inside
    ''' Me.Invoke. Windows Forms controls must be used from the thread that created them. The worker
    ''' therefore mostly defers the load until after Shown has returned, rather than running it in
    ''' parallel.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try


            If History = True Then
                ' The date range comes from the two date editors' text, and the UPC comes from the
                ' grid's current row. A non-date text makes CDate throw, which lands in the Catch
                ' below.
                ' Cleared before the Fill, so the next run loads inventory again even if the Fill
                ' throws.
                History = False
                ' Invoke with a Func returns the array built on the screen's thread. keys(0) and
                ' keys(1) are the two date texts, and keys(2) is the UPCCode cell of the grid's
                ' current row, found through RowBookmark.
                Dim keys() As Object = CType(Me.Invoke(New Func(Of Object())(Function() New Object() {C1DateEdit1.Text, C1DateEdit2.Text, C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")})), Object())
                ' CDate runs inside the invoked delegate, so a bad date text comes back out of
                ' Invoke as an exception and reaches the Catch.
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() ProductSalesHistoryTableAdapter.Fill(POSDataSet.ProductSalesHistory, CDate(keys(0)), CDate(keys(1)), keys(2))))
                ' Leaving here skips the inventory reload and the grid setup. RunWorkerCompleted
                ' still fires afterwards.
                Exit Sub
            End If
            ' The setting chooses the full load or the reduced FillFirstThousand load. chkShowAll
            ' mirrors this same setting.
            ' The grid is bound to Inventory, so the table is filled on the screen's thread.
            If My.Settings.InventoryFormShowAllData Then
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() InventoryTableAdapter.FillNoImage(POSDataSet.Inventory))) ' should always be latest data

            Else
                Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub() InventoryTableAdapter.FillFirstThousand(POSDataSet.Inventory)))
            End If
            ' The grid setup comes after the fill in one invoked block. It turns on filtering,
            ' gives ItemDescription a filter dropdown, removes the divider from every display
            ' column of split 0, and marks each of those columns OwnerDraw so that the grid raises
            ' its owner-draw event to paint them.
            Me.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
            C1TrueDBGrid1.FilterActive = True
            C1TrueDBGrid1.Columns("ItemDescription").FilterDropdown = True
            For i As Integer = 0 To C1TrueDBGrid1.Columns.Count - 1

                C1TrueDBGrid1.Splits(0).DisplayColumns.Item(i).ColumnDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
            Next

            For Each header As C1.Win.C1TrueDBGrid.C1DisplayColumn In C1TrueDBGrid1.Splits(0).DisplayColumns
                header.OwnerDraw = True
            Next
            End Sub))
        Catch ex As Exception
            ' Shows the inner exception when there is one, otherwise the exception itself.
            ' ToString includes the type and the stack trace, not just the message.
            dialogs.ShowError(If(ex.InnerException, ex).ToString, "Error1")
        End Try

    End Sub

    ''' <summary>
    ''' The order matters here. The navigators are bound and the lookup tables filled synchronously
    ''' first, and the worker is started last, so Department, Category and the other lookups are
    ''' already filled when inventory loads. If this runs again while the worker is still busy,
    ''' RunWorkerAsync throws, and the Catch below reports it.
    ''' </summary>
    Sub Shown()
        Try
            MetroNavigation1.Bind() = DepartmentBindingSource
            MetroNavigation2.Bind() = ItemMessagesBindingSource
            MetroNavigation3.Bind() = PriceGroupBindingSource
            MetroNavigation4.Bind() = MixandMatchBindingSource
            MetroNavigation5.Bind() = CategoryBindingSource
            MetroNavigation6.Bind() = ReturnCodeBindingSource
            RibbonDiscontinued.Visible = False
            txtExportPath.Text = My.Settings.InventoryFormExportPath
            chkShowAll.Checked = My.Settings.InventoryFormShowAllData
            C1DockingTab2.ShowTabs = False
            C1DockingTab1.ShowTabs = False
            C1DockingTabPage1.Visible = True
            Me.DepartmentTableAdapter.Fill(Me.POSDataSet.Department)
            Me.CategoryTableAdapter.Fill(Me.POSDataSet.Category)
            Me.PriceGroupTableAdapter.Fill(Me.POSDataSet.PriceGroup)
            Me.ItemMessagesTableAdapter.Fill(Me.POSDataSet.ItemMessages)
            Me.MixandMatchTableAdapter.Fill(Me.POSDataSet.MixandMatch)

            ' Takes txtName's text as it stands right after the Department fill, trimmed of
            ' surrounding spaces.
            Me.DeparmentName = txtName.Text.Trim()
            ' The columns are chosen by position: display columns 2 and 3 of split 0 get
            ' auto-complete and auto-dropdown. Reordering the grid columns changes which fields
            ' get them.
            C1TrueDBGrid1.Splits(0).DisplayColumns(2).AutoComplete = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(2).AutoDropDown = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(3).AutoComplete = True
            C1TrueDBGrid1.Splits(0).DisplayColumns(3).AutoDropDown = True
            ' Restores the ribbon's quick access toolbar items from a saved setting.
            C1Ribbon1.QatItemIDs = My.Settings.C1InventoryQAC
            PanelSide.Height = C1TrueDBGrid1.Height
            ' Places PanelSide 50 pixels beyond the control's right edge, outside the visible
            ' area, with the same height as the grid.
            PanelSide.Left = Me.Width + 50
            txtWildCard.TextBox.Focus()
            BackgroundWorker1.RunWorkerAsync()

        Catch mess As Exception
            dialogs.ShowError(mess.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Each of these ribbon select handlers makes one of pages 1 to 5 visible and hides the other
    ''' four.
    ''' </summary>
    Private Sub RibbonProducts_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage1.Visible = True
        C1DockingTabPage2.Visible = False
        C1DockingTabPage3.Visible = False
        C1DockingTabPage4.Visible = False
        C1DockingTabPage5.Visible = False
    End Sub
    Private Sub RibbonDepartments_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage1.Visible = False
        C1DockingTabPage2.Visible = True
        C1DockingTabPage3.Visible = False
        C1DockingTabPage4.Visible = False
        C1DockingTabPage5.Visible = False
    End Sub
    Private Sub RibbonMessages_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage1.Visible = False
        C1DockingTabPage2.Visible = False
        C1DockingTabPage3.Visible = True
        C1DockingTabPage4.Visible = False
        C1DockingTabPage5.Visible = False
    End Sub
    Private Sub RibbonPriceChanges_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage1.Visible = False
        C1DockingTabPage2.Visible = False
        C1DockingTabPage3.Visible = False
        C1DockingTabPage4.Visible = True
        C1DockingTabPage5.Visible = False
    End Sub

    ''' <summary>
    ''' These four buttons move the current position of InventoryBindingSource to the first,
    ''' previous, next or last row.
    ''' </summary>
    Private Sub cmdCustomerFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InventoryBindingSource.MoveFirst()
    End Sub

    Private Sub cmdCustomerBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InventoryBindingSource.MovePrevious()
    End Sub

    Private Sub cmdCustomernext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InventoryBindingSource.MoveNext()
    End Sub

    Private Sub cmdCustomerLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InventoryBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Security id 11 guards adding. If the check fails, the override dialog shows the message the
    ''' check returned, and the input form opens in add mode only when the override is authorized.
    ''' </summary>
    Private Sub cmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddItem.Click
        Try
            Dim errormsg As String = String.Empty
            If tallebex.dbConnection.CheckSecurity(11, My.Settings.RegisterSetup_LastUserPassword, True, errormsg, My.Settings.RegisterSetup_LastUserID) = False Then
                Dim Dig As New frmSecurityOverride()
                Dig.SecurityMessage = errormsg
                Dig.FormId = 11
                Dig.ShowDialog()
                If Dig.Authorized Then
                    Dim frm As New frmInventoryInput
                    frm.AddItem = True
                    frm.ShowDialog()


                End If

            Else
                Dim frm As New frmInventoryInput
                frm.AddItem = True
                frm.ShowDialog()
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Security id 12 guards editing. Both paths open the input form in edit mode for the UPC of
    ''' the grid's current row and dispose it once the modal dialog closes.
    ''' </summary>
    Private Sub cmdEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditItem.Click
        Try
            Dim frm As New frmInventoryInput

            Dim errormsg As String = String.Empty
            If tallebex.dbConnection.CheckSecurity(12, My.Settings.RegisterSetup_LastUserPassword, True, errormsg, My.Settings.RegisterSetup_LastUserID) = False Then
                Dim Dig As New frmSecurityOverride()
                Dig.SecurityMessage = errormsg
                Dig.FormId = 12
                Dig.ShowDialog()
                If Dig.Authorized Then
                    Dim form As New frmInventoryInput
                    form.IsEdit = True
                    form.UPC = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCODE").ToString()
                    form.ShowDialog()
                    form.Dispose()


                End If
                Dig.Dispose()

            Else
                Dim frmEdit As New frmInventoryInput
                frmEdit.IsEdit = True
                frmEdit.UPC = C1TrueDBGrid1.Item(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCODE").ToString()
                frmEdit.ShowDialog()
                frmEdit.Dispose()
            End If
            frm.Dispose()
            frm = Nothing

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Closes the radial menu first, then reuses the edit path, so a double click goes through the
    ''' same security check as the edit button.
    ''' </summary>
    Private Sub C1TrueDBGrid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1TrueDBGrid1.DoubleClick
        radialMenu1.IsOpen = False
        cmdEditItem_Click(sender, e)
    End Sub
    Private Sub RibbonCategory_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage1.Visible = False
        C1DockingTabPage2.Visible = False
        C1DockingTabPage3.Visible = False
        C1DockingTabPage4.Visible = False
        C1DockingTabPage5.Visible = True
    End Sub

    ''' <summary>
    ''' AddNew appends a new row to the department binding source and makes it the current row.
    ''' </summary>
    Private Sub InputButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DepartmentBindingSource.AddNew()
    End Sub

    Private Sub RibbonMixandMatch_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage6.Visible = True
    End Sub

    Private Sub cmdPriceUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' EndEdit commits the pending edit of the current row before Update writes the changes. The
    ''' refill always uses FillNoImage, whatever the show-all setting says. The waiting form is
    ''' closed on both the success path and the error path.
    ''' </summary>
    Private Sub cmdUpdateGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateGrid.Click
        Try
            mainform.ShowWaitingForm()
            InventoryBindingSource.EndEdit()
            InventoryTableAdapter.Update(Me.POSDataSet.Inventory)
            InventoryTableAdapter.FillNoImage(Me.POSDataSet.Inventory)
            mainform.closeWaitingForm()
        Catch ex As Exception
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads all inventory without images, ignoring the reduced first-thousand mode.
    ''' </summary>
    Private Sub cmdshowall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdshowall.Click

        Try
            mainform.ShowWaitingForm()
            InventoryTableAdapter.FillNoImage(Me.POSDataSet.Inventory)
            mainform.closeWaitingForm()
        Catch ex As Exception
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub RibbonCategory1_Select(ByVal sender As Object, ByVal e As System.EventArgs)
        C1DockingTabPage7.Visible = True
    End Sub

    ''' <summary>
    ''' The Discontinued ribbon tab is hidden in Shown. Making it visible and selecting it raises
    ''' SelectedTabChanged, which shows the discontinued items page.
    ''' </summary>
    Private Sub cmdDisItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisItems.Click
        DiscontinuedTableAdapter.FillBy(Me.POSDataSet.Discontinued)
        RibbonDiscontinued.Visible = True
        RibbonDiscontinued.Selected = True
    End Sub

    ''' <summary>
    ''' Refills the reason codes before their docking tab is shown, so the page opens with current
    ''' rows.
    ''' </summary>
    Private Sub cmdCrv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCrv.Click
        ReturnCodeTableAdapter.Fill(Me.POSDataSet.ReturnCode)
        C1DockingTabReasonCodes.Show()
    End Sub

    ''' <summary>
    ''' Marking every key press as handled blocks all typed characters from reaching the text box.
    ''' </summary>
    Private Sub txtAmountQPC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try

            e.Handled = True

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the grid's filter bar. The button caption then names the action the next click will
    ''' take.
    ''' </summary>
    Private Sub cmdCrv1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If C1TrueDBGrid1.FilterBar Then
            C1TrueDBGrid1.FilterBar = False
            cmdEnableFilter.Text = "Enable Filter Bar"
        Else
            C1TrueDBGrid1.FilterBar = True
            cmdEnableFilter.Text = "Disable Filter Bar"
        End If

    End Sub

    ''' <summary>
    ''' Hides the radial menu before handing control back to the main screen.
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        radialMenu1.Visible = False
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' Runs on the screen's thread after DoWork finishes, including after the history branch and
    ''' after caught errors. Selecting RibbonProducts raises SelectedTabChanged, which shows page 1.
    ''' DoEvents lets pending messages run before the search box takes focus.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        mainform.closeWaitingForm()
        Me.RibbonProducts.Selected = True
        System.Windows.Forms.Application.DoEvents()
        txtWildCard.TextBox.Focus()


    End Sub

    ''' <summary>
    ''' Maps the selected ribbon tab to its docking page. When LicensedVersion is 1, the Messages,
    ''' Mix and Match and Sales History tabs show the restriction dialog instead. Selecting Products
    ''' then re-enters this handler, and page 1 is shown.
    ''' </summary>
    Private Sub C1Ribbon1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonProducts.Selected Then
            C1DockingTabPage1.Show()
        ElseIf RibbonDepartments.Selected Then
            C1DockingTabPage2.Show()
        ElseIf RibbonCategory1.Selected Then
            C1DockingTabPage7.Show()
        ElseIf RibbonMessages.Selected Then
            If My.Settings.LicensedVersion = 1 Then
                Dim frm As New frmVersionRestriction
                frm.V2 = True
                frm.V3 = True
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                RibbonProducts.Selected = True
                C1DockingTabPage1.Show()
            Else
                C1DockingTabPage3.Show()
            End If
        ElseIf RibbonCategory.Selected Then
            C1DockingTabPage5.Show()
        ElseIf RibbonMixandMatch.Selected Then
            If My.Settings.LicensedVersion = 1 Then
                Dim frm As New frmVersionRestriction
                frm.V2 = True
                frm.V3 = True
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                RibbonProducts.Selected = True
                C1DockingTabPage1.Show()
            Else
                C1DockingTabPage6.Show()
            End If
        ElseIf RibbonSalesHistory.Selected Then
            If My.Settings.LicensedVersion = 1 Then
                Dim frm As New frmVersionRestriction
                frm.V2 = True
                frm.V3 = True
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                RibbonProducts.Selected = True
                C1DockingTabPage1.Show()
            Else
                C1DockingTabSalesHistory.Show()
            End If
        ElseIf RibbonTabPreview.Selected Then
            C1DockingTabPreview.Show()
        ElseIf RibbonDiscontinued.Selected Then
            C1DockingTabDiscontinueditems.Show()
        End If


    End Sub

    ''' <summary>
    ''' Draws a hover highlight inside the data area. Refreshing the previous rowIndex clears its
    ''' old highlight, and refreshing the row now under the pointer draws the new one. For example,
    ''' moving from row 4 to row 5 repaints only rows 4 and 5.
    ''' </summary>
    Private Sub C1TrueDBGrid1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles C1TrueDBGrid1.MouseMove
        If C1TrueDBGrid1.PointAt(e.X, e.Y) = C1.Win.C1TrueDBGrid.PointAtEnum.AtDataArea Then
            C1TrueDBGrid1.RefreshRow(rowIndex)
            rowIndex = C1TrueDBGrid1.RowContaining(e.Y)
            C1TrueDBGrid1.RefreshRow(rowIndex)
        End If
    End Sub
End Class
