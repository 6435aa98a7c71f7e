Public Class frmSerialAdd
    Public UPCCode As String
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim serialstr As String = txtSerial.Text
        ' Lines end in CR LF (LF under Mono). A trailing Enter yields an empty entry that is passed
        ' on too.
        Dim serials As String() = serialstr.Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.None)
        For i As Integer = 0 To serials.Length - 1
            tallebex.dbConnection.AddSerial(UPCCode, serials(i).Trim, Now)
        Next
        txtSerial.Focus()
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmSerialAdd_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtSerial.Focus()
    End Sub
End Class
