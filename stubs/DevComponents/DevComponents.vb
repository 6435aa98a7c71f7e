' Stand-in for DevComponents DotNetBar (core namespace DevComponents.DotNetBar), which can't be had here: only the
' members the project calls or its designer files set. Controls derive from the nearest Windows Forms control.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Metro
        Office2013
    End Enum
    Public Enum eButtonColor
        Flat
        Orange
        OrangeWithBackground
        BlueWithBackground
        BlueOrb
        Office2007WithBackground
        Office2010WithBackground
    End Enum
    Public Enum eCornerType
        Square
        Rounded
    End Enum
    Public Enum eAmbientSettings
        None
    End Enum
    Public Enum eToastPosition
        MiddleCenter
        TopCenter
        BottomRight
    End Enum
    Public Enum eToastGlowColor
        Blue
        Green
    End Enum
    Public Enum eColorSchemePart
        None
        PanelText
        PanelBorder
        PanelBackground
        ItemText
        BarDockedBorder
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eBorderType
        None
        SingleLine
    End Enum
    Public Enum eImagePosition
        Left
        Top
    End Enum
    Public Enum eButtonTextAlignment
        Center
        Left
    End Enum
    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eHotTrackingStyle
        [Default]
        Image
    End Enum
    Public Enum eStyleBackgroundImage
        Stretch
        Center
        TopLeft
    End Enum
    Public Enum eRadialMenuType
        Segment
        Circular
    End Enum

    ''' <summary>Style of a border, background, tile or title: what the designers set, used when painting.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ElementStyle
        ''' <summary>
        ''' In this stub only Font and TextColor are ever read, and only from an ItemContainer's
        ''' TitleStyle. The other settings are stored and never used. DotNetBar paints borders,
        ''' corners, back colours and background images from them.
        ''' </summary>
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property Border As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackgroundImage As Image
        Public Property BackgroundImagePosition As eStyleBackgroundImage
        Public Property TextColor As Color
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property Font As Font
    End Class

    ''' <summary>A colour given directly or by a part of the colour scheme.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
        ''' <summary>
        ''' In this stub a colour-scheme part maps to a fixed system colour (the two border parts to
        ''' ControlDark, the background to Control, the two text parts to ControlText), and any
        ''' other part gives the fallback. DotNetBar instead looks the part up in the colour scheme
        ''' in use.
        ''' </summary>
        Friend Function Resolve(ByVal fallback As Color) As Color
            If Not Color.IsEmpty Then Return Color
            Select Case ColorSchemePart
                Case eColorSchemePart.PanelBorder, eColorSchemePart.BarDockedBorder : Return SystemColors.ControlDark
                Case eColorSchemePart.PanelBackground : Return SystemColors.Control
                Case eColorSchemePart.PanelText, eColorSchemePart.ItemText : Return SystemColors.ControlText
            End Select
            Return fallback
        End Function
    End Class

    ''' <summary>The PanelEx style.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public Property GradientAngle As Integer
        Public Property Border As eBorderType
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
    End Class

    Public MustInherit Class ShapeDescriptor
        Friend MustOverride Function GetPath(ByVal r As Rectangle) As GraphicsPath
    End Class
    Public Class EllipticalShapeDescriptor
        Inherits ShapeDescriptor
        Friend Overrides Function GetPath(ByVal r As Rectangle) As GraphicsPath
            Dim p As New GraphicsPath
            p.AddEllipse(r)
            Return p
        End Function
    End Class

    ''' <summary>A button: a WinForms Button with the DotNetBar properties.</summary>
    Public Class ButtonX
        Inherits Button
        Private _imagePosition As eImagePosition
        Private _textAlignment As eButtonTextAlignment
        Private _shape As ShapeDescriptor
        Private _normalImage As Image
        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderColor = Color.Silver
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        ''' <summary>
        ''' ColorTable, Style, FadeEffect, FocusCuesEnabled, HotTrackingStyle and ImageFixedSize are
        ''' stored but never read in this stub. The button paints as a flat WinForms Button with a
        ''' silver border. DotNetBar paints it from the chosen colour table and fades the hover
        ''' state when FadeEffect is on.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property FadeEffect As Boolean = True
        Public Property FocusCuesEnabled As Boolean = True
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property HoverImage As Image
        Public Property ImageFixedSize As Size
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(ByVal value As Color)
                ForeColor = If(value.IsEmpty, SystemColors.ControlText, value)
            End Set
        End Property
        Public Property ImagePosition As eImagePosition
            Get
                Return _imagePosition
            End Get
            Set(ByVal value As eImagePosition)
                _imagePosition = value
                TextImageRelation = If(value = eImagePosition.Top, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
                ImageAlign = If(value = eImagePosition.Top, ContentAlignment.TopCenter, ContentAlignment.MiddleCenter)
            End Set
        End Property
        Public Property TextAlignment As eButtonTextAlignment
            Get
                Return _textAlignment
            End Get
            Set(ByVal value As eButtonTextAlignment)
                _textAlignment = value
                TextAlign = If(value = eButtonTextAlignment.Left, ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter)
            End Set
        End Property
        Public Property Shape As ShapeDescriptor
            Get
                Return _shape
            End Get
            Set(ByVal value As ShapeDescriptor)
                _shape = value
                UpdateRegion()
            End Set
        End Property
        Private Sub UpdateRegion()
            If _shape IsNot Nothing AndAlso Width > 0 AndAlso Height > 0 Then Region = New Region(_shape.GetPath(New Rectangle(0, 0, Width, Height)))
        End Sub
        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            UpdateRegion()
        End Sub
        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            If HoverImage IsNot Nothing Then
                _normalImage = Image
                Image = HoverImage
            End If
            MyBase.OnMouseEnter(e)
        End Sub
        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            If HoverImage IsNot Nothing AndAlso Image Is HoverImage Then Image = _normalImage
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

    ''' <summary>A panel that paints its style: back colours, border and text.</summary>
    Public Class PanelEx
        Inherits Panel
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub
        Public ReadOnly Property Style As New ItemStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property CanvasColor As Color
        <Browsable(True)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            Dim c1 As Color = Style.BackColor1.Resolve(Color.Empty)
            If Not Enabled AndAlso Not DisabledBackColor.IsEmpty Then c1 = DisabledBackColor
            If c1.IsEmpty OrElse ClientRectangle.Width = 0 OrElse ClientRectangle.Height = 0 Then
                MyBase.OnPaintBackground(e)
                Return
            End If
            Dim c2 As Color = Style.BackColor2.Resolve(c1)
            Using b As New LinearGradientBrush(ClientRectangle, c1, c2, CSng(Style.GradientAngle))
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Style.Border <> eBorderType.None Then
                Using p As New Pen(Style.BorderColor.Resolve(SystemColors.ControlDark), Math.Max(1, Style.BorderWidth))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
            If Text <> "" Then
                Using b As New SolidBrush(Style.ForeColor.Resolve(ForeColor)), f As New StringFormat
                    f.Alignment = Style.Alignment
                    f.LineAlignment = StringAlignment.Center
                    e.Graphics.DrawString(Text, Font, b, ClientRectangle, f)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>Ambient style manager: the controls here keep their own colours, so there is no style to pass on.</summary>
    Public Class StyleManagerAmbient
        Inherits Component
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub SetEnableAmbientSettings(ByVal c As Control, ByVal settings As eAmbientSettings)
        End Sub
    End Class

    ''' <summary>A colour picker: a button that opens the colour dialog and shows the chosen colour.</summary>
    Public Class ColorPickerButton
        Inherits ButtonX
        Private _selectedColor As Color
        Public Event SelectedColorChanged As EventHandler
        Public Property SelectedColorImageRectangle As Rectangle
        Public Property SelectedColor As Color
            Get
                Return _selectedColor
            End Get
            Set(ByVal value As Color)
                If value = _selectedColor Then Return
                _selectedColor = value
                Invalidate()
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Using d As New ColorDialog
                d.Color = SelectedColor
                If d.ShowDialog(FindForm()) = DialogResult.OK Then SelectedColor = d.Color
            End Using
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SelectedColor.IsEmpty Then Return
            Dim r As Rectangle = SelectedColorImageRectangle
            If r.IsEmpty Then r = New Rectangle(4, 4, 12, 12)
            Using b As New SolidBrush(SelectedColor)
                e.Graphics.FillRectangle(b, r)
            End Using
            e.Graphics.DrawRectangle(Pens.Gray, r)
        End Sub
    End Class

    ''' <summary>Short non-blocking message: a label on the owner that removes itself after the timeout.</summary>
    Public NotInheritable Class ToastNotification
        Private Sub New()
        End Sub
        ''' <summary>
        ''' In this stub the toast is a plain Label added to the parent's controls, and glowColor
        ''' only picks its back colour: Green gives SeaGreen, any other value SteelBlue. No glow is
        ''' drawn, and the label vanishes at once on the first timer tick. DotNetBar draws the toast
        ''' with a glow in that colour.
        ''' </summary>
        Public Shared Sub Show(ByVal parent As Control, ByVal message As String, ByVal image As Image, ByVal timeoutInterval As Integer, ByVal glowColor As eToastGlowColor, ByVal position As eToastPosition)
            If parent Is Nothing OrElse parent.IsDisposed Then Return
            Dim l As New Label
            l.AutoSize = True
            l.Padding = New Padding(16, 10, 16, 10)
            l.Font = New Font(parent.Font.FontFamily, 11, FontStyle.Bold)
            l.ForeColor = Color.White
            l.BackColor = If(glowColor = eToastGlowColor.Green, Color.SeaGreen, Color.SteelBlue)
            l.Image = image
            l.ImageAlign = ContentAlignment.MiddleLeft
            l.Text = message
            parent.Controls.Add(l)
            Dim pc As Rectangle = parent.ClientRectangle
            Select Case position
                Case eToastPosition.TopCenter : l.Location = New Point((pc.Width - l.Width) \ 2, 10)
                Case eToastPosition.BottomRight : l.Location = New Point(pc.Width - l.Width - 10, pc.Height - l.Height - 10)
                Case Else : l.Location = New Point((pc.Width - l.Width) \ 2, (pc.Height - l.Height) \ 2)
            End Select
            l.BringToFront()
            Dim t As New Timer With {.Interval = Math.Max(1, timeoutInterval)}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   l.Dispose()
                               End Sub
            t.Start()
        End Sub
    End Class

    ''' <summary>Sub-items of an item or the items of an item panel; changes repaint the host control.</summary>
    Public Class SubItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseItem)
        Private ReadOnly _owner As Object
        Friend Sub New(ByVal owner As Object)
            _owner = owner
        End Sub
        Public Sub AddRange(ByVal items As BaseItem())
            For Each i As BaseItem In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            Changed()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            Changed()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed()
        End Sub
        Private Sub Changed()
            If TypeOf _owner Is BaseItem Then
                DirectCast(_owner, BaseItem).Refresh()
            ElseIf TypeOf _owner Is ItemPanel Then
                DirectCast(_owner, ItemPanel).LayoutItems()
            End If
        End Sub
    End Class

    ''' <summary>An item (not a control) painted by its host ItemPanel.</summary>
    Public Class BaseItem
        Inherits Component
        Private _text As String = ""
        Private _visible As Boolean = True
        Friend Owner As Object
        Friend Bounds As Rectangle
        Public Event Click As EventHandler
        Public Sub New()
            SubItems = New SubItemsCollection(Me)
        End Sub
        Public Property Name As String = ""
        Public Property Tag As Object
        Public ReadOnly Property SubItems As SubItemsCollection
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Refresh()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                Refresh()
            End Set
        End Property
        ''' <summary>The control that shows this item, if any.</summary>
        Friend ReadOnly Property ContainerControl As Control
            Get
                Dim o As Object = Owner
                While TypeOf o Is BaseItem
                    o = DirectCast(o, BaseItem).Owner
                End While
                Return TryCast(o, Control)
            End Get
        End Property
        Public Overridable Sub Refresh()
            Dim p As ItemPanel = TryCast(ContainerControl, ItemPanel)
            If p IsNot Nothing Then p.LayoutItems()
        End Sub
        ''' <summary>The sub-item at a point of the host control, or Nothing.</summary>
        Public Function ItemAtLocation(ByVal x As Integer, ByVal y As Integer) As BaseItem
            For Each i As BaseItem In SubItems
                If i.Visible AndAlso i.Bounds.Contains(x, y) Then Return i
            Next
            Return Nothing
        End Function
        Protected Overridable Sub OnClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub RaiseClick()
            OnClick(EventArgs.Empty)
        End Sub
        Friend Overridable Sub OnRightClick()
        End Sub
        ''' <summary>Size of the item when laid out in a row of its host.</summary>
        Friend Overridable Function Measure(ByVal g As Graphics, ByVal font As Font) As Size
            Dim s As Size = TextRenderer.MeasureText(g, If(Text = "", " ", Text), font)
            Return New Size(s.Width + 6, s.Height + 4)
        End Function
        Friend Overridable Sub Paint(ByVal g As Graphics, ByVal font As Font, ByVal foreColor As Color)
            TextRenderer.DrawText(g, Text, font, Bounds, foreColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem
        Public Property BeginGroup As Boolean
    End Class

    ''' <summary>A group of items laid out in rows (a tile group of a tile panel).</summary>
    Public Class ItemContainer
        Inherits BaseItem
        Public Property MultiLine As Boolean
        Public Property TitleText As String = ""
        Public Property TitleVisible As Boolean = True
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>A control that lays out and paints BaseItems in rows and passes clicks to them.</summary>
    Public Class ItemPanel
        Inherits Panel
        Private _laidOut As New List(Of BaseItem)
        Public Sub New()
            Items = New SubItemsCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub
        Public ReadOnly Property Items As SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
        Protected Overridable ReadOnly Property ItemSpacing As Integer
            Get
                Return 0
            End Get
        End Property

        ''' <summary>Places every visible item: items flow left to right and wrap; each container starts a new row.</summary>
        Friend Sub LayoutItems()
            If Not IsHandleCreated Then Return
            _laidOut.Clear()
            Dim sp As Integer = ItemSpacing
            Dim x As Integer = sp, y As Integer = sp, rowH As Integer = 0
            Using g As Graphics = CreateGraphics()
                For Each it As BaseItem In Items
                    If Not it.Visible Then Continue For
                    Dim ic As ItemContainer = TryCast(it, ItemContainer)
                    If ic Is Nothing Then
                        Place(it, g, x, y, rowH, sp)
                        Continue For
                    End If
                    If x > sp Then
                        x = sp : y += rowH + sp : rowH = 0
                    End If
                    Dim top As Integer = y
                    If ic.TitleVisible AndAlso ic.TitleText <> "" Then
                        Dim th As Integer = TextRenderer.MeasureText(g, ic.TitleText, If(ic.TitleStyle.Font, Font)).Height
                        ic.Bounds = New Rectangle(sp, y, ClientSize.Width - 2 * sp, th)
                        _laidOut.Add(ic)
                        y += th + sp
                    End If
                    For Each s As BaseItem In ic.SubItems
                        If s.Visible Then Place(s, g, x, y, rowH, If(ic.MultiLine, sp, -1))
                    Next
                    x = sp : y += rowH + sp : rowH = 0
                    ic.Bounds = Rectangle.FromLTRB(sp, top, ClientSize.Width - sp, y)
                Next
            End Using
            AutoScrollMinSize = New Size(0, y + rowH)
            Invalidate()
        End Sub
        Private Sub Place(ByVal it As BaseItem, ByVal g As Graphics, ByRef x As Integer, ByRef y As Integer, ByRef rowH As Integer, ByVal wrapSpacing As Integer)
            Dim s As Size = it.Measure(g, Font)
            If wrapSpacing >= 0 AndAlso x > wrapSpacing AndAlso x + s.Width > ClientSize.Width Then
                x = wrapSpacing : y += rowH + wrapSpacing : rowH = 0
            End If
            it.Bounds = New Rectangle(New Point(x, y), s)
            _laidOut.Add(it)
            x += s.Width + Math.Max(0, ItemSpacing)
            rowH = Math.Max(rowH, s.Height)
        End Sub
        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutItems()
        End Sub
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            LayoutItems()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For Each it As BaseItem In _laidOut
                If TypeOf it Is ItemContainer Then
                    Dim ic As ItemContainer = DirectCast(it, ItemContainer)
                    If ic.TitleVisible AndAlso ic.TitleText <> "" Then
                        TextRenderer.DrawText(e.Graphics, ic.TitleText, If(ic.TitleStyle.Font, Font), New Point(ic.Bounds.X, ic.Bounds.Y), If(ic.TitleStyle.TextColor.IsEmpty, ForeColor, ic.TitleStyle.TextColor))
                    End If
                Else
                    it.Paint(e.Graphics, Font, ForeColor)
                End If
            Next
        End Sub
        Private Function HitTest(ByVal p As Point) As BaseItem
            p.Offset(-AutoScrollPosition.X, -AutoScrollPosition.Y)
            For Each it As BaseItem In _laidOut
                If Not TypeOf it Is ItemContainer AndAlso it.Bounds.Contains(p) Then Return it
            Next
            Return Nothing
        End Function
        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Dim it As BaseItem = HitTest(e.Location)
            If it Is Nothing Then Return
            If e.Button = MouseButtons.Right Then
                it.OnRightClick()
            Else
                it.RaiseClick()
            End If
        End Sub
    End Class

    ''' <summary>One entry of a radial menu, shown as a menu entry when the menu opens.</summary>
    Public Class RadialMenuItem
        Inherits BaseItem
        Public Property Symbol As String = ""
        Public Property Image As Image
        ''' <summary>
        ''' In this stub only Text (or Name), Image and Checked reach the drop-down entry, copied by
        ''' AddEntries. Symbol, CircularMenuDiameter, AutoCollapseOnClick, CircularBackColor and
        ''' Expanded are stored and never read. DotNetBar uses them to draw the item in its circular
        ''' menu.
        ''' </summary>
        Public Property CircularMenuDiameter As Integer
        Public Property AutoCollapseOnClick As Boolean = True
        Public Property CircularBackColor As Color
        Public Property Expanded As Boolean
        Public Property Checked As Boolean
    End Class

    ''' <summary>Radial menu: a small round button; when open, its items drop down as a menu at MenuLocation.</summary>
    Public Class RadialMenu
        Inherits Control
        Private _menu As ContextMenuStrip
        Public Sub New()
            Items = New SubItemsCollection(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public ReadOnly Property Items As SubItemsCollection
        Public Property Symbol As String = ""
        Public Property SymbolSize As Single
        Public Property Image As Image
        ''' <summary>
        ''' Diameter, CenterButtonDiameter, MaxItemPieAngle, MaxItemRadialAngle,
        ''' SubMenuEdgeItemSpacing and MenuType are stored but never read in this stub, since the
        ''' items open as an ordinary drop-down menu. DotNetBar uses these values to lay the items
        ''' out around a circle.
        ''' </summary>
        Public Property Diameter As Integer = 180
        Public Property CenterButtonDiameter As Integer = 32
        Public Property MaxItemPieAngle As Integer = 90
        Public Property MaxItemRadialAngle As Integer
        Public Property SubMenuEdgeItemSpacing As Integer
        Public Property MenuType As eRadialMenuType
        ''' <summary>Screen point where the menu opens; empty means below this control.</summary>
        Public Property MenuLocation As Point
        Public Property IsOpen As Boolean
            Get
                Return _menu IsNot Nothing AndAlso _menu.Visible
            End Get
            Set(ByVal value As Boolean)
                If value = IsOpen Then Return
                If Not value Then
                    _menu.Close()
                    Return
                End If
                If _menu IsNot Nothing Then _menu.Dispose()
                _menu = New KeyMenu With {.Radial = Me}
                AddEntries(_menu.Items, Items)
                Dim p As Point = If(MenuLocation.IsEmpty, PointToScreen(New Point(0, Height)), MenuLocation)
                _menu.Show(p)
            End Set
        End Property
        ''' <summary>The open menu's drop-down. Mono gives it the keyboard, where the real menu leaves the keys with the
        ''' control that has the focus: a typed character closes the menu and starts the edit of that grid's current cell.</summary>
        Private Class KeyMenu
            Inherits ContextMenuStrip
            Friend Radial As RadialMenu
            Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
                Dim k As Keys = keyData And Keys.KeyCode, shift As Boolean = (keyData And Keys.Shift) <> 0
                Dim ch As String = Nothing
                If (keyData And (Keys.Control Or Keys.Alt)) <> 0 Then
                ElseIf k >= Keys.A AndAlso k <= Keys.Z Then
                    ch = If(shift, ChrW(k), Char.ToLower(ChrW(k)))
                ElseIf k >= Keys.D0 AndAlso k <= Keys.D9 AndAlso Not shift Then
                    ch = ChrW(k)
                ElseIf k >= Keys.NumPad0 AndAlso k <= Keys.NumPad9 Then
                    ch = ChrW(k - Keys.NumPad0 + 48)
                ElseIf k = Keys.Decimal OrElse k = Keys.OemPeriod Then
                    ch = "."
                ElseIf k = Keys.Subtract OrElse k = Keys.OemMinus Then
                    ch = "-"
                ElseIf k = Keys.Space Then
                    ch = " "
                End If
                If ch Is Nothing Then Return MyBase.ProcessCmdKey(msg, keyData)
                ProcessDialogKey(Keys.Escape) ' closed as Escape closes it, which hands the keyboard back
                Dim target As Control = Radial.FindForm()
                Do While TypeOf target Is ContainerControl AndAlso CType(target, ContainerControl).ActiveControl IsNot Nothing
                    target = CType(target, ContainerControl).ActiveControl
                Loop
                Dim grid = TryCast(target, DataGridView)
                If grid IsNot Nothing AndAlso grid.BeginEdit(False) Then
                    grid.EditingControl.Text = ch
                    TryCast(grid.EditingControl, TextBox)?.Select(ch.Length, 0)
                End If
                Return True
            End Function
        End Class
        Private Shared Sub AddEntries(ByVal target As ToolStripItemCollection, ByVal source As SubItemsCollection)
            For Each it As BaseItem In source
                If Not it.Visible Then Continue For
                Dim ri As RadialMenuItem = TryCast(it, RadialMenuItem)
                Dim m As New ToolStripMenuItem(If(it.Text <> "", it.Text, it.Name))
                If ri IsNot Nothing Then
                    m.Image = ri.Image
                    m.Checked = ri.Checked
                End If
                Dim item As BaseItem = it
                AddHandler m.Click, Sub() item.RaiseClick()
                AddEntries(m.DropDownItems, it.SubItems)
                target.Add(m)
            Next
        End Sub
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            IsOpen = Not IsOpen
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using p As New Pen(ForeColor)
                e.Graphics.DrawEllipse(p, r)
            End Using
            If Image IsNot Nothing Then
                e.Graphics.DrawImage(Image, New Rectangle((Width - Image.Width) \ 2, (Height - Image.Height) \ 2, Image.Width, Image.Height))
            Else
                ' With no Image, this stub always draws a fixed "≡" glyph and ignores Symbol and
                ' SymbolSize. DotNetBar draws the set Symbol at SymbolSize in the centre button.
                TextRenderer.DrawText(e.Graphics, "≡", Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _menu IsNot Nothing Then _menu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
