''' <summary>
''' Shown instead of a panel that the licensed edition does not include. The caller sets V2 and/or
''' V3 to the editions that hold the panel (2 Professional, 3 Enterprise).
''' </summary>
Public Class frmVersionRestriction
    Public V2 As Boolean
    Public V3 As Boolean

    Private Sub frmVersionRestriction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim editions As String
        If V2 And V3 Then
            editions = "the Professional or Enterprise edition"
        ElseIf V2 Then
            editions = "the Professional edition"
        Else
            editions = "the Enterprise edition"
        End If
        lblMessage.Text = "This feature is not included in your licensed edition." & vbCrLf & "It requires " & editions & "."
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
