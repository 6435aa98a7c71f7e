' Exports the C1Report1 report to a file the user picks, either as single-page text or as a
' compressed metafile, and then offers to open it. Both export handlers follow the same steps:
' save dialog, default extension, render, then a yes/no prompt through frmError. The prompt's
' Result decides whether Process.Start launches the file. A drop-down handler shows
' C1DockingTabList.
Imports Microsoft.ApplicationBlocks.Data
Imports MenuDriveAPICall.clsMenuDriveData
Imports System.Data.SqlClient

Partial Public Class ucShelfLabels
    Inherits System.Windows.Forms.UserControl

    Private Delegate Sub printreport()
    Public Delegate Sub printreport1(c1report As C1.C1Report.C1Report)


    Private Sub rbtnExportToTextSinglePage_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportToTextSinglePage.Click

        Dim dlg As SaveFileDialog = New SaveFileDialog()
        Dim fileName As String = Nothing

        dlg.Filter = "Single Page Text |*.txt"
        dlg.Title = "Save File"
        dlg.ShowDialog()


        ' An empty FileName means the dialog closed without a choice, so nothing is rendered or
        ' prompted.
        If (dlg.FileName <> "") Then


            ' A dot anywhere in the path counts as an extension; for example C:\labels becomes
            ' C:\labels.txt, while labels.txt is kept as typed.
            If dlg.FileName.Contains(".") Then
                fileName = dlg.FileName.ToString

            Else

                fileName = dlg.FileName.ToString + ".txt"

            End If

            C1Report1.RenderToFile(fileName, C1.C1Report.FileFormatEnum.SinglePageText)

            ' Result is preset to True before ShowDialog, so the file opens unless the dialog
            ' leaves Result False.
            Dim d As New frmError
            d.Result = True
            d.message = "Would you like to open the file?"
            d.Header = "Open file"
            d.ShowDialog()
            If d.Result = False Then
                d.Dispose()
                d = Nothing

            Else
                d.Dispose()
                d = Nothing
                ' The shell opens the file with the program associated with its extension.
                Process.Start(fileName)


            End If

        End If


    End Sub


    Private Sub rbtnExportCompressedMetafile_Click(sender As System.Object, e As System.EventArgs) Handles rbtnExportCompressedMetafile.Click
        Dim dlg As SaveFileDialog = New SaveFileDialog()
        Dim fileName As String = Nothing

        dlg.Filter = "Compressed Metafile |*.zip"
        dlg.Title = "Save File"
        dlg.ShowDialog()


        If (dlg.FileName <> "") Then

            ' This uses the same extension rule as the text export, defaulting to .zip.
            If dlg.FileName.Contains(".") Then
                fileName = dlg.FileName.ToString

            Else

                fileName = dlg.FileName.ToString + ".zip"

            End If

            C1Report1.RenderToFile(fileName, C1.C1Report.FileFormatEnum.MetafileCompressed)

            Dim d As New frmError
            d.Result = True
            d.message = "Would you like to open the file?"
            d.Header = "Open file"
            d.ShowDialog()
            If d.Result = False Then
                d.Dispose()
                d = Nothing

            Else
                d.Dispose()
                d = Nothing
                Process.Start(fileName)

            End If


        End If
    End Sub

    Private Sub C1DropDownControl1_DropDown(sender As System.Object, e As System.EventArgs) Handles C1DropDownControl1.DropDown
        ' This runs on every DropDown event, so the tab list is shown each time the control opens.
        Me.C1DockingTabList.Show()
    End Sub
End Class
