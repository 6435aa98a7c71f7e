' Drives the work-order control's report preview and its sliding side panel. Shown loads the
' work-order table, hides tab strips, parks the side panel past the right edge and shows the main
' tab, and a timer then slides that panel into view. The ribbon handlers all act on one C1Report
' and the C1PrintPreviewControl that displays it: orientation, page grid, zoom, page position,
' mouse tool, and export to PDF or HTML files. Ribbon toggle groups are kept mutually exclusive by
' hand: each handler applies its own setting and clears Pressed on the other buttons of its group.
' Handlers that touch rendering refuse to act while the report IsBusy, and errors are routed
' through ShowError.
Partial Public Class ucWorkOrder
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' WithEvents lets Handles clauses bind methods of this class to these controls' events.
    ''' </summary>
    Private WithEvents cmdAddItem As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel8 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel7 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel6 As MetroFramework.Controls.MetroLabel

    ''' <summary>
    ''' Every error path in this file goes through here, and the message and dialog header are
    ''' passed on to dialogs.ShowError unchanged.
    ''' </summary>
    Private Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        dialogs.ShowError(ErrorMessage, header)
    End Sub

    ''' <summary>
    ''' Sets the start position the side panel slides in from. PanelSide is parked at Width + 50,
    ''' fully beyond the control's right edge, and TimerSignInForm_Tick counts down from there.
    ''' </summary>
    Public Sub Shown()
        ' Any exception, including one from Fill, skips all remaining steps, the wait-form close
        ' among them, and the message is shown with the header Software Error.
        Try
            ' Hides the tab headers of C1DockingTab2; C1DockingTab1 gets the same treatment below.
            C1DockingTab2.ShowTabs = False
            ' Fills POSDataSet.WorkOrderMain through its table adapter before the main tab is
            ' shown.
            Me.WorkOrderMainTableAdapter.Fill(Me.POSDataSet.WorkOrderMain)

            ' The panel is made 20 pixels taller than the main tab. With a control Width of 1000,
            ' its Left becomes 1050, which is 50 pixels past the right edge.
            PanelSide.Height = C1DockingTabMain.Height + 20
            PanelSide.Left = Width + 50
            C1DockingTab1.ShowTabs = False
            C1DockingTabMain.Show()
            mainform.closeWaitingForm()
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Two flags choose which form's returntomain is called. If ReturntoPOS is False, mainform is
    ''' used whatever Usetouch holds. Otherwise mainform1 is used when Usetouch is False and
    ''' mainform_Touch when it is True.
    ''' </summary>
    Private Sub UserControl11_Click(sender As Object, e As EventArgs) Handles UserControl11.Click
        If ReturntoPOS = False Then
            mainform.returntomain()
        ElseIf Usetouch = False Then
            mainform1.returntomain()
        Else
            mainform_Touch.returntomain()
        End If

    End Sub

    ''' <summary>
    ''' Each tick moves PanelSide 40 pixels left until it reaches Left = Width - PanelSide.Width.
    ''' Take Width 1000 and a panel width of 300, so the target is 700: starting from 1050, nine
    ''' ticks reach 690, and the tenth snaps it to 700 and stops the timer.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(sender As Object, e As EventArgs) Handles TimerSignInForm.Tick

        ' Reparenting to the receiving tab, bringing to front and focusing the description box are
        ' repeated on every tick, not just the first.
        PanelSide.Parent = C1DockingTabReceiving
        PanelSide.BringToFront()
        txtDescriptionE.Focus()
        ' val is the Left at which the panel's right edge lines up with the control's right edge.
        Dim val = Width - PanelSide.Width

        ' The snap check runs before the move. An overshoot of up to 39 pixels is therefore
        ' corrected on the following tick, not the current one.
        If PanelSide.Left <= val Then
            PanelSide.Left = val
            TimerSignInForm.Stop()

        End If
        If PanelSide.Left > val Then
            PanelSide.Left -= 40

        End If
    End Sub

