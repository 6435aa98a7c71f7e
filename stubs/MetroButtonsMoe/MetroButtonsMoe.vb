' Stand-in for the MetroButtonsMoe control library, which can't be had here: only the members the project calls or its designer files set.
Namespace MetroButtonsMoe

    ' The round back button. Its image comes from the form's resources; without one it draws a
    ' circle with an arrow. Click is the control's own.
    Public Class UserControl1
        Inherits UserControl

        Public Sub New()
            Cursor = Cursors.Hand
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If BackgroundImage Is Nothing Then
                e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                Using p As New Pen(Color.DimGray, 2)
                    e.Graphics.DrawEllipse(p, 2, 2, Width - 5, Height - 5)
                End Using
                TextRenderer.DrawText(e.Graphics, "<", New Font(Font.FontFamily, Height / 3.0F, FontStyle.Bold),
                                      ClientRectangle, Color.DimGray, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

    ' The logo panel.
    Public Class ucLogo
        Inherits UserControl
    End Class

    ' The record bar of the data screens. Its first/previous/next/last buttons move the
    ' BindingSource it is bound to; every button, these and NavAdd, NavDel, NavUpdate, NavSearch
    ' and NavShowAll, then raises UC_Button1Click with itself as sender. The callers read the
    ' button's name after the dot of sender.ToString ("MetroNavigation.NavAdd") and add, save and
    ' delete the rows themselves.
    Public Class MetroNavigation
        Inherits UserControl

        Public Event UC_Button1Click(ByVal sender As Object, ByVal e As EventArgs)

        ' Hold the search and show-all buttons; hidden until a caller shows them.
        Public ReadOnly PanelFind As New FlowLayoutPanel
        Public ReadOnly PanelShowAll As New FlowLayoutPanel

        Private ReadOnly lblPosition As New Label
        Private _source As BindingSource

        Private Class NavButton
            Inherits Button

            Public Overrides Function ToString() As String
                Return "MetroNavigation." & Name
            End Function
        End Class

        Public Sub New()
            Dim bar As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
            bar.Controls.Add(NewButton("NavFirst", "|<", 36))
            bar.Controls.Add(NewButton("NavPrev", "<", 36))
            lblPosition.Size = New Size(70, 36)
            lblPosition.TextAlign = ContentAlignment.MiddleCenter
            bar.Controls.Add(lblPosition)
            bar.Controls.Add(NewButton("NavNext", ">", 36))
            bar.Controls.Add(NewButton("NavLast", ">|", 36))
            bar.Controls.Add(NewButton("NavAdd", "Add", 64))
            bar.Controls.Add(NewButton("NavDel", "Delete", 64))
            bar.Controls.Add(NewButton("NavUpdate", "Save", 64))
            For Each p As FlowLayoutPanel In {PanelFind, PanelShowAll}
                p.AutoSize = True
                p.Margin = Padding.Empty
                p.Visible = False
                bar.Controls.Add(p)
            Next
            PanelFind.Controls.Add(NewButton("NavSearch", "Find", 64))
            PanelShowAll.Controls.Add(NewButton("NavShowAll", "Show All", 72))
            Controls.Add(bar)
            Size = New Size(594, 53)
        End Sub

        Private Function NewButton(ByVal name As String, ByVal text As String, ByVal width As Integer) As NavButton
            Dim b As New NavButton With {.Name = name, .Text = text, .Size = New Size(width, 36)}
            AddHandler b.Click, AddressOf NavButton_Click
            Return b
        End Function

        ' The BindingSource the bar moves through.
        Public Property Bind As BindingSource
            Get
                Return _source
            End Get
            Set(ByVal value As BindingSource)
                If _source IsNot Nothing Then
                    RemoveHandler _source.PositionChanged, AddressOf ShowPosition
                    RemoveHandler _source.ListChanged, AddressOf ShowPosition
                End If
                _source = value
                If _source IsNot Nothing Then
                    AddHandler _source.PositionChanged, AddressOf ShowPosition
                    AddHandler _source.ListChanged, AddressOf ShowPosition
                End If
                ShowPosition(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowPosition(ByVal sender As Object, ByVal e As EventArgs)
            If _source Is Nothing OrElse _source.Count = 0 Then
                lblPosition.Text = "0 of 0"
            Else
                lblPosition.Text = (_source.Position + 1) & " of " & _source.Count
            End If
        End Sub

        Private Sub NavButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            If _source IsNot Nothing Then
                Select Case CType(sender, Control).Name
                    Case "NavFirst" : _source.MoveFirst()
                    Case "NavPrev" : _source.MovePrevious()
                    Case "NavNext" : _source.MoveNext()
                    Case "NavLast" : _source.MoveLast()
                End Select
            End If
            Dim count As Integer = If(_source Is Nothing, 0, _source.Count)
            RaiseEvent UC_Button1Click(sender, e)
            ' Mono's BindingSource.AddNew leaves the position where it was, so a row that the
            ' handler added is made the current one here, as the callers expect.
            If _source IsNot Nothing AndAlso _source.Count > count Then _source.Position = _source.Count - 1
        End Sub
    End Class

End Namespace
