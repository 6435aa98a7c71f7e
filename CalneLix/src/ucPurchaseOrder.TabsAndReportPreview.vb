' Drives the purchase-order control's tab setup and its report preview. Shown loads the POMain
' table and parks PanelSide just past the right edge, and two timers slide that panel in and back
' out by 40 pixels per tick. The remaining handlers all act on one shared pair: C1Report1,
' rendered in C1PrintPreviewControl1. rbtnPreviewPrint and the orientation and fixed-zoom handlers
' first check C1Report1.IsBusy and refuse to act while a render is running. Each export handler
' follows the same sequence: ask for a file name, add a default extension, render to one format,
' then offer to open the result.
Imports C1.Win.C1Preview
Imports C1.C1Preview
Imports C1.C1Report
Partial Public Class ucPurchaseOrder
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in other parts of this partial class can bind to
    ''' the button's events.
    ''' </summary>
    Private WithEvents cmdOrderForm As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel9 As MetroFramework.Controls.MetroLabel

#Region "Tabs"

    ''' <summary>
    ''' Prepares the control each time it is shown; all of its steps sit inside one Try, so any
    ''' exception is reported through dialogs.ShowError instead of propagating to the caller.
    ''' </summary>
    Public Sub Shown()
        Try

            ' The POMain table is filled before any layout change.
            Me.POMainTableAdapter.Fill(Me.POSDataSet.POMain)
            ' The side panel is made 20 pixels taller than the main docking tab.
            PanelSide.Height = C1DockingTabMain.Height + 20
            ' Left is set to Width + 50, which places the panel fully past the right edge. This is
            ' also the exact position that TimerSignInFormClose returns it to, so both routes
            ' leave the panel in the same hidden state.
            PanelSide.Left = Me.Width + 50
            ' Tab headers are hidden on both inner docking tabs, so those tabs can only be
            ' switched from code.
            C1DockingTab1.ShowTabs = False
            C1DockingTab2.ShowTabs = False

            ' The waiting form is closed only after every preceding step has completed.
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Clicking UserControl11 hands control back to the main form through mainform.returntomain().
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' Slides PanelSide in from the right by 40 pixels per tick until its right edge meets the
    ''' control's right edge. For example, with Width 800 and panel width 300, the target is 500;
    ''' starting from 850, the panel reaches 490 after nine ticks, is snapped to 500 on the tenth,
    ''' and the timer stops.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInForm.Tick
        ' Bringing the panel to the front on every tick keeps it drawn above the other controls
        ' while it moves across them.
        PanelSide.BringToFront()
        Dim i As Integer = Me.Width - PanelSide.Width
        ' The snap comes before the move so that an overshoot from the previous 40-pixel step is
        ' corrected to the exact target. Once snapped, the second test is false, so the panel does
        ' not move again on that tick.
        If PanelSide.Left <= i Then
            PanelSide.Left = i
            TimerSignInForm.Stop()
        End If
        If PanelSide.Left > i Then
            PanelSide.Left -= 40
        End If
    End Sub
    ''' <summary>
    ''' Reverses the slide by moving PanelSide right 40 pixels per tick until its Left reaches the
    ''' control's width. For example, with Width 800, the panel goes from 500 to 820 in eight ticks;
    ''' the ninth tick sets it to 850 and stops the timer.
    ''' </summary>
    Private Sub TimerSignInFormClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInFormClose.Tick

        Dim i As Integer = Me.Width
        If PanelSide.Left >= i Then
            ' The final position is set to Width + 50 rather than Width, which matches the hidden
            ' position chosen in Shown.
            PanelSide.Left = i + 50
            TimerSignInFormClose.Stop()
        End If
        If PanelSide.Left < i Then
            PanelSide.Left += 40
        End If
    End Sub

    ''' <summary>
    ''' Hiding the side panel only starts the closing timer; the movement itself happens in
    ''' TimerSignInFormClose_Tick.
    ''' </summary>
    Private Sub cmdSignInBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
    End Sub
    ''' <summary>
    ''' Makes the given report the document shown in the preview control.
    ''' </summary>
    Private Sub showreport1(ByVal r As C1.C1Report.C1Report)
        C1PrintPreviewControl1.Document = r
    End Sub
    ''' <summary>
    ''' Sets Cancel on C1Report1 to stop any render in progress, then shows the main docking tab
    ''' again.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch.Click
        C1Report1.Cancel = True
        C1DockingTabMain.Show()
    End Sub
    ''' <summary>
    ''' Opens the print dialog for C1Report1, but only when the report is not currently rendering.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewPrint.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.PrintDialog()
    End Sub
    ''' <summary>
    ''' Switches the report to portrait orientation. The report is then reassigned as the preview
    ''' document and the preview is refreshed, so the pages are displayed again with the new layout.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPagePortrait2.Click
        If C1Report1.IsBusy Then
            ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        ' The portrait and landscape toggles act as a pair: pressing one clears the other.
        rbtnPageLandscape2.Pressed = False
    End Sub
    ''' <summary>
    ''' Mirrors the portrait handler, but sets landscape orientation and clears the portrait toggle.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageLandscape2.Click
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
    ''' Opens the same print dialog as rbtnPreviewPrint, but without the IsBusy check.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub
    ''' <summary>
    ''' The five page-layout handlers differ only in the grid they set: Cols × Rows gives 1×1, 2×1,
    ''' 2×2, 4×2 and 4×3, which is 1, 2, 4, 8 and 12 pages. Each handler clears the other four
    ''' toggles, so at most the clicked one stays pressed.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomOnePage.Click
        ' Continuous scrolling and MultiplePages layout are set on every click, so the grid takes
        ' effect whatever layout was in use before.
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.MultiplePages
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomTwoPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.MultiplePages
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomFourPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.MultiplePages
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomEightPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.MultiplePages
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub
    Private Sub rbtnZoomTwelvePages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.MultiplePages
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub
    Private Sub rbtnZoomFitToWindow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        ' WholePage replaces any custom factor, so every fixed-zoom toggle is cleared.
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
    ''' The nine fixed-zoom handlers set factors of 0.1, 0.25, 0.5, 0.75, 1, 1.25, 1.5, 2 and 5.
    ''' Each one clears the other eight zoom toggles and is skipped while the report is rendering.
    ''' </summary>
    Private Sub rbtnZoom101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' The factor is stored first and ZoomMode is then switched to Custom, so the preview
            ' scales by exactly this value instead of a fit mode such as WholePage.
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
        Catch ex As Exception
            ' Any exception raised while changing the zoom is shown as a message instead of
            ' escaping the click handler.
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy Then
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
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy Then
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
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom751_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy Then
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
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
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
    Private Sub rbtnZoom1251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If C1Report1.IsBusy Then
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
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom1501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy Then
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
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub rbtnZoom2001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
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
    Private Sub rbtnZoom5001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy Then
                ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.Custom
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
    ''' <summary>
    ''' StartPageIdx is zero-based, but rebPageNo shows a one-based page number; this handler sets
    ''' index 0 and displays "1".
    ''' </summary>
    Private Sub rbtnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"
    End Sub
    Private Sub rbtnLastPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnLastPage.Click
        ' For the last page, the index is Pages.Count - 1 and the label shows Pages.Count itself;
        ' with 5 pages, that is index 4 and the text "5".
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        ' The Integer count is converted to text by an implicit conversion on assignment to Text.
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.Pages.Count
    End Sub
    Private Sub rbtnPreviousPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx - 1
        ' Subtracting -1 adds 1, which turns the new zero-based index into the displayed page
        ' number. For example, moving back from index 3 gives index 2 and the text "3".
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1
    End Sub
    Private Sub rbtnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
        ' Adds 1 to the new index for display: moving forward from index 2 gives index 3 and the
        ' text "4".
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1

    End Sub
    Private Sub rbtnPreviewFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        ' Shows the preview control's built-in text search panel.
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub
    ''' <summary>
    ''' Pan and TextSelection are mutually exclusive mouse modes, so each tool button clears the
    ''' other's toggle.
    ''' </summary>
    Private Sub rbtnHandTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.Pan
        rbtnTextSelectTool.Pressed = False
    End Sub
    Private Sub rbtnTextSelectTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.TextSelection
        rbtnHandTool.Pressed = False
    End Sub
    ''' <summary>
    ''' Exports C1Report1 as PDF. It runs the sequence shared by all seven export handlers, which
    ''' differ only in the dialog filter, the default extension and the FileFormatEnum value they
    ''' pass.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        ' The dialog's return value is not read; the code tests FileName instead, which stays
        ' empty when no file is chosen, so nothing is rendered in that case.
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            ' ".pdf" is appended only when the chosen path contains no dot at all. "C:\Orders\po"
            ' becomes "C:\Orders\po.pdf", while any dot anywhere in the full path, including one
            ' in a folder name, leaves the path unchanged.
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".pdf"
            End If


            ' The report is rendered straight to the chosen path before the user is asked
            ' anything, so the file exists whichever answer is given next.
            C1Report1.RenderToFile(path, FileFormatEnum.PDF)
            Dim o As New frmError
            ' Result is preset to True before the dialog is shown, so the file is opened unless
            ' the dialog sets Result to False.
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            ' The prompt form is disposed on both branches before the method leaves or opens the
            ' file.
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                ' Hands the saved path to the shell, which opens it with whatever application is
                ' associated with its extension.
                Process.Start(path)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same sequence as rbtnExportPdf_Click, but renders with FileFormatEnum.PDFSubset.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing

        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".pdf"
            End If


            ' Only the format value differs from the plain PDF export; the path handling and the
            ' open prompt are the same.
            C1Report1.RenderToFile(path, FileFormatEnum.PDFSubset)
            Dim o As New frmError
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                Process.Start(path)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Follows the same sequence as rbtnExportPdf_Click, but renders with
    ''' FileFormatEnum.PDFEmbedFonts.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".pdf"
            End If


            ' Renders to the completed path with the embed-fonts PDF format before the open prompt
            ' is shown.
            C1Report1.RenderToFile(path, FileFormatEnum.PDFEmbedFonts)
            Dim o As New frmError
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                Process.Start(path)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same sequence for HTML: the filter offers *.html, and ".html" is appended only
    ''' to a path that has no dot.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".html"
            End If


            ' Renders with FileFormatEnum.HTML to the completed path before the open prompt is
            ' shown.
            C1Report1.RenderToFile(path, FileFormatEnum.HTML)
            Dim o As New frmError
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                Process.Start(path)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same sequence as rbtnExportHtml_Click, with the same .html filter and default
    ''' extension, but renders with FileFormatEnum.XHTML.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".html"
            End If


            ' The XHTML output is still saved under an .html name when the user typed no
            ' extension.
            C1Report1.RenderToFile(path, FileFormatEnum.XHTML)
            Dim o As New frmError
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                Process.Start(path)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same HTML save sequence, but renders with FileFormatEnum.HTMLDrillDown.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".html"
            End If


            ' Renders the drill-down HTML to the completed path before the open prompt is shown.
            C1Report1.RenderToFile(path, FileFormatEnum.HTMLDrillDown)
            Dim o As New frmError
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                Process.Start(path)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Follows the same HTML save sequence, but renders with FileFormatEnum.HTMLPaged.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim dialog As New System.Windows.Forms.SaveFileDialog()
        Dim path As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") Then
                path = dialog.FileName.ToString()
            Else
                path = dialog.FileName.ToString() & ".html"
            End If


            ' Renders the paged HTML to the completed path; the open prompt below is the same as
            ' in the other export handlers.
            C1Report1.RenderToFile(path, FileFormatEnum.HTMLPaged)
            Dim o As New frmError
            o.Result = True
            o.message = "Would you like to open the file?"
            o.Header = "Open file"
            o.ShowDialog()
            If o.Result = False Then
                o.Dispose()
                o = Nothing
                Exit Sub
            Else
                o.Dispose()
                o = Nothing
                Process.Start(path)
            End If

        End If
    End Sub

End Class
