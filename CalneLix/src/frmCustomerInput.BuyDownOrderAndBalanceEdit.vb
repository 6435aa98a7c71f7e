' Handles buy-down and balance actions on the customer form. A button opens the order form in
' buy-down mode for the current customer, then reloads that customer's buy-down rows and clears
' the entry fields. Double-clicking a grid row loads that UPC's details, and double-clicking the
' balance unlocks it for editing after a security check.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data
Imports Microsoft.ApplicationBlocks.Data.SqlHelper
Imports System.DirectoryServices
Imports System.Management

Partial Public Class frmCustomerInput
    Inherits System.Windows.Forms.Form

#Region "New Code Temp"
    Private Sub MetroButton1_Click(sender As System.Object, e As System.EventArgs) Handles MetroButton1.Click
        Try

            Dim frm As New frmOrderForm
            frm.IsBuyDown = True
            frm.CustomerID = numCustomerID.Text
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            ' Refilling after the modal dialog closes shows rows saved there, filtered by the
            ' customer ID text.
            Me.BuyDownTableAdapter.Fill(Me.POSDataSet.BuyDown, numCustomerID.Text)

            txtUPC_BuyDown.Focus()
            txtUPC_BuyDown.Text = ""
            txtAmount_BuyDown.Text = ""
            txtItemDescription_BuyDown.Text = ""
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub C1FlexGrid1_DoubleClick(sender As Object, e As System.EventArgs) Handles C1FlexGrid1.DoubleClick
        Try
            ' The UPC is read from the current row by column name, so the column must be named
            ' exactly UPCCOde.
            Dim upc As String = C1FlexGrid1.Item(C1FlexGrid1.Row, "UPCCOde").ToString()
            GetItemDetails(upc)
            C1FlexGrid1.Visible = False
            C1FlexGrid1.TopRow = C1FlexGrid1.Rows.Count - 1
            Me.txtAmount_BuyDown.Focus()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub numBalance_DoubleClick(sender As System.Object, e As System.EventArgs) Handles numBalance.DoubleClick

        Dim SecurityMessage As String = String.Empty
        ' Checks permission 40 with the last signed-in user's stored credentials; on failure
        ' SecurityMessage is passed to the override dialog.
        Dim AuthorizeSecurity As Boolean = tallebex.dbConnection.CheckSecurity(40, My.Settings.RegisterSetup_LastUserPassword, True, SecurityMessage, My.Settings.RegisterSetup_LastUserID)

        If Not AuthorizeSecurity Then
            Dim frm As New frmSecurityOverride
            frm.SecurityMessage = SecurityMessage
            frm.FormId = 40
            frm.ShowDialog()
            ' Only an authorized override unlocks the balance, and nothing here sets it back to
            ' read-only.
            If frm.Authorized = True Then
                numCustomerBalance.ReadOnly = False
            End If
            frm.Dispose()
        Else
            numCustomerBalance.ReadOnly = False
        End If
    End Sub
#End Region
End Class
