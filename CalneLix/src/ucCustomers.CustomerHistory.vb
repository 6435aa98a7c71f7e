' Loads and shows a customer's purchase history on the customers control. Radial menu items and a
' date-range combo set the two date editors and the History flag, then start BackgroundWorker1.
' Its DoWork handler fills either the customer list or a customer's history, then switches every
' grid column to owner drawing. The two OwnerDrawCell handlers then paint the row matching
' rowIndex red with white text. DoWork reads the editors, the History and IsHistoryOnly flags and
' the grid's current row, so these must be set before RunWorkerAsync; each history fill resets
' History to False.
Imports System.Drawing.Drawing2D
Imports CalneLix.TaxUtilities
Partial Public Class ucCustomers
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Highlights the row whose bookmark equals rowIndex by turning off the grid's background
    ''' drawing, filling the cell rectangle with the red brush and drawing the text in white.
    ''' Handled tells the grid the cell is done. The grid's current row returns before any flags are
    ''' changed, so a highlighted row that is also current gets the grid's normal drawing. The
    ''' handler only fires for columns whose OwnerDraw was set in DoWork.
    ''' </summary>
    Private Sub GridCustomers_OwnerDrawCell(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.OwnerDrawCellEventArgs) Handles GridCustomers.OwnerDrawCell
        Using BK As New System.Drawing.SolidBrush(Color.FromArgb(250, 2, 60))
        ' Exit Sub inside the Using block still disposes the brush.
        If GridCustomers.RowBookmark(GridCustomers.Row) = e.Row Then Exit Sub
        If e.Row = rowIndex Then
            ' Dropping the Background flag keeps the grid from painting its own background over
            ' the red fill.
            e.DrawCellFlags = e.DrawCellFlags - C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.Background
            e.Graphics.FillRectangle(BK, New System.Drawing.Rectangle(e.CellRect.X, e.CellRect.Y, e.CellRect.Width, e.CellRect.Height))
            ' Draw the Text in white
            e.Graphics.DrawString(e.Text, Me.GridCustomers.Font, System.Drawing.Brushes.White, e.CellRect)
            e.Handled = True
        Else
            ' Let the Grid Draw the cell. We dont need to do anything
            e.DrawCellFlags = C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.All
        End If
        End Using
    End Sub
    ''' <summary>
    ''' The radial menu item reuses the edit button's handler, so both paths behave the same.
    ''' </summary>
    Private Sub RadialEditCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialEditCustomer.Click
        cmdEditCustomer_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Shows the page for whichever of the three tabs is selected. When another tab is selected,
    ''' such as the preview tab, no page is changed.
    ''' </summary>
    Private Sub C1Ribbon1_SelectedTabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonTabCustomer.Selected = True Then
            Me.TabCusomers.Show()
        ElseIf RibbonTabHistory.Selected Then
            Me.TabHistory.Show()
        ElseIf Me.RibbonTerms.Selected = True Then
            Me.TabShipping.Show()
        End If
    End Sub
    ''' <summary>
    ''' Each Radial history handler runs the same steps in order: fill the name and address labels
    ''' from the grid's current row, select the history tab, set both date editors, set History to
    ''' True, and start the worker. DoWork reads the customer ID and the dates from these controls,
    ''' so they must be set before RunWorkerAsync. If the worker is still busy, RunWorkerAsync
    ''' throws and the Catch shows the message.
    ''' </summary>
    Private Sub RadialCustHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialCustHistory.Click
        Try
            ' RowBookmark(Row) turns the grid's visible row position into the bookmark that the
            ' grid's indexer needs to read a column by name.
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            RibbonTabHistory.Selected = True
            ' ToShortDateString drops the time, so today is used for both ends; DoWork stretches
            ' the end to the last moment of the day.
            Me.C1DateEdit1.Value = DateTime.Today.ToShortDateString
            Me.C1DateEdit2.Value = DateTime.Today.ToShortDateString
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Shows frmError modally and disposes it once the user closes it. Every Catch in these
    ''' handlers reports through here.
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
    ''' Makes all four ribbon tabs visible again and returns to the customer tab.
    ''' </summary>
    Private Sub cmReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmReturn.Click
        RibbonTabPreview.Visible = True
        RibbonTabCustomer.Visible = True
        RibbonTabHistory.Visible = True
        RibbonTerms.Visible = True
        RibbonTabCustomer.Selected = True
    End Sub
    ''' <summary>
    ''' Cancels the running report and hides the preview and terms tabs, leaving the customer and
    ''' history tabs visible.
    ''' </summary>
    Private Sub rbtnClosePrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnClosePrintPreview.Click
        C1Report1.Cancel = True
        RibbonTabPreview.Visible = False
        RibbonTabCustomer.Visible = True
        RibbonTabHistory.Visible = True
        RibbonTerms.Visible = False
    End Sub

    ''' <summary>
    ''' Only sets the date editors to the named range; no fill is started here, so the range is used
    ''' the next time a history load runs. Text that matches no case leaves both editors unchanged.
    ''' </summary>
    Private Sub cmborangedates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmborangedates.SelectedIndexChanged
        Try
            Select Case cmborangedates.Text
                Case "Today"
                    ' Assigning a Date to Text turns it into a string through the current culture.
                    Me.C1DateEdit1.Text = Date.Now
                    Me.C1DateEdit2.Text = Date.Now
                Case "Yesterday"
                    Me.C1DateEdit1.Text = Date.Now.AddDays(-1)
                    Me.C1DateEdit2.Text = Date.Now.AddDays(-1)
                ' DayOfWeek counts from Sunday = 0. On a Wednesday (3) the start goes back 3 days
                ' to Sunday, and the end is the Saturday. Date.Now keeps the current time
                ' of day on both ends.
                Case "This week"
                    ' gets the 1st day of the week and assigns it to the start date
                    Me.C1DateEdit1.Value = Date.Now.AddDays(-CInt(Date.Now.DayOfWeek))
                    ' gets the end date by adding 6 days to the start date
                    Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
                ' This is one week before "This week": it starts on the previous Sunday and ends
                ' on the Saturday before this week's Sunday.
                Case "Last week"
                    ' gets the 1st day of the week and assigns it to the start date
                    Me.C1DateEdit1.Value = Date.Now.AddDays(-CInt(Date.Now.DayOfWeek)).AddDays(-7)
                    ' gets the end date by adding 6 days to the start date
                    Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
                Case "This Month"
                    ' Runs from day 1 to Date.DaysInMonth, so February of a leap year ends on the
                    ' 29th.
                    Me.C1DateEdit1.Value = New Date(Date.Now.Year, Date.Now.Month, 1)
                    Me.C1DateEdit2.Value = New Date(Date.Now.Year, Date.Now.Month, Date.DaysInMonth(Date.Now.Year, Date.Now.Month))
                Case "Last Month"
                    ' Year and Month both come from lastMonth, so in January the range is December
                    ' of the previous year. AddMonths clamps the day, so the 31st of March becomes
                    ' the end of February and the month stays correct.
                    Dim lastMonth As Date = Date.Now.AddMonths(-1)
                    Me.C1DateEdit1.Value = New Date(lastMonth.Year, lastMonth.Month, 1)
                    Me.C1DateEdit2.Value = New Date(lastMonth.Year, lastMonth.Month, Date.DaysInMonth(lastMonth.Year, lastMonth.Month))
                Case "This Year"
                    ' Covers the whole calendar year, from January 1 through December 31.
                    Me.C1DateEdit1.Value = New Date(Date.Now.Year, 1, 1)
                    Me.C1DateEdit2.Value = New Date(Date.Now.Year, 12, 31)
                Case "Last Year"
                    Me.C1DateEdit1.Value = New Date(Date.Now.Year - 1, 1, 1)
                    Me.C1DateEdit2.Value = New Date(Date.Now.Year - 1, 12, 31)
            End Select
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Same steps as RadialCustHistory_Click, with yesterday as both the start and the end.
    ''' </summary>
    Private Sub RadialYesterday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialYesterday.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            Me.C1DateEdit1.Text = Date.Now.AddDays(-1)
            Me.C1DateEdit2.Text = Date.Now.AddDays(-1)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Sunday through Saturday of the current week, using the same calculation as the combo's "This
    ''' week" case.
    ''' </summary>
    Private Sub RadialThisweek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialThisweek.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            ' gets the 1st day of the week and assigns it to the start date
            Me.C1DateEdit1.Value = Date.Now.AddDays(-CInt(Date.Now.DayOfWeek))
            ' gets the end date by adding 6 days to the start date
            Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The week before the current one, from the previous Sunday through the following Saturday.
    ''' </summary>
    Private Sub RadialLastweek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialLastweek.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            '' gets the 1st day of the week and assigns it to the start date
            Me.C1DateEdit1.Value = Date.Now.AddDays(-CInt(Date.Now.DayOfWeek)).AddDays(-7)
            '' gets the end date by adding 6 days to the start date
            Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' From the first to the last day of the current month.
    ''' </summary>
    Private Sub RadialThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialThisMonth.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            Me.C1DateEdit1.Value = New Date(Date.Now.Year, Date.Now.Month, 1)
            Me.C1DateEdit2.Value = New Date(Date.Now.Year, Date.Now.Month, Date.DaysInMonth(Date.Now.Year, Date.Now.Month))
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' From the first to the last day of the previous month; lastMonth supplies both year and
    ''' month, so January rolls back to December.
    ''' </summary>
    Private Sub RadialMenuLastMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialMenuLastMonth.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            Dim lastMonth As Date = Date.Now.AddMonths(-1)
            Me.C1DateEdit1.Value = New Date(lastMonth.Year, lastMonth.Month, 1)
            Me.C1DateEdit2.Value = New Date(lastMonth.Year, lastMonth.Month, Date.DaysInMonth(lastMonth.Year, lastMonth.Month))
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' From January 1 to December 31 of the current year.
    ''' </summary>
    Private Sub RadialThisYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialThisYear.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            Me.C1DateEdit1.Value = New Date(Date.Now.Year, 1, 1)
            Me.C1DateEdit2.Value = New Date(Date.Now.Year, 12, 31)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' From January 1 to December 31 of the previous year.
    ''' </summary>
    Private Sub RadialLastYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialLastYear.Click
        Try
            lblCustomerName.Text = "Customer: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CompanyName")
            LabelAddress.Text = "Address: " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "StreetBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "CityBill") & " , " & GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "zipcodeBill")
            Me.RibbonTabHistory.Selected = True
            Me.C1DateEdit1.Value = New Date(Date.Now.Year - 1, 1, 1)
            Me.C1DateEdit2.Value = New Date(Date.Now.Year - 1, 12, 31)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Same highlight drawing as GridCustomers_OwnerDrawCell, but it uses the history grid's
    ''' current row and font. It compares against the same rowIndex field.
    ''' </summary>
    Private Sub GridHistory_OwnerDrawCell(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.OwnerDrawCellEventArgs) Handles GridHistory.OwnerDrawCell
        Using BK As New System.Drawing.SolidBrush(Color.FromArgb(250, 2, 60))
        If GridHistory.RowBookmark(GridHistory.Row) = e.Row Then Exit Sub
        If e.Row = rowIndex Then
            e.DrawCellFlags = e.DrawCellFlags - C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.Background
            e.Graphics.FillRectangle(BK, New System.Drawing.Rectangle(e.CellRect.X, e.CellRect.Y, e.CellRect.Width, e.CellRect.Height))
            ' Draw the Text in white
            e.Graphics.DrawString(e.Text, Me.GridHistory.Font, System.Drawing.Brushes.White, e.CellRect)
            e.Handled = True
        Else
            ' Let the Grid Draw the cell. We dont need to do anything
            e.DrawCellFlags = C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.All
        End If
        End Using


    End Sub

    ''' <summary>
    ''' Picks one of three loads from the flags. IsHistoryOnly loads history for CustomerID.
    ''' Otherwise, History set to False loads the full customer list. Otherwise, it loads history
    ''' for the customer in the customer grid's current row.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' On the worker thread, the handler calls itself again on the UI thread with the same
        ' arguments and waits for it to return. The fills and all control access below therefore
        ' run on the UI thread.
        If Me.InvokeRequired Then
            Me.Invoke(New System.ComponentModel.DoWorkEventHandler(AddressOf BackgroundWorker1_DoWork), sender, e)
            Exit Sub
        End If
        ' IsHistoryOnly is checked before History; this branch resets History but leaves
        ' IsHistoryOnly as it is.
        If IsHistoryOnly Then
            ' The start is the first date editor's text; the end is the last moment of the second
            ' editor's day.
            Me.CustomerHistoryTableAdapter.Fill(Me.POSDataSet.CustomerHistory, CustomerID, Me.C1DateEdit1.Text, CDate(Me.C1DateEdit2.Value).Date.AddDays(1).AddMilliseconds(-3))
            ' Column dividers are removed on each fill, for every column of the first split.
            For I As Integer = 0 To GridHistory.Columns.Count - 1
                GridHistory.Splits(0).DisplayColumns(I).ColumnDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
            Next

            ' OwnerDraw on each display column sends every cell through GridHistory_OwnerDrawCell.
            For Each dc As C1.Win.C1TrueDBGrid.C1DisplayColumn In Me.GridHistory.Splits(0).DisplayColumns
                ' Set OwnderDraw column to True
                dc.OwnerDraw = True
            Next
            ' With History back to False, the next start that doesn't set it reloads the customer
            ' list.
            History = False
            Exit Sub
        End If
        If History = False Then
            ' Customer-list load: fill the Customers table, strip the dividers, and show the
            ' customers page.
            Me.CustomersTableAdapter.Fill(Me.POSDataSet.Customers)
            For I As Integer = 0 To GridCustomers.Columns.Count - 1
                GridCustomers.Splits(0).DisplayColumns(I).ColumnDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
            Next
            Me.TabCusomers.Show()

            ' The row height, record selector width and Normal font size are stored in fields once
            ' the grid is filled.
            Me._rowHeight = Me.GridCustomers.RowHeight
            Me._recSelWidth = Me.GridCustomers.RecordSelectorWidth
            Me._fontSize = Me.GridCustomers.Styles("Normal").Font.Size

            ' OwnerDraw sends each customer-grid cell through GridCustomers_OwnerDrawCell, which
            ' applies the rowIndex highlight.
            For Each dc As C1.Win.C1TrueDBGrid.C1DisplayColumn In Me.GridCustomers.Splits(0).DisplayColumns
                ' Set OwnderDraw column to True
                dc.OwnerDraw = True
            Next
            Exit Sub
        End If
        ' Loads history for the ID in the customer grid's current row. The end bound is the second
        ' editor's date at midnight, plus one day, minus 3 ms. For any chosen end day this gives
        ' 23:59:59.997 of that day, so the whole day falls inside the range.
        Me.CustomerHistoryTableAdapter.Fill(Me.POSDataSet.CustomerHistory, GridCustomers(GridCustomers.RowBookmark(GridCustomers.Row), "ID"), Me.C1DateEdit1.Text, CDate(Me.C1DateEdit2.Value).Date.AddDays(1).AddMilliseconds(-3))
        For I As Integer = 0 To GridHistory.Columns.Count - 1
            GridHistory.Splits(0).DisplayColumns(I).ColumnDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Next

        ' OwnerDraw on every history column sends its cells through GridHistory_OwnerDrawCell.
        For Each dc As C1.Win.C1TrueDBGrid.C1DisplayColumn In Me.GridHistory.Splits(0).DisplayColumns
            ' Set OwnderDraw column to True
            dc.OwnerDraw = True
        Next
        ' Resetting History makes a later start without the flag reload the customer list.
        History = False
    End Sub

End Class
