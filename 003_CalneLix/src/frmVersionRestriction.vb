''' <summary>
''' Shown instead of a panel that the licensed edition does not include. The caller sets V2 and/or
''' V3 to the editions that hold the panel.
''' </summary>
Public Class frmVersionRestriction
    Public V2 As Boolean
    Public V3 As Boolean

    Private Sub frmVersionRestriction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim editions As String
        If V2 And V3 Then
            editions = "Version 2 or Version 3"
        ElseIf V2 Then
            editions = "Version 2"
        Else
            editions = "Version 3"
        End If
        lblMessage.Text = "This feature is not included in your licensed version." & vbCrLf & "It requires " & editions & "."
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
