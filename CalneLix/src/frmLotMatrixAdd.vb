''' <summary>
''' Opens on a new lot matrix row with the caller-set UPCCode in its UPC box, then saves that row to
''' the database or closes without saving.
''' </summary>
Public Class frmLotMatrixAdd

    Public UPCCode As String

    Private Sub frmLotMatrixAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LotMatrixBindingSource.AddNew()
        Me.txtUPCCode.Text = UPCCode
    End Sub

    Private Sub cmdUpdate_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        Try
            ' EndEdit must come before Update, since the added row joins the table only once
            ' committed; any failure keeps the form open and shows the error.
            LotMatrixBindingSource.EndEdit()
            LotMatrixTableAdapter.Update(POSDataSet.LotMatrix)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
