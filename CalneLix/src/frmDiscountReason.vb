''' <summary>
''' Lists discount descriptions in a grid and, when one is selected, passes its ID and InvoiceID to
''' tallebex.dbConnection.InsertDiscountCode, then closes.
''' </summary>
Public Class frmDiscountReason
    ''' <summary>
    ''' The caller sets this before cmdSelect is clicked; it is passed unchanged.
    ''' </summary>
    Public InvoiceID As String
    Private Sub frmDiscountReason_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DiscountDescriptionTableAdapter.Fill(Me.POSDataSet.DiscountDescription)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles cmdSelect.Click
        ' The current row's position is turned into a bookmark so the ID column is read from the
        ' row the user has highlighted.
        Dim DiscountID As String = C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ID").ToString
        tallebex.dbConnection.InsertDiscountCode(InvoiceID, DiscountID)
        Me.Close()
    End Sub
End Class
