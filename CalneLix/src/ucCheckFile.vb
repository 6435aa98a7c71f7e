' Loads check records into a typed dataset table on a background worker, then copies them into the
' form's bound table on the UI thread. Shown starts the load, and completion closes the waiting
' form on mainform, so mainform must be set first. Save writes edits back and reloads.
Imports C1.Win.C1FlexGrid
Public Class ucCheckFile
    Public mainform As MainScreen
    Private dialogs As New ErrorMsg

    Public Sub Shown()
        Try
            Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        

    End Sub

    Private Sub UserControl11_Click(sender As Object, e As EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' A separate table is filled off the UI thread, so the bound table isn't changed mid-load;
        ' it returns through e.Result.
        Dim loaded As New POSDataSet.Checks1DataTable()
        Me.Checks1TableAdapter.Fill(loaded)
        e.Result = loaded

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        mainform.closeWaitingForm()
        If e.Error IsNot Nothing Then
            dialogs.ShowError(e.Error.Message, "Software Error")
        Else
            ' Clearing before Merge replaces earlier rows instead of merging into them.
            Me.POSDataSet.Checks1.Clear()
            Me.POSDataSet.Checks1.Merge(DirectCast(e.Result, POSDataSet.Checks1DataTable))
        End If
    End Sub

    Private Sub cmdsave_Click(sender As Object, e As EventArgs) Handles cmdsave.Click
        ' Commits the pending grid edit to its row so Update sends it.
        Checks1BindingSource.EndEdit()
        Checks1TableAdapter.Update(Me.POSDataSet.Checks1)
        Me.Checks1TableAdapter.Fill(Me.POSDataSet.Checks1)
        dialogs.ShowToast("Updated successfully", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

   
End Class
