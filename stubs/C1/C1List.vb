' Stand-in for ComponentOne List for WinForms (C1.Win.C1List): C1Combo is a ComboBox and C1List a ListBox over their
' data source, an item showing its DisplayMember (or, without one, its columns); only the members the project uses.
Imports System.ComponentModel

Namespace C1.Win.C1List

    Public Enum LineStyleEnum
        None
        [Single]
    End Enum

    Public Enum SelectionModeEnum
        One
        Simple
        Extended
        CheckBox
    End Enum

    Public Enum VisualStyle
        Custom
        System
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
        Office2013
    End Enum

    Public Enum MatchColEnum
        DisplayMember
        CurrentMousePos
        AllCols
    End Enum

    Public Class GridLines
        Public Property Color As Color = SystemColors.ControlDark
        Public Property Style As LineStyleEnum = LineStyleEnum.Single
    End Class

    ''' <summary>A field of the list's items; Value and Text are those of the selected item.</summary>
    Public Class C1DataColumn
        Private ReadOnly _owner As ListControl
        Private ReadOnly _prop As PropertyDescriptor

        Friend Sub New(owner As ListControl, prop As PropertyDescriptor)
            _owner = owner
            _prop = prop
        End Sub

        Public ReadOnly Property DataField As String
            Get
                Return _prop.Name
            End Get
        End Property

        Public ReadOnly Property Caption As String
            Get
                Return _prop.DisplayName
            End Get
        End Property

        Public ReadOnly Property Value As Object
            Get
                Dim item As Object = Nothing
                Dim lb = TryCast(_owner, ListBox)
                Dim cb = TryCast(_owner, C1Combo)
                If cb IsNot Nothing Then item = cb.ShownItem
                If lb IsNot Nothing Then item = lb.SelectedItem
                If item Is Nothing Then Return Nothing
                Return _prop.GetValue(item)
            End Get
        End Property

        Public ReadOnly Property Text As String
            Get
                Dim v = Value
                Return If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())
            End Get
        End Property
    End Class

    Public Class C1DataColumnCollection
        Implements IEnumerable

        Private ReadOnly _owner As ListControl

        Friend Sub New(owner As ListControl)
            _owner = owner
        End Sub

        Private Function Props() As PropertyDescriptorCollection
            Dim src = _owner.DataSource
            Dim ls = TryCast(src, IListSource)
            If ls IsNot Nothing Then src = ls.GetList()
            Dim tl = TryCast(src, ITypedList)
            If tl IsNot Nothing Then Return tl.GetItemProperties(Nothing)
            Dim l = TryCast(src, IList)
            If l IsNot Nothing AndAlso l.Count > 0 Then Return TypeDescriptor.GetProperties(l(0))
            Return New PropertyDescriptorCollection(Nothing)
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Props().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As C1DataColumn
            Get
                Return New C1DataColumn(_owner, Props()(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As C1DataColumn
            Get
                Dim p = Props().Find(name, True)
                If p Is Nothing Then Throw New ArgumentException("No such column: " & name)
                Return New C1DataColumn(_owner, p)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Props().Cast(Of PropertyDescriptor)().Select(Function(p) New C1DataColumn(_owner, p)).GetEnumerator()
        End Function
    End Class

    Friend Module ItemText
        ''' <summary>Text of an item without a DisplayMember: its fields, separated by blanks.</summary>
        Friend Function Of_(item As Object) As String
            Dim drv = TryCast(item, DataRowView)
            If drv Is Nothing Then Return Nothing
            Return String.Join("  ", drv.Row.ItemArray.Select(Function(v) If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())))
        End Function
    End Module

    ''' <summary>A drop-down combo over a data source.</summary>
    Public Class C1Combo
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub New()
            FormattingEnabled = True
            RowDivider = New GridLines()
            Columns = New C1DataColumnCollection(Me)
        End Sub

        <Browsable(False)> Public ReadOnly Property Columns As C1DataColumnCollection
        <Browsable(False)> Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property RowDivider As GridLines
        Public Property PropBag As String
        Public Property AddItemSeparator As Char = ";"c
        Public Property Caption As String = ""
        Public Property CaptionHeight As Integer = 17
        Public Property ColumnCaptionHeight As Integer = 17
        Public Property ColumnFooterHeight As Integer = 17
        Public Property ColumnWidth As Integer
        Public Property DeadAreaBackColor As Color
        Public Property EditorFont As Font
        Public Property MatchEntryTimeout As Long = 2000
        Public Property MouseCursor As Cursor
        Public Property RowSubDividerColor As Color
        Public Property AutoCompletion As Boolean
        Public Property AutoSelect As Boolean
        Public Property AlternatingRows As Boolean
        Public Property AllowColSelect As Boolean
        Public Property AutoDropDown As Boolean
        Public Property LimitToList As Boolean
        Public Property ExtendRightColumn As Boolean
        Public Property VisualStyle As VisualStyle
        Public Property MatchCol As MatchColEnum
        ''' <summary>The text can't be typed into, only chosen from the list.</summary>
        Public Property [ReadOnly] As Boolean

        Public Property EditorBackColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Property EditorForeColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        ''' <summary>The row the combo shows: the picked one or, when Mono has dropped the pick on a refill of the
        ''' list, the current row of its data source whose text it still shows.</summary>
        Friend ReadOnly Property ShownItem As Object
            Get
                If SelectedItem IsNot Nothing Then Return SelectedItem
                Dim dm = DataManager
                If dm Is Nothing OrElse dm.Position < 0 OrElse dm.Position >= dm.Count Then Return Nothing
                If GetItemText(dm.Current) <> Text Then Return Nothing
                Return dm.Current
            End Get
        End Property

        ''' <summary>Text that no row has leaves no row picked, so that picking any row (the first too) gives its text.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If FindStringExact(If(value, "")) < 0 Then SelectedIndex = -1
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>Casing of typed text (the combo keeps it for what is typed).</summary>
        Public Property CharacterCasing As CharacterCasing

        Protected Overrides Sub OnFormat(e As ListControlConvertEventArgs)
            MyBase.OnFormat(e)
            If DisplayMember = "" Then
                Dim t = ItemText.Of_(e.ListItem)
                If t IsNot Nothing Then e.Value = t
            End If
        End Sub

        ''' <summary>Mono can leave the combo without its list when it gets its binding context after its data source
        ''' (a panel moved onto a shown form): it binds again when it shows empty or out of step, and keeps showing
        ''' its value (blank when no row has it), not the list's first row.</summary>
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            Dim src = DataSource
            If Not Visible OrElse src Is Nothing OrElse BindingContext Is Nothing Then Return
            If Items.Count > 0 AndAlso Items.Count = BindingContext(src).Count Then Return
            Dim display = DisplayMember, value = ValueMember, shown = Text
            DataSource = Nothing
            DataSource = src
            DisplayMember = display
            ValueMember = value
            SelectedIndex = FindStringExact(shown)
            If SelectedIndex < 0 Then Text = ""
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If [ReadOnly] Then e.Handled = True
            If Not Char.IsControl(e.KeyChar) Then
                If CharacterCasing = CharacterCasing.Upper Then e.KeyChar = Char.ToUpper(e.KeyChar)
                If CharacterCasing = CharacterCasing.Lower Then e.KeyChar = Char.ToLower(e.KeyChar)
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A list over a data source; with SelectionMode CheckBox several rows are picked.</summary>
    Public Class C1List
        Inherits ListBox
        Implements ISupportInitialize

        Private _selectionMode As SelectionModeEnum = SelectionModeEnum.One

        Public Sub New()
            FormattingEnabled = True
            IntegralHeight = False
            RowDivider = New GridLines()
        End Sub

        <Browsable(False)> Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property RowDivider As GridLines
        Public ReadOnly Property PrintInfo As New C1TrueDBGrid.PrintInfo
        Public ReadOnly Property PreviewInfo As New C1TrueDBGrid.PrintPreviewInfo
        Public Property PropBag As String
        Public Property AddItemSeparator As Char = ";"c
        Public Property Caption As String = ""
        Public Property CaptionHeight As Integer = 17
        Public Property ColumnCaptionHeight As Integer = 17
        Public Property ColumnFooterHeight As Integer = 17
        Public Property DeadAreaBackColor As Color
        Public Property MatchEntryTimeout As Long = 2000
        Public Property RowSubDividerColor As Color
        Public Property ShowHeaderCheckBox As Boolean
        Public Property AlternatingRows As Boolean
        Public Property ExtendRightColumn As Boolean
        Public Property AllowColSelect As Boolean
        Public Property VisualStyle As VisualStyle

        ''' <summary>A list that picks several rows starts with none picked.</summary>
        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            If _selectionMode <> SelectionModeEnum.One Then ClearSelected()
        End Sub

        Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            If _selectionMode <> SelectionModeEnum.One Then ClearSelected()
        End Sub

        ''' <summary>Mono can hand the list its parent's binding context without telling it (a panel shown a second
        ''' time), so the list never takes up its data source: it does so when it shows.</summary>
        Protected Overrides Sub OnVisibleChanged(e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible AndAlso DataManager Is Nothing AndAlso DataSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then
                OnBindingContextChanged(EventArgs.Empty)
            End If
        End Sub

        Public ReadOnly Property ListCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Shadows Property SelectionMode As SelectionModeEnum
            Get
                Return _selectionMode
            End Get
            Set(value As SelectionModeEnum)
                _selectionMode = value
                Select Case value
                    Case SelectionModeEnum.One : MyBase.SelectionMode = System.Windows.Forms.SelectionMode.One
                    Case SelectionModeEnum.Extended : MyBase.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
                    Case Else : MyBase.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
                End Select
            End Set
        End Property

        Protected Overrides Sub OnFormat(e As ListControlConvertEventArgs)
            MyBase.OnFormat(e)
            If DisplayMember = "" Then
                Dim t = ItemText.Of_(e.ListItem)
                If t IsNot Nothing Then e.Value = t
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
