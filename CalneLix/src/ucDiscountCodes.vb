''' <summary>
''' Lets a user view and edit discount description records through a bound input navigator. Shown
''' loads the table from the database, and Delete or Save write pending changes back and then reload
''' the table. The mainform reference must be set before use, because Shown and the click handler
''' both call into it.
''' </summary>
Public Class ucDiscountCodes
    Public mainform As MainScreen
Dim dialogs As New ErrorMsg

    Public Sub Shown()
        Try
            Me.DiscountDescriptionTableAdapter.Fill(Me.POSDataSet.DiscountDescription)
            ' mainform must be assigned before Shown is called.
            mainform.closeWaitingForm()
        Catch ex As Exception
            ' Closing the waiting form on failure too keeps it from staying open when the fill
            ' throws.
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub navDiscountDescription_ButtonClick(ByVal sender As Object, ByVal e As C1.Win.C1InputPanel.InputNavigatorClickEventArgs) Handles navDiscountDescription.ButtonClick
        Try
            If e.Button = C1.Win.C1InputPanel.InputNavigatorButton.Delete Then
                ' If the user declines, nothing is written to the database for this click.
                If dialogs.Confirm("Are you sure you want to delete record", "Delete Record?") = True Then
                    ' EndEdit commits the row being edited into the table so that Update sees it.
                    Me.DiscountDescriptionBindingSource.EndEdit()
                    Me.DiscountDescriptionTableAdapter.Update(Me.POSDataSet.DiscountDescription)
                    dialogs.ShowToast("Updated Successfully", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                    Me.DiscountDescriptionBindingSource.CancelEdit()
                    ' The refill reloads the table so the bound controls show what the database
                    ' now holds.
                    Me.DiscountDescriptionTableAdapter.Fill(Me.POSDataSet.DiscountDescription)
                End If

            End If
            If e.Button = C1.Win.C1InputPanel.InputNavigatorButton.Save Then

                Me.DiscountDescriptionBindingSource.EndEdit()
                Me.DiscountDescriptionTableAdapter.Update(Me.POSDataSet.DiscountDescription)
                dialogs.ShowToast("Updated Successfully", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
                Me.DiscountDescriptionBindingSource.CancelEdit()
                Me.DiscountDescriptionTableAdapter.Fill(Me.POSDataSet.DiscountDescription)
            End If
        Catch ex As Exception
            ' If Update throws, the refill is skipped, so the table may still hold unsaved rows.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(sender As Object, e As EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
