''' <summary>
''' Prompts for a password, hashes the trimmed entry through tallebex.Cryptography.ComputeHash with
''' "MD5", and compares it with the saved RegisterSetup_LastUserPassword setting. Only a match sets
''' Verified and closes the form, so callers should check Verified once the form closes.
''' </summary>
Public Class frmSecurityPassword
    ''' <summary>
    ''' Stays False on cancel or window close.
    ''' </summary>
    Public Verified As Boolean = False


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim oldPass As String
        Dim inputPass As String
        oldPass = My.Settings.RegisterSetup_LastUserPassword
        inputPass = tallebex.Cryptography.ComputeHash(Me.txtPassword.Text.Trim(), "MD5", Nothing)
        ' Compares hash strings, so the stored setting must come from the same hashing of trimmed
        ' text.
        If oldPass = inputPass Then
            Verified = True
            Me.Close()
        Else
            ' The form stays open for another attempt.
            Me.txtPassword.Text = String.Empty
            MessageBox.Show("Wrong Password")
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub txtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same check as clicking OK.
            cmdOK_Click(sender, e)
        End If
    End Sub

    Private Sub txtPassword_TextChanged(sender As Object, e As EventArgs) Handles txtPassword.TextChanged

    End Sub

    Private Sub frmSecurityPassword_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtPassword.Focus()
    End Sub
End Class
