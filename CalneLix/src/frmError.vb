''' <summary>
''' Shows a message or a yes/no question as a pair of forms: this form is the backdrop, and the
''' default frmError2 instance is a borderless, topmost band laid over its client area. Header,
''' message and Result are read when the band loads. A true Result shows Yes and No, a false one
''' shows only Close, and Result is then reset to False so that afterwards it holds only the answer
''' the band writes back. The band's region is clipped to the union of its child controls' bounds,
''' so only those show, and it follows this form on each move or resize.
''' </summary>
Public Class frmError
    Public Header As String = String.Empty
    Public message As String = String.Empty
    Public Result As Boolean = False

    Sub New()
        InitializeComponent()
    End Sub


    Private Sub frmError_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
            Me.Close()
        End If
    End Sub
    Public Sub CloseForm()
        Me.Close()
    End Sub
    ''' <summary>The band closes with the backdrop, so the next prompt gets a new one.</summary>
    Private Sub frmError_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmError2.Dispose()
    End Sub
    Private Sub frmError_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The band is shown once the dialog's modal loop runs, which leaves forms shown before it disabled.
        BeginInvoke(New MethodInvoker(AddressOf ShowBand))
    End Sub
    Private Sub ShowBand()
        With frmError2
            AddHandler .Load, AddressOf form2_Load

            .FormBorderStyle = Windows.Forms.FormBorderStyle.None
            .ShowInTaskbar = False
            .mainform = Me
            .Show(Me)
            frmError_SizeOrLocationChanged(Me, EventArgs.Empty)
            .TopMost = True
            .Focus()
        End With
    End Sub
    Private Sub form2_Load(sender As Object, e As EventArgs)
        With frmError2
            Dim combined As Object = New Region(Rectangle.Empty)
            For Each ctl As Control In .Controls
                combined.Union(ctl.Bounds)
            Next
            .Region = combined
            ' Recompute the clip whenever the band is moved or resized.
            AddHandler .Panel1.LocationChanged, AddressOf UpdateBandRegion
            AddHandler .Panel1.SizeChanged, AddressOf UpdateBandRegion
            frmError2.lblMessage.Text = message
            frmError2.lblMainError.Text = Header
            If Not Result Then
                Result = False
                frmError2.cmdClose.Visible = True
            Else
                Result = False

                frmError2.cmdyes.Visible = True
                frmError2.cmdNo.Visible = True
            End If
        End With
    End Sub

    Private Sub UpdateBandRegion(sender As Object, e As EventArgs)
        Dim combined As New Region(Rectangle.Empty)
        For Each ctl As Control In frmError2.Controls
            combined.Union(ctl.Bounds)
        Next
        frmError2.Region = combined
    End Sub

    Private Sub frmError_SizeOrLocationChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged, Me.Move, Me.Load
        Dim screenLocation As Point = Me.PointToClient(Location)

        With frmError2
            .Left = Me.Left - screenLocation.X
            .Top = Me.Top - screenLocation.Y
            .Size = Me.ClientSize
            frmError2.Panel1.Width = Me.Width + 50
            frmError2.Panel1.Location = New Point(Me.Width / 2 - frmError2.Panel1.Width / 2, Me.Height / 2 - frmError2.Panel1.Height / 2)

        End With
    End Sub
End Class
