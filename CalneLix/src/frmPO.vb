' Lets the user choose a purchase order number for one customer; the caller sets custid before
' showing the form and reads PONumber after it closes, which stays unassigned on cancel.
Imports C1.Win.C1TrueDBGrid
Imports C1.Win.C1FlexGrid

Public Class frmPO
    Public PONumber As String
    Public custid As String


    Private Sub frmPO_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' custid must already be set, since it filters the rows loaded.
        PONumbersTableAdapter.FillByCustId(POSDataSet.PONumbers, custid)

    End Sub

    Private Sub cmdselect_Click(sender As Object, e As System.EventArgs) Handles cmdSelect.Click
        Try
            ' On error, such as an empty grid, the message shows and the form stays open.
            PONumber = CStr(C1TrueDBGrid2(C1TrueDBGrid2.RowBookmark(C1TrueDBGrid2.Row), "PONumber"))
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Software Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub cmdclose_Click(sender As Object, e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
