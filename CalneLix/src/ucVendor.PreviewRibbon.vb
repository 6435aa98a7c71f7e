' Drives the ribbon for this vendor user control: two timers slide a side panel in and out, tab
' changes show the matching docking tab, and the Preview tab's buttons operate on C1Report1 and
' C1PrintPreviewControl1. The two controls share state, because orientation, zoom, paging and
' export all act on the one report that the preview pane displays. Most preview buttons belong to
' groups where a click sets the pane and then clears the Pressed flag of every other button in the
' group, so the group behaves like radio buttons. Each export handler follows the same path: ask
' for a file name, add a default extension if none is given, render C1Report1 to that format, then
' offer to open the result.
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.C1Preview
Imports C1.C1Report
Imports C1.Preview.Extended
Imports C1.Win.C1Preview

Partial Public Class ucVendor
    Inherits System.Windows.Forms.UserControl

#Region "Ribbon click events"
    ''' <summary>
    ''' Runs once per tick of TimerSignInForm to slide PanelSide 40 pixels to the left, until its
    ''' right edge lines up with this control's right edge.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInForm.Tick
        Dim intLeft As Integer
        ' The target Left value puts the panel flush against the right side. For example, a
        ' control 800 wide with a panel 200 wide gives a target of 600.
        intLeft = Me.Width - PanelSide.Width
        ' The stop check runs before the move, so an overshoot is corrected on the next tick. With
        ' a target of 600 and a start of 810, the steps are 770, 730, …, 610, 570, and the
        ' following tick snaps the panel to 600 and stops the timer.
        If PanelSide.Left <= intLeft Then
            PanelSide.Left = intLeft
            TimerSignInForm.Stop()
        End If

        ' The panel is moved only while it is still to the right of the target. After a snap, Left
        ' equals the target, so no extra step is taken on that tick.
        If PanelSide.Left > intLeft Then
            PanelSide.Left -= 40
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the slide-in timer: each tick moves PanelSide 40 pixels to the right until its left
    ''' edge passes this control's right edge.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSignInFormClose.Tick
        Dim intLeft As Integer
        intLeft = Me.Width


        ' Once the panel is at or past the visible width, it is parked 50 pixels beyond it so that
        ' no part of it shows, and the timer stops. For example, with a width of 800 a panel at
        ' 810 ends at 850.
        If PanelSide.Left >= intLeft Then
            PanelSide.Left = intLeft + 50
            TimerSignInFormClose.Stop()
        End If

        ' As in the slide-in timer, the move comes after the stop check, so the timer stops on the
        ' first tick after the panel's left edge reaches the control's width.
        If PanelSide.Left < intLeft Then
            PanelSide.Left += 40
        End If
    End Sub
    ''' <summary>
    ''' Hides radialMenu1 before calling mainform.returntomain, so the menu does not stay visible
    ''' when control goes back to the main screen.
    ''' </summary>
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        radialMenu1.Visible = False
        mainform.returntomain()
    End Sub
    ''' <summary>
    ''' Maps the selected ribbon tab to its docking tab. The ElseIf chain stops at the first tab
    ''' found selected, and if no listed tab is selected, nothing changes.
    ''' </summary>
    Private Sub C1Ribbon1_SelectedTabChanged(sender As Object, e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonTabVendor.Selected = True Then
            C1DockingTabVendor.Show()

        ElseIf RibbonTabHistory.Selected = True Then
            ' The History labels are filled from the grid's current row, found through
            ' RowBookmark(Row), each time the History tab is selected. That means they reflect
            ' whichever vendor row was current when the tab was opened.
            lblCustomerName.Text = "Customer: " & GridVendor.Item(GridVendor.RowBookmark(GridVendor.Row), "Name")
            ' Street, city and State are joined with " , " between them. For example, a row with
            ' values A, B and C shows "Address: A , B , C".
            LabelAddress.Text = "Address: " & GridVendor.Item(GridVendor.RowBookmark(GridVendor.Row), "street") & " , " & GridVendor.Item(GridVendor.RowBookmark(GridVendor.Row), "city") & " , " & GridVendor.Item(GridVendor.RowBookmark(GridVendor.Row), "State")
            C1DockingTabHistory.Show()

        ElseIf RibbonSalesRep.Selected = True Then
            C1DockingTabSalesRep.Show()
        ElseIf RibbonTabPreview.Selected Then
            C1DockingTabPreview.Show()
        End If
    End Sub

#Region "Ribbon Preview tab Routines and Events"
    ''' <summary>
    ''' Makes the given report the document of the preview control, so the preview pane renders it
    ''' and the ribbon buttons below act on what is shown.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        C1PrintPreviewControl1.Document = r
    End Sub

    ''' <summary>
    ''' Besides flagging cancel, selecting the vendor tab leads C1Ribbon1_SelectedTabChanged to show
    ''' C1DockingTabVendor when the ribbon reports the change.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(sender As System.Object, e As System.EventArgs) Handles rbtnReturnToSearch.Click
        'Tell the report to stop processing
        C1Report1.cancel = True

        'Set the focus back to the dockable tab
        RibbonTabVendor.Selected = True
    End Sub
    ''' <summary>
    ''' Printing is refused while C1Report1 is still rendering. The user gets an error box and the
    ''' handler returns without printing.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If (C1Report1.IsBusy) Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        'Print the report.
        C1Report1.Print()
    End Sub
    ''' <summary>
    ''' Portrait and landscape share the same busy guard as printing, because changing the layout
    ''' means rendering the report again.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If (C1Report1.IsBusy) Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If

        ' After the orientation changes, the report is assigned to the preview again and refreshed
        ' so the pane shows pages in the new layout rather than the pages it already has.
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        ' Clearing the landscape button keeps the two orientation buttons acting as a pair, with
        ' only one shown pressed.
        rbtnPageLandscape2.Pressed = False
    End Sub
    ''' <summary>
    ''' The landscape counterpart of the portrait handler, using the same steps in the same order
    ''' with the orientation and the pressed button swapped.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If (C1Report1.IsBusy) Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Landscape
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed = False
    End Sub

    ''' <summary>
    ''' Opens the report's print dialog directly. Unlike print and orientation, this handler has no
    ''' busy check.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub
    ''' <summary>
    ''' The page-count buttons set Continuous, a Spread layout, and a Cols by Rows grid of pages.
    ''' The number of pages shown at once is Cols times Rows.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomOnePage.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Spread
        ' One column by one row shows a single page.
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        ' Every page-count handler clears the other four page-count buttons so only the clicked
        ' one stays pressed.
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Two columns by one row shows two pages side by side.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Spread
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Two columns by two rows shows 2 × 2 = 4 pages.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Spread
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Four columns by two rows shows 4 × 2 = 8 pages.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Spread
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    ''' <summary>
    ''' Four columns by three rows shows 4 × 3 = 12 pages.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Spread
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub
    ''' <summary>
    ''' WholePage zoom sizes each page to fit the pane. All nine fixed-zoom buttons are cleared so
    ''' none stays pressed next to fit-to-window.
    ''' </summary>
    Private Sub rbtnZoomFitToWindow1_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.WholePage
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
    ''' Each fixed-zoom handler refuses to act while the report is busy, sets a custom zoom factor
    ''' where 1.0 is actual size, and clears the other eight fixed-zoom buttons.
    ''' </summary>
    Private Sub rbtnZoom101_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            ' The factor is set before ZoomMode switches to Custom, so the pane already holds the
            ' chosen factor when it leaves its previous mode. A factor of 0.1 draws pages at one
            ' tenth of full size.
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 0.25 draws pages at a quarter of full size. The rest of the handler matches the
    ''' other fixed-zoom handlers.
    ''' </summary>
    Private Sub rbtnZoom251_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 0.5 draws pages at half size.
    ''' </summary>
    Private Sub rbtnZoom501_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 0.75 draws pages at three quarters of full size.
    ''' </summary>
    Private Sub rbtnZoom751_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 1.0 draws pages at full size.
    ''' </summary>
    Private Sub rbtnZoom1001_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.0
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 1.25 enlarges pages by a quarter.
    ''' </summary>
    Private Sub rbtnZoom1251_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' The factor 1.5 enlarges pages by half.
    ''' </summary>
    Private Sub rbtnZoom1501_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 2.0 draws pages at twice full size.
    ''' </summary>
    Private Sub rbtnZoom2001_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2.0
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' The factor 5.0 is the largest in the group, drawing pages at five times full size.
    ''' </summary>
    Private Sub rbtnZoom5001_Click(sender As System.Object, e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If (C1Report1.IsBusy) Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5.0
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
        Catch ex As System.Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' StartPageIdx counts pages from 0, while the page-number box shows them from 1. Every
    ''' navigation handler converts between the two.
    ''' </summary>
    Private Sub rbtnFirstPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"
    End Sub
    ''' <summary>
    ''' For a report of 5 pages, this sets StartPageIdx to 4 and shows "5" in the page box.
    ''' </summary>
    Private Sub rbtnLastPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnLastPage.Click
        ' Count - 1 is the zero-based index of the last page.
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.Pages.Count
    End Sub
    ''' <summary>
    ''' Moves back one page and shows the new index as a one-based number.
    ''' </summary>
    Private Sub rbtnPreviousPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx -= 1
        ' Subtracting -1 is the same as adding 1. Going from index 3 to index 2 shows "3".
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1
    End Sub
    ''' <summary>
    ''' Moves forward one page. The one-based number shown is the new index plus 1, so going from
    ''' index 0 to index 1 shows "2".
    ''' </summary>
    Private Sub rbtnNextPage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx += 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
    End Sub
    ''' <summary>
    ''' Shows the preview control's text search panel, where the user can search the rendered
    ''' report.
    ''' </summary>
    Private Sub rbtnPreviewFind_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub

    ''' <summary>
    ''' Pan and text selection are the two mouse modes. Each handler sets its mode and clears the
    ''' other button.
    ''' </summary>
    Private Sub rbtnHandTool_Click(sender As System.Object, e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.Pan
        rbtnTextSelectTool.Pressed = False
    End Sub
    ''' <summary>
    ''' In TextSelect mode, dragging selects text on the page instead of moving the view.
    ''' </summary>
    Private Sub rbtnTextSelectTool_Click(sender As System.Object, e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.TextSelect
        rbtnHandTool.Pressed = False
    End Sub

    ''' <summary>
    ''' Exports the report as PDF using FileFormatEnum.PDF. The export handlers differ only in the
    ''' dialog filter, the default extension and the format passed to RenderToFile.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportPdf.Click

        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "PDF Files |*.pdf"
        sfd.Title = "Save File"

        ' The dialog's return value is not checked. A cancel is detected by FileName staying
        ' empty.
        sfd.ShowDialog()

        ' An empty name means no file was chosen, and the handler then does nothing.
        If sfd.FileName <> "" Then

            ' Any dot anywhere in the path counts as an extension, so a name such as
            ' "report.final" is kept as typed and ".pdf" is not added.
            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".pdf"

            End If
            ' Rendering writes the file and then the flow moves on. No busy check is made before
            ' rendering.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.PDF)
            Dim frm As New frmError
            ' Result is set to True before the dialog is shown, so unless the dialog changes it,
            ' the file is opened afterwards.
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            ' The form is disposed on both branches. On the True branch this happens before
            ' Process.Start, so the form is gone before the file opens.
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                ' Passes the saved path to Process.Start, which opens it with whatever application
                ' is associated with its extension.
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Follows the same path as rbtnExportPdf_Click but renders with FileFormatEnum.NativePDF.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "PDF Files |*.pdf"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".pdf"

            End If
            ' NativePDF is the only difference from the first PDF export. The file name handling
            ' and the open prompt are the same.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.NativePDF)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Follows the same PDF path but renders with FileFormatEnum.PDFEmbedFonts, so the fonts go
    ''' into the file.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "PDF Files |*.pdf"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".pdf"

            End If
            ' Apart from this format value, the handler matches the other PDF exports step for
            ' step.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.PDFEmbedFonts)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub

    ''' <summary>
    ''' HTML exports use an "HTML Files" filter and add ".html" when the chosen name has no dot.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "HTML Files |*.html"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".html"

            End If
            ' The plain HTML format is used here, with the same open prompt as the PDF exports.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.HTML)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Same flow as rbtnExportHtml_Click but renders with FileFormatEnum.NativeHTML.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "HTML Files |*.html"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".html"

            End If
            ' NativeHTML is the only change from the plain HTML export.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.NativeHTML)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Same HTML flow, using FileFormatEnum.HTMLDrillDown as the render format.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "HTML Files |*.html"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".html"

            End If
            ' The file name passed here has already had ".html" added if it had no dot.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.HTMLDrillDown)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Same HTML flow, using FileFormatEnum.HTMLPaged as the render format.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "HTML Files |*.html"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".html"

            End If
            ' HTMLPaged is the only change from the other HTML exports.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.HTMLPaged)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub

    ''' <summary>
    ''' The Excel export buttons render with FileFormatEnum.XLS and default to the .xls
    ''' extension, except the XLSX button, which uses FileFormatEnum.OpenXml and .xlsx.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportXls.Click
        ' The Excel filter shows only .xls files. A name typed without a dot gets ".xls" added.
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "Excel Files |*.xls"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".xls"

            End If
            ' The file is written in XLS format regardless of the extension the user typed.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.XLS)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Performs the same steps as rbtnExportXls_Click: an .xls filter, an .xls default extension
    ''' and the XLS format.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "Excel Files |*.xls"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                strFileName = sfd.FileName.ToString & ".xls"

            End If
            ' Renders in the same format as rbtnExportXls_Click.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.XLS)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub
    ''' <summary>
    ''' Uses the .xlsx filter and extension so the name matches the format passed to RenderToFile.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As System.Object, e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog()
        Dim strFileName As String = Nothing
        sfd.Filter = "Excel Files |*.xlsx"
        sfd.Title = "Save File"

        sfd.ShowDialog()

        If sfd.FileName <> "" Then

            If sfd.FileName.Contains(".") Then
                strFileName = sfd.FileName.ToString
            Else
                ' ".xlsx" is added only when the chosen name contains no dot at all.
                strFileName = sfd.FileName.ToString & ".xlsx"

            End If
            ' OpenXml writes the workbook the user asked for, then the same open prompt follows.
            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.OpenXml)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result = True Then
                frm.Dispose()
                frm = Nothing
                Process.Start(strFileName)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        Else
            'This the user canceling the save file
        End If
    End Sub

#End Region

#End Region

End Class
