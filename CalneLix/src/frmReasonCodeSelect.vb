Public Class frmReasonCodeSelect
    'Create a public object to
    'hold the attribute reason code as a string
    'The reason code can be captured once an item is selected
    Public ReasonCode As String
    Private Sub frmReasonCodeSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fill data objects for the grid
        ReasonCodesTableAdapter.Fill(Me.POSDataSet.ReasonCodes)
    End Sub
    ''' <summary>
    ''' ReasonCode stays Nothing until a row is picked here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        'The following sub
        'is executed once an item is selected

        'Create a local variable to hold the selected grid row's ID
        Dim strReasonCode As String

        'Assign the grids selected ID to the variable
        'The ID is actually the code
        strReasonCode = C1TrueDBGrid1(C1TrueDBGrid1.RowBookmark(C1TrueDBGrid1.Row), "ID").ToString

        'Set that back to the public object ReasonCode
        ReasonCode = strReasonCode

        'Close this dialog
        Me.Close()
    End Sub
    Private Sub frmReasonCodeSelect_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Stop the Enter key here so the grid does not also act on it.
            e.SuppressKeyPress = True
            ' This only fires because KeyPreview is True, which lets the form see keys before the
            ' focused grid.
            Button1_Click(sender, e)
        End If
    End Sub
    Private Sub frmReasonCodeSelect_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Set focus to the grid
        C1TrueDBGrid1.Focus()
    End Sub
End Class
