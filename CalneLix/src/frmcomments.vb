''' <summary>
''' Lets the user edit a comment string: the caller sets Comments before showing the form and reads
''' it back afterward, and only Save writes the text box into it.
''' </summary>
Public Class frmcomments
    Public Comments As String
    Private Sub frmcomments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtcomment.TabStop = False
        txtcomment.Text = Comments
    End Sub

    Private Sub frmcomments_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtcomment.Focus()
        ' Places the caret after the last character so typing appends to the existing comment.
        txtcomment.SelectionStart = (txtcomment.Text.Length)
        txtcomment.DeselectAll()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Closing the form any other way leaves Comments holding its original value.
        Comments = txtcomment.Text
        Me.Close()
    End Sub

End Class
