' Runs the ribbon commands of the shelf-labels report preview: leaving the preview, printing, page
' orientation, page-grid layouts, fixed zoom levels, page navigation, mouse tools, and exporting
' the report to files. All handlers work on one shared pair of objects. C1Report1 supplies the
' pages, and C1PrintPreviewControl1 displays it, so every print, layout change and export goes
' through the same report. Groups of ribbon toggle buttons act as single-choice sets because each
' handler clears the Pressed state of its sibling buttons. Print, orientation and fixed-zoom
' handlers first check C1Report1.IsBusy and show an error instead of acting while a render runs.
' Each export handler follows one sequence: ask for a path, add an extension if needed, render to
' that file, then offer to open it.
Imports C1.C1Report
Imports C1.Win.C1Preview
Partial Public Class ucShelfLabels
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Leaves the preview and brings the user back to the main ribbon tab and the main docking tab.
    ''' </summary>
    Private Sub rbtnReturnToSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnReturnToSearch.Click
        ' Cancel is set before the view switches, so a render still running on the report is asked
        ' to stop rather than continue behind the search screen.
        C1Report1.Cancel = True
        RibbonTabMain.Selected = True
        C1DockingTabMain.Show()
    End Sub

    ''' <summary>
    ''' Prints the report currently loaded in C1Report1.
    ''' </summary>
    Private Sub rbtnPreviewPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPreviewPrint.Click
        ' A report that is still rendering is not printed: the user gets a retry message and the
        ' handler exits before Print is reached.
        If C1Report1.IsBusy Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Print()

    End Sub

    ''' <summary>
    ''' Switches the report to portrait pages and rebuilds the preview. The landscape handler below
    ''' mirrors it.
    ''' </summary>
    Private Sub rbtnPagePortrait2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPagePortrait2.Click
        ' The busy check comes before the layout is touched, so a refused click leaves the
        ' orientation exactly as it was.
        If C1Report1.IsBusy Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        ' Orientation is a report layout setting, so changing it alone does not update what the
        ' preview already shows.
        C1Report1.Layout.Orientation = OrientationEnum.Portrait
        ' Assigning the report to the preview again and then refreshing makes the preview show
        ' pages laid out in the new orientation.
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        ' Portrait and landscape form a two-button toggle pair: pressing one releases the other.
        ' The clicked button's own pressed state is left to the ribbon.
        rbtnPageLandscape2.Pressed = False
    End Sub

    ''' <summary>
    ''' Works like the portrait handler but with OrientationEnum.Landscape, and releases the
    ''' portrait button afterwards.
    ''' </summary>
    Private Sub rbtnPageLandscape2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPageLandscape2.Click
        If C1Report1.IsBusy Then
            dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
            Exit Sub
        End If
        C1Report1.Layout.Orientation = OrientationEnum.Landscape
        C1PrintPreviewControl1.Document = C1Report1
        C1PrintPreviewControl1.Refresh()
        rbtnPagePortrait2.Pressed = False
    End Sub

    ''' <summary>
    ''' Opens the report's own print dialog. Unlike printing and orientation changes, this handler
    ''' has no busy check.
    ''' </summary>
    Private Sub rbtnPageSetup2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPageSetup2.Click
        C1Report1.PrintDialog()
    End Sub

    ''' <summary>
    ''' Shows one page at a time. Each of the five page-grid handlers sets the same Continuous and
    ''' Grid settings and differs only in its column and row counts.
    ''' </summary>
    Private Sub rbtnZoomOnePage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomOnePage.Click
        ' Continuous scrolling with a Grid layout lets Cols and Rows decide how many pages sit in
        ' view: here 1 column × 1 row gives a single page.
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 1
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        ' The five page-grid buttons form one single-choice group, so each handler clears the
        ' other four.
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Two pages side by side: 2 columns × 1 row.
    ''' </summary>
    Private Sub rbtnZoomTwoPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomTwoPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 1
        rbtnZoomOnePage.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Four pages as a square block: 2 columns × 2 rows.
    ''' </summary>
    Private Sub rbtnZoomFourPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomFourPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 2
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' Eight pages: 4 columns × 2 rows.
    ''' </summary>
    Private Sub rbtnZoomEightPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomEightPages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Grid
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 2
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomTwelvePages.Pressed = False
    End Sub

    ''' <summary>
    ''' The largest grid in the group, with twelve pages in view at once.
    ''' </summary>
    Private Sub rbtnZoomTwelvePages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomTwelvePages.Click
        C1PrintPreviewControl1.PreviewPane.Continuous = True
        C1PrintPreviewControl1.PreviewPane.PageLayout = PageLayoutEnum.Grid
        ' Shows a grid of 4 columns and 3 rows.
        C1PrintPreviewControl1.PreviewPane.Cols = 4
        C1PrintPreviewControl1.PreviewPane.Rows = 3
        rbtnZoomOnePage.Pressed = False
        rbtnZoomTwoPages.Pressed = False
        rbtnZoomFourPages.Pressed = False
        rbtnZoomEightPages.Pressed = False
    End Sub

    ''' <summary>
    ''' Fits whole pages to the pane. It does this by switching ZoomMode away from Custom, so the
    ''' fixed-zoom factor no longer sets the size.
    ''' </summary>
    Private Sub rbtnZoomFitToWindow1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoomFitToWindow1.Click
        ' No busy check or Try block here, unlike the fixed-zoom handlers below.
        C1PrintPreviewControl1.PreviewPane.ZoomMode = ZoomModeEnum.FitToWidthHeight
        ' All nine fixed-zoom buttons are released, because fit-to-window replaces any fixed zoom
        ' level.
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
    ''' Sets a 10% zoom. Every fixed-zoom handler follows the same pattern: busy check, set
    ''' ZoomFactor as a fraction where 1 means 100%, switch to Custom mode, then clear the other
    ''' eight zoom buttons.
    ''' </summary>
    Private Sub rbtnZoom101_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom101.Click
        Try
            ' The busy check sits inside the Try block, so even a failure while checking the
            ' report ends in the error message below.
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
                Exit Sub
            End If
            ' The factor is stored first and the mode is then set to Custom, so the pane sizes
            ' pages from this factor rather than fitting them to the window. For example, 0.1
            ' draws a page at one tenth of its actual size.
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 25% zoom (factor 0.25) and releases the other fixed-zoom buttons.
    ''' </summary>
    Private Sub rbtnZoom251_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom251.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 50% zoom (factor 0.5), so a page appears at half its actual size.
    ''' </summary>
    Private Sub rbtnZoom501_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom501.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 75% zoom (factor 0.75) and releases the other fixed-zoom buttons.
    ''' </summary>
    Private Sub rbtnZoom751_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom751.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 100% zoom: factor 1 shows pages at their actual size.
    ''' </summary>
    Private Sub rbtnZoom1001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom1001.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 125% zoom (factor 1.25), slightly enlarged.
    ''' </summary>
    Private Sub rbtnZoom1251_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom1251.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 150% zoom (factor 1.5) and releases the other fixed-zoom buttons.
    ''' </summary>
    Private Sub rbtnZoom1501_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom1501.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Sets a 200% zoom: factor 2 doubles the page size on screen.
    ''' </summary>
    Private Sub rbtnZoom2001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom2001.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a 500% zoom, the largest fixed level. Factor 5 draws a page five times its actual size.
    ''' </summary>
    Private Sub rbtnZoom5001_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnZoom5001.Click
        Try
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")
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
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Jumps to the first page. StartPageIdx counts from zero while the page box counts from one,
    ''' so index 0 shows as "1".
    ''' </summary>
    Private Sub rbtnFirstPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnFirstPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = 0
        rebPageNo.Text = "1"
    End Sub

    ''' <summary>
    ''' Jumps to the last page of the rendered preview.
    ''' </summary>
    Private Sub rbtnLastPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnLastPage.Click
        ' The last page index is the page count minus one. With 5 pages, StartPageIdx becomes 4
        ' and the box shows "5".
        C1PrintPreviewControl1.PreviewPane.StartPageIdx = C1PrintPreviewControl1.PreviewPane.Pages.Count - 1
        ' The Integer count is converted implicitly to its string form for the Text property.
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.Pages.Count
    End Sub

    ''' <summary>
    ''' Steps back one page, then updates the page box from the new index.
    ''' </summary>
    Private Sub rbtnPreviousPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPreviousPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx -= 1
        ' Subtracting minus one adds one, turning the zero-based index into the one-based number
        ' shown. For example, index 2 after the step displays "3".
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx - -1
    End Sub

    ''' <summary>
    ''' Steps forward one page. The box again shows the index plus one, so moving from index 0 to 1
    ''' displays "2".
    ''' </summary>
    Private Sub rbtnNextPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnNextPage.Click
        C1PrintPreviewControl1.PreviewPane.StartPageIdx += 1
        rebPageNo.Text = C1PrintPreviewControl1.PreviewPane.StartPageIdx + 1
    End Sub

    ''' <summary>
    ''' Opens the preview control's text search panel. This handler only shows the panel and never
    ''' hides it.
    ''' </summary>
    Private Sub rbtnPreviewFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnPreviewFind.Click
        C1PrintPreviewControl1.TextSearchPanelVisible = True
    End Sub

    ''' <summary>
    ''' The hand tool and the text-select tool form a two-button toggle pair. Scroll mode makes
    ''' mouse drags move the page.
    ''' </summary>
    Private Sub rbtnHandTool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnHandTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.Scroll
        rbtnTextSelectTool.Pressed = False
    End Sub

    ''' <summary>
    ''' Switches the mouse to selecting text on the page and releases the hand tool.
    ''' </summary>
    Private Sub rbtnTextSelectTool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnTextSelectTool.Click
        C1PrintPreviewControl1.PreviewPane.MouseMode = MouseModeEnum.TextSelect
        rbtnHandTool.Pressed = False
    End Sub

    ''' <summary>
    ''' Exports the report as a standard PDF. Every export handler below repeats this sequence and
    ''' changes only the filter, the default extension and the FileFormatEnum value.
    ''' </summary>
    Private Sub rbtnExportPdf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportPdf.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "PDF Files |*.pdf"
        kdg.Title = "Save File"
        ' The dialog's return value is not inspected. A cancelled new dialog leaves FileName
        ' empty, so the test below skips the export.
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            ' A path containing any dot is kept as typed; otherwise ".pdf" is appended. So
            ' "C:\Labels\shelf" becomes "C:\Labels\shelf.pdf". The dot test covers the whole path,
            ' so a dot in a folder name also counts.
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".pdf"
            End If
            ' The report is written to fname in PDF format before the user is asked whether to
            ' open it.
            C1Report1.RenderToFile(fname, FileFormatEnum.PDF)
            ' frmError is used here as a yes/no prompt rather than to report an error.
            Dim myerr As New frmError
            ' Result is preset to True before the prompt is shown and read afterwards. Only a
            ' False value at that point skips opening the file.
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' explicitly on both the skip path and the open path.
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            ' The saved path is passed to Process.Start so the file opens in the application
            ' associated with its extension.
            Process.Start(fname)
        End If

    End Sub

    ''' <summary>
    ''' Same export sequence as rbtnExportPdf, but the report is rendered with
    ''' FileFormatEnum.PdfOptimized.
    ''' </summary>
    Private Sub rbtnExportPdf2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportPdf2.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "PDF Files |*.pdf"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".pdf"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.PdfOptimized)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Same PDF export sequence, differing only in rendering with FileFormatEnum.PDFEmbedFonts.
    ''' </summary>
    Private Sub rbtnExportPdfEmbedFonts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportPdfEmbedFonts.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "PDF Files |*.pdf"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".pdf"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.PDFEmbedFonts)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Exports the report as HTML. A name without a dot gets ".html", matching the *.html filter.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "HTML Files |*.html"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".html"
            End If
            ' FileFormatEnum.HTML is the plain HTML variant. The three HTML handlers that follow
            ' differ from this one only in the format value.
            C1Report1.RenderToFile(fname, FileFormatEnum.HTML)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Same HTML export sequence, rendered with FileFormatEnum.HtmlImageLinks.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "HTML Files |*.html"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.HtmlImageLinks)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Same HTML export sequence, rendered with FileFormatEnum.HTMLDrillDown.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "HTML Files |*.html"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.HTMLDrillDown)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If

    End Sub

    ''' <summary>
    ''' Same HTML export sequence, rendered with FileFormatEnum.HTMLPaged.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "HTML Files |*.html"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.HTMLPaged)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Exports to an Excel file. A name without a dot gets ".xls", matching the *.xls filter.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "Excel Files |*.xls"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".xls"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.Excel)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Matches rbtnExportXls in every step: same filter, same ".xls" extension and the same
    ''' FileFormatEnum.Excel render.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "Excel Files |*.xls"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".xls"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.Excel)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Renders with FileFormatEnum.OpenXml, and a name without a dot gets ".xlsx" appended.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        ' The filter offers only *.xlsx, the same extension that is added below to names without a
        ' dot.
        kdg.Filter = "Excel Files |*.xlsx"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".xlsx"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.OpenXml)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Exports the report as RTF. A name without a dot gets ".rtf".
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "RTF Files |*.rtf"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".rtf"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.RTF)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub

    ''' <summary>
    ''' Exports the report as plain text. A name without a dot gets ".txt".
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "Text Files |*.txt"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".txt"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.Text)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If

    End Sub

    ''' <summary>
    ''' Exports the report as a TIFF image. Both the filter and the appended extension use ".tif".
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "Tag Image File Format |*.tif"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".tif"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.TIFF)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If

    End Sub

    ''' <summary>
    ''' Uses the same ".rtf" extension as the plain RTF export. Only the render format differs, here
    ''' FileFormatEnum.RTFLabels.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim kdg As New SaveFileDialog
        Dim fname As String = Nothing
        kdg.Filter = "RTF (Labels) File Format |*.rtf"
        kdg.Title = "Save File"
        kdg.ShowDialog()
        If kdg.FileName <> "" Then
            If kdg.FileName.Contains(".") Then
                fname = kdg.FileName.ToString
            Else
                fname = kdg.FileName.ToString + ".rtf"
            End If
            C1Report1.RenderToFile(fname, FileFormatEnum.RTFLabels)
            Dim myerr As New frmError
            myerr.Result = True
            myerr.message = "Would you like to open the file?"
            myerr.Header = "Open file"
            myerr.ShowDialog()
            If Not myerr.Result Then
                myerr.Dispose()
                myerr = Nothing
                Exit Sub
            End If
            myerr.Dispose()
            myerr = Nothing
            Process.Start(fname)
        End If
    End Sub


End Class
