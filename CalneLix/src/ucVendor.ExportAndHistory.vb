' Exports the vendor report to files, prints a single receipt, and loads a vendor's receiving
' history over a chosen date range, driven from ribbon buttons, a date-range dropdown and a radial
' context menu on the vendor grid. Each export handler follows the same path: it picks a path,
' renders C1Report1 to that path in one format, and then offers to open the file through frmError.
' The history load depends on shared state. The caller fills C1DateEdit1 and C1DateEdit2, sets
' History to True and then calls BackgroundWorker1.RunWorkerAsync. DoWork checks the flag and
' marshals FillVendorHistory back to the UI thread, which reads the current GridVendor row and
' both date editors. A separate flag, iseditgrid, is shared by the grid event handlers and decides
' whether a mouse release may open the radial menu.
Imports System.IO
Imports DevExpress.XtraPrinting
Imports C1.Win.C1Preview
Partial Public Class ucVendor
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Renders whatever report is currently loaded in C1Report1 to an RTF file at a path the user
    ''' chooses, then asks whether to open it.
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim openfile As New SaveFileDialog()
        Dim export As String = Nothing
        openfile.Filter = "RTF Files |*.rtf"
        openfile.Title = "Save File"
        openfile.ShowDialog()
        ' A new dialog starts with an empty FileName, so an empty name here means the user
        ' cancelled and nothing is rendered.
        If openfile.FileName <> "" Then

            ' A path with no dot anywhere gets the extension appended, so "C:\Out\vendors" becomes
            ' "C:\Out\vendors.rtf", while a path that already holds a dot is used exactly as
            ' typed.
            If openfile.FileName.Contains(".") Then
                export = openfile.FileName.ToString()
            Else
                export = openfile.FileName.ToString() + ".rtf"
            End If

            ' Rendering finishes before the prompt below is built, so the question is only asked
            ' once the file has been written.
            Me.C1Report1.RenderToFile(export, C1.C1Report.FileFormatEnum.Rtf)
            Dim frm As frmError = New frmError
            ' Result is preset to True before the dialog is shown, so it stays True unless the
            ' dialog itself changes it.
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            ' Result is read before the form is disposed on either branch. On yes, the saved path
            ' is passed to Process.Start so the system opens it with the program tied to its
            ' extension.
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(export)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the RTF export, but it writes plain text and appends ".txt" to a name that has
    ''' no dot.
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim openfile As New SaveFileDialog()
        Dim export As String = Nothing
        openfile.Filter = "Text Files |*.txt"
        openfile.Title = "Save File"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then

            If openfile.FileName.Contains(".") Then
                export = openfile.FileName.ToString()
            Else
                export = openfile.FileName.ToString() + ".txt"
            End If
            Me.C1Report1.RenderToFile(export, C1.C1Report.FileFormatEnum.Text)
            Dim frm As frmError = New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(export)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow, rendering to TIFF and appending ".tif" to a name that has no dot.
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim openfile As New SaveFileDialog()
        Dim export As String = Nothing
        openfile.Filter = "Tag Image File Format |*.tif"
        openfile.Title = "Save File"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then

            If openfile.FileName.Contains(".") Then
                export = openfile.FileName.ToString()
            Else
                export = openfile.FileName.ToString() + ".tif"
            End If
            Me.C1Report1.RenderToFile(export, C1.C1Report.FileFormatEnum.Tiff)
            Dim frm As frmError = New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(export)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the RtfLabels format but the same ".rtf" extension as the ordinary RTF export, so the
    ''' two outputs differ only in content and not in file name.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim openfile As New SaveFileDialog()
        Dim export As String = Nothing
        openfile.Filter = "RTF (Labels) File Format |*.rtf"
        openfile.Title = "Save File"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then

            If openfile.FileName.Contains(".") Then
                export = openfile.FileName.ToString()
            Else
                export = openfile.FileName.ToString() + ".rtf"
            End If
            Me.C1Report1.RenderToFile(export, C1.C1Report.FileFormatEnum.RtfLabels)
            Dim frm As frmError = New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(export)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with the SinglePageText format, appending ".txt" to a name that has no dot.
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        Dim openfile As New SaveFileDialog()
        Dim export As String = Nothing
        openfile.Filter = "Single Page Text |*.txt"
        openfile.Title = "Save File"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then

            If openfile.FileName.Contains(".") Then
                export = openfile.FileName.ToString()
            Else
                export = openfile.FileName.ToString() + ".txt"
            End If
            Me.C1Report1.RenderToFile(export, C1.C1Report.FileFormatEnum.SinglePageText)
            Dim frm As frmError = New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(export)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Renders a compressed metafile and names it with ".zip" when the user typed no extension.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim openfile As New SaveFileDialog()
        Dim export As String = Nothing
        openfile.Filter = "Compressed Metafile |*.zip"
        openfile.Title = "Save File"
        openfile.ShowDialog()
        If openfile.FileName <> "" Then

            If openfile.FileName.Contains(".") Then
                export = openfile.FileName.ToString()
            Else
                export = openfile.FileName.ToString() + ".zip"
            End If
            Me.C1Report1.RenderToFile(export, C1.C1Report.FileFormatEnum.CompressedMetafile)
            Dim frm As frmError = New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(export)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows the message in a modal frmError under the given header, then disposes the form; every
    ''' Catch block in this file reports its error through this method.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        Dim frm As frmError = New frmError
        frm.message = ErrorMessage
        frm.Header = header
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Only starts TimerSignInFormClose, so any closing work is driven by that timer rather than by
    ''' this click.
    ''' </summary>
    Private Sub cmdSignInBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub

    ''' <summary>
    ''' History must be set before the worker starts, because DoWork loads nothing unless the flag
    ''' is True. The range comes from whatever the two date editors currently hold. If the worker is
    ''' still running, RunWorkerAsync raises an exception, which is caught and shown as a message.
    ''' </summary>
    Private Sub cmdHistSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHistSearch.Click
        Try
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub cmdPrintReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintReceipt.Click
        Try
            ' Exits silently when the selected vendor row has no VendorID. It also refuses to
            ' start while C1Report1 is still rendering, instead of loading a new definition over
            ' the running one.
            If GridVendor(GridVendor.RowBookmark(GridVendor.Row), "VendorID") = Nothing Then Exit Sub
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' Loads the report definition named "Receiving" from Invoices.xml in a Reports folder
            ' under the user's Documents folder, then points its data source at the report
            ' connection string.
            C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", "Receiving")
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999

            ' Narrows the report to one receipt, the IDReceived of the current GridHistory row,
            ' which gives a filter such as "IDReceived=42".
            C1Report1.DataSource.Filter = "IDReceived=" & GridHistory(GridHistory.RowBookmark(GridHistory.Row), "IDReceived")

            ' Switches to the preview tab and presses the hand tool before the report is shown in
            ' the preview control.
            RibbonTabPreview.Selected = True
            mainform.ShowWaitingForm()
            rbtnHandTool.Pressed = True
            mydelegate = AddressOf showreport1
            Try
                ' showreport1 runs through Invoke on the preview control's thread, with the report
                ' as its only argument. The Finally closes the waiting form even when that call
                ' throws, so the form cannot stay on screen after an error.
                C1PrintPreviewControl1.Invoke(mydelegate, New Object() {C1Report1})
            Finally
                mainform.closeWaitingForm()
            End Try
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Sets both date editors from the named range in the dropdown; any text that matches no case
    ''' leaves the editors unchanged. "Today" and "Yesterday" assign a full DateTime including the
    ''' time of day, but FillVendorHistory keeps only the date part.
    ''' </summary>
    Private Sub cmborangedates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmborangedates.SelectedIndexChanged
        Try
            Select Case cmborangedates.Text
                Case "Today"
                    Me.C1DateEdit1.Text = DateTime.Now
                    Me.C1DateEdit2.Text = DateTime.Now
                    Exit Sub
                Case "Yesterday"
                    Me.C1DateEdit1.Text = DateTime.Now.AddDays(-1)
                    Me.C1DateEdit2.Text = DateTime.Now.AddDays(-1)
                    Exit Sub
                Case "This week"
                    ' DayOfWeek counts Sunday as 0, so this steps back to the Sunday starting the
                    ' current week. On a Wednesday (3) it goes back 3 days. The end date is the
                    ' following Saturday, 6 days later.
                    Me.C1DateEdit1.Value = DateTime.Now.AddDays(0 - DateTime.Now.DayOfWeek)
                    Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
                    Exit Sub
                Case "Last week"
                    ' The same Sunday as "This week", moved 7 days earlier. The end date is that
                    ' week's Sunday plus 6, the Saturday before this week's Sunday.
                    Me.C1DateEdit1.Value = DateTime.Now.AddDays(0 - DateTime.Now.DayOfWeek).AddDays(-7)
                    Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
                    Exit Sub
                Case "This Month"
                    Me.C1DateEdit1.Value = New Date(DateTime.Now.Year, DateTime.Now.Month, 1)
                    Me.C1DateEdit2.Value = New Date(DateTime.Now.Year, DateTime.Now.Month, System.DateTime.DaysInMonth(DateTime.Now.Year, DateTime.Now.Month))
                    Exit Sub
                Case "Last Month"
                    ' AddMonths clamps the day, so running on 31 March gives a day in February.
                    ' Only its year and month are used, which yields 1 February through the 28th
                    ' or 29th as DaysInMonth reports. In January the result falls in December of
                    ' the previous year.
                    Dim lastMonth As Date = DateTime.Now.AddMonths(-1)
                    Me.C1DateEdit1.Value = New Date(lastMonth.Year, lastMonth.Month, 1)
                    Me.C1DateEdit2.Value = New Date(lastMonth.Year, lastMonth.Month, System.DateTime.DaysInMonth(lastMonth.Year, lastMonth.Month))
                    Exit Sub
                Case "This Year"
                    ' Covers the whole calendar year, 1 January to 31 December.
                    Me.C1DateEdit1.Value = New Date(DateTime.Now.Year, 1, 1)
                    Me.C1DateEdit2.Value = New Date(DateTime.Now.Year, 12, 31)
                    Exit Sub
                Case "Last Year"
                    Me.C1DateEdit1.Value = New Date(DateTime.Now.Year - 1, 1, 1)
                    Me.C1DateEdit2.Value = New Date(DateTime.Now.Year - 1, 12, 31)
                    Exit Sub
            End Select
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub cmdAddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCustomer.Click
        C1DockingTabAddVendor.Show()
    End Sub

    Private Sub cmdEditCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditCustomer.Click
        C1DockingTabAddVendor.Show()
    End Sub

    ''' <summary>
    ''' Starting a cell edit hides the radial menu and sets iseditgrid, so that MouseUp will not
    ''' reopen the menu over the editor.
    ''' </summary>
    Private Sub GridVendor_ColEdit(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.ColEventArgs) Handles GridVendor.ColEdit
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
        iseditgrid = True
    End Sub

    ''' <summary>
    ''' Leaving the grid clears the flag, so the next click inside it can open the menu again.
    ''' </summary>
    Private Sub GridVendor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridVendor.Leave
        iseditgrid = False
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
    End Sub

    ''' <summary>
    ''' When no edit is active, every mouse release in the grid opens the radial menu at the
    ''' pointer's current screen position.
    ''' </summary>
    Private Sub GridVendor_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridVendor.MouseUp
        If iseditgrid = True Then Exit Sub
        Me.radialMenu1.MenuLocation = System.Windows.Forms.Control.MousePosition
        radialMenu1.IsOpen = True
    End Sub

    ''' <summary>
    ''' While the grid's filter bar is active, the menu is hidden and suppressed the same way as
    ''' during an edit. Otherwise any row or column move turns it back on.
    ''' </summary>
    Private Sub GridVendor_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles GridVendor.RowColChange
        If GridVendor.FilterActive = True Then
            radialMenu1.IsOpen = False
            radialMenu1.Visible = False
            iseditgrid = True
        Else
            iseditgrid = False
        End If

    End Sub

    ''' <summary>
    ''' Each radial date handler writes the current vendor's name and address on the history tab,
    ''' sets a range and starts the load. The address joins street, city and State with " , "
    ''' between them.
    ''' </summary>
    Private Sub RadialYesterday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialYesterday.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' Both editors get the previous day, so the load covers that single whole day.
            Me.C1DateEdit1.Text = DateTime.Now.AddDays(-1)
            Me.C1DateEdit2.Text = DateTime.Now.AddDays(-1)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RadialThisWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialThisWeek.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' Gives the same Sunday-to-Saturday week as the "This week" dropdown choice.
            Me.C1DateEdit1.Value = DateTime.Now.AddDays(0 - DateTime.Now.DayOfWeek)
            Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RadialLastWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialLastWeek.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' The week before the current one: its Sunday is seven days before this week's Sunday,
            ' and it ends six days later.
            Me.C1DateEdit1.Value = DateTime.Now.AddDays(0 - DateTime.Now.DayOfWeek).AddDays(-7)
            Me.C1DateEdit2.Value = Me.C1DateEdit1.Value.AddDays(6)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RadialThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialThisMonth.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' Runs from the 1st to the month's last day; DaysInMonth returns 28 to 31 depending on
            ' the month and leap year.
            Me.C1DateEdit1.Value = New Date(DateTime.Now.Year, DateTime.Now.Month, 1)
            Me.C1DateEdit2.Value = New Date(DateTime.Now.Year, DateTime.Now.Month, System.DateTime.DaysInMonth(DateTime.Now.Year, DateTime.Now.Month))
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RadialLastMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialLastMonth.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' Matches the "Last Month" dropdown choice, including the move into December of the
            ' previous year when run in January.
            Dim lastMonth As Date = DateTime.Now.AddMonths(-1)
            Me.C1DateEdit1.Value = New Date(lastMonth.Year, lastMonth.Month, 1)
            Me.C1DateEdit2.Value = New Date(lastMonth.Year, lastMonth.Month, System.DateTime.DaysInMonth(lastMonth.Year, lastMonth.Month))
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RadialThisYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialThisYear.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' The current calendar year from 1 January through 31 December.
            Me.C1DateEdit1.Value = New Date(DateTime.Now.Year, 1, 1)
            Me.C1DateEdit2.Value = New Date(DateTime.Now.Year, 12, 31)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub RadialLastYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialLastYear.Click
        Try
            lblCustomerName.Text = "Customer: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "Name")
            Me.LabelAddress.Text = "Address: " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor(GridVendor.RowBookmark(GridVendor.Row), "State")

            RibbonTabHistory.Selected = True
            ' The previous calendar year, one less than the current year, first day through last.
            Me.C1DateEdit1.Value = New Date(DateTime.Now.Year - 1, 1, 1)
            Me.C1DateEdit2.Value = New Date(DateTime.Now.Year - 1, 12, 31)
            History = True
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    ''' <summary>
    ''' Runs on a worker thread, but Invoke blocks it until FillVendorHistory finishes on the UI
    ''' thread. The worker therefore stays busy for the whole load, and a second RunWorkerAsync
    ''' during that time is rejected and reported through ShowError.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If History = True Then
            ' The fill is handed to the UI thread and runs only when a caller set History to True
            ' first. The range
            ' runs from midnight of the first date to the end of the second. For example, 3/1 to
            ' 3/31 loads receipts from 3/1 00:00 through the whole of 3/31. History is cleared
            ' afterwards, so a run started without setting it loads nothing.
            Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf FillVendorHistory))
            History = False
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Loads VendorHistory for the VendorID of the current GridVendor row and shows the waiting
    ''' form first. For an end date of the 31st, .Date.AddDays(1) gives midnight of the 1st, and
    ''' taking off 3 ms leaves 23:59:59.997 on the 31st as the upper bound.
    ''' </summary>
    Private Sub FillVendorHistory()
        mainform.ShowWaitingForm()
        Me.VendorHistoryTableAdapter.Fill(Me.POSDataSet.VendorHistory, GridVendor(GridVendor.RowBookmark(GridVendor.Row), "VendorID"), CDate(C1DateEdit1.Value).Date, CDate(C1DateEdit2.Value).Date.AddDays(1).AddMilliseconds(-3))
    End Sub

    ''' <summary>
    ''' Expands this item on click so that its child entries are shown.
    ''' </summary>
    Private Sub RadialMenuHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadialMenuHistory.Click
        RadialMenuHistory.Expanded = True
    End Sub

    ''' <summary>
    ''' Returns to the vendor tab.
    ''' </summary>
    Private Sub cmReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmReturn.Click
        RibbonTabVendor.Selected = True
    End Sub

End Class
