''' <summary>
''' Manages the Users table: a navigation bar bound to UsersBindingSource drives add, save and
''' delete, and each save commits pending edits with EndEdit, writes the table through
''' UsersTableAdapter.Update, shows a toast, then reloads with Fill. Shown must run first, since it
''' binds the navigation bar and loads the table. On save, a password marked for update is checked
''' for length and for holding both a letter and a digit. It is then replaced in the text box by its
''' MD5 hash, so the hash is what the binding writes back.
''' </summary>
Public Class ucUsers
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg
    Sub Shown()
        Try
            ' Bind before Fill so the navigation bar tracks the rows as they load; any failure is
            ' shown as an error dialog.
            MetroNavigation1.Bind = UsersBindingSource
            UsersTableAdapter.Fill(Me.POSDataSet.Users)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UsersBindingSource.EndEdit()
        UsersTableAdapter.Update(Me.POSDataSet.Users)
        dialogs.ShowToast("Record Updated", Me, 4)
        ' Dropping pending edits and refilling reloads the rows as stored in the database.
        UsersBindingSource.CancelEdit()
        UsersTableAdapter.Fill(Me.POSDataSet.Users)
    End Sub

    Private Sub InputButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputButton3.Click
        ' Unlocks the account by clearing the lock flag and resetting the attempt count to 0, then
        ' commits both through the binding.
        chkLocked.Checked = False
        txtAttemptLogin.Text = 0
        UsersBindingSource.EndEdit()
        UsersTableAdapter.Update(Me.POSDataSet.Users)
        dialogs.ShowToast("Record Updated", Me, 4)
        UsersBindingSource.CancelEdit()
    End Sub

    Private Sub InputTextBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputTextBox1.DoubleClick

        Dim frmkeyPad As New swipelock
        frmkeyPad.ShowDialog()
        ' XPass is read after the dialog closes and before it is disposed.
        InputTextBox1.Text = frmkeyPad.XPass
        frmkeyPad.Dispose()
        frmkeyPad = Nothing
    End Sub

    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        ' mainform must be assigned before this click, or the call fails on Nothing.
        mainform.returntomain()
    End Sub

    Private Sub MetroNavigation1_UC_Button1Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroNavigation1.UC_Button1Click
        Try
            Dim selectedbutton As String

            ' Keeps the second dot-separated segment of the sender's text, so "Bar.NavAdd" gives
            ' "NavAdd".
            selectedbutton = sender.ToString.Split(".")(1)
            If selectedbutton = "NavAdd" Then
                UsersBindingSource.AddNew()
                ' A new record defaults to password update, so its password is validated and
                ' hashed on save.
                chkUpdatePassword.Checked = True
                InputTextBox2.Focus()
            End If
            If selectedbutton = "NavUpdate" Then

                If chkUpdatePassword.Checked Then
                    ' The trimmed length must be 7 to 12 inclusive: 6 characters is rejected, 7
                    ' passes.
                    If txtPassword.Text.Trim().Length > 12 And chkUpdatePassword.Checked Then
                        dialogs.ShowError("Password is to long. 12 AlphaNumeric Maximum", "Invalid Password")
                        Exit Sub
                    ElseIf txtPassword.Text.Trim().Length < 7 And chkUpdatePassword.Checked Then
                        dialogs.ShowError("Password is to short. 7 AlphaNumeric minimum", "Invalid Password")
                        Exit Sub
                    End If
                    Dim isDigt As Boolean = False
                    Dim isLetter As Boolean = False
                    Dim i As Integer
                    ' The scan stops once both a digit and a letter are found, so "a1bcdefg" stops
                    ' at index 1.
                    For i = 0 To txtPassword.Text.Length - 1
                        If Not isDigt AndAlso Char.IsDigit(txtPassword.Text(i)) Then
                            isDigt = True
                        End If

                        If Not isLetter AndAlso Char.IsLetter(txtPassword.Text(i)) Then
                            isLetter = True
                        End If

                        If isDigt And isLetter Then
                            Exit For
                        End If
                    Next
                    If isLetter = False Or isDigt = False Then
                        dialogs.ShowError("Password must contain digit and letters", "Invalid Password")
                        Exit Sub
                    End If
                    txtPassword.Text = tallebex.Cryptography.ComputeHash(txtPassword.Text.Trim, "MD5", Nothing)
                End If
                UsersBindingSource.EndEdit()
                UsersTableAdapter.Update(Me.POSDataSet.Users)
                dialogs.ShowToast("Record Updated", Me, 4)
                UsersBindingSource.CancelEdit()
                UsersTableAdapter.Fill(Me.POSDataSet.Users)

            End If
            If selectedbutton = "NavDel" Then
                If dialogs.Confirm("Are you sure you want to delete record", "Delete Record?") = True Then
                    ' TerminateUser is called with the ID text before the binding source is
                    ' committed and reloaded.
                    tallebex.dbConnection.TerminateUser(numIDNumber.Text)
                    UsersBindingSource.EndEdit()
                    UsersTableAdapter.Update(Me.POSDataSet.Users)
                    dialogs.ShowToast("Record Updated", Me, 4)
                    UsersBindingSource.CancelEdit()
                    UsersTableAdapter.Fill(Me.POSDataSet.Users)
                End If
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
End Class
