' Manages saved work orders in a user control: editing a selected order, changing its line items,
' deleting it, printing it and turning it into an invoice. cmdedit copies the selected order into
' shared fields (OrderID, CustomerID, PO and others), which the save and item-refresh code then
' rely on. cmdEditItem copies one item row into the E-prefixed fields, and the edit-price save
' reads those fields to work out tax before updating the line. After each database write, the
' affected table adapters are refilled so the grids match the database. Saving the header and the
' report button both render through showreport.
Partial Public Class ucWorkOrder
    Inherits System.Windows.Forms.UserControl

#Region "Edit Stuff"

#End Region

    ''' <summary>
    ''' Filled during the edit-price save: for a fixed tax, TaxRate1 is the flat amount; for a
    ''' percentage tax, it is the percentage value from the tax record.
    ''' </summary>
    Public Class Taxes
        Public TaxRate1 As Double
        Public IsFixed1 As Boolean
    End Class

    Private Delegate Sub printreport()
    ''' <summary>
    ''' Its signature matches showreport1, so that method can be passed to Control.Invoke with the
    ''' report as its only argument.
    ''' </summary>
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            Dim qtyValue, priceValue, costValue, taxValue As Double
            qtyValue = CType(Me.Qty, Double)
            priceValue = Me.Price
            costValue = Me.Cost
            taxValue = Me.Tax

            Dim currentime As DateTime = DateTime.Now
            ' OrderID and CustomerID come from cmdedit, so an order must have been opened first;
            ' the totals and quantity are sent as the text shown in their boxes.
            tallebex.dbConnection.UpdateWorkOrder(Me.OrderID, My.Settings.RegisterSetup_LastUserID, C1DateEdit1.Value, txtTotalPrice.Text, txtTax.Text, txtTotal.Text, CustomerID, txtQty11.Text, "", txtPO.Text)
            ' Refills the order list so the saved header values appear in it, then renders the
            ' saved order.
            Me.WorkOrderMainTableAdapter.Fill(Me.POSDataSet.WorkOrderMain)
            showreport(OrderID)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' ItemRecID is turned into a whole number with Val and CLng: "1042" gives 1042, "12.7" rounds
    ''' to 13, and non-numeric text gives 0.
    ''' </summary>
    Private Sub showreport(ByVal ItemRecID As String)
        Try
            ' Stops here while an earlier render is still running, rather than loading a new
            ' definition into the busy report.
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Me.C1DockingTabReport.Show()

            ' Reads the "WorkOrder" report definition from Invoices.xml under the user's Documents
            ' folder, replacing whatever the report held before.
            C1Report1.Load(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml", "WorkOrder")

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            ' Every "?" in the record source's query is replaced with the numeric ID, which limits
            ' the report to one order.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", CLng(Val(ItemRecID)).ToString)
            C1Report1.DataSource.CommandTimeOut = 99999999
            mainform.ShowWaitingForm()
            Me.C1DockingTabReport.Show()
            Me.rbtnHandTool.Pressed = True
            Me.mydelegate = AddressOf Me.showreport1
            ' Invoke runs showreport1 on the preview control's thread and waits for it, so the
            ' waiting form closes only after that call returns.
            Me.C1PrintPreviewControl1.Invoke(Me.mydelegate, New Object() {Me.C1Report1})
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
            Exit Sub
        End Try
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        Try
            ' Marks every keystroke as handled, so nothing can be typed into the price box.
            e.Handled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
            Exit Sub
        End Try
    End Sub
    Private Sub cmdEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditItem.Click

        ' Copies the current item row into the edit boxes, and also into the E-prefixed fields
        ' that the edit-price save uses for the row's IDs, cost, original price and department.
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
        EDepartment = C1FlexGrid2.Item(C1FlexGrid2.Row, "DepartmentID")
        ' Moves the side edit panel onto the receiving tab before the timer starts.
        Me.PanelSide.Parent = Me.C1DockingTabReceiving
        Me.TimerSignInForm.Start()
    End Sub

    ''' <summary>
    ''' Saves the edited quantity, price and description for one line and recomputes its tax.
    ''' </summary>
    Private Sub cmsaveAppointment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsaveEditPrice.Click
        Try
            If txtQtyE.Text = String.Empty Or txtNewPriceE.Text = String.Empty Then
                dialogs.ShowError("Empty fields detected", "Software Error")
                Exit Sub
            End If
            Dim TaxAmount As Double = 0.0
            Dim TaxRate As Double = 0.0
            Dim SelectedDepartment As New Taxes
            Dim dt As DataTable = tallebex.dbConnection.GetDepartmentDetails(Me.EDepartment)

            'If tax is not 0 then compute the tax
            If Etax <> 0 AndAlso dt.Rows.Count > 0 Then
                ' Tax is recomputed only when the line already had non-zero tax and its department
                ' was found; otherwise TaxAmount stays 0.
                SelectedDepartment = New Taxes
                Dim taxid As Integer = 0
                ' The department's "Tax Rate1" column holds the ID of a tax record and must parse
                ' as an integer before that record is read.
                If Integer.TryParse(dt.Rows(0)("Tax Rate1").ToString.Trim, taxid) AndAlso Not Convert.IsDBNull(dt.Rows(0)("Tax Rate1")) Then
                    Dim reader As SqlClient.SqlDataReader
                    reader = tallebex.dbConnection.GetTaxInfo(taxid)
                    If reader.Read Then
                        ' A fixed tax is the record's Value as-is, whatever the quantity.
                        If Convert.ToBoolean(reader.Item("TypeFixed")) = True Then
                            TaxRate = Convert.ToDouble(reader.Item("Value"))
                            TaxAmount = CType(Format(TaxRate, "#.00"), Double)
                            SelectedDepartment.IsFixed1 = True
                            SelectedDepartment.TaxRate1 = TaxRate
                        ElseIf Convert.ToBoolean(reader.Item("TypePercent")) = True Then
                            ' A percentage tax uses the original EPrice, not the newly typed
                            ' price: a Value of 8, an EPrice of 12.50 and a quantity of 3 give
                            ' 0.08 × 37.5 = 3, stored as 3.00.
                            TaxRate = (Convert.ToDouble(reader.Item("Value")) / 100) * (CType(EPrice, Decimal) * CType(txtQtyE.Text.Trim, Decimal))
                            TaxAmount = CType(Format(TaxRate, "#.00"), Double)
                            SelectedDepartment.IsFixed1 = False
                            SelectedDepartment.TaxRate1 = Convert.ToDouble(reader.Item("Value"))
                        End If
                    End If
                    reader.Close()
                End If

            End If
            ' The new quantity and price go in as trimmed text, while the cost comes from the
            ' original row.
            tallebex.dbConnection.UpdateWOItem(Me.Eitemidreceived, Me.Ereceiveid, EUPC, txtQtyE.Text.Trim, txtNewPriceE.Text.Trim, ECost, TaxAmount, txtDescriptionE.Text.Trim)


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        ' These steps follow the Try block, so the items grid is reloaded, totals are redone and
        ' the panel slides out even when the update failed.
        Me.WorkOrderItemsTableAdapter.Fill(Me.POSDataSet.WorkOrderItems, CType(OrderID, Integer))
        GridTotalLoop()
        txtQty11.Text = Qty
        txtItemNumber.Focus()
        Me.TimerSignInFormClose.Start()
    End Sub

    Private Sub cmdDeleteOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteOrder.Click

        Try
            ' Removes the selected order's items first, then the order itself, and refreshes the
            ' list only after a confirmed deletion.
            If dialogs.Confirm("Are you sure you want to delete this order?", "Work Order Delete") = True Then

                tallebex.dbConnection.DeleteWorkOrderItemsbyOrderID(Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "InvoiceId").ToString)
                tallebex.dbConnection.DeleteWorkOrderbyOrderID(Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "InvoiceId").ToString)

                Me.WorkOrderMainTableAdapter.Fill(Me.POSDataSet.WorkOrderMain)
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
            Exit Sub
        End Try

    End Sub

    Private Sub cmdreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreport.Click

        ' Renders the order selected in the list without opening it for editing.
        showreport(Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "InvoiceId").ToString)
    End Sub

    Private Sub cmdedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdedit.Click
        C1DockingTabReceiving.Show()

        ' Loads every value the later save and item calls depend on from the selected list row.
        Me.lblCustomerName.Text = Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "CompanyName").ToString
        Me.ReceiveDate = CType(Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "OrderDate").ToString, Date)
        Me.OrderQty = CType(Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "ItemQty").ToString, Double)
        Me.receiveid = Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "InvoiceId").ToString
        Me.OrderID = Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "InvoiceId").ToString
        Me.CustomerID = Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "CustomerID").ToString
        Me.PO = Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "PO").ToString
        ' From here on, a failing statement is skipped and the next one runs; for example, if the
        ' item refill fails, the method still reaches the final total loop.
        On Error Resume Next
        txtPO.Text = Me.PO
        txtIDReceived.Text = receiveid
        Me.lblCustomerName.Text = customername
        txtQty11.Text = CStr(Me.OrderQty)
        ' When ReceiveDate equals the default Date value, the date editor shows the current time
        ' instead.
        If Me.ReceiveDate = #12:00:00 AM# Then
            Me.C1DateEdit1.Value = Date.Now
        Else
            Me.C1DateEdit1.Value = Me.ReceiveDate
        End If
        GridTotalLoop()
        txtItemNumber.Focus()
        ' Loads the items for OrderID, then recounts the totals against the refreshed rows.
        Me.WorkOrderItemsTableAdapter.Fill(Me.POSDataSet.WorkOrderItems, New System.Nullable(Of Integer)(CType(OrderID, Integer)))
        GridTotalLoop()
    End Sub

    Private Sub cmdSignInBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        Me.TimerSignInFormClose.Start()
    End Sub
    ''' <summary>
    ''' Moves the panel 40 px right each tick until it reaches the control's width, then parks it 50
    ''' px beyond and stops. For example, with a width of 800, a left of 770 becomes 810, and the
    ''' next tick sets 850 and stops.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim everse As Integer
        everse = Me.Width
        If Me.PanelSide.Left >= everse Then
            Me.PanelSide.Left = everse + 50
            Me.TimerSignInFormClose.Stop()
        End If

        If Me.PanelSide.Left < everse Then
            Me.PanelSide.Left += 40

        End If
    End Sub

    Private Sub cmdConvertInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConvertInvoice.Click
        Dim result As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show("Are you sure you want to convert this to an Invoice?", "Work Order", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
        If result = DialogResult.No Then
            Exit Sub
        End If
        ' The order to convert is the one selected in the list, not necessarily the one open for
        ' editing.
        Dim WorkOrderID As String = Me.C1TrueDBGrid1.Item(Me.C1TrueDBGrid1.RowBookmark(Me.C1TrueDBGrid1.Row), "InvoiceId").ToString
        If mainform1 Is Nothing Then
            ' Opened from the dashboard: the register opens as its tile opens it, with the work order rung up once loaded.
            Dim frmInvoice As New CalneLix.tallebex.frmInvoiceClassic
            frmInvoice.mainform = mainform
            ' Loads the work order's items only once the invoice form is displayed; ShowDialog
            ' blocks until that form closes, and the form is then disposed.
            AddHandler frmInvoice.Shown, Sub() frmInvoice.GetWoItem(WorkOrderID)
            mainform.returntomain()
            frmInvoice.ShowDialog()
            frmInvoice.Dispose()
            Exit Sub
        End If
        ' When an invoice form already exists, the order is loaded into that form instead of a new
        ' one being opened.
        mainform1.GetWoItem(WorkOrderID)
        mainform1.returntomain()
    End Sub
End Class
