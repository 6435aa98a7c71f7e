' Lets the user pick an authorized purchaser: the caller sets custid before loading, the grid
' lists that customer's purchasers, and Select overwrites custid with the chosen value.
Imports System.Management
Imports System.Drawing.Printing
Public Class frmAuthPurchaser
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Serves as both input and output, so Cancel returns the caller's original customer id.
    ''' </summary>
    Public custid As String

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        Try
            ' A failed read shows an error, keeps the form open and leaves custid unchanged.
            custid = CStr(C1TrueDBGrid2.Item(C1TrueDBGrid2.RowBookmark(C1TrueDBGrid2.Row), "AuthorizedPurcahser"))
            Me.Close()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub frmAuthPurchaser_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.AuthPurchaserTableAdapter.FillByCustomerId(Me.POSDataSet.AuthPurchaser, custid)
    End Sub
End Class
