Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

''' <summary>
''' Physical inventory: every item is listed with its on-hand quantity; the counted quantities
''' typed into the OnHand column are saved to Inventory. TakeInventoryTableAdapter loads the list.
''' </summary>
Public Class ucTakeInventory
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' mainform must be set before this runs.
    ''' </summary>
    Public Sub Shown()
        Try
            UpdateGrid()
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub UpdateGrid()
        Try
            Me.TakeInventoryTableAdapter.Fill(Me.POSDataSet.TakeInventory)
            ' The sheet shows the item and its count; only the count can be typed over.
            For Each col As C1.Win.C1TrueDBGrid.C1DisplayColumn In C1TrueDBGrid1.Splits(0).DisplayColumns
                col.Visible = col.Name = "UPCCode" Or col.Name = "ItemDescription" Or col.Name = "DepartmentID" Or col.Name = "OnHand"
            Next
            For Each col As DataColumn In Me.POSDataSet.TakeInventory.Columns
                col.ReadOnly = col.ColumnName <> "OnHand"
            Next
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        Try
            Me.Validate()
            Me.TakeInventoryBindingSource.EndEdit()
            ' Only the counted quantity is written back, so items whose other columns are empty
            ' save as well.
            For Each row As DataRow In Me.POSDataSet.TakeInventory.Rows
                If row.RowState = DataRowState.Modified Then
                    SqlHelper.ExecuteNonQuery(tallebex.dbConnection.SqlConn, CommandType.Text, "UPDATE Inventory SET OnHand = @OnHand WHERE UPCCode = @UPCCode", _
                        New SqlParameter("@OnHand", row("OnHand")), New SqlParameter("@UPCCode", row("UPCCode")))
                End If
            Next
            Me.POSDataSet.TakeInventory.AcceptChanges()
            dialogs.ShowToast("Inventory counts saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
