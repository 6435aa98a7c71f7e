Imports C1.C1PrintDocument
Imports System.Drawing.Printing
Imports C1.C1Report
Imports C1.C1Excel
Imports C1.Win.C1Ribbon
Imports System.Data.SqlClient
Imports System.Convert
Imports C1.Win.C1Preview
Imports C1.Win.C1FlexGrid
Imports Microsoft.ApplicationBlocks.Data

Partial Public Class ucReports
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each report button works in two clicks. With no filter open, the first click loads the
    ''' layout and shows the filter panel. The next click, with FilterOpen set, builds the filter
    ''' and starts rendering. FilterOpen is shared by all report buttons, so whichever one is
    ''' clicked while it is set takes the run branch and uses the layout already loaded.
    ''' </summary>
    Private Sub PLUListDeptNoPrice_Click(sender As System.Object, e As System.EventArgs) Handles PLUListDeptNoPrice.Click
        Try


            If Not FilterOpen Then
                ' Loading a new layout is refused while C1Report1 is still rendering the previous
                ' one.
                If C1Report1.IsBusy Then
                    ' ShowError followed by Exit Sub leaves FilterOpen False and the earlier
                    ' layout still loaded, so the same button can simply be clicked again once the
                    ' render finishes.
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                ' The second argument picks one report out of PLUReports.xml. The file is read
                ' from the user's Documents folder on every first click.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PLUListbyDeptNoPRice")

                ' The UPC and department groups are the ones shown for this report, matching the
                ' two BuildFilterString calls made in the run branch.
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                ' FilterOpen is set only after the layout has loaded and the panel is shown, so an
                ' exception in any of the steps above keeps the next click on this load branch.
                FilterOpen = True
                b = PLUListDeptNoPrice
                ' The label takes the trimmed caption of the button just assigned: a caption of "
                ' PLU List " gives "Report Filter - PLU List".
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                ' FilterOpen is cleared before the cancel check, so a cancelled filter also ends
                ' the two-click cycle and the next click starts it over.
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim MyFilterString As String = String.Empty
                ' Each BuildFilterString call receives the text built so far, so the UPC and
                ' department conditions end up in one filter string.
                MyFilterString = BuildFilterString(MyFilterString, FilterUPC)

                MyFilterString = BuildFilterString(MyFilterString, FilterDept)

                ' Connection, filter and timeout go onto the DataSource before the worker starts,
                ' so the background render queries with them.
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = MyFilterString
                ' The same timeout value is set in every report's run branch in this file.
                C1Report1.DataSource.CommandTimeOut = 99999999
                ' These field names must exist in the layout loaded on the first click.
                C1Report1.Fields("Department").Value = ReportDept
                ' Whatever ReportDept and ReportUPC hold at this moment is what the layout's
                ' fields receive, so they must already carry the choices made in the filter panel.
                C1Report1.Fields("PLU").Value = ReportUPC

                ' RunWorkerAsync throws if the worker is still running, and the Catch below then
                ' shows that message.
                BackgroundWorker1.RunWorkerAsync()


            End If
        Catch ex As Exception
            ' Errors are shown and not rethrown. If the failure comes after FilterOpen was
            ' cleared, the cycle still ends and the next click loads the layout again.
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same two-click flow as PLUListDeptNoPrice, loading the "PLUListbyDeptAlpha"
    ''' entry instead, with the same UPC and department filter and field values.
    ''' </summary>
    Private Sub PLUListDeptAlphaBarcode_Click(sender As System.Object, e As System.EventArgs) Handles PLUListDeptAlphaBarcode.Click
        Try


            If Not FilterOpen Then

                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If
                ' If Load throws, the Catch shows the message before FilterOpen is set, so the
                ' filter panel stays closed and the next click tries the load again.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PLUListbyDeptAlpha")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True

                showonlyFilter()
                FilterOpen = True
                b = PLUListDeptAlphaBarcode
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                ' FilterOpen is cleared first here as well, so whichever report button is clicked
                ' next starts from the load branch.
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim MyFilterString As String = String.Empty
                ' Conditions are added in the same order as in the first report, UPC first and
                ' then department.
                MyFilterString = BuildFilterString(MyFilterString, FilterUPC)

                MyFilterString = BuildFilterString(MyFilterString, FilterDept)

                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = MyFilterString
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC

                ' If the worker is still busy with an earlier run, RunWorkerAsync throws and the
                ' message appears through the Catch below.
                BackgroundWorker1.RunWorkerAsync()


            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' This uses the same two-click flow for the "PLUSalesComparative" entry. The first click shows
    ''' four filter groups. The run branch turns the UPC, department and invoice date choices into
    ''' filter conditions and field values.
    ''' </summary>
    Private Sub PLUbyIntervalComparative_Click(sender As System.Object, e As System.EventArgs) Handles PLUbyIntervalComparative.Click
        Try


            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If


                ' The layout name is the only thing that ties this button to a report. The rest of
                ' this branch only chooses which filter groups appear.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PLUSalesComparative")
                ' grpDates is shown only by this handler among the four report buttons here. That
                ' matches this being the only run branch that reads FilterInvoiceDate.
                grpDates.Visible = True
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                ' The category group is made visible, but the run branch below adds no category
                ' condition and sets no category field.
                grpCatFilter.Visible = True


                showonlyFilter()
                FilterOpen = True
                b = PLUbyIntervalComparative
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                If CancelReport Then Exit Sub
                Dim MyFilterString As String = String.Empty
                MyFilterString = BuildFilterString(MyFilterString, FilterUPC)

                MyFilterString = BuildFilterString(MyFilterString, FilterDept)

                ' The comparative report also takes the invoice date condition and fills the
                ' DateFrom field, which the other reports do not.
                MyFilterString = BuildFilterString(MyFilterString, FilterInvoiceDate)

                ' All three conditions are already in MyFilterString when it becomes the
                ' DataSource filter.
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = MyFilterString
                C1Report1.DataSource.CommandTimeOut = 99999999

                ' DateFrom is filled only for this report, so the loaded layout must define that
                ' field in addition to Department and PLU.
                C1Report1.Fields("DateFrom").Value = ReportInvoiceDate
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC

                ' The handler returns as soon as the worker starts. Later clicks rely on the
                ' IsBusy checks to avoid loading a new layout over a render that is still running.
                BackgroundWorker1.RunWorkerAsync()

            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' This uses the same two-click flow, loading the "PriceListLevel1" entry with the UPC and
    ''' department filter groups.
    ''' </summary>
    Private Sub PriceListLevel1_Click(sender As System.Object, e As System.EventArgs) Handles PriceListLevel1.Click
        Try


            If Not FilterOpen Then
                If C1Report1.IsBusy Then
                    ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                    Exit Sub
                End If


                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\PLUReports.xml", "PriceListLevel1")
                grpUPCFilter.Visible = True
                grpDeptFilter.Visible = True
                ' Here showonlyFilter runs right after the two groups are made visible, the same
                ' order the other report buttons use.
                showonlyFilter()
                FilterOpen = True
                b = PriceListLevel1
                lblReportName.Text = "Report Filter - " & b.Text.Trim

            Else
                FilterOpen = False
                ' A cancelled filter still leaves FilterOpen False, because it was cleared on the
                ' line above.
                If CancelReport Then Exit Sub
                Dim MyFilterString As String = String.Empty
                MyFilterString = BuildFilterString(MyFilterString, FilterUPC)

                MyFilterString = BuildFilterString(MyFilterString, FilterDept)

                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.Filter = MyFilterString
                C1Report1.DataSource.CommandTimeOut = 99999999
                C1Report1.Fields("Department").Value = ReportDept
                C1Report1.Fields("PLU").Value = ReportUPC

                ' Connection, filter, timeout and both field values are all set above before the
                ' worker starts.
                BackgroundWorker1.RunWorkerAsync()


            End If
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' This prints the current report straight away with C1Report1.Print. It shows no print dialog,
    ''' unlike rbtnPreviewPrint, and makes no busy check.
    ''' </summary>
    Private Sub cmdPrint_Click(sender As System.Object, e As System.EventArgs)
        C1Report1.Print()
    End Sub


    ''' <summary>
    ''' This switches to portrait and refreshes the preview without reassigning its Document, unlike
    ''' rbtnPagePortrait2, which reassigns it before refreshing.
    ''' </summary>
    Private Sub cmdPortrait_Click(sender As System.Object, e As System.EventArgs)
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        ' The orientation is only changed when no render is running, because of the check above.
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        C1PrintPreviewControl1.Refresh()
    End Sub

#Region "PageSetup"
    ''' <summary>
    ''' Leaves the preview. It stops any render, marks the preview closed, brings back the dashboard
    ''' and the report tabs, hides the preview tabs and resets the filters.
    ''' </summary>
    Private Sub rbtnClosePrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles rbtnClosePrintPreview.Click
        ' PreviewClosed is set before the render is cancelled and before any tab changes.
        PreviewClosed = True
        ' Cancel asks C1Report1 to stop a render still in progress before the tabs are switched
        ' back.
        C1Report1.Cancel = True
        ' The dashboard page is shown again and the report page is hidden.
        C1DockingTabPageDashBaord.Visible = True
        C1DockingTabPageReport.Visible = False
        ' RibbonTab4 and RibbonTab5 are the only tabs hidden here; every other tab listed below is
        ' made visible.
        RibbonTab4.Visible = False
        TabCustomers.Visible = True
        TabFinancials.Visible = True
        TabDepartments.Visible = True
        TabPricePromo.Visible = True
        RibbonTab1.Visible = True
        TabPLU.Visible = True
        RibbonTab2.Visible = True
        RibbonTab3.Visible = True
        RibbonTab5.Visible = False
        ' The filters are reset after the tabs are restored, so the next report starts with
        ' cleared filter values.
        resetfilter()

        RB.Selected = True


    End Sub
    ''' <summary>
    ''' This opens the print dialog only when no render is running. rbtnPageSetup2 opens the same
    ''' dialog without that check.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.PrintDialog()
    End Sub
    ''' <summary>
    ''' Orientation changes are refused while a render runs, so the current orientation stays as it
    ''' was.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        ' The document is reassigned and refreshed so the preview lays the pages out again with
        ' the new orientation.
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        ' Clearing the other button keeps portrait and landscape mutually exclusive.
        rbtnPageLandscape2.Pressed = False
    End Sub
    ''' <summary>
    ''' This mirrors the portrait handler with Landscape, reassigning and refreshing the preview and
    ''' then clearing the portrait button.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Landscape
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed = False
    End Sub
    ''' <summary>
    ''' This calls the same PrintDialog as rbtnPreviewPrint but skips the IsBusy check and has no
    ''' Try block.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub
#End Region
#Region "Zoom"
    Private Sub rbtnZoom10_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom10.Click
        Try
            ' The zoom is left unchanged while the report is rendering.
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' 0.1 is 10 percent. Custom mode makes the pane use this factor. The other zoom
            ' handlers follow the same pattern with their own factor, for example 1.25 for 125
            ' percent and 5 for 500 percent.
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            ' Every other zoom button is cleared so only the chosen level shows as pressed.
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' WholePage mode sizes the view to fit a whole page, so no ZoomFactor is set here. This
    ''' handler has no busy check or Try block, and it clears all nine percentage buttons.
    ''' </summary>
    Private Sub rbtnZoomFitToWindow_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomFitToWindow.Click
        C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.WholePage
        rbtnZoom10.Pressed = False
        rbtnZoom25.Pressed = False
        rbtnZoom50.Pressed = False
        rbtnZoom75.Pressed = False
        rbtnZoom100.Pressed = False
        rbtnZoom125.Pressed = False
        rbtnZoom150.Pressed = False
        rbtnZoom200.Pressed = False
        rbtnZoom500.Pressed = False
    End Sub
    ''' <summary>
    ''' A factor of 1 shows pages at 100 percent. Like every percentage button, this one clears the
    ''' fit button and the eight other percentage buttons.
    ''' </summary>
    Private Sub rbtnZoom100_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom100.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 1.25 gives 125 percent, one step above actual size.
    ''' </summary>
    Private Sub rbtnZoom125_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom125.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 1.5 gives 150 percent.
    ''' </summary>
    Private Sub rbtnZoom150_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom150.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 2 gives 200 percent, twice actual size.
    ''' </summary>
    Private Sub rbtnZoom200_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom200.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 0.25 gives 25 percent.
    ''' </summary>
    Private Sub rbtnZoom25_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom25.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 0.5 gives 50 percent, half of actual size.
    ''' </summary>
    Private Sub rbtnZoom50_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom50.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 5 gives 500 percent, the largest zoom offered by these buttons.
    ''' </summary>
    Private Sub rbtnZoom500_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom500.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom75.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' A factor of 0.75 gives 75 percent.
    ''' </summary>
    Private Sub rbtnZoom75_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom75.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom10.Pressed = False
            rbtnZoom25.Pressed = False
            rbtnZoom50.Pressed = False
            rbtnZoom100.Pressed = False
            rbtnZoom125.Pressed = False
            rbtnZoom150.Pressed = False
            rbtnZoom200.Pressed = False
            rbtnZoom500.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoomOnePage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomOnePage.Click
        ' Cols by Rows sets how many pages show at once: 1 by 1 here, 2 by 1 for two pages, 2 by 2
        ' for four, and 4 by 2 for eight.
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Custom
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        ' The four other page-count buttons are cleared, so only one layout shows as pressed. The
        ' zoom buttons are left untouched because layout and zoom are set separately.
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Two pages sit side by side, as 2 columns in 1 row.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Custom
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Four pages appear as a 2 by 2 grid.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Custom
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Eight pages appear as 4 columns in 2 rows.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Custom
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Twelve pages appear as 4 columns in 3 rows, since 4 times 3 is 12. This handler clears the
    ''' four other layout buttons, as the others do.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Custom
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub
#End Region
#Region "Navigate, Find, Select"
    ''' <summary>
    ''' Each navigation handler sets the page box text itself, since the pane is only given the
    ''' start index.
    ''' </summary>
    Private Sub rbtnFirstPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnFirstPage.Click
        ' StartPageIdx is zero-based while rebPageNo shows a 1-based number, so index 0 is shown
        ' as page 1.
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"
    End Sub
    Private Sub rbtnLastPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnLastPage.Click
        ' The last page's index is Count - 1, while the box shows Count. For example, 7 pages
        ' gives index 6 and the text "7".
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        rebPageNo.Text = CStr(C1PrintPreviewControl1.PreviewPane.Pages.Count)
    End Sub
    ''' <summary>
    ''' This moves back one page from the current start index and then refreshes the 1-based page
    ''' box.
    ''' </summary>
    Private Sub rbtnPreviousPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx - 1
        ' Subtracting -1 adds one, which turns the new zero-based index into the page number
        ' shown. Index 2 shows "3".
        rebPageNo.Text = CStr(C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1)
    End Sub
    ''' <summary>
    ''' This moves forward one page from the current start index.
    ''' </summary>
    Private Sub rbtnNextPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
        ' The box shows the 1-based page number: index 4 shows "5".
        rebPageNo.Text = CStr(C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1)
    End Sub
    ''' <summary>
    ''' This shows the preview's text search panel. None of the handlers here hides it again.
    ''' </summary>
    Private Sub rbtnPreviewFind_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub
    Private Sub rbtnHandTool_Click(sender As System.Object, e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.Pan
        ' Clearing the other tool keeps pan and text selection mutually exclusive.
        rbtnTextSelectTool.Pressed = False
    End Sub
    Private Sub rbtnTextSelectTool_Click(sender As System.Object, e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.Selection
        ' Clearing the hand tool keeps text selection and pan mutually exclusive.
        rbtnHandTool.Pressed = False
    End Sub
#End Region
#Region "Export Tabs"
    ''' <summary>
    ''' Asks for a target file, renders the current report to it as PDF, then offers to open it.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportPdf.Click
        ' A new dialog is created on each click and is not disposed in this handler.
        Dim objSaveFileDialog As New SaveFileDialog()
        Dim Selfile As String = Nothing
        ' The filter limits the file list to *.pdf, but the name typed by the user is still
        ' checked for a dot below.
        objSaveFileDialog.Filter = "PDF Files |*.pdf"
        objSaveFileDialog.Title = "Save File"
        ' The dialog result is not checked. A cancel leaves FileName empty, and the next test then
        ' skips writing anything.
        objSaveFileDialog.ShowDialog()

        If objSaveFileDialog.FileName <> "" Then
            ' Any dot anywhere in the path counts as an extension. "report" becomes "report.pdf",
            ' but "report.v2", or a name inside a folder whose name has a dot, is kept as typed.
            If objSaveFileDialog.FileName.Contains(".") = True Then

                Selfile = objSaveFileDialog.FileName.ToString
            Else

                Selfile = objSaveFileDialog.FileName.ToString & ".pdf"
            End If
            ' The file is written before the question is asked, so it exists whether or not the
            ' user chooses to open it.
            C1Report1.RenderToFile(Selfile, FileFormatEnum.PDF)
            ' frmError is used here as a yes/no prompt: message and Header set its text, and
            ' Result carries the answer back.
            Dim Message As New frmError()
            ' Result starts as True and is read after the dialog closes. It stays True unless the
            ' dialog changes it, and True leads to opening the file.
            Message.Result = True
            Message.message = "Would you like to open the file?"
            Message.Header = "Open file"
            Message.ShowDialog()
            ' Both branches dispose the dialog. On the open branch it is disposed before
            ' Process.Start, so the prompt is gone before the viewer launches.
            If Not Message.Result Then
                Message.Dispose()
                Message = Nothing
            Else
                Message.Dispose()
                Message = Nothing
                ' Process.Start opens the file with the program Windows associates with its
                ' extension.
                Process.Start(Selfile)
            End If
        End If

    End Sub
    ''' <summary>
    ''' This works exactly like rbtnExportPdf, including the PDF render format. Only the ribbon
    ''' button that triggers it differs.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim objSaveFileDialog As New SaveFileDialog()
        Dim Selfile As String = Nothing
        objSaveFileDialog.Filter = "PDF Files |*.pdf"
        objSaveFileDialog.Title = "Save File"
        objSaveFileDialog.ShowDialog()

        If objSaveFileDialog.FileName <> "" Then
            If objSaveFileDialog.FileName.Contains(".") = True Then

                Selfile = objSaveFileDialog.FileName.ToString
            Else

                Selfile = objSaveFileDialog.FileName.ToString & ".pdf"
            End If
            ' The file is written before the open prompt appears, as in rbtnExportPdf.
            C1Report1.RenderToFile(Selfile, FileFormatEnum.PDF)
            Dim Message As New frmError()
            Message.Result = True
            Message.message = "Would you like to open the file?"
            Message.Header = "Open file"
            Message.ShowDialog()
            If Not Message.Result Then
                Message.Dispose()
                Message = Nothing
            Else
                Message.Dispose()
                Message = Nothing
                Process.Start(Selfile)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same flow as the PDF export above. Only the render format differs.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim objSaveFileDialog As New SaveFileDialog()
        Dim Selfile As String = Nothing
        objSaveFileDialog.Filter = "PDF Files |*.pdf"
        objSaveFileDialog.Title = "Save File"
        objSaveFileDialog.ShowDialog()

        If objSaveFileDialog.FileName <> "" Then
            If objSaveFileDialog.FileName.Contains(".") = True Then

                Selfile = objSaveFileDialog.FileName.ToString
            Else

                Selfile = objSaveFileDialog.FileName.ToString & ".pdf"
            End If
            ' PDFEmbedFonts writes the fonts used into the PDF, so the file displays the same on
            ' machines that lack those fonts, at the cost of a larger file.
            C1Report1.RenderToFile(Selfile, FileFormatEnum.PDFEmbedFonts)
            Dim Message As New frmError()
            Message.Result = True
            Message.message = "Would you like to open the file?"
            Message.Header = "Open file"
            Message.ShowDialog()
            If Not Message.Result Then
                Message.Dispose()
                Message = Nothing
            Else
                Message.Dispose()
                Message = Nothing
                Process.Start(Selfile)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same steps as the PDF export, with .html as the extension added to a name that has no dot.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtml.Click
        ' The HTML exports share the same dialog, prompt and open steps as the PDF export.
        Dim objSaveFileDialog As New SaveFileDialog()
        Dim Selfile As String = Nothing
        objSaveFileDialog.Filter = "HTML Files |*.html"
        objSaveFileDialog.Title = "Save File"
        objSaveFileDialog.ShowDialog()

        If objSaveFileDialog.FileName <> "" Then
            ' The .html extension is added only when there is no dot: "sales" becomes
            ' "sales.html", while "sales.htm" is kept as typed.
            If objSaveFileDialog.FileName.Contains(".") = True Then

                Selfile = objSaveFileDialog.FileName.ToString
            Else

                Selfile = objSaveFileDialog.FileName.ToString & ".html"
            End If
            ' Here the report is rendered as HTML before the open prompt is shown.
            C1Report1.RenderToFile(Selfile, FileFormatEnum.HTML)
            Dim Message As New frmError()
            Message.Result = True
            Message.message = "Would you like to open the file?"
            Message.Header = "Open file"
            Message.ShowDialog()
            If Not Message.Result Then
                Message.Dispose()
                Message = Nothing
            Else
                Message.Dispose()
                Message = Nothing
                ' Opening an .html file through Process.Start hands it to whatever program is
                ' registered for that extension, usually a browser.
                Process.Start(Selfile)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the HTML export above. Only the render format differs.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim objSaveFileDialog As New SaveFileDialog()
        Dim Selfile As String = Nothing
        objSaveFileDialog.Filter = "HTML Files |*.html"
        objSaveFileDialog.Title = "Save File"
        objSaveFileDialog.ShowDialog()

        If objSaveFileDialog.FileName <> "" Then
            If objSaveFileDialog.FileName.Contains(".") = True Then

                Selfile = objSaveFileDialog.FileName.ToString
            Else

                Selfile = objSaveFileDialog.FileName.ToString & ".html"
            End If
            ' HTMLSimple is the only difference from rbtnExportHtml.
            C1Report1.RenderToFile(Selfile, FileFormatEnum.HTMLSimple)
            Dim Message As New frmError()
            Message.Result = True
            Message.message = "Would you like to open the file?"
            Message.Header = "Open file"
            Message.ShowDialog()
            If Not Message.Result Then
                Message.Dispose()
                Message = Nothing
            Else
                Message.Dispose()
                Message = Nothing
                Process.Start(Selfile)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the HTML export above. Only the render format differs.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim objSaveFileDialog As New SaveFileDialog()
        Dim Selfile As String = Nothing
        objSaveFileDialog.Filter = "HTML Files |*.html"
        objSaveFileDialog.Title = "Save File"
        objSaveFileDialog.ShowDialog()

        If objSaveFileDialog.FileName <> "" Then
            If objSaveFileDialog.FileName.Contains(".") = True Then

                Selfile = objSaveFileDialog.FileName.ToString
            Else

                Selfile = objSaveFileDialog.FileName.ToString & ".html"
            End If
            ' HTMLDrillDown is the only difference from rbtnExportHtml.
            C1Report1.RenderToFile(Selfile, FileFormatEnum.HTMLDrillDown)
            Dim Message As New frmError()
            Message.Result = True
            Message.message = "Would you like to open the file?"
            Message.Header = "Open file"
            Message.ShowDialog()
            If Not Message.Result Then
                Message.Dispose()
                Message = Nothing
            Else
                Message.Dispose()
                Message = Nothing
                ' As in the other exports, the file opens only when the prompt leaves Result True.
                Process.Start(Selfile)
            End If
        End If
    End Sub
#End Region


End Class
