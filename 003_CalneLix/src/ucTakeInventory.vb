''' <summary>
''' Physical inventory: every item is listed with its on-hand quantity; the counted quantities
''' typed into the OnHand column are saved to Inventory through TakeInventoryTableAdapter.
''' </summary>
Public Class ucTakeInventory
    Public mainform As MainScreen
    Dim xy As New ErrorMsg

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
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub UpdateGrid()
        Try
            Me.TakeInventoryTableAdapter.Fill(Me.POSDataSet.TakeInventory)
        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        Try
            Me.Validate()
            Me.TakeInventoryBindingSource.EndEdit()
            Me.TakeInventoryTableAdapter.Update(Me.POSDataSet.TakeInventory)
            xy.ShowToast("Inventory counts saved", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
        Catch ex As Exception
            xy.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
