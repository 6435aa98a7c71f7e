' Lets the user view and edit security level rows. Shown loads the SecurityLevels table and closes
' the host's waiting form. The edit button commits changes and reloads. mainform must be assigned
' before Shown or the UserControl11 click runs.
Imports CalneLix.POSDataSet
Imports System.Data.SqlClient
Public Class ucSecurityLevels
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg
    Public Sub Shown()
        Try
            Me.SecurityLevelsTableAdapter.Fill(Me.POSDataSet.SecurityLevels)
            mainform.closeWaitingForm()
        Catch ex As Exception
            ' The waiting form is closed on failure too, so it is not left open behind the error.
            mainform.closeWaitingForm()
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    Private Sub cmdedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdedit.Click
        Try
            ' EndEdit pushes the row still being edited into the dataset, so Update also saves it.
            Me.SecurityLevelsBindingSource.EndEdit()
            Me.SecurityLevelsTableAdapter.Update(Me.POSDataSet.SecurityLevels)
            ' Refilling shows the rows as stored after the update.
            Me.SecurityLevelsTableAdapter.Fill(Me.POSDataSet.SecurityLevels)
            dialogs.ShowToast("Record Updated", Me, CType(4, DevComponents.DotNetBar.eToastPosition))
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
End Class
