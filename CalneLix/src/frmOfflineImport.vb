Imports C1.Win.C1FlexGrid
Imports CalneLix.tallebex
Public Class frmOfflineImport
 Public Delegate Sub d(ByVal tableName As String, ByRef r As Row)
    Private Sub frmOfflineImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As DataTable = dbConnection.GetofflineTable
        If dt.Rows.Count > 0 Then
            _flex.Refresh()
            For i As Integer = 0 To dt.Rows.Count - 1
                _flex.Refresh()
                _flex.Rows.Add()
                _flex.Item(_flex.Rows.Count - 1, "ID") = dt.Rows(i)("ID")
                _flex.Item(_flex.Rows.Count - 1, "TableName") = dt.Rows(i)("TableName")
            Next
        End If
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Dim tn As String
            _flex.Refresh()
            ' Stopping first makes the timer run this upload once, about 600 ms after load.
            Timer1.Stop()
            ' Row 0 is the grid header, so data rows start at 1.
            For i As Integer = 1 To _flex.Rows.Count - 1
                _flex.Refresh()
                tn = _flex.Rows(i)("TableName").ToString
                Dim loader As New d(AddressOf dbConnection.GetOfflineData)
                ' Runs on the UI thread, which owns the grid row, and waits for each table to
                ' finish before the next, so tables go one at a time in grid order.
                loader.Invoke(tn, _flex.Rows(i))
                _flex.Refresh()
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
