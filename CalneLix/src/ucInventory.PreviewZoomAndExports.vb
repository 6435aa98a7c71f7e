' Drives the print preview of the inventory report from the ribbon: layout buttons arrange the
' preview pane as a continuous grid of pages, zoom buttons set a fixed zoom factor or fit to page
' width, and navigation buttons move the pane's first visible page and show its one-based number
' in rebPageNo. Export buttons ask for a path, add a default extension when the name has none,
' render C1Report1 straight to that file in the chosen format, and then use a frmError dialog to
' ask whether to open the result. All handlers share two objects, C1PrintPreviewControl1 for
' viewing and C1Report1 for rendering. Within the layout group, the zoom group and the mouse-tool
' pair, each handler clears the Pressed state of its sibling buttons so they behave like radio
' buttons. The groups never touch one another's buttons, so a layout choice and a zoom choice stay
' pressed together.
Imports DevExpress.XtraCharts
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports C1.C1Excel
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing

Partial Public Class ucInventory
    Inherits System.Windows.Forms.UserControl

#Region "Ribbon Button Events"

    ''' <summary>
    ''' Shows two pages side by side: 2 columns by 1 row gives 2 pages per screen. Continuous and
    ''' GridLayout are set on every click, not only Cols and Rows, so the grid takes effect whatever
    ''' layout the pane had before. This handler clears only the other layout buttons and never sets
    ''' its own Pressed state. The zoom buttons are left alone.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.GridLayout
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Shows four pages as a square grid: 2 columns by 2 rows gives 4 pages. The steps match the
    ''' two-page handler, and only the column and row counts differ.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.GridLayout
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Shows eight pages: 4 columns by 2 rows gives 8 pages. Cols is the value that grows here
    ''' compared with the four-page layout, so pages get narrower while keeping two rows.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.GridLayout
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Shows twelve pages: 4 columns by 3 rows gives 12 pages. To add another grid size, copy one
    ''' of these handlers, change Cols and Rows, and clear the new button from every sibling handler
    ''' as well as clearing the siblings here.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = C1.Win.C1Preview.PageLayoutEnum.GridLayout
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub

    ''' <summary>
    ''' Switches to PageWidth mode, so the pane scales pages to its own width instead of using a
    ''' fixed factor. Unlike the fixed-factor buttons, this handler has no busy check and no Try
    ''' block. It clears all nine fixed-zoom buttons.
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
    ''' Sets a fixed zoom of 0.1, that is one tenth of actual size. Every fixed-zoom handler follows
    ''' the same pattern: refuse while C1Report1 is rendering, set the factor, switch the mode to
    ''' Custom, then clear the other zoom buttons, including the fit-to-window one.
    ''' </summary>
    Private Sub rbtnZoom101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            ' While the report is rendering, the user sees an error and the handler returns before
            ' anything changes. The zoom factor, the mode and the pressed states of the other
            ' buttons all stay as they were.
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' The factor is assigned first and the mode is then set to Custom. This takes the pane
            ' out of PageWidth mode if the fit button put it there, so the pane uses the factor
            ' just stored.
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 0.25. The busy check, the mode switch and the clearing of siblings are
    ''' the same as in the 0.1 handler. The sibling list here leaves out only this handler's own
    ''' button.
    ''' </summary>
    Private Sub rbtnZoom251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 0.5, half of actual size. It follows the same guard-then-set pattern as
    ''' the other fixed-zoom handlers.
    ''' </summary>
    Private Sub rbtnZoom501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 0.75. The number in the button name does not take part in any
    ''' calculation. Only the literal assigned to ZoomFactor decides the zoom.
    ''' </summary>
    Private Sub rbtnZoom751_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 0.75
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 1, so pages are shown at their actual size. It clears every other zoom
    ''' button, including fit-to-window.
    ''' </summary>
    Private Sub rbtnZoom1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 1.25, slightly enlarged. Any new zoom button must also be added to the
    ''' clearing list in each of these handlers, or two zoom buttons could appear pressed at once.
    ''' </summary>
    Private Sub rbtnZoom1251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.25
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 1.5. The steps are otherwise identical to the other fixed-zoom
    ''' handlers.
    ''' </summary>
    Private Sub rbtnZoom1501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 1.5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom2001.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 2, double the actual size.
    ''' </summary>
    Private Sub rbtnZoom2001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 2
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom5001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a fixed zoom of 5, the largest fixed step offered here. It is guarded against a busy
    ''' report like the smaller steps.
    ''' </summary>
    Private Sub rbtnZoom5001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy = True Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            C1PrintPreviewControl1.PreviewPane.ZoomFactor = 5
            C1PrintPreviewControl1.PreviewPane.ZoomMode = C1.Win.C1Preview.ZoomModeEnum.Custom
            rbtnZoomFitToWindow1.Pressed = False
            rbtnZoom101.Pressed = False
            rbtnZoom251.Pressed = False
            rbtnZoom501.Pressed = False
            rbtnZoom751.Pressed = False
            rbtnZoom1001.Pressed = False
            rbtnZoom1251.Pressed = False
            rbtnZoom1501.Pressed = False
            rbtnZoom2001.Pressed = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Jumps to the first page. StartPageIdx is zero-based while the box shows a one-based number,
    ''' so index 0 is displayed as "1".
    ''' </summary>
    Private Sub rbtnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"
    End Sub

    ''' <summary>
    ''' Jumps to the last page by taking the page count minus one as the index. With 12 pages, for
    ''' example, StartPageIdx becomes 11 and the box shows "12".
    ''' </summary>
    Private Sub rbtnLastPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnLastPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        ' The integer count is converted implicitly to the Text string.
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.Pages.Count
    End Sub

    ''' <summary>
    ''' Moves back one page. The box is refreshed from StartPageIdx after the assignment, so it
    ''' shows whatever index the pane actually holds.
    ''' </summary>
    Private Sub rbtnPreviousPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx - 1
        ' Subtracting -1 is the same as adding 1. This turns the zero-based index into the
        ' one-based number shown: moving from index 3 to 2 displays "3".
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1
    End Sub

    ''' <summary>
    ''' Moves forward one page and displays the new index plus one. Moving from index 0 to 1, for
    ''' example, displays "2".
    ''' </summary>
    Private Sub rbtnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
    End Sub

    ''' <summary>
    ''' Opens the preview control's text search panel. This handler only shows the panel and never
    ''' hides it.
    ''' </summary>
    Private Sub rbtnPreviewFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub

    ''' <summary>
    ''' Puts the mouse into pan mode so dragging moves the view. The pan and text-select tools are a
    ''' pair, and each handler clears the other's button.
    ''' </summary>
    Private Sub rbtnHandTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.Pan
        rbtnTextSelectTool.Pressed = False
    End Sub

    ''' <summary>
    ''' Puts the mouse into text-selection mode and clears the hand tool button, the reverse of the
    ''' pan handler.
    ''' </summary>
    Private Sub rbtnTextSelectTool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = C1.Win.C1Preview.MouseModeEnum.SelectText
        rbtnHandTool.Pressed = False
    End Sub


    ''' <summary>
    ''' Exports the report as PDF using the PDF format value. Every export handler below follows the
    ''' same sequence: ask for a path, add the extension if needed, render, then offer to open the
    ''' file. The sequence has no busy check and no Try block, so a failing render or open is not
    ''' caught here.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        ' The dialog result is not checked. A new SaveFileDialog starts with an empty FileName,
        ' and cancelling leaves it empty, so the empty-name test below is what skips the export on
        ' cancel.
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            ' The extension is added only when the path contains no dot anywhere. For example,
            ' "report" becomes "report.pdf", while "report.final" is used unchanged.
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".pdf"
            End If
            ' Renders C1Report1 directly to the chosen path, independently of what the preview
            ' pane is showing.
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.PDF)
            Dim promptFlash As frmError = New frmError
            ' Result is set to True before the dialog opens. If the dialog leaves it unchanged,
            ' the file is opened, and only a Result changed away from True skips opening.
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            ' Both branches dispose the prompt before leaving or opening the file, so the dialog
            ' is released whichever answer is given.
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                ' Hands the saved path to Process.Start, which opens the file in whatever program
                ' the system uses for that extension.
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the PDF export, but renders with the PdfDbcs format value. The filter and the
    ''' default ".pdf" extension are unchanged.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".pdf"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.PdfDbcs)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the PDF export, rendering with the PDFEmbedFonts format value and still
    ''' defaulting to ".pdf".
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "PDF Files |*.pdf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".pdf"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.PDFEmbedFonts)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the HTML format value. An extensionless name gets ".html", and the open prompt
    ''' works as in the PDF export.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.HTML)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the HTML export but renders with HtmlShowAllContent. Path handling and the open
    ''' prompt are identical.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.HtmlShowAllContent)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same HTML path handling, rendering with the HTMLDrillDown format value.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.HTMLDrillDown)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same HTML path handling, rendering with the HTMLPaged format value.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "HTML Files |*.html"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.HTMLPaged)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the Excel format value to an ".xls" file. If no extension is given, ".xls" is
    ''' appended.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Excel Files |*.xls"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".xls"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.Excel)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same filter, default extension and Excel format value as the other ".xls" export,
    ''' so both buttons produce the same kind of file.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Excel Files |*.xls"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".xls"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.Excel)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the OpenXml format value, so an extensionless name gets ".xlsx" to match the
    ''' filter.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Excel Files |*.xlsx"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".xlsx"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.OpenXml)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the RTF format value and defaults to ".rtf".
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "RTF Files |*.rtf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".rtf"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.RTF)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the Text format value and defaults to ".txt".
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Text Files |*.txt"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".txt"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.Text)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the TIFF format value. The default extension is the three-letter ".tif" used in
    ''' the filter.
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Tag Image File Format |*.tif"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".tif"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.TIFF)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the RTFLabels format value. It shares the ".rtf" default with the plain RTF
    ''' export and differs only in the format passed to RenderToFile.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "RTF (Labels) File Format |*.rtf"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".rtf"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.RTFLabels)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the TextSinglePage format value. It shares the ".txt" default with the Text
    ''' export but passes a different format.
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Single Page Text |*.txt"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".txt"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.TextSinglePage)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with the CompressedMetafile format value and defaults to ".zip". If the user agrees,
    ''' Process.Start opens that archive with the program the system associates with the extension.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim dialog As New SaveFileDialog
        Dim URLPath As String = Nothing
        dialog.Filter = "Compressed Metafile |*.zip"
        dialog.Title = "Save File"
        dialog.ShowDialog()
        If dialog.FileName <> "" Then
            If dialog.FileName.Contains(".") = True Then
                URLPath = dialog.FileName.ToString
            Else
                URLPath = dialog.FileName.ToString + ".zip"
            End If
            C1Report1.RenderToFile(URLPath, C1.C1Report.FileFormatEnum.CompressedMetafile)
            Dim promptFlash As frmError = New frmError
            promptFlash.Result = True
            promptFlash.message = "Would you like to open the file?"
            promptFlash.Header = "Open file"
            promptFlash.ShowDialog()
            If promptFlash.Result <> True Then
                promptFlash.Dispose()
                promptFlash = Nothing
                Exit Sub
            Else
                promptFlash.Dispose()
                promptFlash = Nothing
                Process.Start(URLPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaves the preview by selecting the RibbonSalesHistory ribbon page. The preview state and
    ''' the report are not reset here.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch.Click
        RibbonSalesHistory.Selected = True
    End Sub

#End Region

End Class
