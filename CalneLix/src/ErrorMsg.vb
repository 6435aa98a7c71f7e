' Wraps the frmError dialog for modal error messages and confirmations, and shows brief DotNetBar
' toast notifications over a given control.
Imports DevComponents.DotNetBar

Public Class ErrorMsg

    Sub ShowError(ByVal ErrorMessage As String, ByVal header As String)
        Dim f As New frmError

        f.message = ErrorMessage
        f.Header = header
        f.ShowDialog()
        f.Dispose()
        f = Nothing
    End Sub

    Function Confirm(ByVal msg As String, ByVal header As String) As Boolean
        Dim frm As New frmError
        ' Preset to True, so Confirm returns True unless the dialog changes Result before closing.
        frm.Result = True
        frm.message = msg
        frm.Header = header
        frm.ShowDialog()

        Confirm = frm.Result

        frm.Dispose()
        frm = Nothing
    End Function

    Sub ShowToast(ByVal t_message As String, ByVal p_form As Control, ByVal t_location As eToastPosition)
        ' The toast disappears after 3000 milliseconds.
        ToastNotification.Show(p_form, t_message, Nothing, 3000, eToastGlowColor.Blue, t_location)
    End Sub
End Class
