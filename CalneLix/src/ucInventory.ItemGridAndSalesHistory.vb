' Event handlers for the inventory grid's radial (pop-up) menu, item price changes, an item's
' sales history, and the invoice print preview. iseditgrid is the shared gate: the grid's filter,
' edit and leave events set or clear it, and MouseUp opens radialMenu1 only while it is False.
' Each sales-history entry point copies the selected row's description and UPC into the labels,
' sets C1DateEdit1/C1DateEdit2 to a range, sets History to True and then calls
' BackgroundWorker1.RunWorkerAsync. Receipt printing loads a template into C1Report1, filters it
' to the selected invoice and shows it in C1PrintPreviewControl1, where the ribbon buttons print
' it, rotate it or change the zoom.
Imports C1.C1Excel
Imports C1.Win.C1TrueDBGrid
Imports DevExpress.XtraCharts
Imports CalneLix.SQLControl
Imports System.Drawing
Imports C1.C1Report

Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl

#Region "Events Do Work"


    ''' <summary>
    ''' Paints the row whose index equals rowIndex with a solid fill and white text. The row under
    ''' the grid cursor is skipped and keeps its normal look. Every other cell gets all draw flags
    ''' back, so cells custom-drawn earlier return to normal styling.
    ''' </summary>
    Private Sub C1TrueDBGrid1_OwnerDrawCell(sender As System.Object, e As C1.Win.C1TrueDBGrid.OwnerDrawCellEventArgs) Handles C1TrueDBGrid1.OwnerDrawCell
        ' The brush is made before the early Exit Sub, so the Using block is what disposes it on
        ' every path.
        Using bg As Brush = New SolidBrush(Color.FromArgb(250, 2, 60))
        If C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row) = e.Row Then Exit Sub
        If ((e.Row = rowIndex)) Then
            ' Removing the Background flag stops the grid painting its own background over the
            ' fill drawn below. e.Handled = True then tells the grid that this cell's drawing is
            ' complete.
            e.DrawCellFlags -= C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.Background
            Dim r As New Rectangle(e.CellRect.X, e.CellRect.Y, e.CellRect.Width, e.CellRect.Height)
            e.Graphics.FillRectangle(bg, r)
            e.Graphics.DrawString(e.Text, C1TrueDBGrid1.Font, Brushes.White, e.CellRect)
            e.Handled = True
        Else
            e.DrawCellFlags = C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.All
        End If
        End Using
        Exit Sub
    End Sub
 

    Private Sub C1TrueDBGrid1_RowColChange(sender As System.Object, e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles C1TrueDBGrid1.RowColChange
        ' While the filter bar is active, the menu is closed and hidden and iseditgrid is set to
        ' True, so the MouseUp handler will not open the menu while the user types a filter.
        If C1TrueDBGrid1.FilterActive Then
            radialMenu1.IsOpen = False
            radialMenu1.Visible = False
            iseditgrid = True
        Else
            iseditgrid = False
        End If
    End Sub

    ''' <summary>
    ''' The back button and leaving the side panel both start the same TimerSignInFormClose timer.
    ''' </summary>
    Private Sub cmdSignInBack_Click(sender As System.Object, e As System.EventArgs)
        TimerSignInFormClose.Start()
    End Sub

    Private Sub PanelSide_Leave(sender As System.Object, e As System.EventArgs)
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' Adds a signed amount to the price and saves it for the UPC and group. For example, 4.99 with
    ''' ChangeAmount -0.50 is stored as 4.49. Any exception is thrown again to the caller.
    ''' </summary>
    Private Sub ChangeByPrice(ByVal UPC As String, ByVal CurrentPrice As Double, ByVal ChangeAmount As Double, ByVal group As String)
        Try
            CurrentPrice = CurrentPrice + ChangeAmount
            tallebex.dbConnection.UpdateInventoryPrice(UPC, CurrentPrice, group)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ChangeByPercentage(ByVal UPC As String, ByVal CurrentPrice As Double, ByVal Percentage As Double, ByVal group As String)
        ' The price goes up by Percentage percent of itself. For example, 10.00 with Percentage 15
        ' gives 10.00 * 15 / 100 + 10.00 = 11.50. The string "100" is converted to a number for
        ' the division. A negative percentage lowers the price.
        CurrentPrice = CurrentPrice * Percentage / "100" + CurrentPrice
        tallebex.dbConnection.UpdateInventoryPrice(UPC, CurrentPrice, group)
    End Sub

    Private Sub C1TrueDBGrid1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles C1TrueDBGrid1.MouseUp
        ' The menu opens at the screen cursor position only while no filter or cell edit is in
        ' progress (see RowColChange, ColEdit and AfterColEdit).
        If iseditgrid = False Then
            radialMenu1.MenuLocation = MousePosition

            radialMenu1.IsOpen = True
        End If
    End Sub

    ''' <summary>
    ''' Starting a cell edit closes and hides the radial menu and blocks it from reopening until
    ''' AfterColEdit or Leave clears iseditgrid.
    ''' </summary>
    Private Sub C1TrueDBGrid1_ColEdit(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles C1TrueDBGrid1.ColEdit
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
        iseditgrid = True
    End Sub

    Private Sub C1TrueDBGrid1_AfterColEdit(sender As Object, e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles C1TrueDBGrid1.AfterColEdit
        iseditgrid = False
    End Sub

    ''' <summary>
    ''' Leaving the grid clears the edit gate and also closes and hides the menu, so it cannot stay
    ''' open over other controls.
    ''' </summary>
    Private Sub C1TrueDBGrid1_Leave(sender As System.Object, e As System.EventArgs) Handles C1TrueDBGrid1.Leave
        iseditgrid = False
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
    End Sub

    Private Sub RadialEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialEditItem.Click

        ' The radial menu's edit entry reuses the edit button's handler with the same sender and
        ' arguments.
        cmdEditItem_Click(sender, e)
    End Sub

    Private Sub RadialPrice_Click(sender As System.Object, e As System.EventArgs) Handles RadialPrice.Click
        ' Opens the price-adjustment tab, moves PanelSide into C1DockingTabPage1 in front of its
        ' other controls and starts TimerSignInForm. The category and department handlers below
        ' follow the same steps with their own tabs.
        Me.TabAdjustAmount.Show()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()


        Me.TimerSignInForm.Start()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
    End Sub


    Private Sub RadialCategory_Click(sender As System.Object, e As System.EventArgs) Handles RadialCategory.Click
        Me.TabChangePriceGroup.Show()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()

        Me.TimerSignInForm.Start()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
    End Sub

    Private Sub RadialDepartment_Click(sender As System.Object, e As System.EventArgs) Handles RadialDepartment.Click
        Me.TabChangeDept.Show()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()

        Me.TimerSignInForm.Start()
        PanelSide.Parent = C1DockingTabPage1
        PanelSide.BringToFront()
    End Sub

    Private Sub RadialSalesHistory_Click(sender As System.Object, e As System.EventArgs) Handles RadialSalesHistory.Click
        Try
            ' The grid cell is read through the bookmark of the current row, so the labels
            ' describe whichever row the cursor is on when the menu is used.
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            ' A menu-triggered history search starts with both ends of the range set to today. The
            ' combo box or the quick-range menu entries can widen it afterwards.
            C1DateEdit1.Value = Date.Today.ToShortDateString
            C1DateEdit2.Value = Date.Today.ToShortDateString
            History = True
            mainform.ShowWaitingForm()
            ' RunWorkerAsync throws if the worker is already running. Here that exception is
            ' caught and shown as an error message. The search button checks IsBusy first instead.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdCustHistSearch_Click(sender As System.Object, e As System.EventArgs) Handles cmdCustHistSearch.Click
        ' Repeated clicks while a search is running are ignored, so a second RunWorkerAsync is
        ' never attempted.
        If BackgroundWorker1.IsBusy Then Exit Sub
        History = True
        mainform.ShowWaitingForm()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub cmborangedates_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmborangedates.SelectedIndexChanged
        Try
            ' The matching is on the exact display text, capitals included ("This week" but "This
            ' Month"). Text that matches no case leaves both dates unchanged.
            Select Case cmborangedates.Text
                Case "Today"
                    ' Assigning a Date to Text converts it to a string. The date editor then
                    ' parses that string back.
                    Me.C1DateEdit1.Text = Date.Now
                    Me.C1DateEdit2.Text = Date.Now
                Case "Yesterday"
                    Me.C1DateEdit1.Text = Date.Now.AddDays(-1)
                    Me.C1DateEdit2.Text = Date.Now.AddDays(-1)
                Case "This week"
                    ' DayOfWeek counts Sunday as 0, so the start is the most recent Sunday. For
                    ' example, on a Wednesday (3) the start goes back 3 days, and the end is 7
                    ' days later, the following Sunday. The time of day comes from Now.
                    Me.C1DateEdit1.Value = Date.Now.AddDays(0 - Date.Now.DayOfWeek)
                    Me.C1DateEdit2.Value = C1DateEdit1.Value.AddDays(7)
                Case "Last week"
                    ' Last week runs from the Sunday before this week's Sunday to this week's
                    ' Sunday, again at the current time of day.
                    Me.C1DateEdit1.Value = Date.Now.AddDays(0 - Date.Now.DayOfWeek).AddDays(-7)
                    Me.C1DateEdit2.Value = C1DateEdit1.Value.AddDays(7)
                Case "This Month"
                    Me.C1DateEdit1.Value = New DateTime(Date.Now.Year, Date.Now.Month, 1)
                    ' DaysInMonth supplies the last day. For example, February 2024 gives 29. Both
                    ' ends are at midnight.
                    Me.C1DateEdit2.Value = New DateTime(Date.Now.Year, Date.Now.Month, DateTime.DaysInMonth(Date.Now.Year, Date.Now.Month))
                Case "Last Month"
                    ' AddMonths(-1) in January gives December of the year before. That is why the
                    ' year as well as the month is taken from lastMonth.
                    Dim lastMonth As Date = Date.Now.AddMonths(-1)
                    Me.C1DateEdit1.Value = New DateTime(lastMonth.Year, lastMonth.Month, 1)
                    Me.C1DateEdit2.Value = New DateTime(lastMonth.Year, lastMonth.Month, DateTime.DaysInMonth(lastMonth.Year, lastMonth.Month))
                Case "This Year"
                    Me.C1DateEdit1.Value = New DateTime(Date.Now.Year, 1, 1)
                    Me.C1DateEdit2.Value = New DateTime(Date.Now.Year, 12, 31)
                Case "Last Year"

                    Me.C1DateEdit1.Value = New DateTime(Date.Now.Year - 1, 1, 1)
                    Me.C1DateEdit2.Value = New DateTime(Date.Now.Year - 1, 12, 31)
            End Select

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub C1TrueDBGrid1_Click(sender As System.Object, e As System.EventArgs) Handles C1TrueDBGrid1.Click
        ' Clicking the grid only refreshes the two labels from the current row. It does not start
        ' a search.
        lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
        LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
    End Sub

    Private Sub RadialYesterday_Click(sender As System.Object, e As System.EventArgs) Handles RadialYesterday.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            ' The quick-range entries below set their range and start the worker directly. Unlike
            ' the search button and the sales-history entry, they do not call ShowWaitingForm.
            C1DateEdit1.Text = Date.Now.AddDays(-1).ToString
            C1DateEdit2.Text = Date.Now.AddDays(-1).ToString
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub RadialThisWeek_Click(sender As System.Object, e As System.EventArgs) Handles RadialThisWeek.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            ' Same Sunday-to-Sunday range as "This week" in the combo handler.
            C1DateEdit1.Value = Date.Now.AddDays(0 - Date.Now.DayOfWeek)
            C1DateEdit2.Value = C1DateEdit1.Value.AddDays(7)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub RadialLastWeek_Click(sender As System.Object, e As System.EventArgs) Handles RadialLastWeek.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            C1DateEdit1.Value = Date.Now.AddDays(0 - Date.Now.DayOfWeek).AddDays(-7)
            C1DateEdit2.Value = C1DateEdit1.Value.AddDays(7)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    Private Sub RadialThisMonth_Click(sender As System.Object, e As System.EventArgs) Handles RadialThisMonth.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            C1DateEdit1.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1)
            C1DateEdit2.Value = New DateTime(Date.Now.Year, Date.Now.Month, DateTime.DaysInMonth(DateTime.Now.Year, Date.Now.Month))
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub RadialLastMonth_Click(sender As System.Object, e As System.EventArgs) Handles RadialLastMonth.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            ' Same month calculation as "Last Month" above, with the year taken from the shifted
            ' date.
            Dim lastMonth As Date = Date.Now.AddMonths(-1)
            C1DateEdit1.Value = New DateTime(lastMonth.Year, lastMonth.Month, 1)
            C1DateEdit2.Value = New DateTime(lastMonth.Year, lastMonth.Month, DateTime.DaysInMonth(lastMonth.Year, lastMonth.Month))
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub RadialThisYear_Click(sender As System.Object, e As System.EventArgs) Handles RadialThisYear.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            C1DateEdit1.Value = New DateTime(Date.Now.Year, 1, 1)
            C1DateEdit2.Value = New DateTime(Date.Now.Year, 12, 31)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub RadialLastYear_Click(sender As System.Object, e As System.EventArgs) Handles RadialLastYear.Click
        Try
            lblCustomerName.Text = "Item Description: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ItemDescription")
            LabelAddress.Text = "UPC Code: " & C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "UPCCode")
            RibbonSalesHistory.Selected = True
            C1DateEdit1.Value = New DateTime(Date.Now.Year - 1, 1, 1)
            C1DateEdit2.Value = New DateTime(Date.Now.Year - 1, 12, 31)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub rbtnClosePrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles rbtnClosePrintPreview.Click
        ' Cancels any rendering in progress, hides the preview tab and returns to the
        ' sales-history ribbon tab.
        C1Report1.Cancel = True
        RibbonTabPreview.Visible = False
        RibbonSalesHistory.Selected = True
    End Sub

    Private Sub cmdPrintReceipt_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrintReceipt.Click

        Try
            ' Stops here if the selected history row has no InvoiceID, so no report is loaded.
            If GridHistory(GridHistory.RowBookmark(GridHistory.Row), "InvoiceID") = Nothing Then Exit Sub
            ' Loading or re-filtering C1Report1 while it renders is refused. The same check guards
            ' printing and the orientation buttons.
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Dim reportfilter As String
            Dim templatename As String
            templatename = My.Settings.InvoiceSetupTemplate
            ' The report named by the InvoiceSetupTemplate setting is loaded from Invoices.xml
            ' under the user's Documents folder.
            C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", templatename)
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            ' CLng turns the grid value into a number, so the filter reads, for example,
            ' "Invoices.InvoiceID = 1052". Every "?" placeholder in the template's RecordSource is
            ' then replaced with it.
            reportfilter = "Invoices.InvoiceID = " & CLng(GridHistory(GridHistory.RowBookmark(GridHistory.Row), "InvoiceID"))
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", reportfilter)
            ' Only these two templates have a SUB_CREDIT subreport. It gets the same connection
            ' and the same invoice filter so that its data matches the main report.
            If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then 'For bottom popup message for return items
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", reportfilter)
            End If
            RibbonTabPreview.Visible = True
            RibbonTabPreview.Selected = True
            Me.C1DockingTabPreview.Show()
            mainform.ShowWaitingForm()
            rbtnHandTool.Pressed = True
            ' Invoke runs showreport1 synchronously on the preview control's thread, so the
            ' waiting form closes only after the document has been assigned.
            mydelegate = New printreport1(AddressOf showreport1)
            Me.C1PrintPreviewControl1.Invoke(mydelegate, C1Report1)
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Putting the report into the preview control is what makes it render and appear on screen.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1Report)
        C1PrintPreviewControl1.Document = r

    End Sub

    Private Sub GridHistory_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridHistory.DoubleClick
        ' Double-clicking a history row previews that row's receipt by way of the print-receipt
        ' handler.
        cmdPrintReceipt_Click(sender, e)
    End Sub

    Private Sub cmReturn_Click(sender As System.Object, e As System.EventArgs) Handles cmReturn.Click
        ' Returns to the products ribbon tab.
        RibbonProducts.Selected = True
    End Sub

    Private Sub rbtnPreviewPrint_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If C1Report1.IsBusy = True Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        ' Sends the previewed report to the printer once no rendering is in progress.
        C1Report1.Print()
    End Sub

    Private Sub rbtnPagePortrait2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If C1Report1.IsBusy = True Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If

        ' After the orientation changes, the document is assigned again and the control refreshed
        ' so the preview shows the new layout. The landscape button is released so the two buttons
        ' behave as a pair.
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        Me.C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPageLandscape2.Pressed = False
    End Sub

    Private Sub rbtnPageLandscape2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If C1Report1.IsBusy = True Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        ' Mirror of the portrait handler: it sets landscape, re-renders the preview and releases
        ' the portrait button.
        C1Report1.Layout.Orientation = OrientationEnum.Landscape
        Me.C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed = False
    End Sub

    Private Sub rbtnPageSetup2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageSetup2.Click
        ' Opens C1Report1's print dialog. Unlike the other report buttons, it does not check
        ' IsBusy first.
        C1Report1.PrintDialog()
    End Sub

    Private Sub rbtnZoomOnePage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomOnePage.Click

        ' Shows one page at a time in a 1 x 1 grid with continuous scrolling. The other zoom
        ' buttons are released so that only one zoom choice appears pressed.
        Me.C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.SinglePage
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False

    End Sub


#End Region


End Class
