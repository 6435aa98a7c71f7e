' Stand-in for ComponentOne InputPanel (C1.Win.C1InputPanel): a FlowLayoutPanel of input items, each a control holding a real WinForms editor; only the members the project calls or its designer files set.
Imports System.ComponentModel

Namespace C1.Win.C1InputPanel

    Public Enum BreakType
        None
        Row
        Column
        Group
    End Enum

    Public Enum Visibility
        Visible
        Hidden
    End Enum

    Public Enum VisualStyle
        Custom
        Office2003
        Office2007Black
        Office2010Silver
    End Enum

    Public Enum InputContentAlignment
        Near
        Center
        Far
        Spread
    End Enum

    Public Enum InputAutoCompleteMode
        None
        Suggest
    End Enum

    Public Enum InputImageScaling
        None
        Scale
    End Enum

    Public Enum InputImageAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum InputNavigatorButton
        MoveFirst
        MovePrevious
        MoveNext
        MoveLast
        AddNew
        Delete
        Edit
        Save
        Apply
        Cancel
        Reload
    End Enum

    ''' <summary>An item of the panel: a control holding one WinForms editor that fills it.</summary>
    Public MustInherit Class InputComponent
        Inherits Control
        ''' <summary>
        ''' Each item here is a real child control wrapping a WinForms editor, and the panel lays
        ''' the items out as a FlowLayoutPanel. C1InputPanel's own items are not controls; the panel
        ''' draws them and lays them out itself.
        ''' </summary>
        Private Shared ReadOnly Tips As New ToolTip()
        Private Shared ReadOnly Errors As New ErrorProvider()
        Protected ReadOnly Editor As Control
        Private _break As BreakType
        Private _visibility As Visibility
        Private _toolTip, _errorText As String
        Friend InCollapsedGroup As Boolean

        Protected Sub New(editor As Control, break As BreakType)
            Me.Editor = editor
            _break = break
            SetStyle(ControlStyles.Selectable, False)
            Size = editor.Size
            editor.Dock = DockStyle.Fill
            Controls.Add(editor)
            AddHandler editor.Click, Sub(s, e) OnClick(e)
            AddHandler editor.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler editor.GotFocus, Sub(s, e) OnGotFocus(e)
            AddHandler editor.LostFocus, Sub(s, e) OnLostFocus(e)
            AddHandler editor.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler editor.TextChanged, Sub(s, e) OnTextChanged(e)
        End Sub

        ''' <summary>Text set by code reaches the bound row as typed text does once the box is left.</summary>
        Public Overrides Property Text As String
            Get
                Return Editor.Text
            End Get
            Set(value As String)
                ' A hidden box is never created, and Mono binds a control only once it is: it is created here.
                If Not IsHandleCreated AndAlso DataBindings.Count > 0 AndAlso BindingContext IsNot Nothing Then CreateHandle() : OnBindingContextChanged(EventArgs.Empty)
                Editor.Text = value
                For Each b As Binding In DataBindings
                    If b.PropertyName = "BoundValue" AndAlso b.IsBinding Then b.WriteValue()
                Next
            End Set
        End Property

        ''' <summary>The value a Binding on "BoundValue" reads and writes; an empty box bound to a column that isn't text holds none (the column's null).</summary>
        <Bindable(True)>
        Public Overridable Property BoundValue As Object
            Get
                Dim b = DataBindings("BoundValue")
                Dim column = If(b?.BindingManagerBase Is Nothing, Nothing, b.BindingManagerBase.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True))
                If Editor.Text = "" AndAlso column IsNot Nothing AndAlso column.PropertyType IsNot GetType(String) Then Return Nothing
                Return Editor.Text
            End Get
            Set(value As Object)
                Editor.Text = If(IsDBNull(value) OrElse value Is Nothing, "", value.ToString())
            End Set
        End Property

        Public Shadows Function Focus() As Boolean
            Return Editor.Focus()
        End Function

        Protected Overrides Sub [Select](directed As Boolean, forward As Boolean)
            Editor.Select()
        End Sub

        ''' <summary>Space around the item in the panel.</summary>
        Public Shadows Property Padding As Padding
            Get
                Return Margin
            End Get
            Set(value As Padding)
                Margin = value
            End Set
        End Property

        ''' <summary>Row: the next item starts a new line; None: it follows on this line.</summary>
        Public Property Break As BreakType
            Get
                Return _break
            End Get
            Set(value As BreakType)
                _break = value
                Dim panel = TryCast(Parent, FlowLayoutPanel)
                If panel IsNot Nothing Then panel.SetFlowBreak(Me, value <> BreakType.None)
            End Set
        End Property

        Public Property Visibility As Visibility
            Get
                Return _visibility
            End Get
            Set(value As Visibility)
                _visibility = value
                ShowState()
            End Set
        End Property

        Friend Sub ShowState()
            Visible = _visibility <> Visibility.Hidden AndAlso Not InCollapsedGroup
        End Sub

        Public Property ToolTipText As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = value
                Tips.SetToolTip(Editor, value)
            End Set
        End Property

        Public Property ErrorText As String
            Get
                Return _errorText
            End Get
            Set(value As String)
                _errorText = value
                ' The error shows as the ErrorProvider's icon beside the item, and the panel's
                ' ErrorFrameColor is never used. C1InputPanel marks an item in error with a frame
                ' in that colour.
                Errors.SetError(Me, value)
            End Set
        End Property

        ''' <summary>
        ''' Both alignments are only stored in this stub, and the editor always fills the whole
        ''' item. C1InputPanel places the item's content by them.
        ''' </summary>
        Public Property HorizontalAlign As InputContentAlignment
        Public Property VerticalAlign As InputContentAlignment
    End Class

    Public Class InputLabel
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New Label() With {.TextAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True}, BreakType.None)
        End Sub
    End Class

    Public Class InputTextBox
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New TextBox(), BreakType.Row)
        End Sub

        Private ReadOnly Property Box As TextBox
            Get
                Return DirectCast(Editor, TextBox)
            End Get
        End Property

        Public Property MaxLength As Integer
            Get
                Return Box.MaxLength
            End Get
            Set(value As Integer)
                Box.MaxLength = value
            End Set
        End Property

        Public Property Multiline As Boolean
            Get
                Return Box.Multiline
            End Get
            Set(value As Boolean)
                Box.Multiline = value
            End Set
        End Property
    End Class

    Public Class InputMaskedTextBox
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New MaskedTextBox(), BreakType.Row)
        End Sub

        Public Property Mask As String
            Get
                Return DirectCast(Editor, MaskedTextBox).Mask
            End Get
            Set(value As String)
                DirectCast(Editor, MaskedTextBox).Mask = value
            End Set
        End Property
    End Class

    Public Class InputNumericBox
        Inherits InputComponent

        ''' <summary>An up-down box that shows its value through a .NET format string.</summary>
        Private Class FormattedUpDown
            Inherits NumericUpDown
            Public Format As String

            Protected Overrides Sub UpdateEditText()
                Text = If(String.IsNullOrEmpty(Format), Value.ToString(), Value.ToString(Format))
            End Sub
        End Class

        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New(New FormattedUpDown() With {.Minimum = Integer.MinValue, .Maximum = Integer.MaxValue, .TextAlign = HorizontalAlignment.Right}, BreakType.Row)
            AddHandler UpDown.ValueChanged, Sub(s, e) RaiseEvent ValueChanged(Me, e)
        End Sub

        Private ReadOnly Property UpDown As FormattedUpDown
            Get
                Return DirectCast(Editor, FormattedUpDown)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return UpDown.Value
            End Get
            Set(value As Decimal)
                UpDown.Value = Math.Min(Maximum, Math.Max(Minimum, value))
            End Set
        End Property

        Public Overrides Property BoundValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = If(IsDBNull(value) OrElse value Is Nothing, 0D, Convert.ToDecimal(value))
            End Set
        End Property

        Public Property Format As String
            Get
                Return UpDown.Format
            End Get
            Set(value As String)
                UpDown.Format = value
                UpDown.Text = ""
                UpDown.Value = UpDown.Value
            End Set
        End Property

        Public Property Maximum As Decimal
            Get
                Return UpDown.Maximum
            End Get
            Set(value As Decimal)
                UpDown.Maximum = value
            End Set
        End Property

        Public Property Minimum As Decimal
            Get
                Return UpDown.Minimum
            End Get
            Set(value As Decimal)
                UpDown.Minimum = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return UpDown.ReadOnly
            End Get
            Set(value As Boolean)
                UpDown.ReadOnly = value
            End Set
        End Property

        ''' <summary>
        ''' ShowSpinButtons and SpinButtonPressInterval are only stored in this stub. The
        ''' NumericUpDown always shows its spin buttons and repeats at its own rate, whereas
        ''' C1InputPanel hides the buttons when ShowSpinButtons is False.
        ''' </summary>
        Public Property ShowSpinButtons As Boolean = True
        Public Property SpinButtonPressInterval As Integer
    End Class

    Public Class InputCheckBox
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New CheckBox(), BreakType.Row)
        End Sub

        Private ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(Editor, CheckBox)
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                Box.Checked = value
            End Set
        End Property

        Public Property CheckState As CheckState
            Get
                Return Box.CheckState
            End Get
            Set(value As CheckState)
                Box.CheckState = value
            End Set
        End Property

        Public Overrides Property BoundValue As Object
            Get
                Return Box.Checked
            End Get
            Set(value As Object)
                Box.Checked = Not (IsDBNull(value) OrElse value Is Nothing) AndAlso Convert.ToBoolean(value)
            End Set
        End Property

        Public Property CheckAlign As HorizontalAlignment
            Get
                Return If(Box.CheckAlign = ContentAlignment.MiddleRight, HorizontalAlignment.Right, HorizontalAlignment.Left)
            End Get
            Set(value As HorizontalAlignment)
                Box.CheckAlign = If(value = HorizontalAlignment.Right, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            End Set
        End Property

        Public Property DisableOnNoData As Boolean
    End Class

    Public Class InputRadioButton
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New RadioButton(), BreakType.Row)
        End Sub

        Public Overrides Property BoundValue As Object
            Get
                Return DirectCast(Editor, RadioButton).Checked
            End Get
            Set(value As Object)
                DirectCast(Editor, RadioButton).Checked = Not (IsDBNull(value) OrElse value Is Nothing) AndAlso Convert.ToBoolean(value)
            End Set
        End Property
    End Class

    ''' <summary>An entry of an InputComboBox's list; the list shows its Text, which may be bound to data.</summary>
    Public Class InputOption
        Inherits Component
        Implements IBindableComponent
        Private _bindings As ControlBindingsCollection
        Private _context As BindingContext

        Public Property Name As String
        Public Property Text As String
        Public Property ToolTipText As String

        Public ReadOnly Property DataBindings As ControlBindingsCollection Implements IBindableComponent.DataBindings
            Get
                If _bindings Is Nothing Then _bindings = New ControlBindingsCollection(Me)
                Return _bindings
            End Get
        End Property

        Public Property BindingContext As BindingContext Implements IBindableComponent.BindingContext
            Get
                If _context Is Nothing Then _context = New BindingContext()
                Return _context
            End Get
            Set(value As BindingContext)
                _context = value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Text, String.Empty)
        End Function
    End Class

    ''' <summary>A combo whose list is the rows of its DataSource: it shows the value its Text binding gives (blank
    ''' when no row has it) or the one picked, and doesn't follow the list's current row.</summary>
    Public Class InputComboBox
        Inherits InputComponent
        Public Event ChangeCommitted As EventHandler
        Private _source As Object
        Private _value As String = ""
        Private _showing As Boolean

        Public Sub New()
            MyBase.New(New ComboBox(), BreakType.Row)
            AddHandler Box.SelectionChangeCommitted, Sub(s, e) RaiseEvent ChangeCommitted(Me, e)
            AddHandler Box.TextChanged, Sub() If Not _showing Then _value = Box.Text
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                ShowValue()
            End Set
        End Property

        ''' <summary>Shows the value on its row of the list; one that no row has shows blank.</summary>
        Private Sub ShowValue()
            If Box.Items.Count = 0 OrElse _source Is Nothing Then Return
            _showing = True
            Box.SelectedIndex = Box.FindStringExact(_value)
            If Box.SelectedIndex < 0 Then Box.Text = ""
            _showing = False
        End Sub

        ''' <summary>Fills the list from the DataSource's rows again, keeping the value shown.</summary>
        Private Sub Refill(sender As Object, e As EventArgs)
            Dim value = _value
            _showing = True
            Box.Items.Clear()
            Dim rows = TryCast(If(TryCast(_source, IListSource)?.GetList(), _source), IEnumerable)
            If rows IsNot Nothing Then
                For Each row In rows
                    Box.Items.Add(row)
                Next
            End If
            _showing = False
            _value = value
            ShowValue()
        End Sub

        Private ReadOnly Property Box As ComboBox
            Get
                Return DirectCast(Editor, ComboBox)
            End Get
        End Property

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return Box.Items
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If TypeOf _source Is IBindingList Then RemoveHandler DirectCast(_source, IBindingList).ListChanged, AddressOf Refill
                _source = value
                If TypeOf _source Is IBindingList Then AddHandler DirectCast(_source, IBindingList).ListChanged, AddressOf Refill
                Refill(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return Box.DisplayMember
            End Get
            Set(value As String)
                Box.DisplayMember = value
                ShowValue()
            End Set
        End Property

        Public Property AutoCompleteMode As InputAutoCompleteMode
            Get
                Return If(Box.AutoCompleteMode = AutoCompleteMode.Suggest, InputAutoCompleteMode.Suggest, InputAutoCompleteMode.None)
            End Get
            Set(value As InputAutoCompleteMode)
                Box.AutoCompleteSource = AutoCompleteSource.ListItems
                Box.AutoCompleteMode = If(value = InputAutoCompleteMode.Suggest, AutoCompleteMode.Suggest, AutoCompleteMode.None)
            End Set
        End Property
    End Class

    Public Class InputDatePicker
        Inherits InputComponent
        Public Sub New()
            Me.New(DateTimePickerFormat.Short)
        End Sub

        Protected Sub New(format As DateTimePickerFormat)
            MyBase.New(New DateTimePicker() With {.Format = format, .ShowUpDown = format = DateTimePickerFormat.Time}, BreakType.Row)
        End Sub

        ''' <summary>The date; bound to an empty column (DBNull) it keeps the date it shows.</summary>
        Public Property Value As Object
            Get
                Return DirectCast(Editor, DateTimePicker).Value
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then Return
                DirectCast(Editor, DateTimePicker).Value = CDate(value)
            End Set
        End Property

        Public Overrides Property BoundValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then Me.Value = CDate(value)
            End Set
        End Property
    End Class

    ''' <summary>A time picker; a column of TimeSpan values is read and written as TimeSpan.</summary>
    Public Class InputTimePicker
        Inherits InputDatePicker
        Private _timeSpan As Boolean

        Public Sub New()
            MyBase.New(DateTimePickerFormat.Time)
        End Sub

        Public Overrides Property BoundValue As Object
            Get
                Return If(_timeSpan, CObj(Value.TimeOfDay), Value)
            End Get
            Set(value As Object)
                _timeSpan = TypeOf value Is TimeSpan
                If _timeSpan Then
                    Me.Value = Date.Today.Add(DirectCast(value, TimeSpan))
                ElseIf TypeOf value Is Date Then
                    Me.Value = CDate(value)
                End If
            End Set
        End Property
    End Class

    Public Class InputImage
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New PictureBox(), BreakType.Row)
            AddHandler DataBindings.CollectionChanged, AddressOf Bound
        End Sub

        ' An empty image column (DBNull) shows a blank image and is kept empty: Mono's binding can't
        ' convert DBNull to an Image.
        Private Shared ReadOnly Blank As New Bitmap(1, 1)
        Private _pushed As Boolean
        Private Sub Bound(sender As Object, e As CollectionChangeEventArgs)
            If e.Action <> CollectionChangeAction.Add Then Exit Sub
            AddHandler CType(e.Element, Binding).Format, Sub(b, v)
                                                             _pushed = True ' the binding sets Image next
                                                             If IsDBNull(v.Value) Then v.Value = Blank
                                                         End Sub
            AddHandler CType(e.Element, Binding).Parse, Sub(b, v) If v.Value Is Blank Then v.Value = DBNull.Value
        End Sub

        ''' <summary>An image set by code (a picked file) reaches the bound row as a text box's text does.</summary>
        <Bindable(True)>
        Public Property Image As Image
            Get
                Return DirectCast(Editor, PictureBox).Image
            End Get
            Set(value As Image)
                DirectCast(Editor, PictureBox).Image = value
                If _pushed Then
                    _pushed = False
                    Exit Property
                End If
                For Each b As Binding In DataBindings
                    If b.PropertyName = "Image" AndAlso b.IsBinding Then b.WriteValue()
                Next
            End Set
        End Property

        Public Property ImageScaling As InputImageScaling
            Get
                Return If(DirectCast(Editor, PictureBox).SizeMode = PictureBoxSizeMode.Zoom, InputImageScaling.Scale, InputImageScaling.None)
            End Get
            Set(value As InputImageScaling)
                DirectCast(Editor, PictureBox).SizeMode = If(value = InputImageScaling.Scale, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Normal)
            End Set
        End Property
    End Class

    Public Class InputButton
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New Button() With {.UseVisualStyleBackColor = True}, BreakType.Row)
        End Sub

        Public Property Image As Image
            Get
                Return DirectCast(Editor, Button).Image
            End Get
            Set(value As Image)
                DirectCast(Editor, Button).Image = value
            End Set
        End Property

        ''' <summary>
        ''' ImageAlign is only stored in this stub, and the button keeps its default image
        ''' alignment. C1InputPanel places the button's image by it.
        ''' </summary>
        Public Property ImageAlign As InputImageAlignment
    End Class

    ''' <summary>A horizontal line across the item's width.</summary>
    Public Class InputSeparator
        Inherits InputComponent
        Public Sub New()
            MyBase.New(New Panel() With {.Height = 11}, BreakType.Row)
            AddHandler Editor.Paint, Sub(s, e) e.Graphics.DrawLine(SystemPens.ControlDark, 0, Editor.Height \ 2, Editor.Width, Editor.Height \ 2)
        End Sub
    End Class

    ''' <summary>A bold caption line; when Collapsible, a click folds away the items up to the next header.</summary>
    Public Class InputGroupHeader
        Inherits InputComponent
        Private _collapsed As Boolean

        Public Sub New()
            MyBase.New(New Label() With {.TextAlign = ContentAlignment.MiddleLeft, .BorderStyle = BorderStyle.FixedSingle}, BreakType.Row)
            Editor.Font = New Font(Editor.Font, FontStyle.Bold)
            Width = 300
        End Sub

        Public Property Collapsible As Boolean

        Public Property Collapsed As Boolean
            Get
                Return _collapsed
            End Get
            Set(value As Boolean)
                _collapsed = value
                Dim panel = TryCast(Parent, C1InputPanel)
                If panel IsNot Nothing Then panel.ShowGroups()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If Collapsible Then Collapsed = Not Collapsed
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class InputNavigatorClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As InputNavigatorButton

        Public Sub New(button As InputNavigatorButton)
            Me.Button = button
        End Sub
    End Class

    ''' <summary>A tool strip that moves through, adds to and edits its BindingSource, then raises ButtonClick.</summary>
    Public Class InputDataNavigator
        Inherits InputComponent
        Private ReadOnly _buttons As New Dictionary(Of InputNavigatorButton, ToolStripButton)
        Private ReadOnly _position As New ToolStripLabel()
        Private _source As BindingSource

        Public Event ButtonClick As EventHandler(Of InputNavigatorClickEventArgs)

        Public Sub New()
            MyBase.New(New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden}, BreakType.Row)
            Dim strip = DirectCast(Editor, ToolStrip)
            Dim captions = {"|<", "<", ">", ">|", "+", "X", "Edit", "Save", "OK", "Cancel", "Reload"}
            For i = 0 To captions.Length - 1
                Dim kind = CType(i, InputNavigatorButton)
                Dim b As New ToolStripButton(captions(i)) With {.DisplayStyle = ToolStripItemDisplayStyle.Text}
                AddHandler b.Click, Sub(s, e) Press(kind)
                _buttons(kind) = b
                strip.Items.Add(b)
                If kind = InputNavigatorButton.MovePrevious Then strip.Items.Add(_position)
            Next
            Size = New Size(strip.PreferredSize.Width, 25)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Width = Editor.PreferredSize.Width + 4
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                If _source IsNot Nothing Then RemoveHandler _source.PositionChanged, AddressOf ShowPosition
                _source = TryCast(value, BindingSource)
                If _source IsNot Nothing Then
                    AddHandler _source.PositionChanged, AddressOf ShowPosition
                    AddHandler _source.ListChanged, AddressOf ShowPosition
                End If
                ShowPosition(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowPosition(sender As Object, e As EventArgs)
            _position.Text = If(_source Is Nothing, "", (_source.Position + 1) & " of " & _source.Count)
        End Sub

        Private Sub Press(kind As InputNavigatorButton)
            ' The tool strip takes no focus, so the box being typed into is left here: its text reaches its row first. Mono's
            ' ContainerControl.Validate does nothing, so the item holding the focused editor writes its bindings.
            Dim typed As Control = FindForm()
            Do While TypeOf typed Is ContainerControl
                typed = CType(typed, ContainerControl).ActiveControl
            Loop
            Do Until typed Is Nothing OrElse typed.DataBindings.Count > 0
                typed = typed.Parent
            Loop
            If typed IsNot Nothing Then
                For Each b As Binding In typed.DataBindings
                    b.WriteValue()
                Next
            End If
            If _source IsNot Nothing Then
                Select Case kind
                    Case InputNavigatorButton.MoveFirst : _source.MoveFirst()
                    Case InputNavigatorButton.MovePrevious : _source.MovePrevious()
                    Case InputNavigatorButton.MoveNext : _source.MoveNext()
                    Case InputNavigatorButton.MoveLast : _source.MoveLast()
                    Case InputNavigatorButton.AddNew
                        ' Mono's BindingSource.AddNew leaves the position on the old row: the new one is made current.
                        _source.Position = _source.IndexOf(_source.AddNew())
                    Case InputNavigatorButton.Delete : If _source.Count > 0 Then _source.RemoveCurrent()
                    Case InputNavigatorButton.Apply, InputNavigatorButton.Save : _source.EndEdit()
                    Case InputNavigatorButton.Cancel : _source.CancelEdit()
                    Case InputNavigatorButton.Reload : _source.ResetBindings(False)
                End Select
            End If
            RaiseEvent ButtonClick(Me, New InputNavigatorClickEventArgs(kind))
        End Sub

        ''' <summary>The project's images are blank placeholders, so the caption stays beside the image.</summary>
        Private Sub SetImage(kind As InputNavigatorButton, value As Image)
            _buttons(kind).Image = value
            _buttons(kind).DisplayStyle = If(value Is Nothing, ToolStripItemDisplayStyle.Text, ToolStripItemDisplayStyle.ImageAndText)
        End Sub

        Public WriteOnly Property MoveFirstImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.MoveFirst, value)
            End Set
        End Property

        Public WriteOnly Property MovePreviousImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.MovePrevious, value)
            End Set
        End Property

        Public WriteOnly Property MoveNextImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.MoveNext, value)
            End Set
        End Property

        Public WriteOnly Property MoveLastImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.MoveLast, value)
            End Set
        End Property

        Public WriteOnly Property AddNewImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.AddNew, value)
            End Set
        End Property

        Public WriteOnly Property DeleteImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.Delete, value)
            End Set
        End Property

        Public WriteOnly Property EditImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.Edit, value)
            End Set
        End Property

        Public WriteOnly Property SaveImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.Save, value)
            End Set
        End Property

        Public WriteOnly Property ApplyImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.Apply, value)
            End Set
        End Property

        Public WriteOnly Property CancelImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.Cancel, value)
            End Set
        End Property

        Public WriteOnly Property ReloadImage As Image
            Set(value As Image)
                SetImage(InputNavigatorButton.Reload, value)
            End Set
        End Property

        Public WriteOnly Property MoveFirstToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.MoveFirst).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property MovePreviousToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.MovePrevious).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property MoveNextToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.MoveNext).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property MoveLastToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.MoveLast).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property AddNewToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.AddNew).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property DeleteToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.Delete).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property EditToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.Edit).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property SaveToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.Save).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property ApplyToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.Apply).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property CancelToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.Cancel).ToolTipText = value
            End Set
        End Property

        Public WriteOnly Property ReloadToolTip As String
            Set(value As String)
                _buttons(InputNavigatorButton.Reload).ToolTipText = value
            End Set
        End Property
    End Class

    Public Class InputComponentCollection
        Private ReadOnly _panel As C1InputPanel

        Friend Sub New(panel As C1InputPanel)
            _panel = panel
        End Sub

        Public Sub Add(item As InputComponent)
            _panel.Controls.Add(item)
            _panel.SetFlowBreak(item, item.Break <> BreakType.None)
            _panel.ShowGroups()
        End Sub
    End Class

    ''' <summary>The panel: its items flow left to right, a Break other than None ends the line.</summary>
    Public Class C1InputPanel
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Sub New()
            AutoScroll = True
            Padding = New Padding(4)
        End Sub

        Public ReadOnly Property Items As New InputComponentCollection(Me)
        ''' <summary>
        ''' DataSource is only stored in this stub and binds nothing; each item is bound through its
        ''' own DataBindings instead. C1InputPanel binds its items to this source.
        ''' </summary>
        Public Property DataSource As Object
        ''' <summary>
        ''' VisualStyle, BorderColor, ErrorFrameColor and SmoothScrolling are kept but change
        ''' nothing in this stub. C1InputPanel draws and scrolls by them.
        ''' </summary>
        Public Property VisualStyle As VisualStyle
        Public Property BorderColor As Color
        Public Property ErrorFrameColor As Color
        Public Property SmoothScrolling As Boolean

        ''' <summary>Hides the items that follow a collapsed group header, up to the next header.</summary>
        Friend Sub ShowGroups()
            Dim collapsed = False
            For Each c As Control In Controls
                If TypeOf c Is InputGroupHeader Then
                    collapsed = DirectCast(c, InputGroupHeader).Collapsed
                ElseIf TypeOf c Is InputComponent Then
                    Dim item = DirectCast(c, InputComponent)
                    item.InCollapsedGroup = collapsed
                    item.ShowState()
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
