''' <summary>
''' Shows the signature captured on the PIN pad for the cashier to accept.
''' </summary>
Public Class frmSignature
    Inherits System.Windows.Forms.Form

    Public tender As Form
    Public sigimage As Image

    Private ReadOnly picSignature As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.White}
    Private WithEvents cmdOK As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}

    Public Sub New()
        Me.Text = "Signature"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(420, 220)
        Controls.Add(picSignature)
        Controls.Add(cmdOK)
        Me.AcceptButton = cmdOK
    End Sub

    Private Sub frmSignature_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        picSignature.Image = sigimage
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
