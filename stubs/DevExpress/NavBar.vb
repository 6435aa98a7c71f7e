' Stand-in for DevExpress XtraNavBar (NavBarControl, NavBarGroup, NavBarItem, NavBarItemLink, group control
' containers): a side bar of group headers that open and close, listing their item links or showing their container;
' clicking a link raises the item's LinkClicked.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraNavBar
    Public Enum NavBarGroupStyle
        [Default] = 0
        LargeIconsText = 1
        SmallIconsText = 2
        LargeIconsList = 3
        SmallIconsList = 4
        ControlContainer = 5
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(ByVal link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(ByVal sender As Object, ByVal e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Inherits Component
        Private cap As String = "", vis As Boolean = True, enab As Boolean = True
        Friend Owner As NavBarControl
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Property Name As String
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property SmallImage As Image
        Public Property LargeImage As Image
        ''' <summary>
        ''' AllowGlyphSkinning and LargeImage are never read in this stub, and only the font of
        ''' Appearance is used when a link is drawn; DevExpress applies all of them when it draws
        ''' the link.
        ''' </summary>
        Public Property AllowGlyphSkinning As DefaultBoolean
        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(ByVal value As String)
                cap = value : Refresh()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return vis
            End Get
            Set(ByVal value As Boolean)
                vis = value : Refresh()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return enab
            End Get
            Set(ByVal value As Boolean)
                enab = value : Refresh()
            End Set
        End Property
        Private Sub Refresh()
            If Owner IsNot Nothing Then Owner.Arrange()
        End Sub
        Friend Sub OnLinkClicked(ByVal e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(Me, e)
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New()
        End Sub
        Public Sub New(ByVal item As NavBarItem)
            Me.Item = item
        End Sub
        Public Property Item As NavBarItem
    End Class

    ''' <summary>
    ''' In this stub ItemLinks is a plain list: Add takes a ready-made link, and nothing rearranges
    ''' the bar. The DevExpress collection's Add takes a NavBarItem, creates the link itself and
    ''' updates the control.
    ''' </summary>
    Public Class NavBarItemLinkCollection
        Inherits List(Of NavBarItemLink)
    End Class

    Public Class NavBarGroupControlContainer
        Inherits Panel
    End Class

    Public Class NavBarGroup
        Inherits Component
        Private cap As String = "", open As Boolean
        Friend Owner As NavBarControl
        Public Property Name As String
        Public ReadOnly Property ItemLinks As New NavBarItemLinkCollection
        Public Property ControlContainer As NavBarGroupControlContainer
        Public Property GroupClientHeight As Integer = 0
        ''' <summary>
        ''' In this stub, only ControlContainer changes the layout. Every other style draws the same
        ''' one-line text link with the small image, whereas DevExpress draws large icons, small
        ''' icons or lists as the style says.
        ''' </summary>
        Public Property GroupStyle As NavBarGroupStyle
        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(ByVal value As String)
                cap = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property
        Public Property Expanded As Boolean
            Get
                Return open
            End Get
            Set(ByVal value As Boolean)
                open = value
                If Owner IsNot Nothing Then Owner.Arrange()
            End Set
        End Property
    End Class

    Public Class OptionsNavPane
        ''' <summary>
        ''' ExpandedWidth is stored but never read in this stub; DevExpress uses it as the pane's
        ''' width when the navigation pane view is expanded.
        ''' </summary>
        Public Property ExpandedWidth As Integer
    End Class

    ''' <summary>
    ''' Only Add and AddRange set Owner and call Arrange here. Remove, Insert and Clear are the
    ''' list's own, so the bar is not laid out again until something else calls Arrange, unlike
    ''' DevExpress, which updates the control on any change to its groups.
    ''' </summary>
    Public Class NavBarGroupCollection
        Inherits List(Of NavBarGroup)
        Private ReadOnly owner As NavBarControl
        Friend Sub New(ByVal owner As NavBarControl)
            Me.owner = owner
        End Sub
        Public Shadows Sub AddRange(ByVal groups As IEnumerable(Of NavBarGroup))
            For Each g In groups
                g.Owner = owner
            Next
            MyBase.AddRange(groups)
            owner.Arrange()
        End Sub
        Public Shadows Sub Add(ByVal group As NavBarGroup)
            AddRange({group})
        End Sub
    End Class

    Public Class NavBarItemCollection
        Inherits List(Of NavBarItem)
        Private ReadOnly owner As NavBarControl
        Friend Sub New(ByVal owner As NavBarControl)
            Me.owner = owner
        End Sub
        Public Shadows Sub AddRange(ByVal items As IEnumerable(Of NavBarItem))
            For Each i In items
                i.Owner = owner
            Next
            MyBase.AddRange(items)
            owner.Arrange()
        End Sub
        Public Shadows Sub Add(ByVal item As NavBarItem)
            AddRange({item})
        End Sub
    End Class

    ''' <summary>Group headers one under the other; an open group shows its links, or its control container.</summary>
    Public Class NavBarControl
        Inherits ScrollableControl
        Implements ISupportInitialize
        Private Const HeaderHeight As Integer = 32, LinkHeight As Integer = 30
        Private ReadOnly parts As New List(Of KeyValuePair(Of Object, Rectangle))
        Private active As NavBarGroup, initializing As Boolean
        Public ReadOnly Property Groups As NavBarGroupCollection
        Public ReadOnly Property Items As NavBarItemCollection
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane

        Public Sub New()
            Groups = New NavBarGroupCollection(Me)
            Items = New NavBarItemCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            AutoScroll = True
            BackColor = Color.White
        End Sub

        Public Property ActiveGroup As NavBarGroup
            Get
                Return active
            End Get
            Set(ByVal value As NavBarGroup)
                active = value
                If value IsNot Nothing Then value.Expanded = True
            End Set
        End Property

        ''' <summary>Places headers, links and containers, and repaints.</summary>
        Friend Sub Arrange()
            If initializing Then Return
            parts.Clear()
            Dim y = AutoScrollPosition.Y, w = ClientSize.Width
            For Each g In Groups
                parts.Add(New KeyValuePair(Of Object, Rectangle)(g, New Rectangle(0, y, w, HeaderHeight)))
                y += HeaderHeight
                Dim box = g.ControlContainer
                If g.GroupStyle = NavBarGroupStyle.ControlContainer AndAlso box IsNot Nothing Then
                    box.Visible = g.Expanded
                    If g.Expanded Then
                        Dim h = If(g.GroupClientHeight > 0, g.GroupClientHeight, box.Height)
                        box.SetBounds(0, y, w, h)
                        y += h
                    End If
                ElseIf g.Expanded Then
                    For Each l In g.ItemLinks
                        If l.Item Is Nothing OrElse Not l.Item.Visible Then Continue For
                        parts.Add(New KeyValuePair(Of Object, Rectangle)(l, New Rectangle(0, y, w, LinkHeight)))
                        y += LinkHeight
                    Next
                End If
            Next
            AutoScrollMinSize = New Size(0, y - AutoScrollPosition.Y)
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Arrange()
        End Sub

        Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
            MyBase.OnScroll(se)
            Arrange()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            For Each kv In parts
                Dim r = kv.Value
                If TypeOf kv.Key Is NavBarGroup Then
                    Dim grp = CType(kv.Key, NavBarGroup)
                    Using b As New SolidBrush(Color.FromArgb(64, 64, 64))
                        g.FillRectangle(b, r)
                    End Using
                    TextRenderer.DrawText(g, If(grp.Expanded, "▾ ", "▸ ") & grp.Caption, New Font(Font, FontStyle.Bold), Rectangle.Inflate(r, -8, 0), Color.White, TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
                Else
                    Dim it = CType(kv.Key, NavBarItemLink).Item
                    Dim x = r.X + 12
                    If it.SmallImage IsNot Nothing Then
                        g.DrawImage(it.SmallImage, x, r.Y + (r.Height - 16) \ 2, 16, 16)
                        x += 22
                    End If
                    TextRenderer.DrawText(g, it.Caption, If(it.Appearance.Font, Font), New Rectangle(x, r.Y, r.Right - x, r.Height),
                                          If(it.Enabled, Color.FromArgb(0, 84, 166), SystemColors.GrayText), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                End If
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each kv In parts.ToArray
                If Not kv.Value.Contains(e.Location) Then Continue For
                If TypeOf kv.Key Is NavBarGroup Then
                    Dim grp = CType(kv.Key, NavBarGroup)
                    active = grp
                    grp.Expanded = Not grp.Expanded
                Else
                    Dim l = CType(kv.Key, NavBarItemLink)
                    If l.Item.Enabled Then l.Item.OnLinkClicked(New NavBarLinkEventArgs(l))
                End If
                Return
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Arrange()
        End Sub
    End Class
End Namespace
