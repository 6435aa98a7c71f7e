' Runs the customer history search and the receipt preview workspace. A history search runs on
' BackgroundWorker1, and printing a receipt loads a report definition, filters it to the selected
' invoice and shows it in C1PrintPreviewControl1. The preview ribbon buttons then change
' orientation, page grid, zoom, page position and mouse mode, or export C1Report1 to PDF, HTML or
' Excel files. They all act on the C1Report1 that cmdPrintReceipt_Click loaded, so that handler
' must run first. Related ribbon buttons act as exclusive groups only because each handler clears
' the Pressed state of its siblings itself.
Imports LogicNP.CryptoLicensing

Imports System
Imports System.Windows
Imports System.Windows.Forms

Imports System.Xml
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.ApplicationBlocks.Data
Imports C1.C1Excel
Imports Microsoft.VisualBasic
Imports C1.Win.C1Command
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.TextEditController
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Partial Public Class ucCustomers
    Inherits System.Windows.Forms.UserControl

    Private Sub cmdCustHistSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCustHistSearch.Click
        Try
            ' The shared History flag is set before the worker starts, so the background work
            ' already sees it when it begins.
            History = True
            ' RunWorkerAsync throws InvalidOperationException if the worker is still busy from an
            ' earlier click; the Catch below turns that into an error message instead of a second
            ' concurrent run.
            Me.BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the background work ends, whether it succeeded or threw, because e.Error is never
    ''' read here. It puts the cursor back in the wildcard search box and closes the waiting form.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.txtWildCard.TextBox.Focus()
        mainform.closeWaitingForm()
    End Sub
    Private Sub GridCustomers_RowColChange(ByVal sender As Object, ByVal e As C1.Win.C1TrueDBGrid.RowColChangeEventArgs) Handles GridCustomers.RowColChange

        If Me.GridCustomers.FilterActive Then Exit Sub

    End Sub

    Private Sub GridHistory_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridHistory.MouseMove
        ' Only pointer positions over data rows move the tracked row; hovering headers or empty
        ' space leaves rowIndex on the last data row touched.
        If GridHistory.PointAt(e.X, e.Y) = C1.Win.C1TrueDBGrid.PointAtEnum.AtDataArea Then
            ' The old row is redrawn before rowIndex is overwritten, so anything drawn from
            ' rowIndex is cleared from the row the pointer just left. Reversing these steps would
            ' leave the old row painted as tracked.
            GridHistory.RefreshRow(rowIndex)
            rowIndex = GridHistory.RowContaining(e.Y)
            ' Redraws the row now under the pointer so it picks up the new rowIndex value.
            GridHistory.RefreshRow(rowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Target of the mydelegate printreport1 delegate. Assigning the report as the preview Document
    ''' is what makes the preview pane render it; this assignment is the only place the receipt is
    ''' first bound to the preview.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        C1PrintPreviewControl1.Document = r
    End Sub

    Private Sub cmdPrintReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintReceipt.Click
        Dim strTemplate As String
        ' Records whether the waiting form was opened, so the Catch block closes it only in that
        ' case and does not try to close a form that was never shown.
        Dim waitingShown As Boolean = False
        Try
            ' Exits silently when the current history row has no InvoiceID, so no report is loaded
            ' and the ribbon stays on the search tabs.
            If GridHistory.Item(GridHistory.RowBookmark(GridHistory.Row), "InvoiceID") = Nothing Then Exit Sub
            ' A report still rendering from an earlier preview must not be reloaded underneath the
            ' preview, so the click is refused with a message.
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Dim sqlFilter As String
            ' The template name stored in settings picks which report definition inside
            ' Invoices.xml is loaded; the same name is checked again below to decide whether a
            ' subreport needs setting up.
            strTemplate = My.Settings.InvoiceSetupTemplate
            ' The definition file is read from a fixed folder under the current user's Documents
            ' folder, so each Windows user needs their own copy of Invoices.xml there.
            C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\Reports\Invoices.xml", strTemplate)
            ' Whatever connection the definition file carries is replaced with the application's
            ' report connection string before the query runs.
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
            C1Report1.DataSource.CommandTimeOut = 99999999
            ' Builds the filter text from the current row's InvoiceID. For an InvoiceID of 1052
            ' this yields "Invoices.InvoiceID = 1052".
            sqlFilter = "Invoices.InvoiceID = " & GridHistory.Item(GridHistory.RowBookmark(GridHistory.Row), "InvoiceID")
            ' Every "?" in the stored record source is replaced with the filter, so a source
            ' ending in "WHERE ?" becomes "WHERE Invoices.InvoiceID = 1052". If the source has no
            ' "?", Replace leaves it unchanged and the query runs as the template defines it.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", sqlFilter)
            ' Only these two template names touch the SUB_CREDIT field's subreport. The subreport
            ' gets the same connection string and the same "?" substitution, so it is filtered to
            ' the same invoice as the main report.
            If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", sqlFilter)
            End If
            ' Swaps the ribbon to the preview tab and hides the customer, history and terms tabs;
            ' rbtnReturnToSearch_Click reverses this.
            RibbonTabPreview.Visible = True
            RibbonTabCustomer.Visible = False
            RibbonTabHistory.Visible = False
            RibbonTerms.Visible = False
            TabReports.Show()

            mainform.ShowWaitingForm()
            waitingShown = True
            ' Only marks the hand tool as pressed in the ribbon; the preview's MouseMode is
            ' changed only by rbtnHandTool_Click.
            rbtnHandTool.Pressed = True
            Me.mydelegate = New printreport1(AddressOf showreport1)
            ' Control.Invoke runs showreport1 synchronously and hands it C1Report1 as its one
            ' argument. Called from this click handler on the UI thread, it runs at once, before
            ' the waiting form is closed on the next line.
            Me.C1PrintPreviewControl1.Invoke(Me.mydelegate, New Object() {C1Report1})
            mainform.closeWaitingForm()
        Catch ex As Exception
            ' Closes the waiting form only if it was opened before the failure; errors from the
            ' guard or report loading steps happen before it is shown.
            If waitingShown Then mainform.closeWaitingForm()
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnReturnToSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch.Click


        ' Setting Cancel asks the report to stop any rendering still in progress before the user
        ' leaves the preview.
        C1Report1.Cancel = True

        RibbonTabPreview.Visible = False
        RibbonTabCustomer.Visible = True
        RibbonTabHistory.Visible = True
        ' The terms tab stays hidden when returning, just as it is hidden when the preview opens.
        RibbonTerms.Visible = False


        ' Selects the history tab so the user lands back on the invoice list the receipt was
        ' picked from.
        RibbonTabHistory.Selected = True

    End Sub
    Private Sub rbtnPreviewPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPreviewPrint.Click
        ' Printing is refused while the report is still rendering, to avoid printing a half-built
        ' document.
        If C1Report1.IsBusy = True Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Print()
    End Sub
    ''' <summary>
    ''' Orientation changes are refused while rendering. After the orientation is changed, the
    ''' report is assigned to the preview again and refreshed so the pages are laid out anew.
    ''' Clearing the landscape button makes the two orientation buttons behave as a pair.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If C1Report1.IsBusy = True Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = C1.C1Report.OrientationEnum.Portrait
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPageLandscape2.Pressed = False

    End Sub

    ''' <summary>
    ''' Mirror of rbtnPagePortrait2_Click with landscape orientation; it clears the portrait button
    ''' so only one orientation shows as pressed.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPageLandscape2.Click

        If C1Report1.IsBusy = True Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = C1.C1Report.OrientationEnum.Landscape
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed = False

    End Sub

    Private Sub rbtnPageSetup2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPageSetup2.Click

        ' Shows the report's own print dialog.
        C1Report1.PrintDialog()

    End Sub

    ''' <summary>
    ''' Each page-grid button sets continuous side-by-side layout and a Cols by Rows grid of pages:
    ''' 1x1 here, 2x1, 2x2 and 4x2 in the next handlers. Each handler then clears the other four
    ''' grid buttons so only one shows as pressed.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomOnePage.Click

        Me.C1PrintPreviewControl1.PreviewPane.Continuous = True
        Me.C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.SideBySide
        Me.C1PrintPreviewControl1.PreviewPane.Cols = 1
        Me.C1PrintPreviewControl1.PreviewPane.Rows = 1

        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False

    End Sub
    Private Sub rbtnZoomTwoPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        ' A 2 by 1 grid shows two pages next to each other.
        Me.C1PrintPreviewControl1.PreviewPane.Continuous = True
        Me.C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.SideBySide
        Me.C1PrintPreviewControl1.PreviewPane.Cols = 2
        Me.C1PrintPreviewControl1.PreviewPane.Rows = 1

        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomFourPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomFourPages.Click
        Me.C1PrintPreviewControl1.PreviewPane.Continuous = True
        Me.C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.SideBySide
        ' A 2 by 2 grid shows four pages at once.
        Me.C1PrintPreviewControl1.PreviewPane.Cols = 2
        Me.C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomEightPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomEightPages.Click
        Me.C1PrintPreviewControl1.PreviewPane.Continuous = True
        Me.C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.SideBySide
        ' A 4 by 2 grid shows eight pages at once.
        Me.C1PrintPreviewControl1.PreviewPane.Cols = 4
        Me.C1PrintPreviewControl1.PreviewPane.Rows = 2


        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomTwelvePages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        Me.C1PrintPreviewControl1.PreviewPane.Continuous = True
        Me.C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.SideBySide
        Me.C1PrintPreviewControl1.PreviewPane.Cols = 4
        ' 4 columns by 3 rows show 12 pages at once.
        Me.C1PrintPreviewControl1.PreviewPane.Rows = 3


        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub
    Private Sub rbtnZoomFitToWindow1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        ' Whole-page mode sizes each page to fit the pane. The percentage zoom buttons are cleared
        ' so none of them stays pressed alongside it.
        Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.WholePage


        rbtnZoom101.Pressed = False
        rbtnZoom251.Pressed = False
        rbtnZoom501.Pressed = False
        rbtnZoom751.Pressed = False
        rbtnZoom1001.Pressed = False
        rbtnZoom1251.Pressed = False
        rbtnZoom1501.Pressed = False
        rbtnZoom2001.Pressed = False
        rbtnZoom5001.Pressed = False
    End Sub
    ''' <summary>
    ''' Each fixed zoom handler refuses to act while the report is rendering. It sets ZoomFactor as
    ''' a fraction of actual size, here 0.1, which is one tenth, and then sets ZoomMode. It clears
    ''' the fit button and every other zoom button. The same pattern repeats for factors 0.25, 0.5,
    ''' 0.75, 1, 1.25, 1.5, 2 and 5.
    ''' </summary>
    Private Sub rbtnZoom101_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            ' The fit button cleared here is rbtnZoomFitToWindow, while rbtnZoomFitToWindow1 is
            ' the button whose handler sets whole-page mode; both names are used as they stand.
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom251_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' A factor of 0.25 shows pages at a quarter of actual size.
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom501_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' A factor of 0.5 shows pages at half of actual size.
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom751_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom1001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' A factor of 1 shows pages at actual size.
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom1251_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom1251.Click

        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom1501_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom2001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' A factor of 2 shows pages at twice actual size.
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom5001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy = True Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' A factor of 5 is the largest fixed zoom offered, five times actual size.
            Me.C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            Me.C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth
            rbtnZoomFitToWindow.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnFirstPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click
        ' StartPageIdx is zero-based while the page box shows one-based numbers, so index 0 is
        ' displayed as page "1".
        Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        Me.rebPageNo.Text = "1"
    End Sub
    Private Sub rbtnLastPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnLastPage.Click
        ' The last page's index is one less than the page count. With 5 pages the pane starts at
        ' index 4 and the box shows "5".
        Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx = Me.C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        Me.rebPageNo.Text = Me.C1PrintPreviewControl1.PreviewPane.Pages.Count
    End Sub
    Private Sub rbtnPreviousPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPreviousPage.Click
        ' Steps back one page with no lower bound applied here.
        Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx = Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx - 1
        ' Subtracting -1 adds one, which turns the zero-based index into the shown page number.
        ' Going back from index 3 gives index 2, displayed as "3".
        Me.rebPageNo.Text = Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1

    End Sub
    Private Sub rbtnNextPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnNextPage.Click
        ' Steps forward one page with no upper bound applied here. From index 2 the pane moves to
        ' index 3 and the box shows "4".
        Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx = Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
        Me.rebPageNo.Text = Me.C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
    End Sub
    Private Sub rbtnPreviewFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        ' Opens the preview control's built-in text search panel.
        Me.C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub
    Private Sub rbtnHandTool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click
        ' Hand and text-select tools form a pair; each handler sets the pane's MouseMode and
        ' un-presses the other button.
        Me.C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.Pan
        rbtnTextSelectTool.Pressed = False
    End Sub
    Private Sub rbtnTextSelectTool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnTextSelectTool.Click
        ' Text-select mode lets the user select text in the rendered pages instead of panning.
        Me.C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.TextSelect
        rbtnHandTool.Pressed = False
    End Sub
    ''' <summary>
    ''' Every export handler follows this flow. It asks for a path, renders C1Report1 to that file
    ''' in one format, and offers to open the result. It works on whatever report
    ''' cmdPrintReceipt_Click last loaded.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "PDF Files |*.pdf"

        sfile1.Title = "Save File"
        ' The dialog result is not read. A fresh dialog starts with an empty FileName and Cancel
        ' leaves it empty, so the check below is what skips exporting on cancel.
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            ' The extension is appended only when the path has no dot anywhere, so a dot in a
            ' folder name, as in "C:\My.Docs\receipt", also stops ".pdf" from being added.
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".pdf"
            End If
            ' This handler renders with the Pdf format value; the sibling PDF handlers differ only
            ' in the FileFormatEnum value passed here.
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.Pdf)

            Dim frmError1 As New frmError


            ' frmError is used here as a yes/no prompt. Result starts as True, and a False value
            ' after the dialog closes means the user declined to open the file.
            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                ' The prompt form is disposed on both branches, since ShowDialog does not dispose
                ' a form by itself.
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                ' Process.Start with a file path opens it in whatever application the system
                ' associates with its extension.
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same save, render and open flow as rbtnExportPdf_Click, using the PdfOptimizedText format.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "PDF Files |*.pdf"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".pdf"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.PdfOptimizedText)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same save, render and open flow as rbtnExportPdf_Click, using the PdfEmbedFonts format.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "PDF Files |*.pdf"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".pdf"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.PdfEmbedFonts)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the PDF exports but with an HTML filter, a ".html" extension when the path has
    ''' no dot, and the Html format.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "HTML Files |*.html"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".html"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.Html)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same HTML export flow, rendering with the HtmlOffice format.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "HTML Files |*.html"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".html"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.HtmlOffice)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same HTML export flow, rendering with the HtmlDrillDown format.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "HTML Files |*.html"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".html"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.HtmlDrillDown)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same HTML export flow, rendering with the HtmlPaged format.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "HTML Files |*.html"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".html"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.HtmlPaged)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same export flow with an Excel filter, a ".xls" extension when the path has no dot, and the
    ''' Excel format.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "Excel Files |*.xls"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".xls"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.Excel)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same Excel export flow, rendering with the same Excel format value as rbtnExportXls_Click.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim sfile1 As New SaveFileDialog
        Dim sFileName1 As String = Nothing


        sfile1.Filter = "Excel Files |*.xls"

        sfile1.Title = "Save File"
        sfile1.ShowDialog()

        If sfile1.FileName <> "" Then
            If sfile1.FileName.Contains(".") Then
                sFileName1 = sfile1.FileName.ToString
            Else
                sFileName1 = sfile1.FileName.ToString & ".xls"
            End If
            C1Report1.RenderToFile(sFileName1, C1.C1Report.FileFormatEnum.Excel)

            Dim frmError1 As New frmError


            frmError1.Result = True
            frmError1.message = "Would you like to open the file?"
            frmError1.Header = "Open file"
            frmError1.ShowDialog()
            If frmError1.Result = False Then
                frmError1.Dispose()
                frmError1 = Nothing
                Exit Sub
            Else
                frmError1.Dispose()
                frmError1 = Nothing
                System.Diagnostics.Process.Start(sFileName1)
            End If
        End If
    End Sub


End Class
