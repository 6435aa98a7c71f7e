''' <summary>
''' Shows the signature taken on the pin pad before the tender screen saves it with the invoice.
''' </summary>
Public Class frmSignature
    Inherits System.Windows.Forms.Form

    Public tender As Form
    Public sigimage As Image
    Friend WithEvents picSignature As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom, .BackColor = Color.White}
    Friend WithEvents cmdOK As New Button With {.Dock = DockStyle.Bottom, .Height = 40, .Text = "OK", .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Signature"
        ClientSize = New Size(512, 296)
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(picSignature)
        Controls.Add(cmdOK)
        AcceptButton = cmdOK
    End Sub

    Private Sub frmSignature_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        picSignature.Image = sigimage
    End Sub

End Class
