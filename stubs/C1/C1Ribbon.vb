' Stand-in for ComponentOne Ribbon (C1.Win.C1Ribbon): a ribbon built from a TabControl whose tab pages hold the groups, each group a ToolStrip of its items; only the members the project calls or its designer files set.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace C1.Win.C1Ribbon

    Public Enum VisualStyle
        Custom
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
        Office2013
    End Enum

    ''' <summary>Items of a group, menu or toolbar; each added item's tool strip item goes into the owner's strip.</summary>
    Public Class RibbonItemCollection
        Inherits Collection(Of RibbonItem)
        Private ReadOnly _added As Action(Of Integer, RibbonItem)

        Friend Sub New(added As Action(Of Integer, RibbonItem))
            _added = added
        End Sub

        Public Sub AddRange(newItems As RibbonItem())
            For Each one In newItems
                Add(one)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonItem)
            MyBase.InsertItem(index, item)
            _added(index, item)
        End Sub
    End Class

    ''' <summary>A ribbon element shown through a WinForms tool strip item.</summary>
    Public MustInherit Class RibbonItem
        Inherits Component
        Friend ReadOnly View As ToolStripItem
        Private _smallImage, _largeImage As Image

        Public Event Click As EventHandler

        Protected Sub New(view As ToolStripItem)
            Me.View = view
            If TypeOf view Is ToolStripSplitButton Then
                AddHandler DirectCast(view, ToolStripSplitButton).ButtonClick, Sub(s, e) RaiseEvent Click(Me, e)
            Else
                AddHandler view.Click, Sub(s, e) RaiseEvent Click(Me, e)
            End If
        End Sub

        ''' <summary>Raises Click, as a click on the item does.</summary>
        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Public Property Name As String
            Get
                Return View.Name
            End Get
            Set(value As String)
                View.Name = value
            End Set
        End Property

        Public Overridable Property Text As String
            Get
                Return View.Text
            End Get
            Set(value As String)
                View.Text = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return View.ToolTipText
            End Get
            Set(value As String)
                View.ToolTipText = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return View.Available
            End Get
            Set(value As Boolean)
                View.Available = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return View.Enabled
            End Get
            Set(value As Boolean)
                View.Enabled = value
            End Set
        End Property

        Public Overridable Property Font As Font
            Get
                Return View.Font
            End Get
            Set(value As Font)
                View.Font = value
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return _smallImage
            End Get
            Set(value As Image)
                _smallImage = value
                ShowImage()
            End Set
        End Property

        Public Property LargeImage As Image
            Get
                Return _largeImage
            End Get
            Set(value As Image)
                _largeImage = value
                ShowImage()
            End Set
        End Property

        Private Sub ShowImage()
            View.Image = If(_largeImage, _smallImage)
            If _largeImage IsNot Nothing Then
                View.ImageScaling = ToolStripItemImageScaling.None
                View.TextImageRelation = TextImageRelation.ImageAboveText
            End If
        End Sub

        Protected Shared Function DropDownAdder(owner As ToolStripDropDownItem) As Action(Of Integer, RibbonItem)
            Return Sub(i, item) owner.DropDownItems.Insert(Math.Min(i, owner.DropDownItems.Count), item.View)
        End Function
    End Class

    Public Class RibbonButton
        Inherits RibbonItem
        Public Sub New()
            MyBase.New(New ToolStripButton())
        End Sub

        Protected Sub New(view As ToolStripItem)
            MyBase.New(view)
        End Sub
    End Class

    Public Class RibbonToggleButton
        Inherits RibbonButton
        Public Sub New()
            MyBase.New(New ToolStripButton() With {.CheckOnClick = True})
        End Sub

        Public Property Pressed As Boolean
            Get
                Return DirectCast(View, ToolStripButton).Checked
            End Get
            Set(value As Boolean)
                DirectCast(View, ToolStripButton).Checked = value
            End Set
        End Property
    End Class

    Public Class RibbonSplitButton
        Inherits RibbonItem
        Private ReadOnly _items As RibbonItemCollection

        Public Sub New()
            MyBase.New(New ToolStripSplitButton())
            _items = New RibbonItemCollection(DropDownAdder(DirectCast(View, ToolStripDropDownItem)))
        End Sub

        Public ReadOnly Property Items As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property DropDownItems As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class RibbonMenu
        Inherits RibbonItem
        Private ReadOnly _items As RibbonItemCollection

        Public Sub New()
            MyBase.New(New ToolStripDropDownButton())
            _items = New RibbonItemCollection(DropDownAdder(DirectCast(View, ToolStripDropDownItem)))
        End Sub

        Public ReadOnly Property Items As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property DropDownItems As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>An entry of the application menu's right pane; its items drop down from it.</summary>
    Public Class RibbonListItem
        Inherits RibbonItem
        Private ReadOnly _items As RibbonItemCollection

        Public Sub New()
            MyBase.New(New ToolStripMenuItem())
            _items = New RibbonItemCollection(DropDownAdder(DirectCast(View, ToolStripDropDownItem)))
        End Sub

        Public ReadOnly Property Items As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class RibbonLabel
        Inherits RibbonItem
        Public Sub New()
            MyBase.New(New ToolStripLabel())
        End Sub

        Public Property ForeColorInner As Color
            Get
                Return View.ForeColor
            End Get
            Set(value As Color)
                View.ForeColor = value
            End Set
        End Property
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem
        Public Sub New()
            MyBase.New(New ToolStripSeparator())
        End Sub
    End Class

    ''' <summary>A small tool bar inside a group: a ToolStrip hosted in the group's strip.</summary>
    Public Class RibbonToolBar
        Inherits RibbonItem
        Private ReadOnly _items As RibbonItemCollection

        Public Sub New()
            MyBase.New(New ToolStripControlHost(New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True}))
            Dim strip = DirectCast(DirectCast(View, ToolStripControlHost).Control, ToolStrip)
            _items = New RibbonItemCollection(Sub(i, item)
                                                  strip.Items.Insert(Math.Min(i, strip.Items.Count), item.View)
                                                  View.Size = strip.PreferredSize
                                              End Sub)
        End Sub

        Public ReadOnly Property Items As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>Base of the ribbon's edit items: a caption label beside a WinForms editor, hosted in the group's strip.</summary>
    Public MustInherit Class RibbonEditItem
        Inherits RibbonItem
        Private ReadOnly _label As New Label() With {.AutoSize = False, .Visible = False, .TextAlign = ContentAlignment.MiddleLeft}
        Protected ReadOnly Editor As Control

        Protected Sub New(editor As Control)
            MyBase.New(New ToolStripControlHost(New FlowLayoutPanel() With {.AutoSize = True, .WrapContents = False, .Margin = Padding.Empty}))
            Me.Editor = editor
            Dim panel = DirectCast(View, ToolStripControlHost).Control
            panel.Controls.Add(_label)
            panel.Controls.Add(editor)
            _label.Height = editor.Height
            AddHandler editor.GotFocus, Sub(s, e) OnEditorGotFocus(e)
        End Sub

        Public Event GotFocus As EventHandler

        Private Sub OnEditorGotFocus(e As EventArgs)
            RaiseEvent GotFocus(Me, e)
        End Sub

        Public Overrides Property Text As String
            Get
                Return Editor.Text
            End Get
            Set(value As String)
                Editor.Text = value
            End Set
        End Property

        Public Overrides Property Font As Font
            Get
                Return Editor.Font
            End Get
            Set(value As Font)
                Editor.Font = value
                _label.Font = value
            End Set
        End Property

        Public Property Label As String
            Get
                Return _label.Text
            End Get
            Set(value As String)
                _label.Text = value
                _label.Visible = Not String.IsNullOrEmpty(value)
                If _label.Width = 100 Then _label.Width = TextRenderer.MeasureText(value, _label.Font).Width + 6
            End Set
        End Property

        Public Property LabelWidth As Integer
            Get
                Return _label.Width
            End Get
            Set(value As Integer)
                _label.Width = value
            End Set
        End Property

        Public Property TextAreaWidth As Integer
            Get
                Return Editor.Width
            End Get
            Set(value As Integer)
                Editor.Width = value
            End Set
        End Property

        Public Sub Focus()
            Editor.Focus()
        End Sub
    End Class

    Public Class RibbonTextBox
        Inherits RibbonEditItem

        Public Event KeyDown As KeyEventHandler
        Public Event TextChanged As EventHandler
        Public Event DoubleClick As EventHandler

        Public Sub New()
            MyBase.New(New TextBox() With {.Width = 100})
            AddHandler Editor.KeyDown, Sub(s, e) RaiseEvent KeyDown(Me, e)
            AddHandler Editor.TextChanged, Sub(s, e) RaiseEvent TextChanged(Me, e)
            AddHandler Editor.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(Me, e)
        End Sub

        Public ReadOnly Property TextBox As TextBox
            Get
                Return DirectCast(Editor, TextBox)
            End Get
        End Property

        Public Property MaxLength As Integer
            Get
                Return TextBox.MaxLength
            End Get
            Set(value As Integer)
                TextBox.MaxLength = value
            End Set
        End Property
    End Class

    ''' <summary>A combo box whose list shows the text of its ribbon items.</summary>
    Public Class RibbonComboBox
        Inherits RibbonEditItem
        Private ReadOnly _items As RibbonItemCollection

        Public Event SelectedIndexChanged As EventHandler
        Public Event DropDown As EventHandler

        Public Sub New()
            MyBase.New(New ComboBox() With {.Width = 100, .DisplayMember = "Text"})
            Dim combo = DirectCast(Editor, ComboBox)
            ' The item itself goes in the list, so a caption set after Items.Add still shows.
            _items = New RibbonItemCollection(Sub(i, item) combo.Items.Insert(Math.Min(i, combo.Items.Count), item))
            AddHandler combo.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(Me, e)
            AddHandler combo.DropDown, Sub(s, e) RaiseEvent DropDown(Me, e)
        End Sub

        Public ReadOnly Property Items As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class RibbonDatePicker
        Inherits RibbonEditItem

        Public Sub New()
            MyBase.New(New DateTimePicker() With {.Format = DateTimePickerFormat.Short, .Width = 100})
        End Sub

        ''' <summary>The picked day (the picker holds no time of day).</summary>
        Public Property Value As Date
            Get
                Return DirectCast(Editor, DateTimePicker).Value.Date
            End Get
            Set(value As Date)
                DirectCast(Editor, DateTimePicker).Value = value
            End Set
        End Property

        ''' <summary>Text set by code is read as a date and time (Mono's picker reads only its display format).</summary>
        Public Overrides Property Text As String
            Get
                Return Editor.Text
            End Get
            Set(value As String)
                Me.Value = Date.Parse(value)
            End Set
        End Property
    End Class

    ''' <summary>The application (File) menu, shown as a drop-down button above the tabs when visible.</summary>
    Public Class RibbonApplicationMenu
        Inherits RibbonItem
        Private ReadOnly _rightPane As RibbonItemCollection

        Public Sub New()
            MyBase.New(New ToolStripDropDownButton("File"))
            _rightPane = New RibbonItemCollection(DropDownAdder(DirectCast(View, ToolStripDropDownItem)))
        End Sub

        Public ReadOnly Property RightPaneItems As RibbonItemCollection
            Get
                Return _rightPane
            End Get
        End Property

        ''' <summary>
        ''' Win7Look is only stored in this stub and does not change how the File button or its
        ''' drop-down look. In ComponentOne it switches the application menu to its Windows 7 style.
        ''' </summary>
        Public Property Win7Look As Boolean
    End Class

    ''' <summary>The quick access toolbar: keeps its links; not drawn.</summary>
    Public Class RibbonQat
        Inherits Component
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property ItemLinks As New Collection(Of RibbonItem)
    End Class

    Public Class RibbonConfigToolBar
        Inherits Component
        Public Property Name As String
    End Class

    ''' <summary>A group of items: a ToolStrip with the group's caption under it.</summary>
    Public Class RibbonGroup
        Inherits Component
        Friend ReadOnly View As New FlowLayoutPanel() With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True, .BorderStyle = BorderStyle.FixedSingle}
        Private ReadOnly _strip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.None, .AutoSize = True, .Margin = Padding.Empty}
        Private ReadOnly _caption As New Label() With {.AutoSize = True, .ForeColor = SystemColors.GrayText}
        Private ReadOnly _items As RibbonItemCollection

        Public Event DialogLauncherClick As EventHandler

        Public Sub New()
            _items = New RibbonItemCollection(Sub(i, item) _strip.Items.Insert(Math.Min(i, _strip.Items.Count), item.View))
            View.Controls.Add(_strip)
            View.Controls.Add(_caption)
            ' A click anywhere on the caption label raises DialogLauncherClick in this stub, and
            ' no launcher glyph is drawn. In ComponentOne the event comes from the small launcher
            ' button in the caption's corner.
            AddHandler _caption.Click, Sub(s, e) RaiseEvent DialogLauncherClick(Me, e)
        End Sub

        Public ReadOnly Property Items As RibbonItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property Name As String
            Get
                Return View.Name
            End Get
            Set(value As String)
                View.Name = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return _caption.Text
            End Get
            Set(value As String)
                _caption.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A ribbon tab: a TabPage of the ribbon holding its groups side by side.</summary>
    Public Class RibbonTab
        Inherits Component
        Friend ReadOnly Page As New TabPage()
        Private ReadOnly _body As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
        Private ReadOnly _groups As New Collection(Of RibbonGroup)
        Private _visible As Boolean = True
        Friend Ribbon As C1Ribbon

        Public Event [Select] As EventHandler

        Public Sub New()
            Page.Controls.Add(_body)
        End Sub

        Public ReadOnly Property Groups As RibbonGroupCollection
            Get
                Return New RibbonGroupCollection(Me)
            End Get
        End Property

        Friend Sub AddGroup(group As RibbonGroup)
            _groups.Add(group)
            _body.Controls.Add(group.View)
        End Sub

        Public Property Name As String
            Get
                Return Page.Name
            End Get
            Set(value As String)
                Page.Name = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return Page.Text
            End Get
            Set(value As String)
                Page.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.ShowTabs()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return Ribbon IsNot Nothing AndAlso Ribbon.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                If value AndAlso Ribbon IsNot Nothing Then Ribbon.SelectedTab = Me
            End Set
        End Property

        Friend Sub OnSelect()
            RaiseEvent [Select](Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RibbonGroupCollection
        Private ReadOnly _tab As RibbonTab

        Friend Sub New(tab As RibbonTab)
            _tab = tab
        End Sub

        Public Sub Add(group As RibbonGroup)
            _tab.AddGroup(group)
        End Sub
    End Class

    Public Class RibbonTabCollection
        Inherits Collection(Of RibbonTab)
        Private ReadOnly _ribbon As C1Ribbon

        Friend Sub New(ribbon As C1Ribbon)
            _ribbon = ribbon
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonTab)
            MyBase.InsertItem(index, item)
            item.Ribbon = _ribbon
            _ribbon.ShowTabs()
        End Sub
    End Class

    ''' <summary>The ribbon: docked at the top, the visible tabs as tab pages, the application menu above them when shown.</summary>
    Public Class C1Ribbon
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _pages As New TabControl() With {.Dock = DockStyle.Fill}
        Private ReadOnly _menuStrip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .Visible = False}
        Private ReadOnly _tabs As RibbonTabCollection
        Private _appMenu As RibbonApplicationMenu
        Private _showing As Boolean

        Public Event SelectedTabChanged As EventHandler

        Public Sub New()
            _tabs = New RibbonTabCollection(Me)
            Dock = DockStyle.Top
            Height = 129
            Controls.Add(_pages)
            Controls.Add(_menuStrip)
            AddHandler _pages.SelectedIndexChanged, AddressOf PageChanged
        End Sub

        Public ReadOnly Property Tabs As RibbonTabCollection
            Get
                Return _tabs
            End Get
        End Property

        Public Property ApplicationMenuHolder As RibbonApplicationMenu
            Get
                Return _appMenu
            End Get
            Set(value As RibbonApplicationMenu)
                _appMenu = value
                _menuStrip.Items.Clear()
                If value IsNot Nothing Then _menuStrip.Items.Add(value.View)
            End Set
        End Property

        Public Property ConfigToolBarHolder As RibbonConfigToolBar
        Public Property QatHolder As RibbonQat
        ''' <summary>
        ''' VisualStyle is only stored here and changes nothing on screen. In the ComponentOne
        ''' ribbon, setting it redraws the ribbon in the chosen Office look.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        ''' <summary>
        ''' QatItemIDs is only kept as text here, and no items are placed on the quick access
        ''' toolbar from it. The ComponentOne ribbon uses these IDs to restore the toolbar's items.
        ''' </summary>
        Public Property QatItemIDs As String

        Public Property SelectedTab As RibbonTab
            Get
                Return _tabs.FirstOrDefault(Function(t) t.Page Is _pages.SelectedTab)
            End Get
            Set(value As RibbonTab)
                If InvokeRequired Then
                    Invoke(Sub() SelectedTab = value)
                ElseIf value IsNot Nothing AndAlso _pages.TabPages.Contains(value.Page) Then
                    _pages.SelectedTab = value.Page
                End If
            End Set
        End Property

        ''' <summary>Puts the pages of the visible tabs into the tab control, in the order of Tabs.</summary>
        Friend Sub ShowTabs()
            If InvokeRequired Then
                Invoke(New MethodInvoker(AddressOf ShowTabs))
                Return
            End If
            Dim selected = SelectedTab
            _showing = True
            _pages.TabPages.Clear()
            For Each t In _tabs
                If t.Visible Then _pages.TabPages.Add(t.Page)
            Next
            _showing = False
            If selected IsNot Nothing AndAlso selected.Visible Then
                _pages.SelectedTab = selected.Page
            End If
            If SelectedTab IsNot selected Then PageChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub PageChanged(sender As Object, e As EventArgs)
            If _showing Then Return
            Dim tab = SelectedTab
            If tab IsNot Nothing Then tab.OnSelect()
            RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            _menuStrip.Visible = _appMenu IsNot Nothing AndAlso _appMenu.Visible
            MyBase.OnLayout(levent)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A form that hosts a ribbon; plain Form otherwise.</summary>
    Public Class C1RibbonForm
        Inherits Form
        Public Property VisualStyleHolder As VisualStyle

        Public Property BackgroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class
End Namespace
