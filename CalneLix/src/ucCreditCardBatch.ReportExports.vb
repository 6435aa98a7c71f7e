' Exports whatever report C1Report1 currently holds to a file, with one click handler per export
' format. Every handler follows the same path. A SaveFileDialog asks for a name, and an extension
' matching the format is appended when the name has no dot. C1Report1.RenderToFile then writes the
' file, and a frmError prompt asks whether to open it; if accepted, the path goes to
' Process.Start. The handlers share no state except C1Report1, and the two delegate types at the
' end are declared for use with C1Report instances.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class ucCreditCardBatch
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Exports with FileFormatEnum.HTML. The dialog's return value is never checked. Instead, an
    ''' empty FileName, which a new SaveFileDialog keeps when closed without a choice, is what skips
    ''' the export.
    ''' </summary>
    Private Sub rbtnExportHtml_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtnExportHtml.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        ' The filter lists one *.html entry, which only narrows what the dialog shows. The
        ' extension for a bare typed name is added by the code below.
        fileSave.Filter = "HTML Files |*.html"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        ' With no name picked, nothing is rendered and no prompt is shown, so cancelling leaves no
        ' file behind.
        If fileSave.FileName <> "" Then
            ' Any dot keeps the name as typed. For example, "C:\out\batch" becomes
            ' "C:\out\batch.html", while "batch.htm" is written exactly as "batch.htm".
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".html"
            End If
            ' RenderToFile writes the report to the chosen path in one call. An exception from it
            ' is not caught here, so it leaves the handler before the prompt appears.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.HTML)
            ' frmError serves as a yes/no prompt. Result is preset to True before ShowDialog, so
            ' the file is opened unless the form sets Result back to False.
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            ' Result is read before Dispose. Both branches dispose the prompt, but only the True
            ' branch hands the path to Process.Start, which opens it with the program the shell
            ' associates with its extension.
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as rbtnExportHtml_Click, but rendering FileFormatEnum.HTMLDivBased. A bare name
    ''' still receives .html.
    ''' </summary>
    Private Sub rbtnExportHtml2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtml2.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "HTML Files |*.html"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".html"
            End If
            ' This format value is the only difference from rbtnExportHtml_Click. Filter, appended
            ' extension and the open prompt are the same.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.HTMLDivBased)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub


    ''' <summary>
    ''' HTML export using FileFormatEnum.HTMLDrillDown, saved under .html like the other HTML
    ''' handlers.
    ''' </summary>
    Private Sub rbtnExportHtmlDrillDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlDrillDown.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "HTML Files |*.html"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                ' For example, "summary" becomes "summary.html" before rendering.
                fileSaveName = fileSave.FileName.ToString + ".html"
            End If
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.HTMLDrillDown)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' HTML export using FileFormatEnum.HTMLPaged, with the same dialog, extension rule and open
    ''' prompt as the other HTML handlers.
    ''' </summary>
    Private Sub rbtnExportHtmlPaged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportHtmlPaged.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "HTML Files |*.html"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".html"
            End If
            ' The paged format is chosen only by this enum value; the chosen path is passed on
            ' unchanged.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.HTMLPaged)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.Excel, using the .xls filter and appended extension.
    ''' </summary>
    Private Sub rbtnExportXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Excel Files |*.xls"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                ' For example, "C:\out\batch" becomes "C:\out\batch.xls", while a name typed with
                ' any dot is kept unchanged.
                fileSaveName = fileSave.FileName.ToString + ".xls"
            End If
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.Excel)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same FileFormatEnum.Excel, filter and .xls extension as rbtnExportXls_Click, so
    ''' both buttons write the same kind of file.
    ''' </summary>
    Private Sub rbtnExportXls2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXls2.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Excel Files |*.xls"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".xls"
            End If
            ' Identical render call to rbtnExportXls_Click. Any change to one Excel handler has to
            ' be made in both to keep them alike.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.Excel)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renders FileFormatEnum.OpenXml with the .xlsx filter and default, producing an OpenXml
    ''' workbook.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Excel Files |*.xlsx"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                ' For example, "report" becomes "report.xlsx". A name typed as "report.xls" keeps
                ' .xls, since the dot check stops the append while the content is still OpenXml.
                fileSaveName = fileSave.FileName.ToString + ".xlsx"
            End If
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.OpenXml)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                ' The shell picks the program from the extension actually saved, which may differ
                ' from .xlsx when the user typed their own.
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.RTF, using the .rtf filter and appended extension.
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "RTF Files |*.rtf"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                ' For example, "letters" becomes "letters.rtf".
                fileSaveName = fileSave.FileName.ToString + ".rtf"
            End If
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.RTF)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.Text and .txt. It shares that extension with
    ''' rbtnExportToTextSinglePage_Click, so the two outputs are told apart only by their names.
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Text Files |*.txt"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".txt"
            End If
            ' RenderToFile receives the resolved name, so the appended .txt is part of the path
            ' that is written and later opened.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.Text)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.TIFF. The filter lists only *.tif, so existing .tiff files are
    ''' not shown in the dialog.
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Tag Image File Format |*.tif"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                ' For example, "scan" becomes "scan.tif".
                fileSaveName = fileSave.FileName.ToString + ".tif"
            End If
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.TIFF)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                ' The image opens in the shell's default viewer for .tif.
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.RTFLabels. It uses the same .rtf extension as
    ''' rbtnExportRtf_Click, so only the dialog's filter text differs for the user.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "RTF (Labels) File Format |*.rtf"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".rtf"
            End If
            ' Only this enum value separates label output from the plain RTF export.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.RTFLabels)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.TextSinglePage and .txt, the same extension the plain text
    ''' export uses.
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Single Page Text |*.txt"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                fileSaveName = fileSave.FileName.ToString + ".txt"
            End If
            ' The single-page layout comes from this enum value alone; the path handling matches
            ' rbtnExportText_Click.
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.TextSinglePage)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports with FileFormatEnum.CompressedMetafile, saved under .zip.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim fileSave As New System.Windows.Forms.SaveFileDialog
        Dim fileSaveName As String = Nothing

        fileSave.Filter = "Compressed Metafile |*.zip"
        fileSave.Title = "Save File"
        fileSave.ShowDialog()
        If fileSave.FileName <> "" Then
            If fileSave.FileName.Contains(".") Then
                fileSaveName = fileSave.FileName.ToString
            Else
                ' For example, "batch" becomes "batch.zip".
                fileSaveName = fileSave.FileName.ToString + ".zip"
            End If
            C1Report1.RenderToFile(fileSaveName, C1.C1Report.FileFormatEnum.CompressedMetafile)
            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            If f.Result = False Then
                f.Dispose()
                f = Nothing
            Else
                f.Dispose()
                f = Nothing
                ' Process.Start opens the .zip with the shell's handler for that extension.
                Process.Start(fileSaveName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Private delegate type for a sub with no parameters, visible only within ucCreditCardBatch.
    ''' </summary>
    Private Delegate Sub printreport()
    ''' <summary>
    ''' Public delegate type for a sub taking one C1Report. Because it is public, code outside the
    ''' class can create instances that target any sub with that signature.
    ''' </summary>
    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)

End Class
