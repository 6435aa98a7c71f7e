' Searches stored batch records between two dates and previews, prints or exports an invoice
' receipt for the grid row the user has selected. A range combo fills the two date editors. The
' search button turns those dates into whole-day bounds and fills a dataset table through a table
' adapter. The receipt button loads a report definition from an XML file, fills the "?"
' placeholders in its record sources with the row's InvoiceID and hands the report to the print
' preview control. The remaining ribbon handlers all act on that shared C1Report1 and preview
' pane, and many of them refuse to run while the report is still rendering.
Imports System.IO

Imports System.Data.SqlClient
Imports System.Xml

Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.C1Report
Imports C1.Win.C1Ribbon

Imports C1.Win.C1Preview
Imports System.Drawing.Printing

Partial Public Class ucCreditCardBatch
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills the two date editors from the range chosen in the combo; any text not matched by a
    ''' Case leaves the editors unchanged, so the user can still type dates by hand.
    ''' </summary>
    Private Sub cmborangedates1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmborangedates1.SelectedIndexChanged
        Try
            Dim myselected As String
            myselected = cmborangedates1.Text
            Select Case myselected
                ' Today and Yesterday put the current time of day into both editors, but
                ' cmdBatchSearch drops the time part, so the search still covers the whole day.
                Case "Today"
                    'for todays date
                    C1DateEdit3.Text = (DateTime.Now)
                    C1DateEdit4.Text = (DateTime.Now)
                Case "Yesterday"
                    'For yesterday current date minus one day is yesterday
                    C1DateEdit3.Text = (DateTime.Now).AddDays(-1)
                    C1DateEdit4.Text = (DateTime.Now).AddDays(-1)
                Case "This week"
                    ' The week starts on Sunday, because DayOfWeek counts Sunday as 0. On a
                    ' Wednesday (3) this steps back 3 days. The end is the start plus 6 days, so
                    ' the span ends on the Saturday, and both ends keep the current time
                    ' of day.
                    C1DateEdit3.Value = (DateTime.Now).AddDays(0 - DateTime.Now.DayOfWeek)
                    C1DateEdit4.Value = C1DateEdit3.Value.AddDays(6)
                Case "Last week"
                    ' This is the same Sunday as "This week", moved back 7 days, and the end is
                    ' again 6 days after that start.
                    C1DateEdit3.Value = (DateTime.Now).AddDays(0 - DateTime.Now.DayOfWeek).AddDays(-7)
                    C1DateEdit4.Value = C1DateEdit3.Value.AddDays(6)
                Case "This Month"
                    ' The month span runs from the 1st at midnight to the last day at midnight,
                    ' with DaysInMonth giving that last day. For February 2024 that is 1 Feb to 29
                    ' Feb.
                    C1DateEdit3.Value = New System.DateTime(System.DateTime.Now.Year, (System.DateTime.Now.Month), 1)
                    C1DateEdit4.Value = New System.DateTime(System.DateTime.Now.Year, System.DateTime.Now.Month, System.DateTime.DaysInMonth(System.DateTime.Now.Year, (System.DateTime.Now.Month)))

                Case "Last Month"
                    ' The month is stepped back on the full date before splitting it into year and
                    ' month, so in January this gives December of the previous year and not month
                    ' 0 of the current year.
                    Dim mylastmonth As Date = System.DateTime.Now.AddMonths(-1)
                    C1DateEdit3.Value = New System.DateTime(mylastmonth.Year, (mylastmonth.Month), 1)
                    C1DateEdit4.Value = New System.DateTime(mylastmonth.Year, mylastmonth.Month, System.DateTime.DaysInMonth(mylastmonth.Year, (mylastmonth.Month)))

                Case "This Year"
                    ' The year ranges use fixed 1 January and 31 December dates at midnight; the
                    ' search adds the rest of the last day.
                    C1DateEdit3.Value = New System.DateTime((System.DateTime.Now.Year), (1), 1)
                    C1DateEdit4.Value = New System.DateTime((System.DateTime.Now.Year), 12, 31)

                Case "Last Year"
                    ' Last Year uses the same shape as This Year, one year earlier.
                    C1DateEdit3.Value = New System.DateTime((System.DateTime.Now.Year - 1), 1, 1)
                    C1DateEdit4.Value = New System.DateTime((System.DateTime.Now.Year - 1), 12, 31)

            End Select

        Catch ex As Exception
            ' A failure while setting the editors is shown to the user and not rethrown, so the
            ' combo stays usable.
            ShowError(ex.Message, "Software Error")

        End Try
    End Sub
    ''' <summary>
    ''' Shows a modal frmError with the given text and caption, then disposes it once ShowDialog
    ''' returns. Every error path in this control reports through here.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        Dim myerrorform As New frmError()
        myerrorform.message = ErrorMessage
        myerrorform.Header = header
        myerrorform.ShowDialog()
        myerrorform.Dispose()
        myerrorform = Nothing
    End Sub
    ''' <summary>
    ''' Loads batch rows whose dates fall between the two editors, with a waiting form open while
    ''' the adapter runs.
    ''' </summary>
    Private Sub cmdBatchSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBatchSearch.Click
        mainform.ShowWaitingForm()
        Dim myfromdate As Date
        Dim mytodate As Date
        ' The time part of each date is dropped, so the search runs from midnight of the start day
        ' to the last moment of the end day.
        Try
            myfromdate = CDate(C1DateEdit3.Value).Date
            ' Example: an end date of 15 March becomes 16 March 00:00:00 minus 3 ms, which is 15
            ' March 23:59:59.997. A start of 10 March at any time of day becomes 10 March
            ' 00:00:00.
            mytodate = CDate(C1DateEdit4.Value).Date.AddDays(1).AddMilliseconds(-3)
            ' The adapter runs its query with the two bounds and fills POSDataSet1.MercuryBatch;
            ' anything bound to that table shows the result.
            Me.MercuryBatchTableAdapter.Fill(Me.POSDataSet1.MercuryBatch, myfromdate, mytodate)
            mainform.closeWaitingForm()
        Catch ex As Exception
            ' The waiting form is closed before the error dialog so it is not left on top of the
            ' modal message.
            mainform.closeWaitingForm()
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the receipt report for the grid's current row and shows it in the preview tab. The
    ''' report definition is reloaded from file on each click. This matters because Replace works on
    ''' the "?" placeholders stored in the definition, and a previous click has already replaced
    ''' them.
    ''' </summary>
    Private Sub cmdPrintReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintReceipt.Click
        Try
            Dim myfilter As String
            Dim mytemplate As String
            ' Returns without loading anything when the current row has no InvoiceID.
            If GridCredit(GridCredit.RowBookmark(GridCredit.Row), "InvoiceID") = Nothing Then Exit Sub
            ' Loading a new definition while C1Report1 is still rendering the last one is refused
            ' with a message.
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' Rows flagged as billing use the fixed "ROA" report. Other rows use the template name
            ' held in My.Settings.
            If GridCredit(GridCredit.RowBookmark(GridCredit.Row), "billing") = True Then
                C1Report1.Load((Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml"), ("ROA"))
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                ' In this definition the "?" is replaced by the bare InvoiceID value, so the
                ' stored record source must already hold the comparison around it.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", GridCredit(GridCredit.RowBookmark(GridCredit.Row), "InvoiceID"))
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                ' The credit subreport gets a whole condition instead. For InvoiceID 1052 its "?"
                ' becomes " CreditCard.InvoiceID = 1052 AND CreditCard.BillingInvoice=1", so it
                ' only lists card rows tied to that invoice as a billing invoice.
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", (" CreditCard.InvoiceID = " & GridCredit(GridCredit.RowBookmark(GridCredit.Row), "InvoiceID") & " AND CreditCard.BillingInvoice=1"))

            Else
                ' The template name picks which report inside Invoices.xml is loaded.
                mytemplate = My.Settings.InvoiceSetupTemplate
                C1Report1.Load((Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml"), mytemplate)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' One filter string serves both the main report and, for the templates below, the
                ' subreport. InvoiceID 1052 gives "Invoices.InvoiceID = 1052".
                myfilter = "Invoices.InvoiceID = " & GridCredit(GridCredit.RowBookmark(GridCredit.Row), "InvoiceID")
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", myfilter)
                ' Only these two template names have their SUB_CREDIT subreport rewired. Other
                ' templates leave that field untouched.
                If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then
                    C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                    C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", myfilter)
                End If


            End If
            ' Switches the ribbon and docking area to the preview, and starts in pan mode by
            ' pressing the hand tool button.
            RibbonTabPreview.Selected = True
            C1DockingTabReport.Show()
            mainform.ShowWaitingForm()
            rbtnHandTool.Pressed() = True
            mydelegate = AddressOf showreport1
            ' Control.Invoke runs showreport1 on the preview control's thread and waits for it to
            ' return, passing C1Report1 as its one argument.
            C1PrintPreviewControl1.Invoke((mydelegate), New Object() {C1Report1})

            mainform.closeWaitingForm()

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try

    End Sub
    ''' <summary>
    ''' Assigning the report as the preview's Document is what makes the preview render and show it.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1Report)
        C1PrintPreviewControl1.Document = r
    End Sub


#Region "printpreview"

    ''' <summary>
    ''' Cancel asks C1Report1 to stop any render still running before the view switches back to the
    ''' credit search tab.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch.Click
        C1Report1.Cancel = True
        RibbonTabCredit.Selected = True
        C1DockingTabcredit.Show()

    End Sub

    ''' <summary>
    ''' Sends the loaded report to the printer, unless it is still rendering.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Print()

    End Sub

    ''' <summary>
    ''' Orientation changes the report layout. The Document is then assigned again and refreshed, so
    ''' the preview renders the pages in the new shape.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        C1PrintPreviewControl1.Document = Me.C1Report1
        C1PrintPreviewControl1.Refresh()
        ' Portrait and landscape act as a pair, so pressing one releases the other.
        rbtnPageLandscape2.Pressed() = False

    End Sub

    ''' <summary>
    ''' Same as the portrait handler, with the landscape layout.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Landscape
        C1PrintPreviewControl1.Document = Me.C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed() = False

    End Sub

    ''' <summary>
    ''' Opens the report's print dialog. Unlike the print button, this does not check IsBusy first.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()

    End Sub

    ''' <summary>
    ''' Each page-layout button sets Cols by Rows page slots in continuous layout and releases the
    ''' other layout buttons, so they behave as one exclusive group. One page is 1 by 1.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomOnePage.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Continuous
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomTwoPages.Pressed() = False
        rbtnZoomFourPages.Pressed() = False
        rbtnZoomEightPages.Pressed() = False
        rbtnZoomTwelvePages.Pressed() = False

    End Sub

    ''' <summary>
    ''' Two pages side by side: 2 columns by 1 row.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Continuous
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomOnePage.Pressed() = False
        rbtnZoomFourPages.Pressed() = False
        rbtnZoomEightPages.Pressed() = False
        rbtnZoomTwelvePages.Pressed() = False

    End Sub

    ''' <summary>
    ''' Four pages: 2 columns by 2 rows.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Continuous
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed() = False
        rbtnZoomTwoPages.Pressed() = False
        rbtnZoomEightPages.Pressed() = False
        rbtnZoomTwelvePages.Pressed() = False

    End Sub

    ''' <summary>
    ''' Eight pages: 4 columns by 2 rows.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Continuous
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed() = False
        rbtnZoomTwoPages.Pressed() = False
        rbtnZoomFourPages.Pressed() = False
        rbtnZoomTwelvePages.Pressed() = False

    End Sub
    ''' <summary>
    ''' The last of the exclusive page-layout buttons; it releases the other four.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Continuous
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        ' Four columns by three rows lays out 12 page slots at once.
        C1PrintPreviewControl1.PreviewPane.Rows = 3
        rbtnZoomOnePage.Pressed() = False
        rbtnZoomTwoPages.Pressed() = False
        rbtnZoomFourPages.Pressed() = False
        rbtnZoomEightPages.Pressed() = False

    End Sub

    ''' <summary>
    ''' Returns the pane to its default zoom mode and releases every fixed-zoom button. This handler
    ''' does not check IsBusy.
    ''' </summary>
    Private Sub rbtnZoomFitToWindow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Default
        rbtnZoom101.Pressed() = False
        rbtnZoom251.Pressed() = False
        rbtnZoom501.Pressed() = False
        rbtnZoom751.Pressed() = False
        rbtnZoom1001.Pressed() = False
        rbtnZoom1251.Pressed() = False
        rbtnZoom1501.Pressed() = False
        rbtnZoom2001.Pressed() = False
        rbtnZoom5001.Pressed() = False

    End Sub

    ''' <summary>
    ''' Each fixed-zoom handler sets ZoomFactor as a fraction of full size and switches ZoomMode to
    ''' Custom so that factor is used. It then releases the other fixed-zoom buttons, so only one
    ''' stays pressed. Here 0.1 is 10 percent.
    ''' </summary>
    Private Sub rbtnZoom101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom101.Click

        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False

        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try


    End Sub

    ''' <summary>
    ''' 0.25 shows the page at a quarter of full size.
    ''' </summary>
    Private Sub rbtnZoom251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try


    End Sub
    ''' <summary>
    ''' 0.5 shows the page at half size.
    ''' </summary>
    Private Sub rbtnZoom501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try


    End Sub
    ''' <summary>
    ''' 0.75 shows the page at three quarters of full size.
    ''' </summary>
    Private Sub rbtnZoom751_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try


    End Sub
    ''' <summary>
    ''' A factor of 1 is full size.
    ''' </summary>
    Private Sub rbtnZoom1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try


    End Sub
    ''' <summary>
    ''' 1.25 shows the page at 125 percent.
    ''' </summary>
    Private Sub rbtnZoom1251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try

    End Sub
    ''' <summary>
    ''' 1.5 shows the page at 150 percent.
    ''' </summary>
    Private Sub rbtnZoom1501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom2001.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try

    End Sub
    ''' <summary>
    ''' 2 shows the page at double size.
    ''' </summary>
    Private Sub rbtnZoom2001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom5001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try

    End Sub
    ''' <summary>
    ''' 5 shows the page at five times full size, the largest of the fixed zooms.
    ''' </summary>
    Private Sub rbtnZoom5001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed() = False
            rbtnZoom251.Pressed() = False
            rbtnZoom501.Pressed() = False
            rbtnZoom751.Pressed() = False
            rbtnZoom1001.Pressed() = False
            rbtnZoom1251.Pressed() = False
            rbtnZoom1501.Pressed() = False
            rbtnZoom2001.Pressed() = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try

    End Sub
    ''' <summary>
    ''' StartPageIdx counts from 0, while the page box shows numbers from 1.
    ''' </summary>
    Private Sub rbtnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"

    End Sub

    ''' <summary>
    ''' With 5 pages the index becomes 4 and the box shows "5".
    ''' </summary>
    Private Sub rbtnLastPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnLastPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = (Me.C1PrintPreviewControl1.PreviewPane.Pages.Count - 1)
        rebPageNo.Text = Me.C1PrintPreviewControl1.PreviewPane.Pages.Count

    End Sub

    ''' <summary>
    ''' Steps back one page index. The box then shows the index plus one, since subtracting -1 adds
    ''' 1; index 2 shows "3".
    ''' </summary>
    Private Sub rbtnPreviousPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx -= 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx - (-1)

    End Sub

    ''' <summary>
    ''' Steps forward one page index and shows it as a page number counted from 1.
    ''' </summary>
    Private Sub rbtnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx += 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1

    End Sub

    ''' <summary>
    ''' Opens the preview's text search panel.
    ''' </summary>
    Private Sub rbtnPreviewFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True

    End Sub

    ''' <summary>
    ''' Pan and text selection are mutually exclusive mouse modes, so each button releases the
    ''' other.
    ''' </summary>
    Private Sub rbtnHandTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.Pan
        rbtnTextSelectTool.Pressed() = False
    End Sub

    Private Sub rbtnTextSelectTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.SelectText
        rbtnHandTool.Pressed() = False

    End Sub

    ''' <summary>
    ''' Saves the loaded report as PDF to a path the user picks, then offers to open it. A cancelled
    ''' dialog leaves FileName empty, so nothing is written.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim mysavefile As New System.Windows.Forms.SaveFileDialog
        Dim myfilename As String = Nothing
        mysavefile.Filter = "PDF Files |*.pdf"
        mysavefile.Title = "Save File"
        mysavefile.ShowDialog()
        If mysavefile.FileName <> "" Then
            ' A name typed with no dot gets ".pdf" added, so "C:\out\receipt" is saved as
            ' "C:\out\receipt.pdf".
            If mysavefile.FileName.Contains(".") Then
                myfilename = mysavefile.FileName.ToString
            Else
                myfilename = mysavefile.FileName.ToString & ".pdf"
            End If
            Me.C1Report1.RenderToFile(myfilename, FileFormatEnum.PDF)
            Dim myfrommesg As New frmError
            ' frmError is used here as a yes/no question. Result is set to True before the dialog
            ' and read back after it closes; if it comes back False, the file is not opened.
            myfrommesg.Result = True
            myfrommesg.message = "Would you like to open the file?"
            myfrommesg.Header = "Open file"
            myfrommesg.ShowDialog()
            If myfrommesg.Result = False Then
                myfrommesg.Dispose()
                myfrommesg = Nothing
            Else
                myfrommesg.Dispose()
                myfrommesg = Nothing
                ' Process.Start opens the saved file with the program the system links to its
                ' extension.
                System.Diagnostics.Process.Start(myfilename)
            End If

        End If

    End Sub

    ''' <summary>
    ''' A second ribbon button runs the same plain PDF export: save dialog, ".pdf" added to names
    ''' without a dot, render, then the offer to open.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim mysavefile As New System.Windows.Forms.SaveFileDialog
        Dim myfilename As String = Nothing
        mysavefile.Filter = "PDF Files |*.pdf"
        mysavefile.Title = "Save File"
        mysavefile.ShowDialog()
        If mysavefile.FileName <> "" Then
            If mysavefile.FileName.Contains(".") Then
                myfilename = mysavefile.FileName.ToString
            Else
                myfilename = mysavefile.FileName.ToString & ".pdf"
            End If
            Me.C1Report1.RenderToFile(myfilename, FileFormatEnum.PDF)
            Dim myfrommsg As New frmError
            myfrommsg.Result = True
            myfrommsg.message = "Would you like to open the file?"
            myfrommsg.Header = "Open file"
            myfrommsg.ShowDialog()
            If myfrommsg.Result = False Then
                myfrommsg.Dispose()
                myfrommsg = Nothing
            Else
                myfrommsg.Dispose()
                myfrommsg = Nothing
                System.Diagnostics.Process.Start(myfilename)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Same flow as the other PDF exports, but the file is rendered with its fonts embedded.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim mysavefile As New System.Windows.Forms.SaveFileDialog
        Dim myfilename As String = Nothing
        mysavefile.Filter = "PDF Files |*.pdf"
        mysavefile.Title = "Save File"
        mysavefile.ShowDialog()
        If mysavefile.FileName <> "" Then
            If mysavefile.FileName.Contains(".") Then
                myfilename = mysavefile.FileName.ToString
            Else
                myfilename = mysavefile.FileName.ToString & ".pdf"
            End If
            ' PDFEmbedFonts writes the fonts into the PDF, so the file can show the same glyphs on
            ' a machine that lacks those fonts.
            Me.C1Report1.RenderToFile(myfilename, FileFormatEnum.PDFEmbedFonts)
            Dim myfrommsg As New frmError
            myfrommsg.Result = True
            myfrommsg.message = "Would you like to open the file?"
            myfrommsg.Header = "Open file"
            myfrommsg.ShowDialog()
            If myfrommsg.Result = False Then
                myfrommsg.Dispose()
                myfrommsg = Nothing
            Else
                myfrommsg.Dispose()
                myfrommsg = Nothing
                System.Diagnostics.Process.Start(myfilename)
            End If

        End If

    End Sub

#End Region

End Class
