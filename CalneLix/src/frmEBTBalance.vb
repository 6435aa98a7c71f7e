''' <summary>
''' Lets the operator choose which EBT balance to check. Each of the two buttons opens a modal
''' frmCreditCardMercury set up as a balance inquiry for 0.00, one flagged TranTypeEBTFood and the
''' other TranTypeEBT. The chosen form is disposed once it returns, and this form then closes.
''' Cancel just closes.
''' </summary>
Public Class frmEBTBalance

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Dim frmcredit = New frmCreditCardMercury
        frmcredit.TranTypeEBTFood = True
        frmcredit.BalanceInquiry = True
        frmcredit.transactionType.Text = "Balance"
        frmcredit.txtAmount.Text = "0.00"
        frmcredit.ShowDialog()
        frmcredit.Dispose()
        frmcredit = Nothing
        Me.Close()
    End Sub

    Private Sub MetroButton2_Click(sender As Object, e As EventArgs) Handles MetroButton2.Click
        Dim frmcredit = New frmCreditCardMercury
        frmcredit.TranTypeEBT = True
        frmcredit.BalanceInquiry = True
        frmcredit.transactionType.Text = "Balance"
        frmcredit.txtAmount.Text = "0.00"
        frmcredit.ShowDialog()
        frmcredit.Dispose()
        frmcredit = Nothing
        Me.Close()
    End Sub
End Class
