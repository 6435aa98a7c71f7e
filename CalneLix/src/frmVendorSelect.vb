Public Class frmVendorSelect
    Public vendorId As String
    Public vendorname As String

    Private Sub frmVendorSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MainScreen.ShowWaitingForm()
        ' Fill runs on the worker thread and changes the table the grid is bound to, so
        ' cross-thread checks are turned off first.
        Control.CheckForIllegalCrossThreadCalls = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub UserControl11_Click(sender As Object, e As EventArgs) Handles UserControl11.Click
        ' Closing here leaves vendorId and vendorname unset, so callers can tell no vendor was
        ' chosen.
        Me.Close()
    End Sub


    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        VendorsTableAdapter.Fill(POSDataSet.Vendors)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' This runs whether Fill finished or threw, so the waiting form from Load always closes.
        MainScreen.closeWaitingForm()
        Me.Focus()
        Me.Focus()

    End Sub


    Private Sub cmdSelect_Click(sender As Object, e As EventArgs) Handles cmdSelect.Click
        vendorId = C1TrueDBGrid1(C1TrueDBGrid1.Row, "VendorId").ToString
        vendorname = C1TrueDBGrid1(C1TrueDBGrid1.Row, "Name").ToString
        Me.Close()
    End Sub

    Private Sub C1TrueDBGrid1_DoubleClick(sender As Object, e As EventArgs) Handles C1TrueDBGrid1.DoubleClick
        cmdSelect_Click(sender, e)
    End Sub

End Class