#Region " C1Report Toolbar Codes"

    ''' <summary>
    ''' Replaces whatever the preview control is showing with the report passed in.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        Me.C1PrintPreviewControl1.Document = r

    End Sub


    ''' <summary>
    ''' Cancel asks C1Report1 to abandon any render in progress before the view goes back to the
    ''' main tab.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(sender As System.Object, e As System.EventArgs) Handles rbtnReturnToSearch.Click
        Me.C1Report1.Cancel = True
        Me.C1DockingTabMain.Show()
    End Sub

    ''' <summary>
    ''' Printing is refused while the report is still rendering, and the user is told to try again.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(sender As System.Object, e As System.EventArgs) Handles rbtnPreviewPrint.Click

        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.PrintDialog()
    End Sub

    ''' <summary>
    ''' Orientation is never changed mid-render. Re-assigning Document and calling Refresh makes the
    ''' preview show the new layout. Portrait and landscape form a two-button group, so the other
    ''' button is released.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPagePortrait2.Click

        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")

            Exit Sub
        End If
        C1Report1.Layout.Orientation = C1.C1Report.OrientationEnum.Portrait
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()

        Me.rbtnPageLandscape2.Pressed = False
    End Sub


    ''' <summary>
    ''' Same steps as the portrait handler with Landscape, and it releases the portrait button.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")

            Exit Sub
        End If
        C1Report1.Layout.Orientation = C1.C1Report.OrientationEnum.Landscape
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        Me.rbtnPagePortrait2.Pressed = False
    End Sub

    ''' <summary>
    ''' Opens the report's print dialog, the same call the print button makes.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub

    ''' <summary>
    ''' The page-count buttons share one pattern. Each sets a continuous grid of Cols times Rows
    ''' pages (1x1, 2x1, 2x2, 4x2, 4x3 for 1, 2, 4, 8 and 12 pages) and then releases the other four
    ''' buttons. A new button in this group has to be added to the release list in every handler.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomOnePage.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1

        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Two pages side by side: two columns in one row.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1

        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Four pages as a 2 x 2 grid.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2

        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Eight pages as four columns by two rows.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2

        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Largest grid of the group, 4 x 3 = 12 pages at once.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.Grid
        ' Four columns in three rows.
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3

        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub

    ''' <summary>
    ''' Fitting to page width replaces any fixed zoom, so all nine fixed-zoom buttons are released.
    ''' The fixed-zoom handlers switch ZoomMode back to Custom.
    ''' </summary>
    Private Sub rbtnZoomFitToWindow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.PageWidth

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
    ''' The fixed-zoom handlers share one pattern. Each refuses while rendering, sets ZoomFactor as
    ''' a fraction of actual size (0.1 is 10 percent), switches to Custom mode and releases the
    ''' other eight zoom buttons. Exceptions are caught and shown, not let out of the click event.
    ''' </summary>
    Private Sub rbtnZoom101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            ' Custom mode is set explicitly because the fit-to-width button leaves the pane in
            ' PageWidth mode.
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 0.25, a quarter of actual size.
    ''' </summary>
    Private Sub rbtnZoom251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 0.5, half of actual size.
    ''' </summary>
    Private Sub rbtnZoom501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 0.75, three quarters of actual size.
    ''' </summary>
    Private Sub rbtnZoom751_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 1 shows pages at actual size.
    ''' </summary>
    Private Sub rbtnZoom1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 1.25 enlarges pages by a quarter.
    ''' </summary>
    Private Sub rbtnZoom1251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 1.5, half again as large as actual size.
    ''' </summary>
    Private Sub rbtnZoom1501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Factor 2, double size.
    ''' </summary>
    Private Sub rbtnZoom2001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Largest zoom of the group, five times actual size.
    ''' </summary>
    Private Sub rbtnZoom5001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If

            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom

            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
        Catch exp As Exception
            ShowError(exp.Message, "Software Error")
        End Try
    End Sub


    ''' <summary>
    ''' StartPageIdx is zero-based while rebPageNo shows a one-based page number, so index 0 is
    ''' shown as 1.
    ''' </summary>
    Private Sub rbtnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"

    End Sub

    ''' <summary>
    ''' For a 5-page document the start index becomes 4 and the box shows 5, the count itself.
    ''' Assigning the integer to Text relies on VB's implicit conversion to String.
    ''' </summary>
    Private Sub rbtnLastPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnLastPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = (C1PrintPreviewControl1.PreviewPane.Pages.Count - 1)
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.Pages.Count

    End Sub

    ''' <summary>
    ''' Subtracting -1 adds one, turning the new zero-based index into a page number. Stepping back
    ''' from index 3 gives index 2, which is shown as 3.
    ''' </summary>
    Private Sub rbtnPreviousPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx -= 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx - (-1)

    End Sub

    ''' <summary>
    ''' Same one-based conversion after stepping forward: index 2 becomes 3 and the box shows 4.
    ''' </summary>
    Private Sub rbtnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnNextPage.Click

        C1PrintPreviewControl1.PreviewPane.StartPageIdx += 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
    End Sub

    ''' <summary>
    ''' Opens the preview control's built-in text search panel.
    ''' </summary>
    Private Sub rbtnPreviewFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True

    End Sub

    ''' <summary>
    ''' Hand and text-select form a two-button group, so choosing one mouse mode releases the other.
    ''' </summary>
    Private Sub rbtnHandTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.Hand
        rbtnTextSelectTool.Pressed = False

    End Sub

    ''' <summary>
    ''' Text selection mode, which releases the hand tool.
    ''' </summary>
    Private Sub rbtnTextSelectTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.TextSelect
        rbtnHandTool.Pressed = False

    End Sub

    ''' <summary>
    ''' The export handlers share one flow: ask for a target file, render C1Report1 to it in one
    ''' format, then offer to open it. The dialog's result is not read, so only the file name
    ''' decides. A cancelled dialog leaves FileName empty and nothing is written.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim OpenFileDialog7 As New System.Windows.Forms.SaveFileDialog
        Dim path As String = Nothing
        OpenFileDialog7.Filter = "PDF Files |*.pdf"
        OpenFileDialog7.Title = "Save File"
        OpenFileDialog7.ShowDialog()

        If OpenFileDialog7.FileName <> "" Then
            ' The extension is appended only when the full chosen path contains no dot.
            ' C:\Out\wo12 becomes C:\Out\wo12.pdf, while wo12.v2 is kept as it is.
            If OpenFileDialog7.FileName.Contains(".") Then
                path = OpenFileDialog7.FileName.ToString
            Else
                path = OpenFileDialog7.FileName.ToString & ".pdf"
            End If

            ' FileFormatEnum.PDF picks the output type. The other export handlers differ only in
            ' this value, the file filter and the appended extension.
            C1Report1.RenderToFile(path, C1.C1Report.FileFormatEnum.PDF)

            ' Result is preset to True before ShowDialog, and the file is opened only if Result is
            ' still True afterwards. The form is disposed on both branches before Process.Start
            ' hands the path to the program associated with its extension.
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(path)
            Else
                frm.Dispose()
                frm = Nothing
            End If

        End If
    End Sub


    ''' <summary>
    ''' Same flow as rbtnExportPdf_Click, rendering in the PdfXCompliant format.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim OpenFileDialog7 As New System.Windows.Forms.SaveFileDialog
        Dim path As String = Nothing
        OpenFileDialog7.Filter = "PDF Files |*.pdf"
        OpenFileDialog7.Title = "Save File"
        OpenFileDialog7.ShowDialog()

        If OpenFileDialog7.FileName <> "" Then
            If OpenFileDialog7.FileName.Contains(".") Then
                path = OpenFileDialog7.FileName.ToString
            Else
                path = OpenFileDialog7.FileName.ToString & ".pdf"
            End If

            C1Report1.RenderToFile(path, C1.C1Report.FileFormatEnum.PdfXCompliant)

            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(path)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the plain PDF export, rendering in the PdfEmbedFonts format.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim OpenFileDialog7 As New System.Windows.Forms.SaveFileDialog
        Dim path As String = Nothing
        OpenFileDialog7.Filter = "PDF Files |*.pdf"
        OpenFileDialog7.Title = "Save File"
        OpenFileDialog7.ShowDialog()

        If OpenFileDialog7.FileName <> "" Then
            If OpenFileDialog7.FileName.Contains(".") Then
                path = OpenFileDialog7.FileName.ToString
            Else
                path = OpenFileDialog7.FileName.ToString & ".pdf"
            End If

            C1Report1.RenderToFile(path, C1.C1Report.FileFormatEnum.PdfEmbedFonts)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(path)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow with an HTML filter and .html as the appended extension, rendering in the HTML
    ''' format.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim OpenFileDialog7 As New System.Windows.Forms.SaveFileDialog
        Dim path As String = Nothing
        OpenFileDialog7.Filter = "HTML Files |*.html"
        OpenFileDialog7.Title = "Save File"
        OpenFileDialog7.ShowDialog()

        If OpenFileDialog7.FileName <> "" Then
            If OpenFileDialog7.FileName.Contains(".") Then
                path = OpenFileDialog7.FileName.ToString
            Else
                path = OpenFileDialog7.FileName.ToString & ".html"
            End If

            C1Report1.RenderToFile(path, C1.C1Report.FileFormatEnum.HTML)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(path)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renders in the HTML5 format, otherwise the same as the HTML export.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim OpenFileDialog7 As New System.Windows.Forms.SaveFileDialog
        Dim path As String = Nothing
        OpenFileDialog7.Filter = "HTML Files |*.html"
        OpenFileDialog7.Title = "Save File"
        OpenFileDialog7.ShowDialog()

        If OpenFileDialog7.FileName <> "" Then
            If OpenFileDialog7.FileName.Contains(".") Then
                path = OpenFileDialog7.FileName.ToString
            Else
                path = OpenFileDialog7.FileName.ToString & ".html"
            End If

            C1Report1.RenderToFile(path, C1.C1Report.FileFormatEnum.HTML5)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(path)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renders in the HTMLDrillDown format, otherwise the same as the HTML export.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim OpenFileDialog7 As New System.Windows.Forms.SaveFileDialog
        Dim path As String = Nothing
        OpenFileDialog7.Filter = "HTML Files |*.html"
        OpenFileDialog7.Title = "Save File"
        OpenFileDialog7.ShowDialog()

        If OpenFileDialog7.FileName <> "" Then
            If OpenFileDialog7.FileName.Contains(".") Then
                path = OpenFileDialog7.FileName.ToString
            Else
                path = OpenFileDialog7.FileName.ToString & ".html"
            End If

            C1Report1.RenderToFile(path, C1.C1Report.FileFormatEnum.HTMLDrillDown)
            Dim frm As New frmError
            frm.Result = True
            frm.message = "Would you like to open the file?"
            frm.Header = "Open file"
            frm.ShowDialog()
            If frm.Result Then
                frm.Dispose()
                frm = Nothing
                System.Diagnostics.Process.Start(path)
            Else
                frm.Dispose()
                frm = Nothing
            End If
        End If
    End Sub

#End Region
End Class
