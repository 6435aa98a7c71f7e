Imports System.Security.Cryptography
Imports MetroFramework
''' <summary>
''' Runs a forced password change for the user whose id is set in userid before the form is shown.
''' Saving checks the old password against the stored hash, then applies the length, character and
''' history rules in order, and stops at the first failure with an error dialog. On success it
''' writes the new hash and closes. The cancel field tells apart closing through cmdCancel from
''' closing after a successful save.
''' </summary>
Public Class frmPasswordExpired
    Public userid As String
    Public userName As String
    Dim dialogs As New ErrorMsg
    Public cancel As Boolean = False
    Private Sub cmdsave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        Try

            ' The new password is hashed up front because the history check and the update both
            ' need the hash.
            Dim newPass As String = tallebex.Cryptography.ComputeHash(Me.txtnew.Text.Trim(), "MD5", Nothing)

            Dim DBhashedPass As String = tallebex.dbConnection.GetHashedPassword(userid)

            ' The new-password rules only run after the old password matches. For example, a
            ' trimmed length of 6 fails at the minimum check and 13 fails at the maximum.
            If tallebex.Cryptography.VerifyHash(Me.txtold.Text.Trim(), "MD5", DBhashedPass) Then
                If Me.txtnew.Text.Trim().Length > 12 Then
                    dialogs.ShowError("Password is to long. 12 AlphaNumeric Maximum", "Invalid Password")
                    Exit Sub
                End If

                If Me.txtnew.Text.Trim().Length < 7 Then
                    dialogs.ShowError("Password is to short. 7 AlphaNumeric minimum", "Invalid Password")
                    Exit Sub
                End If
                ' f marks that a digit was seen and l that a letter was; for "abc1234", l sets at
                ' index 0 and f at index 3.
                Dim f, l As Boolean

                f = False
                l = False
                For i As Integer = 0 To Me.txtnew.Text.Length - 1
                    If f = False AndAlso Char.IsDigit(Me.txtnew.Text.Chars(i)) Then f = True
                    If l = False AndAlso Char.IsLetter(Me.txtnew.Text.Chars(i)) Then l = True
                    If (f And l) Then Exit For
                Next
                If l = False Or f = False Then
                    dialogs.ShowError("Password must contain digit and letters", "Invalid Password")
                    Exit Sub
                End If

                Dim notRepeating As Boolean = True
                ' Any row whose first column equals the new hash blocks the change, and an empty
                ' table allows it.
                Dim table As DataTable = tallebex.dbConnection.GetLast4Password(userid)
                For index As Integer = 0 To table.Rows.Count - 1
                    If (table.Rows(index).Item(0).ToString().Equals(newPass)) Then
                        notRepeating = False
                        Exit For
                    End If
                Next

                If notRepeating Then
                    ' On this path cancel stays False, unlike cmdCancel.
                    Call tallebex.dbConnection.UpdatePassword(userid, DBhashedPass, newPass)
                    Close()
                Else
                    dialogs.ShowError("You can not use any of your last four passwords.", "Password Failed")
                End If

            Else
                dialogs.ShowError("Old password did not match", "Change Password")
            End If

        Catch ex As Exception
            ' Errors from the hashing or database calls are shown, and the form stays open.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        ' The flag is set before Close so it can still be read after the form closes.
        cancel = True
        Close()
    End Sub

    Private Sub frmPasswordExpired_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.txtold.Focus()
    End Sub
End Class
