''' <summary>
''' Dialog that collects four characters into Lastfour for the caller to read after closing; Cancel
''' leaves it empty, meaning nothing was entered.
''' </summary>
Public Class frmCreditCardVerifyLastFour
    Public Lastfour As String = String.Empty


    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Lastfour = ""
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click

        ' With any other length, OK does nothing and the dialog stays open.
        If txtPassword.Text.Length = 4 Then
            Lastfour = txtPassword.Text.Trim
            Me.Close()
        End If
    End Sub


    Private Sub frmCreditCardVerifyLastFour_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        txtPassword.Focus()
    End Sub
End Class
