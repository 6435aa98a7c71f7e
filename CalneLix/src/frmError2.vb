''' <summary>
''' Band laid over a frmError backdrop, through which the user answers its prompt. Yes writes True
''' and No writes False into mainform.Result, while Close leaves it unchanged. Each then closes the
''' backdrop through CloseForm, which disposes this band, so mainform must be set before any click
''' or key. On first show, Panel1 is made 50 pixels wider than the form, whitened and centred.
''' Buttons are placed from the right edge: on an 800-wide form, Close and No sit at x 500 and Yes
''' at 495 minus No's width. Focus then goes to Close.
''' </summary>
Public Class frmError2
    Public mainform As frmError

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        mainform.CloseForm()
    End Sub
    Private Sub cmdNo_Click(sender As Object, e As EventArgs) Handles cmdNo.Click
        mainform.Result = False
        mainform.CloseForm()
    End Sub

    Private Sub cmdyes_Click(sender As Object, e As EventArgs) Handles cmdyes.Click
        mainform.Result = True
        mainform.CloseForm()
    End Sub

    ''' <summary>
    ''' KeyPreview routes these keys here from any control. They act even when the matching button
    ''' is hidden. Escape answers No, as on the backdrop.
    ''' </summary>
    Private Sub frmError2_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            e.SuppressKeyPress = True
            cmdyes_Click(sender, e)
        ElseIf e.KeyCode = Keys.F2 OrElse e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
            cmdNo_Click(sender, e)
        ElseIf e.KeyCode = Keys.F12 Then
            e.SuppressKeyPress = True
            cmdClose_Click(sender, e)
        End If
    End Sub

    Private Sub frmError2_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Panel1.Width = Me.Width + 50
        Panel1.BackColor = System.Drawing.Color.White
        Panel1.Location = New Point(Me.Width / 2 - Panel1.Width / 2, Me.Height / 2 - Panel1.Height / 2)
        cmdClose.Location = New Point(Me.Width - 300, cmdClose.Location.Y)
        cmdNo.Location = New Point(Me.Width - 300, cmdNo.Location.Y)
        cmdyes.Location = New Point(Me.Width - (305 + cmdNo.Width), cmdyes.Location.Y)
        Panel1.BringToFront()
        Panel1.Focus()
        cmdClose.Focus()
    End Sub
End Class
