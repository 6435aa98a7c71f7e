''' <summary>
''' Signature capture: the customer signs in the box with the mouse (or a pen). A signature read
''' from the pin pad can be handed in through sigimage and is shown first. OK hands the image to
''' the tender form.
''' </summary>
Public Class frmSignature
    Public tender As tallebex.frmTender
    Public sigimage As Image
    Dim signature As Bitmap
    Dim lastPoint As Point
    Dim drawing As Boolean = False

    Private Sub frmSignature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearSignature()
    End Sub

    Private Sub ClearSignature()
        signature = New Bitmap(picSignature.Width, picSignature.Height)
        Using g As Graphics = Graphics.FromImage(signature)
            g.Clear(Color.White)
            If Not sigimage Is Nothing Then g.DrawImage(sigimage, 0, 0, signature.Width, signature.Height)
        End Using
        picSignature.Image = signature
    End Sub

    Private Sub picSignature_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSignature.MouseDown
        drawing = True
        lastPoint = e.Location
    End Sub

    Private Sub picSignature_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSignature.MouseMove
        If Not drawing Then Exit Sub
        Using g As Graphics = Graphics.FromImage(signature)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.DrawLine(New Pen(Color.Black, 2), lastPoint, e.Location)
        End Using
        lastPoint = e.Location
        picSignature.Invalidate()
    End Sub

    Private Sub picSignature_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSignature.MouseUp
        drawing = False
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        sigimage = Nothing
        ClearSignature()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        sigimage = signature
        If Not tender Is Nothing Then tender.sigimage = sigimage
        Me.Close()
    End Sub
End Class
