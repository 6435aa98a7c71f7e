' Stand-in for ComponentOne FlexGrid for WinForms (C1.Win.C1FlexGrid): a DataGridView whose row 0 is the column
' header row and column 0 the row header column, as in the flex grid; only the members the project uses.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace C1.Win.C1FlexGrid.Util.BaseControls

    Public Enum BorderStyleEnum
        None
        FixedSingle
        Fixed3D
        Light3D
        XpThemes
    End Enum

End Namespace

Namespace C1.Win.C1FlexGrid

    Public Enum TextAlignEnum
        LeftTop
        LeftCenter
        LeftBottom
        CenterTop
        CenterCenter
        CenterBottom
        RightTop
        RightCenter
        RightBottom
        GeneralTop
        GeneralCenter
        GeneralBottom
    End Enum

    Public Enum TextDirectionEnum
        Normal
        Up
        Down
    End Enum

    Public Enum SelectionModeEnum
        [Default]
        Cell
        CellRange
        Row
        RowRange
        Column
        ColumnRange
        ListBox
    End Enum

    <Flags>
    Public Enum ScrollFlags
        None = 0
        AlwaysVisible = 1
        ScrollByRowColumn = 2
        ShowScrollTips = 4
    End Enum

    Public Enum AllowDraggingEnum
        None
        Columns
        Rows
        Both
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
    End Enum

    Public Enum KeyActionEnum
        None
        MoveDown
        MoveAcross
        MoveAcrossOut
    End Enum

    Public Enum ShowThemedHeadersEnum
        None
        Columns
        Rows
        All
        Auto
    End Enum

    Public Enum AutoSearchEnum
        None
        FromTop
        FromCursor
    End Enum

    <Flags>
    Public Enum ClearFlags
        Content = 1
        Style = 2
        UserData = 4
        All = 7
    End Enum

    Public Enum FocusRectEnum
        None
        Light
        Heavy
        Solid
        Raised
        Inset
    End Enum

    Public Enum ShowButtonsEnum
        WithFocus
        FocusCell
        WhenFocused
        Always
    End Enum

    Public Enum SubtotalPositionEnum
        AboveData
        BelowData
    End Enum

    <Flags>
    Public Enum TreeStyleFlags
        None = 0
        Lines = 1
        Symbols = 2
        ButtonBar = 4
        Complete = 3
    End Enum

    Public Enum HighLightEnum
        Never
        Always
        WithFocus
    End Enum

    Public Enum ShowSortPositionEnum
        None
        Auto
    End Enum

    Public Enum AllowResizingEnum
        None
        Columns
        Rows
        Both
    End Enum

    Public Enum ClipboardCopyModeEnum
        None
        DataOnly
        DataAndColumnHeaders
    End Enum

    Public Enum DropModeEnum
        None
        Manual
        Automatic
    End Enum

    Public Enum AllowMergingEnum
        None
        Free
        RestrictRows
        RestrictCols
        RestrictAll
        FixedOnly
    End Enum

    ''' <summary>Format of cells; a style assigned to a row, column or cell is copied to it.</summary>
    Public Class CellStyle
        Friend Changed As Action(Of CellStyle)
        Private _textAlign As TextAlignEnum = TextAlignEnum.GeneralCenter
        Private _wordWrap As Boolean
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font
        Private _format As String = ""

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
        ''' <summary>
        ''' Only stored here: text is always drawn normally, while in C1FlexGrid Up and Down turn
        ''' the text.
        ''' </summary>
        Public Property TextDirection As TextDirectionEnum

        Public Property TextAlign As TextAlignEnum
            Get
                Return _textAlign
            End Get
            Set(value As TextAlignEnum)
                _textAlign = value
                OnChanged()
            End Set
        End Property

        Public Property WordWrap As Boolean
            Get
                Return _wordWrap
            End Get
            Set(value As Boolean)
                _wordWrap = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                OnChanged()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                OnChanged()
            End Set
        End Property

        Public Property Format As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = If(value, "")
                OnChanged()
            End Set
        End Property

        Private Sub OnChanged()
            If Changed IsNot Nothing Then Changed(Me)
        End Sub

        Friend Sub ApplyTo(cs As DataGridViewCellStyle)
            If Not _backColor.IsEmpty AndAlso _backColor.A = 255 Then cs.BackColor = _backColor
            If Not _foreColor.IsEmpty Then cs.ForeColor = _foreColor
            If _font IsNot Nothing Then cs.Font = _font
            If _format <> "" Then cs.Format = _format
            cs.WrapMode = If(_wordWrap, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            Dim names = _textAlign.ToString()
            ' Every General alignment becomes left here whatever the value. C1FlexGrid aligns
            ' General cells left for text and right for numbers.
            Dim h = If(names.StartsWith("Center"), "Center", If(names.StartsWith("Right"), "Right", "Left"))
            Dim v = If(names.EndsWith("Top"), "Top", If(names.EndsWith("Bottom"), "Bottom", "Middle"))
            cs.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), v & h), DataGridViewContentAlignment)
        End Sub
    End Class

    Public Class CellStyleCollection
        Private ReadOnly _styles As New Dictionary(Of String, CellStyle)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' Only Normal and Fixed exist here, so the name lookup gives Nothing for built-in names
        ''' such as Highlight or Alternate, which C1FlexGrid always provides.
        ''' </summary>
        Friend Sub New(grid As C1FlexGrid)
            Normal = Add("Normal")
            ' Only these two styles push later edits to the grid. A style from Add is copied when
            ' assigned, so changing it afterwards does not restyle anything already using it.
            Normal.Changed = Sub(s) s.ApplyTo(grid.DefaultCellStyle)
            Fixed = Add("Fixed")
            Fixed.Changed = Sub(s)
                                s.ApplyTo(grid.ColumnHeadersDefaultCellStyle)
                                s.ApplyTo(grid.RowHeadersDefaultCellStyle)
                            End Sub
        End Sub

        Public ReadOnly Property Normal As CellStyle
        Public ReadOnly Property Fixed As CellStyle

        Public ReadOnly Property Count As Integer
            Get
                Return _styles.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As CellStyle
            Get
                Dim s As CellStyle = Nothing
                _styles.TryGetValue(name, s)
                Return s
            End Get
        End Property

        Public Function Add(name As String) As CellStyle
            Dim s As New CellStyle(name)
            _styles(name) = s
            Return s
        End Function
    End Class

    Public Class GridTree
        Public Property LineColor As Color = Color.Gray
        Public Property LineStyle As DashStyle = DashStyle.Dot
        Public Property Style As TreeStyleFlags = TreeStyleFlags.Complete
    End Class

    ''' <summary>A row of the flex grid (row 0 is the header row).</summary>
    Public Class Row
        Private ReadOnly _grid As C1FlexGrid

        Friend Sub New(grid As C1FlexGrid, index As Integer)
            _grid = grid
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer

        Default Public Property Item(col As Integer) As Object
            Get
                Return _grid(Index, col)
            End Get
            Set(value As Object)
                _grid(Index, col) = value
            End Set
        End Property

        Default Public Property Item(colName As String) As Object
            Get
                Return _grid(Index, colName)
            End Get
            Set(value As Object)
                _grid(Index, colName) = value
            End Set
        End Property

        Public Property Height As Integer
            Get
                Dim r = _grid.GridRow(Index)
                Return If(r Is Nothing, _grid.ColumnHeadersHeight, r.Height)
            End Get
            Set(value As Integer)
                Dim r = _grid.GridRow(Index)
                ' Values below 2 are ignored here, so setting -1 does not return a row to the
                ' default height as it does in C1FlexGrid.
                If value < 2 Then Return
                If r Is Nothing Then _grid.ColumnHeadersHeight = value Else r.Height = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Dim r = _grid.GridRow(Index)
                Return If(r Is Nothing, _grid.ColumnHeadersVisible, r.Visible)
            End Get
            Set(value As Boolean)
                Dim r = _grid.GridRow(Index)
                If r Is Nothing Then _grid.ColumnHeadersVisible = value Else r.Visible = value
            End Set
        End Property

        Public Property Style As CellStyle
            Get
                Return _grid.RowStyle(Index)
            End Get
            Set(value As CellStyle)
                ' The style is copied into the row now. Unlike C1FlexGrid, where a style is shared
                ' and editing it restyles every row using it, later edits to the style do not
                ' reach this row.
                _grid.RowStyle(Index) = value
                Dim r = _grid.GridRow(Index)
                If r IsNot Nothing AndAlso value IsNot Nothing Then value.ApplyTo(r.DefaultCellStyle)
            End Set
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly _grid As C1FlexGrid
        Private _fixed As Integer = 1

        Friend Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        ''' <summary>Rows including the fixed (header) rows.</summary>
        Public Property Count As Integer
            Get
                Return _grid.DataRowCount + _fixed
            End Get
            Set(value As Integer)
                _grid.SetDataRowCount(Math.Max(0, value - _fixed))
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                ' Clamped to 0 or 1, so asking for two or more fixed rows gives one. C1FlexGrid
                ' allows several fixed rows.
                _fixed = Math.Max(0, Math.Min(1, value))
                _grid.ColumnHeadersVisible = _fixed > 0
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return _grid.RowTemplate.Height
            End Get
            Set(value As Integer)
                If value < 2 Then Return
                _grid.RowTemplate.Height = value
                _grid.ColumnHeadersHeight = Math.Max(value, 4)
                For Each r As DataGridViewRow In _grid.GridRows
                    r.Height = value
                Next
            End Set
        End Property

        ''' <summary>
        ''' MinSize and MaxSize are only stored here and do not limit row heights as they do in
        ''' C1FlexGrid.
        ''' </summary>
        Public Property MinSize As Integer
        Public Property MaxSize As Integer

        Default Public ReadOnly Property Item(index As Integer) As Row
            Get
                If index < 0 OrElse index >= Count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                ' Each read builds a new Row wrapper over the index, so two reads of the same row
                ' are different objects. C1FlexGrid returns the Row object it keeps for that row.
                Return New Row(_grid, index)
            End Get
        End Property

        ''' <summary>Adds a row at the end and returns it.</summary>
        Public Function Add() As Row
            _grid.SetDataRowCount(_grid.DataRowCount + 1)
            Return New Row(_grid, Count - 1)
        End Function

        Public Sub Remove(index As Integer)
            _grid.RemoveDataRow(index - _fixed)
        End Sub
    End Class

    ''' <summary>A column of the flex grid (column 0 is the row header column).</summary>
    Public Class Column
        Private ReadOnly _grid As C1FlexGrid

        Friend Sub New(grid As C1FlexGrid, index As Integer)
            _grid = grid
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer

        Private ReadOnly Property GridColumn As DataGridViewColumn
            Get
                Return _grid.GridColumn(Index)
            End Get
        End Property

        Public Property Caption As String
            Get
                Dim c = GridColumn
                Return If(c Is Nothing, "", c.HeaderText)
            End Get
            Set(value As String)
                Dim c = GridColumn
                If c IsNot Nothing Then c.HeaderText = value
            End Set
        End Property

        Public Property Name As String
            Get
                Dim c = GridColumn
                Return If(c Is Nothing, "", c.Name)
            End Get
            Set(value As String)
                Dim c = GridColumn
                If c IsNot Nothing Then c.Name = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Dim c = GridColumn
                Return If(c Is Nothing, _grid.RowHeadersWidth, c.Width)
            End Get
            Set(value As Integer)
                Dim c = GridColumn
                ' A negative width is raised to the minimum width here rather than meaning the
                ' default width, as -1 does in C1FlexGrid.
                If c Is Nothing Then _grid.RowHeadersWidth = Math.Max(4, value) Else c.Width = Math.Max(value, c.MinimumWidth)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Dim c = GridColumn
                Return If(c Is Nothing, _grid.RowHeadersVisible, c.Visible)
            End Get
            Set(value As Boolean)
                Dim c = GridColumn
                If c Is Nothing Then _grid.RowHeadersVisible = value Else c.Visible = value
                _grid.ExtendLast()
            End Set
        End Property

        Public Property Style As CellStyle
            Get
                Return _grid.ColStyle(Index)
            End Get
            Set(value As CellStyle)
                ' Copied as in Row.Style, so later edits to the style do not reach this column,
                ' unlike C1FlexGrid's shared styles.
                _grid.ColStyle(Index) = value
                Dim c = GridColumn
                If c IsNot Nothing AndAlso value IsNot Nothing Then value.ApplyTo(c.DefaultCellStyle)
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly _grid As C1FlexGrid
        Private _fixed As Integer = 1

        Friend Sub New(grid As C1FlexGrid)
            _grid = grid
        End Sub

        ''' <summary>Columns including the fixed (row header) columns.</summary>
        Public Property Count As Integer
            Get
                Return _grid.GridColumns.Count + _fixed
            End Get
            Set(value As Integer)
                Dim n = Math.Max(0, value - _fixed)
                While _grid.GridColumns.Count > n
                    _grid.GridColumns.RemoveAt(_grid.GridColumns.Count - 1)
                End While
                While _grid.GridColumns.Count < n
                    _grid.AddColumn("", "")
                End While
            End Set
        End Property

        Public Property Fixed As Integer
            Get
                Return _fixed
            End Get
            Set(value As Integer)
                ' Clamped to 0 or 1, so only one row header column can exist, while C1FlexGrid
                ' allows several fixed columns.
                _fixed = Math.Max(0, Math.Min(1, value))
                _grid.RowHeadersVisible = _fixed > 0
            End Set
        End Property

        Public Property DefaultSize As Integer
            Get
                Return _grid.DefaultColumnWidth
            End Get
            Set(value As Integer)
                If value < 2 Then Return
                _grid.DefaultColumnWidth = value
                For Each c As DataGridViewColumn In _grid.GridColumns
                    c.Width = value
                Next
            End Set
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Column
            Get
                If index < 0 OrElse index >= Count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return New Column(_grid, index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Column
            Get
                Dim c = _grid.FindColumn(name)
                If c Is Nothing Then Throw New ArgumentException("No such column: " & name)
                Return New Column(_grid, c.Index + _fixed)
            End Get
        End Property
    End Class

    ''' <summary>The grid. Unbound, it holds its cells itself; bound (DataSource), it shows and edits the source's rows.</summary>
    Public Class C1FlexGrid
        Inherits DataGridView

        Private _columnInfo As String
        Private _extendLastCol As Boolean
        Private _selectionMode As SelectionModeEnum = SelectionModeEnum.Default
        Private _borderStyle As Util.BaseControls.BorderStyleEnum = Util.BaseControls.BorderStyleEnum.FixedSingle
        Private ReadOnly _rowStyles As New Dictionary(Of Integer, CellStyle)
        Private ReadOnly _colStyles As New Dictionary(Of Integer, CellStyle)
        Friend DefaultColumnWidth As Integer = 75

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            RowHeadersWidth = 20
            BackgroundColor = SystemColors.Window
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            Rows = New RowCollection(Me)
            Cols = New ColumnCollection(Me)
            Styles = New CellStyleCollection(Me)
            SelectionMode = SelectionModeEnum.Default
        End Sub

        Public Shadows ReadOnly Property Rows As RowCollection
        Public ReadOnly Property Cols As ColumnCollection
        Public ReadOnly Property Styles As CellStyleCollection
        ''' <summary>
        ''' Tree, AllowMerging, AllowFiltering, AutoSearch, AllowDragging and SubtotalPosition are
        ''' only stored here. This grid draws no tree, merges no cells, shows no filters, does not
        ''' search as the user types and does not let columns be dragged, all of which C1FlexGrid
        ''' does when they are set.
        ''' </summary>
        Public ReadOnly Property Tree As New GridTree
        Public Property StyleInfo As String
        Public Property AllowDragging As AllowDraggingEnum = AllowDraggingEnum.Columns
        Public Property VisualStyle As VisualStyle
        Public Property ShowThemedHeaders As ShowThemedHeadersEnum = ShowThemedHeadersEnum.Auto
        Public Property AutoSearch As AutoSearchEnum
        Public Property FocusRect As FocusRectEnum = FocusRectEnum.Light
        Public Property KeyActionEnter As KeyActionEnum = KeyActionEnum.MoveDown
        Public Property KeyActionTab As KeyActionEnum = KeyActionEnum.None
        Public Property ScrollOptions As ScrollFlags
        Public Property ShowButtons As ShowButtonsEnum = ShowButtonsEnum.WithFocus
        Public Property ShowCursor As Boolean
        Public Property SubtotalPosition As SubtotalPositionEnum
        Public Property HighLight As HighLightEnum = HighLightEnum.Always
        Public Property ShowSortPosition As ShowSortPositionEnum = ShowSortPositionEnum.Auto
        Public Property AllowResizing As AllowResizingEnum = AllowResizingEnum.Columns
        Public Shadows Property ClipboardCopyMode As ClipboardCopyModeEnum
        Public Property AllowMerging As AllowMergingEnum
        Public Property DropMode As DropModeEnum
        Public Property AllowFiltering As Boolean
        Public Property AutoClipboard As Boolean

        Friend Function GridRows() As DataGridViewRowCollection
            Return MyBase.Rows
        End Function

        Friend Function GridColumns() As DataGridViewColumnCollection
            Return MyBase.Columns
        End Function

        ''' <summary>The grid row shown for flex row <paramref name="index"/>; Nothing for the header row.</summary>
        Friend Function GridRow(index As Integer) As DataGridViewRow
            Dim i = index - Rows.Fixed
            If i < 0 OrElse i >= MyBase.Rows.Count Then Return Nothing
            Return MyBase.Rows(i)
        End Function

        Friend Function GridColumn(index As Integer) As DataGridViewColumn
            Dim i = index - Cols.Fixed
            If i < 0 OrElse i >= MyBase.Columns.Count Then Return Nothing
            Return MyBase.Columns(i)
        End Function

        Friend Property RowStyle(index As Integer) As CellStyle
            Get
                Dim s As CellStyle = Nothing
                _rowStyles.TryGetValue(index, s)
                Return s
            End Get
            Set(value As CellStyle)
                _rowStyles(index) = value
            End Set
        End Property

        Friend Property ColStyle(index As Integer) As CellStyle
            Get
                Dim s As CellStyle = Nothing
                _colStyles.TryGetValue(index, s)
                Return s
            End Get
            Set(value As CellStyle)
                _colStyles(index) = value
            End Set
        End Property

        ' Rows asked for while the grid has no columns yet; they are made with the first column.
        Private _pendingRows As Integer

        Friend ReadOnly Property DataRowCount As Integer
            Get
                If MyBase.Columns.Count = 0 AndAlso DataSource Is Nothing Then Return _pendingRows
                ' A bound grid on a page not shown yet may not have bound to its source yet (Mono binds it when shown).
                If DataSource IsNot Nothing AndAlso MyBase.Columns.Count = 0 AndAlso BindingContext IsNot Nothing Then OnBindingContextChanged(EventArgs.Empty)
                Return MyBase.Rows.Count - If(AllowUserToAddRows AndAlso MyBase.Rows.Count > 0, 1, 0)
            End Get
        End Property

        Friend Sub SetDataRowCount(n As Integer)
            If DataSource IsNot Nothing Then
                Dim list = TryCast(ListBindingHelper.GetList(DataSource, DataMember), IBindingList)
                While list IsNot Nothing AndAlso DataRowCount < n AndAlso list.AllowNew
                    list.AddNew()
                    Dim ce = TryCast(list, ICancelAddNew)
                    If ce IsNot Nothing Then ce.EndNew(list.Count - 1)
                End While
                While list IsNot Nothing AndAlso DataRowCount > n AndAlso list.AllowRemove
                    list.RemoveAt(list.Count - 1)
                End While
                Return
            End If
            If MyBase.Columns.Count = 0 Then
                _pendingRows = n
                Return
            End If
            If n < MyBase.Rows.Count Then
                While MyBase.Rows.Count > n
                    MyBase.Rows.RemoveAt(MyBase.Rows.Count - 1)
                End While
            ElseIf n > MyBase.Rows.Count Then
                MyBase.Rows.Add(n - MyBase.Rows.Count)
            End If
        End Sub

        Friend Sub RemoveDataRow(i As Integer)
            If i < 0 OrElse i >= DataRowCount Then Throw New ArgumentOutOfRangeException("index")
            If MyBase.Columns.Count = 0 AndAlso DataSource Is Nothing Then
                _pendingRows -= 1
                Return
            End If
            Dim drv = TryCast(MyBase.Rows(i).DataBoundItem, DataRowView)
            If drv IsNot Nothing Then drv.Delete() Else MyBase.Rows.RemoveAt(i)
        End Sub

        Friend Function AddColumn(name As String, caption As String) As DataGridViewColumn
            Dim c As New DataGridViewTextBoxColumn() With {.Name = name, .HeaderText = caption, .Width = DefaultColumnWidth, .SortMode = DataGridViewColumnSortMode.NotSortable}
            If DataSource IsNot Nothing Then c.DataPropertyName = name
            MyBase.Columns.Add(c)
            Return c
        End Function

        Friend Function FindColumn(name As String) As DataGridViewColumn
            For Each c As DataGridViewColumn In MyBase.Columns
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            For Each c As DataGridViewColumn In MyBase.Columns
                If String.Equals(c.DataPropertyName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>Cell of flex row and column (row 0: captions; column 0: row headers).</summary>
        Default Public Shadows Property Item(row As Integer, col As Integer) As Object
            Get
                Dim c = GridColumn(col)
                Dim r = GridRow(row)
                If row < Rows.Fixed Then Return If(c Is Nothing, Nothing, c.HeaderText)
                If r Is Nothing Then Throw New ArgumentOutOfRangeException(NameOf(row))
                If c Is Nothing Then Return r.HeaderCell.Value
                Return r.Cells(c.Index).Value
            End Get
            Set(value As Object)
                Dim c = GridColumn(col)
                Dim r = GridRow(row)
                If row < Rows.Fixed Then
                    If c IsNot Nothing Then c.HeaderText = Convert.ToString(value)
                    Return
                End If
                If r Is Nothing Then Throw New ArgumentOutOfRangeException(NameOf(row))
                If c Is Nothing Then r.HeaderCell.Value = Convert.ToString(value) Else r.Cells(c.Index).Value = value
            End Set
        End Property

        ''' <summary>Cell by column name. An unbound grid without the column (its layout not given) adds it.</summary>
        Default Public Shadows Property Item(row As Integer, colName As String) As Object
            Get
                Return Me(row, NamedColumn(colName).Index + Cols.Fixed)
            End Get
            Set(value As Object)
                Me(row, NamedColumn(colName).Index + Cols.Fixed) = value
            End Set
        End Property

        Private Function NamedColumn(colName As String) As DataGridViewColumn
            Dim c = FindColumn(colName)
            If c IsNot Nothing Then Return c
            If DataSource IsNot Nothing Then Throw New ArgumentException("No such column: " & colName)
            Return AddColumn(colName, colName)
        End Function

        ''' <summary>Current flex row (-1 when none).</summary>
        <Browsable(False)> Public Property Row As Integer
            Get
                If CurrentCellAddress.Y < 0 Then Return -1
                Return CurrentCellAddress.Y + Rows.Fixed
            End Get
            Set(value As Integer)
                Dim r = GridRow(value)
                If r Is Nothing OrElse MyBase.Columns.Count = 0 Then
                    CurrentCell = Nothing
                    Return
                End If
                Dim c = Math.Max(0, CurrentCellAddress.X)
                For i = c To MyBase.Columns.Count - 1
                    If MyBase.Columns(i).Visible Then CurrentCell = r.Cells(i) : Return
                Next
            End Set
        End Property

        <Browsable(False)> Public Property TopRow As Integer
            Get
                Return Math.Max(0, FirstDisplayedScrollingRowIndex) + Rows.Fixed
            End Get
            Set(value As Integer)
                Dim i = value - Rows.Fixed
                If i >= 0 AndAlso i < MyBase.Rows.Count AndAlso MyBase.Rows(i).Visible Then FirstDisplayedScrollingRowIndex = i
            End Set
        End Property

        ''' <summary>
        ''' The UserData flag is ignored here, while C1FlexGrid's Clear with UserData also drops the
        ''' user data of cells.
        ''' </summary>
        Public Sub Clear(flags As ClearFlags)
            For Each r As DataGridViewRow In MyBase.Rows
                For Each cell As DataGridViewCell In r.Cells
                    If (flags And ClearFlags.Content) <> 0 AndAlso DataSource Is Nothing Then cell.Value = Nothing
                    If (flags And ClearFlags.Style) <> 0 Then cell.Style = Nothing
                Next
            Next
        End Sub

        Public Sub SetCellStyle(row As Integer, col As Integer, style As CellStyle)
            Dim r = GridRow(row)
            Dim c = GridColumn(col)
            If r Is Nothing OrElse c Is Nothing OrElse style Is Nothing Then Return
            ' Copied into the cell now, so later edits to the style do not restyle it, unlike
            ' C1FlexGrid.
            style.ApplyTo(r.Cells(c.Index).Style)
        End Sub

        Public Property AllowEditing As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        Public Property AllowDelete As Boolean
            Get
                Return AllowUserToDeleteRows
            End Get
            Set(value As Boolean)
                AllowUserToDeleteRows = value
            End Set
        End Property

        Public Property ExtendLastCol As Boolean
            Get
                Return _extendLastCol
            End Get
            Set(value As Boolean)
                _extendLastCol = value
                ExtendLast()
            End Set
        End Property

        Public Shadows Property SelectionMode As SelectionModeEnum
            Get
                Return _selectionMode
            End Get
            Set(value As SelectionModeEnum)
                _selectionMode = value
                Select Case value
                    Case SelectionModeEnum.Row, SelectionModeEnum.RowRange, SelectionModeEnum.ListBox
                        MyBase.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    Case Else
                        MyBase.SelectionMode = DataGridViewSelectionMode.CellSelect
                End Select
                MultiSelect = value <> SelectionModeEnum.Row AndAlso value <> SelectionModeEnum.Cell
            End Set
        End Property

        Public Shadows Property BorderStyle As Util.BaseControls.BorderStyleEnum
            Get
                Return _borderStyle
            End Get
            Set(value As Util.BaseControls.BorderStyleEnum)
                _borderStyle = value
                ' Light3D and XpThemes fall back to a single-line border here, while C1FlexGrid
                ' draws them as their own border styles.
                MyBase.BorderStyle = If(value = Util.BaseControls.BorderStyleEnum.None, System.Windows.Forms.BorderStyle.None,
                                        If(value = Util.BaseControls.BorderStyleEnum.Fixed3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property

        ''' <summary>Background of the grid and its cells; a transparent colour leaves the grid's own.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A < 255 Then Return
                MyBase.BackColor = value
                BackgroundColor = value
                DefaultCellStyle.BackColor = value
            End Set
        End Property

        ''' <summary>Text colour of the grid's cells.</summary>
        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                MyBase.ForeColor = value
                DefaultCellStyle.ForeColor = value
            End Set
        End Property

        ''' <summary>Columns and captions, as "count,fixed,...,Columns:i{Name:"x";Caption:"y";Width:n;...}" separated by tabs;
        ''' Nothing leaves the columns to the data source.</summary>
        <Browsable(False)> Public Property ColumnInfo As String
            Get
                Return _columnInfo
            End Get
            Set(value As String)
                _columnInfo = value
                If String.IsNullOrEmpty(value) Then Return
                Dim p = value.IndexOf("Columns:", StringComparison.Ordinal)
                Dim head = If(p < 0, value, value.Substring(0, p)).Split(","c)
                Dim count, fixedCols As Integer
                If head.Length > 1 AndAlso Integer.TryParse(head(0), count) AndAlso Integer.TryParse(head(1), fixedCols) Then
                    Cols.Fixed = fixedCols
                    Cols.Count = count
                End If
                If p < 0 Then Return
                For Each part In value.Substring(p + 8).Split(ControlChars.Tab)
                    Dim b = part.IndexOf("{"c)
                    Dim idx As Integer
                    If b < 0 OrElse Not Integer.TryParse(part.Substring(0, b), idx) Then Continue For
                    If idx >= Cols.Count Then Cols.Count = idx + 1
                    Dim col = Cols(idx)
                    Dim gc = GridColumn(idx)
                    For Each kv In ParseInfo(part.Substring(b + 1).TrimEnd("}"c))
                        Select Case kv.Key
                            Case "Name" : col.Name = kv.Value
                            Case "Caption" : col.Caption = kv.Value
                            Case "Width" : col.Width = CInt(Val(kv.Value))
                            Case "Visible" : col.Visible = Not kv.Value.Equals("False", StringComparison.OrdinalIgnoreCase)
                            Case "AllowEditing" : If gc IsNot Nothing Then gc.ReadOnly = kv.Value.Equals("False", StringComparison.OrdinalIgnoreCase)
                            Case "Style"
                                For Each s In ParseInfo(kv.Value)
                                    If s.Key = "Format" AndAlso gc IsNot Nothing Then gc.DefaultCellStyle.Format = s.Value
                                Next
                        End Select
                    Next
                    If gc IsNot Nothing AndAlso gc.HeaderText = "" Then gc.HeaderText = gc.Name
                Next
                ExtendLast()
            End Set
        End Property

        ''' <summary>Splits "Key:Value;Key:""quoted;value"";" into pairs.</summary>
        Private Shared Function ParseInfo(s As String) As List(Of KeyValuePair(Of String, String))
            Dim result As New List(Of KeyValuePair(Of String, String))
            Dim i = 0
            While i < s.Length
                Dim colon = s.IndexOf(":"c, i)
                If colon < 0 Then Exit While
                Dim key = s.Substring(i, colon - i).Trim()
                Dim sb As New System.Text.StringBuilder()
                i = colon + 1
                If i < s.Length AndAlso s(i) = """"c Then
                    i += 1
                    While i < s.Length
                        If s(i) = """"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = """"c Then
                                sb.Append(""""c) : i += 2 : Continue While
                            End If
                            i += 1 : Exit While
                        End If
                        sb.Append(s(i)) : i += 1
                    End While
                    Dim semi = s.IndexOf(";"c, i)
                    i = If(semi < 0, s.Length, semi + 1)
                Else
                    Dim semi = s.IndexOf(";"c, i)
                    Dim e = If(semi < 0, s.Length, semi)
                    sb.Append(s.Substring(i, e - i))
                    i = e + 1
                End If
                result.Add(New KeyValuePair(Of String, String)(key, sb.ToString()))
            End While
            Return result
        End Function

        Private ReadOnly _filler As New C1TrueDBGrid.LastColumnFiller

        Friend Sub ExtendLast()
            If _extendLastCol Then _filler.Fill(Me, VerticalScrollBar.Visible)
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            ExtendLast()
        End Sub

        Protected Overrides Sub OnColumnAdded(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnAdded(e)
            If _pendingRows > 0 AndAlso MyBase.Columns.Count = 1 AndAlso DataSource Is Nothing Then
                Dim n = _pendingRows
                _pendingRows = 0
                MyBase.Rows.Add(n)
            End If
            ExtendLast()
        End Sub

        Protected Overrides Sub OnColumnStateChanged(e As DataGridViewColumnStateChangedEventArgs)
            MyBase.OnColumnStateChanged(e)
            ExtendLast()
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnWidthChanged(e)
            ExtendLast()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            ExtendLast()
        End Sub
    End Class

End Namespace
