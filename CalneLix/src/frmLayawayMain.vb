''' <summary>
''' Layaway menu: Create closes the form, while View shows the audit form modally and closes this
''' menu once that form is dismissed.
''' </summary>
Public Class frmLayawayMain

    Private Sub cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreate.Click
        Me.Close()
    End Sub

    Private Sub cmdView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdView.Click
        frmLayawayAudit.ShowDialog()

        Me.Close()

    End Sub
End Class
