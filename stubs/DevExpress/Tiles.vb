' Stand-in for DevExpress XtraEditors tiles (TileControl, TileGroup, TileItem, TileItemElement, TileItemFrame):
' a control that lays out its groups of tiles, draws each tile's elements and raises ItemClick with the clicked tile.
Imports System.Collections.ObjectModel
Imports System.Text.RegularExpressions
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    Public Enum TileItemContentAlignment
        [Default] = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        MiddleLeft = 4
        MiddleCenter = 5
        MiddleRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
        Manual = 10
    End Enum

    Public Enum TileItemSize
        [Default] = 0
        Small = 1
        Medium = 2
        Wide = 3
        Large = 4
    End Enum

    Public Enum TileItemImageScaleMode
        [Default] = 0
        NoScale = 1
        Squeeze = 2
        Stretch = 3
        ZoomInside = 4
        ZoomOutside = 5
    End Enum

    Public Enum TileControlScrollMode
        [Default] = 0
        None = 1
        ScrollButtons = 2
        ScrollBar = 3
    End Enum

    ''' <summary>Appearances of a tile in its three states.</summary>
    Public Class TileItemAppearances
        Public ReadOnly Property Normal As New AppearanceObject
        Public ReadOnly Property Hovered As New AppearanceObject
        Public ReadOnly Property Selected As New AppearanceObject
        ''' <summary>
        ''' Pick never reads Pressed in this stub, so a tile held down keeps its normal, hovered or
        ''' selected colours; DevExpress applies this appearance while the tile is pressed.
        ''' </summary>
        Public ReadOnly Property Pressed As New AppearanceObject
    End Class

    ''' <summary>A list that tells the tile control to repaint when it changes.</summary>
    Public Class TileList(Of T)
        Inherits Collection(Of T)
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item)
            TileControl.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            TileControl.Changed()
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item)
            TileControl.Changed()
        End Sub
    End Class

    Public Class TileItemElement
        Private txt As String = "", img As Image
        Public Property TextAlignment As TileItemContentAlignment
        Public Property ImageAlignment As TileItemContentAlignment
        ''' <summary>
        ''' DrawTile never reads an element's own appearances in this stub. Every element is drawn
        ''' in the tile's colour chosen by Pick, whereas DevExpress lets an element's appearance
        ''' override the tile's.
        ''' </summary>
        Public ReadOnly Property Appearance As New TileItemAppearances
        Public Property Text As String
            Get
                Return txt
            End Get
            Set(ByVal value As String)
                txt = value : TileControl.Changed()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return img
            End Get
            Set(ByVal value As Image)
                img = value : TileControl.Changed()
            End Set
        End Property
    End Class

    Public Class TileItemFrame
        Public ReadOnly Property Elements As New TileList(Of TileItemElement)
        Public Property Image As Image
    End Class

    Public Class TileItemEventArgs
        Inherits EventArgs
        Public Sub New(ByVal item As TileItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As TileItem
    End Class

    Public Delegate Sub TileItemClickEventHandler(ByVal sender As Object, ByVal e As TileItemEventArgs)

    ''' <summary>One tile. Its Text and Image are drawn like an element of their own.</summary>
    Public Class TileItem
        Private txt As String = "", img As Image, vis As Boolean = True, enab As Boolean = True
        Public Event ItemClick As TileItemClickEventHandler
        Public Property Name As String
        Public Property Id As Integer
        Public Property Tag As Object
        Public Property ItemSize As TileItemSize = TileItemSize.Medium
        Public Property TextAlignment As TileItemContentAlignment
        Public Property ImageAlignment As TileItemContentAlignment
        ''' <summary>
        ''' ImageScaleMode is stored but never read in this stub. DrawContent only shrinks an image
        ''' to at most 64 pixels high whatever mode is set, unlike DevExpress, which scales the
        ''' image by this mode.
        ''' </summary>
        Public Property ImageScaleMode As TileItemImageScaleMode
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property Elements As New TileList(Of TileItemElement)
        Public ReadOnly Property Frames As New TileList(Of TileItemFrame)
        Public Property Text As String
            Get
                Return txt
            End Get
            Set(ByVal value As String)
                txt = value : TileControl.Changed()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return img
            End Get
            Set(ByVal value As Image)
                img = value : TileControl.Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return vis
            End Get
            Set(ByVal value As Boolean)
                vis = value : TileControl.Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return enab
            End Get
            Set(ByVal value As Boolean)
                enab = value : TileControl.Changed()
            End Set
        End Property
        Protected Friend Overridable Sub OnItemClick(ByVal e As TileItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
    End Class

    Public Class TileGroup
        Private txt As String = ""
        Public Property Name As String
        Public ReadOnly Property Items As New TileList(Of TileItem)
        Public Property Text As String
            Get
                Return txt
            End Get
            Set(ByVal value As String)
                txt = value : TileControl.Changed()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups side by side, each filled column by column with tiles (a wide tile takes a row, two medium ones share
    ''' it). Tiles are painted, not child controls, so groups may be filled from any thread; a timer on the control
    ''' repaints after any change and turns the frames of tiles that have them.
    ''' </summary>
    Public Class TileControl
        Inherits Control
        Private Shared version As Integer
        Private Const Unit As Integer = 120, Gap As Integer = 8, ColWidth As Integer = 2 * Unit + Gap
        Private WithEvents tick As New Timer With {.Interval = 300}
        Private WithEvents hbar As New HScrollBar With {.Dock = DockStyle.Bottom, .Visible = False}
        Private seen As Integer = -1, ticks As Integer
        Private hot As TileItem, selectedItem As TileItem
        Private layoutRects As New List(Of KeyValuePair(Of TileItem, Rectangle))

        Public Event ItemClick As TileItemClickEventHandler
        Public ReadOnly Property Groups As New TileList(Of TileGroup)
        Public ReadOnly Property AppearanceItem As New TileItemAppearances
        Public ReadOnly Property AppearanceText As New AppearanceObject
        Public ReadOnly Property AppearanceGroupText As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property MaxId As Integer
        Public Property ScrollMode As TileControlScrollMode
        Public Property ShowGroupText As Boolean
        Public Property ShowText As Boolean
        ''' <summary>
        ''' AllowDrag, AllowGroupHighlighting, LookAndFeel and MaxId are stored but never read in
        ''' this stub, so tiles cannot be dragged to a new place. DevExpress lets the user drag
        ''' tiles when AllowDrag is true.
        ''' </summary>
        Public Property AllowDrag As Boolean = True
        Public Property AllowGroupHighlighting As Boolean
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowItemHover As Boolean

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable Or ControlStyles.SupportsTransparentBackColor, True)
            Controls.Add(hbar)
            tick.Start()
        End Sub

        ''' <summary>Called by every tile, element and list when it changes.</summary>
        Friend Shared Sub Changed()
            Threading.Interlocked.Increment(version)
        End Sub

        Private Sub tick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tick.Tick
            ticks += 1
            If seen <> version OrElse (ticks Mod 10 = 0 AndAlso layoutRects.Any(Function(kv) kv.Key.Frames.Count > 1)) Then
                seen = version
                Invalidate()
            End If
        End Sub

        Private Sub hbar_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles hbar.Scroll
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tick.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Private Function TitleHeight() As Integer
            If Not ShowText OrElse Text = "" Then Return 0
            Return TextRenderer.MeasureText(Text, If(AppearanceText.Font, Font)).Height + Gap
        End Function

        ''' <summary>Places every visible tile; the result is kept for painting and clicking.</summary>
        Private Sub LayoutTiles()
            Dim rects As New List(Of KeyValuePair(Of TileItem, Rectangle))
            Dim groupFont = If(AppearanceGroupText.Font, New Font(Font.FontFamily, 12))
            Dim top = Gap * 2 + TitleHeight() + If(ShowGroupText, groupFont.Height + Gap, 0)
            Dim bottom = Math.Max(top + 2 * Unit, ClientSize.Height - If(hbar.Visible, hbar.Height, 0) - Gap)
            Dim x = Gap * 3 - If(hbar.Visible, hbar.Value, 0)
            groupStarts.Clear()
            For Each g In Groups.ToArray
                If g Is Nothing Then Continue For
                groupStarts.Add(New KeyValuePair(Of TileGroup, Integer)(g, x))
                Dim colX = x, y = top, half = 0, used = False
                For Each it In g.Items.ToArray
                    If it Is Nothing OrElse Not it.Visible Then Continue For
                    Dim w = ColWidth, h = Unit
                    Select Case it.ItemSize
                        Case TileItemSize.Medium, TileItemSize.Default : w = Unit
                        Case TileItemSize.Small : w = Unit \ 2 - Gap \ 2 : h = Unit \ 2 - Gap \ 2
                        Case TileItemSize.Large : h = 2 * Unit + Gap
                    End Select
                    If w < ColWidth AndAlso half = 1 AndAlso h = Unit Then
                        rects.Add(New KeyValuePair(Of TileItem, Rectangle)(it, New Rectangle(colX + Unit + Gap, y - Unit - Gap, w, h)))
                        half = 0
                        Continue For
                    End If
                    If y + h > bottom AndAlso used Then colX += ColWidth + Gap : y = top
                    rects.Add(New KeyValuePair(Of TileItem, Rectangle)(it, New Rectangle(colX, y, w, h)))
                    half = If(w < ColWidth AndAlso h = Unit, 1, 0)
                    y += h + Gap
                    used = True
                Next
                x = colX + ColWidth + Gap * 6
            Next
            layoutRects = rects
            contentWidth = x + If(hbar.Visible, hbar.Value, 0)
        End Sub
        Private groupStarts As New List(Of KeyValuePair(Of TileGroup, Integer))
        Private contentWidth As Integer

        Private Sub UpdateScrollBar()
            ' Any ScrollMode other than None gives a plain horizontal scroll bar here,
            ' ScrollButtons included; DevExpress shows scroll buttons instead of a bar for that
            ' mode.
            Dim need = ScrollMode <> TileControlScrollMode.None AndAlso contentWidth > ClientSize.Width
            If need Then
                hbar.Maximum = contentWidth
                hbar.LargeChange = Math.Max(1, ClientSize.Width)
                hbar.SmallChange = Unit
                If hbar.Value > contentWidth - ClientSize.Width Then hbar.Value = Math.Max(0, contentWidth - ClientSize.Width)
            ElseIf hbar.Visible Then
                hbar.Value = 0
            End If
            If hbar.Visible <> need Then hbar.Visible = need
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            LayoutTiles()
            UpdateScrollBar()
            Dim g = e.Graphics
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            Dim textColor = If(AppearanceText.ForeColor.IsEmpty, ForeColor, AppearanceText.ForeColor)
            If ShowText AndAlso Text <> "" Then
                TextRenderer.DrawText(g, Text, If(AppearanceText.Font, Font), New Point(Gap * 3, Gap), textColor, TextFormatFlags.NoPrefix)
            End If
            If ShowGroupText Then
                Dim groupFont = If(AppearanceGroupText.Font, New Font(Font.FontFamily, 12))
                Dim groupColor = If(AppearanceGroupText.ForeColor.IsEmpty, textColor, AppearanceGroupText.ForeColor)
                For Each kv In groupStarts
                    TextRenderer.DrawText(g, kv.Key.Text, groupFont, New Point(kv.Value, Gap * 2 + TitleHeight()), groupColor, TextFormatFlags.NoPrefix)
                Next
            End If
            For Each kv In layoutRects
                DrawTile(g, kv.Key, kv.Value)
            Next
        End Sub

        Private Function Pick(ByVal item As TileItem, ByVal f As Func(Of AppearanceObject, Color)) As Color
            Dim states As New List(Of Func(Of TileItemAppearances, AppearanceObject))
            If item Is selectedItem Then states.Add(Function(a) a.Selected)
            If item Is hot AndAlso AllowItemHover Then states.Add(Function(a) a.Hovered)
            states.Add(Function(a) a.Normal)
            For Each s In states
                For Each a In {item.AppearanceItem, AppearanceItem}
                    Dim c = f(s(a))
                    If Not c.IsEmpty Then Return c
                Next
            Next
            Return Color.Empty
        End Function

        Private Sub DrawTile(ByVal g As Graphics, ByVal item As TileItem, ByVal r As Rectangle)
            Dim back = Pick(item, Function(a) a.BackColor)
            If back.IsEmpty OrElse back.A = 0 Then back = Color.FromArgb(0, 114, 198)
            If Not item.Enabled Then back = ControlPaint.Light(back, 0.6F)
            Using b As New SolidBrush(back)
                g.FillRectangle(b, r)
            End Using
            Dim border = Pick(item, Function(a) a.BorderColor)
            If Not border.IsEmpty AndAlso border.A > 0 Then
                Using p As New Pen(border, 3)
                    g.DrawRectangle(p, r.X + 1, r.Y + 1, r.Width - 3, r.Height - 3)
                End Using
            End If
            Dim fore = Pick(item, Function(a) a.ForeColor)
            If fore.IsEmpty Then fore = Color.White
            Dim inner = Rectangle.Inflate(r, -8, -6)
            Dim elements As IEnumerable(Of TileItemElement) = item.Elements.ToArray
            If item.Frames.Count > 0 Then
                ' Frames change every 10 ticks of the 300 ms timer, so about every 3 seconds, and
                ' the swap happens at once. DevExpress animates the change from one frame to the
                ' next.
                Dim fr = item.Frames((ticks \ 10) Mod item.Frames.Count)
                If fr IsNot Nothing Then
                    elements = fr.Elements.ToArray
                    If fr.Image IsNot Nothing Then DrawContent(g, Nothing, fr.Image, TileItemContentAlignment.MiddleCenter, inner, fore)
                End If
            End If
            If item.Text <> "" OrElse item.Image IsNot Nothing Then DrawContent(g, item.Text, item.Image, item.TextAlignment, inner, fore, item.ImageAlignment)
            Dim n = 0
            For Each el In elements
                If el Is Nothing Then Continue For
                ' Elements without an alignment of their own stack from the top, as the tile's lines.
                Dim al = el.TextAlignment
                Dim box = inner
                If al = TileItemContentAlignment.Default Then
                    al = TileItemContentAlignment.TopLeft
                    box = New Rectangle(inner.X, inner.Y + n * 22, inner.Width, inner.Height - n * 22)
                    n += 1
                End If
                DrawContent(g, el.Text, el.Image, al, box, fore, el.ImageAlignment)
            Next
        End Sub

        ''' <summary>Draws an image and a text in a tile. Markup such as &lt;size=12&gt; and &lt;b&gt; sets size and weight.</summary>
        Private Sub DrawContent(ByVal g As Graphics, ByVal text As String, ByVal image As Image, ByVal textAlign As TileItemContentAlignment,
                                ByVal box As Rectangle, ByVal fore As Color, Optional ByVal imageAlign As TileItemContentAlignment = TileItemContentAlignment.MiddleCenter)
            If image IsNot Nothing Then
                Dim sz = image.Size
                Dim limit = Math.Min(box.Height - 24, 64)
                If sz.Height > limit AndAlso limit > 0 Then sz = New Size(sz.Width * limit \ sz.Height, limit)
                g.DrawImage(image, Place(box, sz, If(imageAlign = TileItemContentAlignment.Default, TileItemContentAlignment.MiddleCenter, imageAlign)))
            End If
            If String.IsNullOrEmpty(text) Then Return
            Dim size = 11.0F, style = FontStyle.Regular
            Dim m = Regex.Match(text, "<size=([\d.]+)>", RegexOptions.IgnoreCase)
            If m.Success Then Single.TryParse(m.Groups(1).Value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, size)
            If text.IndexOf("<b>", StringComparison.OrdinalIgnoreCase) >= 0 Then style = FontStyle.Bold
            Dim plain = Regex.Replace(text, "<[^>]*>", "").Trim
            Using f As New Font(Font.FontFamily, size, style)
                Dim sz = TextRenderer.MeasureText(plain, f, Drawing.Size.Empty, TextFormatFlags.NoPrefix)
                sz.Width = Math.Min(sz.Width, box.Width)
                Dim at = Place(box, sz, If(textAlign = TileItemContentAlignment.Default, TileItemContentAlignment.BottomLeft, textAlign))
                TextRenderer.DrawText(g, plain, f, at, fore, TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPadding Or TextFormatFlags.NoPrefix)
            End Using
        End Sub

        Private Shared Function Place(ByVal box As Rectangle, ByVal sz As Size, ByVal al As TileItemContentAlignment) As Rectangle
            Dim col = (CInt(al) - 1) Mod 3, row = (CInt(al) - 1) \ 3
            ' Manual content is drawn at the top left of the box in this stub; DevExpress places
            ' it at the location offsets set on the item or element.
            If al = TileItemContentAlignment.Manual Then col = 0 : row = 0
            Dim x = box.X + col * (box.Width - sz.Width) \ 2
            Dim y = box.Y + row * (box.Height - sz.Height) \ 2
            Return New Rectangle(x, y, sz.Width, sz.Height)
        End Function

        Private Function HitTest(ByVal p As Point) As TileItem
            For Each kv In layoutRects
                If kv.Value.Contains(p) Then Return kv.Key
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim h = HitTest(e.Location)
            If h IsNot hot Then hot = h : Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            If hot IsNot Nothing Then hot = Nothing : Invalidate()
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If hbar.Visible Then
                hbar.Value = Math.Max(0, Math.Min(hbar.Maximum - hbar.LargeChange + 1, hbar.Value - e.Delta))
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If CanFocus Then Focus()
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button <> MouseButtons.Left Then Return
            Dim item = HitTest(e.Location)
            If item Is Nothing OrElse Not item.Enabled Then Return
            selectedItem = item
            Invalidate()
            Dim args As New TileItemEventArgs(item)
            item.OnItemClick(args)
            RaiseEvent ItemClick(Me, args)
        End Sub
    End Class
End Namespace
