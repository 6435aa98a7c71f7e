''' <summary>
''' Lets the user either maintain return codes or pick one, and hands the picked UPC back to whoever
''' opened the form. On load, the ReturnCode table is filled through the table adapter, and one of
''' two hidden-tab pages is shown depending on SearchScreen, so the caller must set that before the
''' form loads. Select stores the current grid row's UPCCODE in upc and closes; Cancel closes
''' without touching upc.
''' </summary>
Public Class frmReturnCode
    Public SearchScreen As Boolean = False
    Public upc As String = String.Empty

    Private Sub cmdselect_Click(sender As System.Object, e As System.EventArgs) Handles cmdSelect.Click
        upc = CStr(C1TrueDBGrid1(C1TrueDBGrid1.Row, "UPCCODE"))

        Me.Close()
    End Sub

    Private Sub frmReturnCode_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Tabs are hidden so the user cannot switch between edit and search pages themselves.
        C1DockingTab1.ShowTabs = False
        Me.ReturnCodeTableAdapter.Fill(Me.POSDataSet.ReturnCode)

        If SearchScreen = False Then
            C1DockingTabPage1.Show()
        Else
            C1DockingTabPage2.Show()
        End If

    End Sub

    Private Sub navReturnCode_ButtonClick1(sender As System.Object, e As C1.Win.C1InputPanel.InputNavigatorClickEventArgs) Handles navReturnCode.ButtonClick

        If e.Button = C1.Win.C1InputPanel.InputNavigatorButton.Save Then
            ' EndEdit commits the pending edit into the dataset first; otherwise Update would not
            ' send it to the database.
            ReturnCodeBindingSource.EndEdit()
            Me.ReturnCodeTableAdapter.Update(Me.POSDataSet.ReturnCode)
            MessageBox.Show("Record Added / Updated", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ReturnCodeBindingSource.CancelEdit()
            ' Refilling reloads the table so the grid matches what the database now holds.
            Me.ReturnCodeTableAdapter.Fill(Me.POSDataSet.ReturnCode)
        End If

        ' Apply repeats the Save sequence exactly.
        If e.Button = C1.Win.C1InputPanel.InputNavigatorButton.Apply Then
            ReturnCodeBindingSource.EndEdit()
            Me.ReturnCodeTableAdapter.Update(Me.POSDataSet.ReturnCode)
            MessageBox.Show("Record Added / Updated", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ReturnCodeBindingSource.CancelEdit()
            Me.ReturnCodeTableAdapter.Fill(Me.POSDataSet.ReturnCode)
        End If

    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub


End Class
