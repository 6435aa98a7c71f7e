Partial Public Class ucCustomers
    Inherits System.Windows.Forms.UserControl

    Public Delegate Sub printreport1(ByVal c1report As C1.C1Report.C1Report)

    Private Delegate Sub printreport()

    ''' <summary>
    ''' Each export handler follows the same order: ask for a path, add the extension if none was
    ''' typed, render C1Report1 to that file, then offer to open it. The format passed to
    ''' RenderToFile is what decides the file contents, not the extension.
    ''' </summary>
    Private Sub rbtnExportXlsx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportXlsx.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing

        '**** Declaration of file dialog that we use for the saving of the file. *******************************

        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "Excel Files |*.xlsx"
        saveFileDialog1.Title = "Save File"

        ' The dialog result is not read. A new dialog starts with an empty FileName, and
        ' cancelling leaves it empty, so the FileName check below is what skips the export on
        ' cancel.
        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then

            ' Any dot anywhere in the chosen path counts as an extension, including one in a
            ' folder name, and the name is then used exactly as typed. A typed extension is kept
            ' even when it differs from the format that is rendered.
            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                ' A name with no dot gets the format's extension. For example,
                ' C:\Reports\customers becomes C:\Reports\customers.xlsx.
                strFileName = saveFileDialog1.FileName.ToString + ".xlsx"

            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.OpenXml)

            Dim f As New frmError
            ' Result is set to True before the form is shown, so the file is opened unless
            ' frmError sets Result to False.
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing

                ' The form is already disposed by this point, so only strFileName is used.
                ' Process.Start opens the file with the program Windows has associated with its
                ' extension.
                System.Diagnostics.Process.Start(strFileName)
            End If


        End If

    End Sub

    ''' <summary>
    ''' The rendered format is RTF, and a name with no dot gets the .rtf extension.
    ''' </summary>
    Private Sub rbtnExportRtf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtf.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing

        '**** Declaration of file dialog that we use for the saving of the file. *******************************

        '**** With the release of Microsoft Office Word 2007 the default Word file format was changed.************
        '**** for all versions of Office (2000 and Above) you can save the file as an rtf file which will ********
        '**** open in Word.   ***************************************************************************

        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "RTF Files |*.rtf"

        saveFileDialog1.Title = "Save File"

        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then

            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                strFileName = saveFileDialog1.FileName.ToString + ".rtf"

            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.RTF)

            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing

                System.Diagnostics.Process.Start(strFileName)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Plain Text format. A name with no dot gets the .txt extension.
    ''' </summary>
    Private Sub rbtnExportText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportText.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing


        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "Text Files |*.txt"

        saveFileDialog1.Title = "Save File"

        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then

            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                strFileName = saveFileDialog1.FileName.ToString + ".txt"
            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.Text)

            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing
                System.Diagnostics.Process.Start(strFileName)
            End If

        End If


    End Sub

    ''' <summary>
    ''' Renders the report as a TIFF image with the .tif extension, following the same save and open
    ''' flow as the other exports.
    ''' </summary>
    Private Sub rbtnExportTIFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportTIFF.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing


        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "Tag Image File Format |*.tif"

        saveFileDialog1.Title = "Save File"

        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then


            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                strFileName = saveFileDialog1.FileName.ToString + ".tif"
            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.TIFF)

            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing
                System.Diagnostics.Process.Start(strFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Renders the report in the RTFLabels format. It uses the same .rtf extension and flow as the
    ''' RTF export, so the two files can only be told apart by the format they were rendered with.
    ''' </summary>
    Private Sub rbtnExportRtfLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportRtfLabels.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing

        '**** Declaration of file dialog that we use for the saving of the file. *******************************

        '**** With the release of Microsoft Office Word 2007 the default Word file format was changed.************
        '**** for all versions of Office (2000 and Above) you can save the file as an rtf file which will ********
        '**** open in Word.   ***************************************************************************

        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "RTF (Labels) File Format |*.rtf"

        saveFileDialog1.Title = "Save File"

        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then


            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                strFileName = saveFileDialog1.FileName.ToString + ".rtf"

            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.RTFLabels)

            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing
                System.Diagnostics.Process.Start(strFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' TextSinglePage writes the report as one page of text. It shares the .txt extension with the
    ''' plain Text export.
    ''' </summary>
    Private Sub rbtnExportToTextSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing


        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "Single Page Text |*.txt"

        saveFileDialog1.Title = "Save File"

        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then

            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                strFileName = saveFileDialog1.FileName.ToString + ".txt"

            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.TextSinglePage)

            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing
                System.Diagnostics.Process.Start(strFileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' The compressed metafile is saved with a .zip extension, so opening it afterwards starts
    ''' whatever program is registered for .zip files.
    ''' </summary>
    Private Sub rbtnExportCompressedMetafile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        Dim strFileName As String = Nothing

        '********************************************************************************************************
        '**** The following code handles where we want the file to be save to. **********************************
        '********************************************************************************************************

        saveFileDialog1.Filter = "Compressed Metafile |*.zip"

        saveFileDialog1.Title = "Save File"

        saveFileDialog1.ShowDialog()

        '*****************************************************************************************************************************
        '*** This block of If statements checks which format the file name is going to be saved as ***************************
        '*** and then adds it the strFileName variable, which in turn is used to store the file in a specific location ****
        '*****************************************************************************************************************************

        If saveFileDialog1.FileName <> "" Then


            If saveFileDialog1.FileName.Contains(".") Then
                strFileName = saveFileDialog1.FileName.ToString

            Else
                strFileName = saveFileDialog1.FileName.ToString + ".zip"
            End If

            '*** This renders the file contents into the file being created. ***********************************************************

            C1Report1.RenderToFile(strFileName, C1.C1Report.FileFormatEnum.CompressedMetafile)

            Dim f As New frmError
            f.Result = True
            f.message = "Would you like to open the file?"
            f.Header = "Open file"
            f.ShowDialog()
            Dim yesno As Boolean = f.Result

            If yesno = False Then
                f.Dispose()
                f = Nothing

            Else
                f.Dispose()
                f = Nothing
                System.Diagnostics.Process.Start(strFileName)
            End If


        End If

    End Sub


    Private Sub C1Ribbon1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Ribbon1.MouseEnter
        ' Entering the ribbon both closes and hides the radial menu, so it does not stay over the
        ' ribbon commands.
        radialMenu1.IsOpen = False
        radialMenu1.Visible = False
    End Sub


    Private Sub txtWildCard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtWildCard.KeyDown
        ' The Down arrow moves focus from the search box to the grid, so the user can step through
        ' the filtered rows with the keyboard. Other keys are left to the text box.
        If e.KeyCode = Keys.Down Then
            GridCustomers.Select()
            Me.GridCustomers.Focus()
        End If
    End Sub


    Private Sub txtWildCard_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWildCard.TextChanged
        ' The filter is rebuilt on every keystroke from the trimmed text, and both columns are
        ' matched with % on each side, so the text may appear anywhere in the customer number or
        ' company name. Typing "ab" gives [CustomerNumber] Like '%ab%' OR [CompanyName] Like
        ' '%ab%'.
        CustomersBindingSource.Filter = "[CustomerNumber] Like '%" & EscapeLikeValue(txtWildCard.Text.Trim) & "%' OR [CompanyName] Like '%" & EscapeLikeValue(txtWildCard.Text.Trim) & "%'"
    End Sub

    ''' <summary>
    ''' In the LIKE syntax of the filter string, a single quote would end the literal, so it is
    ''' doubled, and [, ], * and % are wildcard or bracket characters, so each is wrapped in
    ''' brackets to match itself. For example, O'Neil becomes O''Neil and 50% becomes 50[%].
    ''' </summary>
    Private Shared Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In value
            Select Case c
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function


End Class
