''' <summary>
''' Loads vendors off the UI thread and lets the user pick one, returned through vendorId and
''' vendorname. Load shows a waiting form and starts the worker, and completion closes it before
''' merging the fetched rows or showing the error. The select button and a grid double-click copy
''' the current row and close the form.
''' </summary>
Public Class frmVendorSelect
    ''' <summary>
    ''' Set only on a valid selection; closing the form any other way leaves both fields as they
    ''' were.
    ''' </summary>
    Public vendorId As String
    Public vendorname As String

    Private Sub frmVendorSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MainScreen.ShowWaitingForm()
        ' Fill runs on the worker thread into a separate table, which is merged into the table
        ' the grid is bound to on the UI thread when the worker completes.
        Control.CheckForIllegalCrossThreadCalls = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub UserControl11_Click(sender As Object, e As EventArgs) Handles UserControl11.Click
        Me.Close()
    End Sub


    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Clone copies only the schema, so the worker never touches rows the grid is showing.
        Dim table = DirectCast(POSDataSet.Vendors.Clone(), POSDataSet.VendorsDataTable)
        VendorsTableAdapter.Fill(table)
        e.Result = table
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        MainScreen.closeWaitingForm()
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message)
        Else
            POSDataSet.Vendors.Merge(DirectCast(e.Result, DataTable))
        End If
        Me.Focus()
        Me.Focus()

    End Sub


    Private Sub cmdSelect_Click(sender As Object, e As EventArgs) Handles cmdSelect.Click
        ' With no current row, as in an empty grid, nothing is set and the form stays open.
        If C1TrueDBGrid1.Row < 0 OrElse C1TrueDBGrid1.Row >= C1TrueDBGrid1.RowCount Then Return
        vendorId = C1TrueDBGrid1(C1TrueDBGrid1.Row, "VendorId").ToString
        vendorname = C1TrueDBGrid1(C1TrueDBGrid1.Row, "Name").ToString
        Me.Close()
    End Sub

    Private Sub C1TrueDBGrid1_DoubleClick(sender As Object, e As EventArgs) Handles C1TrueDBGrid1.DoubleClick
        cmdSelect_Click(sender, e)
    End Sub

End Class
