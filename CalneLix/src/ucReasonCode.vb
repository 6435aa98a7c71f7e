''' <summary>
''' Loads the ReasonCodes table when Shown is called, and closes the waiting form on mainform, so
''' mainform must be set first. Navigator actions save pending edits to the database and then reload
''' the table.
''' </summary>
Public Class ucReasonCode
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' If Fill throws, the error message is shown and the waiting form is not closed.
    ''' </summary>
    Public Sub Shown()
        Try
            Me.ReasonCodesTableAdapter.Fill(Me.POSDataSet.ReasonCodes)
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub navReasonCodes_ButtonClick(sender As System.Object, e As C1.Win.C1InputPanel.InputNavigatorClickEventArgs) Handles navReasonCodes.ButtonClick
        ' A delete runs only after the user confirms. EndEdit commits the current row to the
        ' dataset so that Update can write it.
        If e.Button = C1.Win.C1InputPanel.InputNavigatorButton.Delete AndAlso dialogs.Confirm("Are you sure you want to delete record", "Delete Record?") = True Then
            Me.ReasonCodesBindingSource.EndEdit()
            Me.ReasonCodesTableAdapter.Update(Me.POSDataSet.ReasonCodes)
            dialogs.ShowToast("Record Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            Me.ReasonCodesBindingSource.CancelEdit()
            ReasonCodesTableAdapter.Fill(POSDataSet.ReasonCodes)
        End If
        ' Button value 7 runs the same save-and-reload steps without asking first.
        If e.Button = 7 Then
            Me.ReasonCodesBindingSource.EndEdit()
            Me.ReasonCodesTableAdapter.Update(Me.POSDataSet.ReasonCodes)
            dialogs.ShowToast("Record Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            Me.ReasonCodesBindingSource.CancelEdit()
            ReasonCodesTableAdapter.Fill(POSDataSet.ReasonCodes)
        End If
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

End Class
