' Pastes copied button details onto a target button for the configured terminal, using the
' page-button copy after a right-click and the ordinary button copy otherwise.
Imports System.Data.SqlServerCe
Imports System.Web
Imports System.Security.Cryptography
Imports System.Security

Partial Public Class ucMenuSetup
    Inherits System.Windows.Forms.UserControl

    Private Sub pagePasteDetails_Click(sender As Object, e As EventArgs) Handles pagePasteDetails.Click
        ' A value of -1 means no page button has been copied, so the click does nothing.
        If PageBtnCopiedID <> -1 Then
            Dim TerminalId As String = My.Settings.RegisterSetupTerminalNumber

            If PageButtonRightClick Then

                tallebex.dbConnection.CopyPageButtonDetails(TerminalId, CopiedButtonId, ButtonIdToPasterOn)
                ButtonIdToPasterOn = -1
            Else
                tallebex.dbConnection.CopyButtonDetails(TerminalId, CopiedButtonId, ButtonIdToPasterOn)
                ' Only the ordinary-button path reloads the selected page's buttons.
                LoadMenuButtons(SelectedPageNum)
                ButtonIdToPasterOn = -1
            End If

        End If

    End Sub

End Class
