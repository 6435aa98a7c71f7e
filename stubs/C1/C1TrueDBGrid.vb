' Stand-in for ComponentOne True DBGrid for WinForms (C1.Win.C1TrueDBGrid): the grid and drop-down are DataGridViews
' over their data source (or over a table of their own when unbound); only the members the project uses.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions

Namespace C1.Win.C1TrueDBGrid

    ''' <summary>
    ''' Imitates the grid, its drop-down, columns, splits and styles on top of DataGridView. Many
    ''' look and feature properties only store their values, so what they drive in the real grid
    ''' does not happen here: the group-by view, the filter bar, more than one split, row and
    ''' caption heights, and named styles other than Normal.
    ''' </summary>
    Public Enum MarqueeEnum
        DottedCellBorder
        HighlightCell
        HighlightRow
    End Enum

    Public Enum LineStyleEnum
        None
        [Single]
    End Enum

    Public Enum MultiSelectEnum
        None
        Simple
        Extended
    End Enum

    Public Enum DataViewEnum
        Normal
        GroupBy
        MultipleLines
    End Enum

    Public Enum DirectionAfterEnterEnum
        MoveNone
        MoveRight
        MoveDown
    End Enum

    Public Enum RowSizingEnum
        None
        AllRows
        IndividualRows
    End Enum

    Public Enum PointAtEnum
        NotInGrid
        AtCaption
        AtColumnHeader
        AtRecordSelector
        AtDataArea
    End Enum

    ''' <summary>Colours and font of a part of the grid; a style owned by a grid passes its changes on.</summary>
    Public Class Style
        Private _backColor As Color = Color.Empty
        Private _foreColor As Color = Color.Empty
        Private _font As Font
        Friend Changed As Action(Of Style)

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If Changed IsNot Nothing Then Changed(Me)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                If Changed IsNot Nothing Then Changed(Me)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If Changed IsNot Nothing Then Changed(Me)
            End Set
        End Property

        Friend Sub ApplyTo(cs As DataGridViewCellStyle)
            If Not _backColor.IsEmpty Then cs.BackColor = _backColor
            If Not _foreColor.IsEmpty Then cs.ForeColor = _foreColor
            If _font IsNot Nothing Then cs.Font = _font
        End Sub
    End Class

    ''' <summary>Named styles of a grid; "Normal" is the grid's own font and colours.</summary>
    Public Class GridStyleCollection
        Private ReadOnly _grid As GridBase
        Private ReadOnly _styles As New Dictionary(Of String, Style)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(grid As GridBase)
            _grid = grid
        End Sub

        Default Public ReadOnly Property Item(name As String) As Style
            Get
                Dim s As Style = Nothing
                If Not _styles.TryGetValue(name, s) Then
                    s = New Style()
                    ' Only "Normal" is wired to the grid here. Any other name, including the real
                    ' grid's built-in ones such as "Heading" or "Selected", gets a new Style whose
                    ' changes reach nothing, while the real grid applies those styles to their
                    ' parts.
                    If String.Equals(name, "Normal", StringComparison.OrdinalIgnoreCase) Then
                        s.Font = _grid.Font
                        s.Changed = Sub(st)
                                        If st.Font IsNot Nothing Then _grid.Font = st.Font
                                        st.ApplyTo(_grid.DefaultCellStyle)
                                    End Sub
                    End If
                    _styles(name) = s
                End If
                Return s
            End Get
        End Property
    End Class

    Public Class GridLines
        Private ReadOnly _apply As Action(Of GridLines)
        Private _color As Color = SystemColors.ControlDark
        Private _style As LineStyleEnum = LineStyleEnum.Single

        Friend Sub New(apply As Action(Of GridLines))
            _apply = apply
        End Sub

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value
                If _apply IsNot Nothing Then _apply(Me)
            End Set
        End Property

        Public Property Style As LineStyleEnum
            Get
                Return _style
            End Get
            Set(value As LineStyleEnum)
                _style = value
                If _apply IsNot Nothing Then _apply(Me)
            End Set
        End Property
    End Class

    ''' <summary>Print settings; printing is not done by the stand-in, the values are kept.</summary>
    Public Class PrintInfo
        Public Property PageSettings As PageSettings
    End Class

    Public Class PrintPreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double = 75
    End Class

    ''' <summary>Common part of the grid and the drop-down: a DataGridView that reads and writes its rows
    ''' through the bound list, or through a table of its own when nothing is bound.</summary>
    Public MustInherit Class GridBase
        Inherits DataGridView

        Private _table As DataTable
        Private _propBag As String
        Private ReadOnly _dataCols As New Dictionary(Of DataGridViewColumn, C1DataColumn)
        Private ReadOnly _displayCols As New Dictionary(Of DataGridViewColumn, C1DisplayColumn)
        Private _extendRight As Boolean
        Private _alternating As Boolean
        Private ReadOnly _styles As GridStyleCollection

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            RowHeadersWidth = 20
            BackgroundColor = SystemColors.Window
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            RowDivider = New GridLines(Sub(g)
                                           GridColor = g.Color
                                           CellBorderStyle = If(g.Style = LineStyleEnum.None, DataGridViewCellBorderStyle.SingleVertical, DataGridViewCellBorderStyle.Single)
                                       End Sub)
            _styles = New GridStyleCollection(Me)
        End Sub

        <Browsable(False)> Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property RowDivider As GridLines
        Public Property RowSubDividerColor As Color
        ''' <summary>
        ''' CaptionHeight, ColumnCaptionHeight and ColumnFooterHeight only keep their values in this
        ''' stub; no height is applied, unlike the real grid.
        ''' </summary>
        Public Property CaptionHeight As Integer = 17
        Public Property ColumnCaptionHeight As Integer = 17
        Public Property ColumnFooterHeight As Integer = 17
        ''' <summary>
        ''' AllowColMove, AllowColSelect, AllowRowSizing, FetchRowStyles, ScrollTips and EmptyRows
        ''' only keep their values here. Columns can't be dragged, the constructor keeps row sizing
        ''' off whatever AllowRowSizing says, no row-style event exists and no empty rows fill the
        ''' free space, whereas the real grid acts on each.
        ''' </summary>
        Public Property AllowColMove As Boolean
        Public Property AllowColSelect As Boolean = True
        Public Property AllowRowSizing As RowSizingEnum = RowSizingEnum.AllRows
        Public Property FetchRowStyles As Boolean
        Public Property ScrollTips As Boolean
        Public Property EmptyRows As Boolean
        ''' <summary>
        ''' These style properties start as Nothing and are never applied in this stub, whereas the
        ''' real grid gives each part a Style object whose changes show on screen; EvenRowStyle and
        ''' OddRowStyle in particular do not colour alternate rows.
        ''' </summary>
        Public Property CaptionStyle As Style
        Public Property EvenRowStyle As Style
        Public Property OddRowStyle As Style
        Public Property FooterStyle As Style
        Public Property HeadingStyle As Style
        Public Property HighLightRowStyle As Style
        Public Property RecordSelectorStyle As Style
        Public Property Style As Style

        Public ReadOnly Property Styles As GridStyleCollection
            Get
                Return _styles
            End Get
        End Property

        ''' <summary>Layout of the columns. Only the column list (C1DataColumn Caption/DataField) is read; Nothing or an
        ''' empty bag leaves the columns to the data source.</summary>
        <Browsable(False)> Public Property PropBag As String
            Get
                Return _propBag
            End Get
            Set(value As String)
                _propBag = value
                If String.IsNullOrEmpty(value) Then Return
                For Each m As Match In Regex.Matches(value, "<C1DataColumn\b([^>]*)>")
                    Dim caption = Regex.Match(m.Groups(1).Value, "Caption=""([^""]*)""").Groups(1).Value
                    Dim field = Regex.Match(m.Groups(1).Value, "DataField=""([^""]*)""").Groups(1).Value
                    If field = "" Then field = caption
                    If field = "" OrElse FindColumn(field) IsNot Nothing Then Continue For
                    Dim col As New DataGridViewTextBoxColumn() With {.Name = field, .DataPropertyName = field, .HeaderText = If(caption = "", field, caption)}
                    MyBase.Columns.Add(col)
                Next
            End Set
        End Property

        Public Property AlternatingRows As Boolean
            Get
                Return _alternating
            End Get
            Set(value As Boolean)
                _alternating = value
                ' The real grid colours alternate rows from EvenRowStyle and OddRowStyle; this
                ' stub uses a fixed light blue (235, 240, 250) instead.
                AlternatingRowsDefaultCellStyle.BackColor = If(value, Color.FromArgb(235, 240, 250), Color.Empty)
            End Set
        End Property

        Public Property RowHeight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(value As Integer)
                If value < 1 Then Return
                ' Mono's cells draw no text in a row lower than their font needs.
                value = Math.Max(value, Font.Height + 4)
                RowTemplate.Height = value
                For Each r As DataGridViewRow In MyBase.Rows
                    r.Height = value
                Next
            End Set
        End Property

        Public Property ExtendRightColumn As Boolean
            Get
                Return _extendRight
            End Get
            Set(value As Boolean)
                _extendRight = value
                ExtendLast()
            End Set
        End Property

        Private ReadOnly _filler As New LastColumnFiller

        Friend Sub ExtendLast()
            If _extendRight Then _filler.Fill(Me, VerticalScrollBar.Visible)
        End Sub

        Protected Overrides Sub OnColumnAdded(e As DataGridViewColumnEventArgs)
            MyBase.OnColumnAdded(e)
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

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            ExtendLast()
        End Sub

        ' Mono's grid can miss a refill of its binding source (a list filled while its page is shown, the grid on the
        ' add-new row): it binds again when a reset leaves it empty while the list has rows.
        Private _listSource As BindingSource

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            If _listSource IsNot Nothing Then RemoveHandler _listSource.ListChanged, AddressOf ListReset
            _listSource = TryCast(DataSource, BindingSource)
            If _listSource IsNot Nothing Then AddHandler _listSource.ListChanged, AddressOf ListReset
        End Sub

        Private Sub ListReset(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.Reset OrElse Not IsHandleCreated OrElse BindingContext Is Nothing Then Return
            BeginInvoke(Sub()
                            If DataSource Is _listSource AndAlso MyBase.Rows.Cast(Of DataGridViewRow)().All(Function(r) r.IsNewRow) AndAlso BindingContext(DataSource, DataMember).Count > 0 Then OnBindingContextChanged(EventArgs.Empty)
                            ' The current row is the first row once the list has rows, not none or the add-new line.
                            If (CurrentCell Is Nothing OrElse CurrentCell.OwningRow.IsNewRow) AndAlso MyBase.Rows.Count > 0 AndAlso Not MyBase.Rows(0).IsNewRow Then MoveTo(0, 0)
                        End Sub)
        End Sub

        ' Mono adds a row to the data as soon as the add-new line becomes current, also when a refill of the list moves
        ' the current row there, and, bound, removes the line with a cell of it current, which cancels the new row so
        ' that the add enters the line again and adds a second. As the real grid, a row is added once, when an edit
        ' begins on the add-new line: its cell is left first, and the new row's current cell is kept in that column.
        Private _addCol As Integer = -1

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            If _addCol >= 0 Then MyBase.OnUserAddedRow(e)
        End Sub

        Public Overrides Function BeginEdit(selectAll As Boolean) As Boolean
            Dim c = CurrentCell
            If c IsNot Nothing AndAlso _addCol < 0 AndAlso c.OwningRow.IsNewRow AndAlso c.OwningRow.DataBoundItem Is Nothing Then
                _addCol = c.ColumnIndex
                Try
                    CurrentCell = Nothing
                    ' Mono's grid shows the row added before once more when the next add commits it, and then takes the
                    ' new row for another: that row is committed first, and the grid bound again.
                    Dim list = BoundList()
                    Dim pending = If(list Is Nothing OrElse list.Count = 0, Nothing, TryCast(list(list.Count - 1), DataRowView))
                    If pending IsNot Nothing AndAlso pending.IsNew Then
                        pending.EndEdit()
                        OnBindingContextChanged(EventArgs.Empty)
                    End If
                    OnUserAddedRow(New DataGridViewRowEventArgs(MyBase.Rows(NewRowIndex)))
                    If CurrentCell Is Nothing Then CurrentCell = MyBase.Rows(NewRowIndex).Cells(_addCol)
                Finally
                    _addCol = -1
                End Try
            End If
            Return MyBase.BeginEdit(selectAll)
        End Function

        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If _addCol >= 0 AndAlso rowIndex >= 0 Then columnIndex = _addCol
            ' Mono sets the list's position to the add-new line's, which the list clips to its last row, moving the current
            ' cell there when the list was elsewhere: the list is put on its last row first.
            If rowIndex >= 0 AndAlso rowIndex = NewRowIndex AndAlso MyBase.Rows(rowIndex).DataBoundItem Is Nothing AndAlso DataSource IsNot Nothing Then
                Dim list = BindingContext(DataSource, DataMember)
                If list.Count > 0 AndAlso list.Position <> list.Count - 1 Then list.Position = list.Count - 1
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End Function

        ' Mono's BindingSource drops a DataMember that its source, a binding source not yet given its DataSet in the
        ' designer's order, can't resolve: it is found again from the designer's name for the binding source.
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim bs = TryCast(DataSource, BindingSource)
            If bs Is Nothing OrElse bs.DataMember <> "" OrElse Not TypeOf bs.DataSource Is BindingSource OrElse Not TypeOf CType(bs.DataSource, BindingSource).DataSource Is DataSet Then Return
            Dim c As Control = Parent
            Do Until c Is Nothing
                For Each f In c.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    Dim member = f.Name.Trim("_"c).Replace("BindingSource", "")
                    If f.GetValue(c) Is bs AndAlso ListBindingHelper.GetListItemProperties(bs.DataSource).Find(member, False) IsNot Nothing Then
                        bs.DataMember = member : DataSource = Nothing : DataSource = bs : Return
                    End If
                Next
                c = c.Parent
            Loop
        End Sub

        ' ---- data access ----

        ''' <summary>The table the grid shows, or (when nothing is bound) a table of its own with one column per grid column.</summary>
        Friend Function Table() As DataTable
            Dim src = DataSource
            If src Is Nothing Then
                If _table Is Nothing Then
                    _table = New DataTable("Grid")
                    For Each c As DataGridViewColumn In MyBase.Columns
                        Dim name = If(c.DataPropertyName <> "", c.DataPropertyName, c.Name)
                        If Not _table.Columns.Contains(name) Then _table.Columns.Add(name, GetType(Object))
                        c.DataPropertyName = name
                    Next
                End If
                AutoGenerateColumns = False
                MyBase.DataSource = _table
                Return _table
            End If
            Dim list = ListBindingHelper.GetList(src, DataMember)
            Dim bs = TryCast(list, BindingSource)
            If bs IsNot Nothing Then list = bs.List
            Dim dv = TryCast(list, DataView)
            If dv IsNot Nothing Then Return dv.Table
            Return TryCast(list, DataTable)
        End Function

        Friend ReadOnly Property OwnTable As DataTable
            Get
                Return _table
            End Get
        End Property

        ''' <summary>The item of a row; while the grid has made no rows (its page not shown yet), the bound list's.</summary>
        Friend Function BoundItem(row As Integer) As Object
            If row >= 0 AndAlso row < MyBase.Rows.Count Then Return MyBase.Rows(row).DataBoundItem
            Dim list = If(MyBase.Rows.Count = 0, BoundList(), Nothing)
            If row < 0 OrElse list Is Nothing OrElse row >= list.Count Then Return Nothing
            Return list(row)
        End Function

        Private Function BoundList() As IList
            Return If(DataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(DataSource, DataMember), IList))
        End Function

        Friend Function FindColumn(name As String) As DataGridViewColumn
            For Each c As DataGridViewColumn In MyBase.Columns
                If String.Equals(c.DataPropertyName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            For Each c As DataGridViewColumn In MyBase.Columns
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(c.HeaderText, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Friend Function GetValue(row As Integer, col As DataGridViewColumn, field As String) As Object
            Dim item = BoundItem(row)
            If item Is Nothing AndAlso (row < 0 OrElse row >= MyBase.Rows.Count) Then Throw New IndexOutOfRangeException("No row " & row)
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                If col IsNot Nothing AndAlso col.DataPropertyName <> "" Then field = col.DataPropertyName
                If drv.DataView.Table.Columns.Contains(field) Then Return drv(field)
            ElseIf item IsNot Nothing AndAlso field <> "" Then
                Dim pd = TypeDescriptor.GetProperties(item).Find(field, True)
                If pd IsNot Nothing Then Return pd.GetValue(item)
            End If
            If col IsNot Nothing AndAlso row >= 0 AndAlso row < MyBase.Rows.Count Then Return MyBase.Rows(row).Cells(col.Index).Value
            Throw New ArgumentException("No such column: " & field)
        End Function

        Friend Sub SetValue(row As Integer, col As DataGridViewColumn, field As String, value As Object)
            Dim drv = TryCast(BoundItem(row), DataRowView)
            If col IsNot Nothing AndAlso col.DataPropertyName <> "" Then field = col.DataPropertyName
            If drv IsNot Nothing AndAlso drv.DataView.Table.Columns.Contains(field) Then
                drv(field) = If(value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso drv.DataView.Table.Columns(field).DataType IsNot GetType(String)), DBNull.Value, value)
                If row < MyBase.Rows.Count Then InvalidateRow(row)
            ElseIf col IsNot Nothing Then
                MyBase.Rows(row).Cells(col.Index).Value = value
            Else
                Throw New ArgumentException("No such column: " & field)
            End If
        End Sub

        Default Public Shadows Property Item(row As Integer, colName As String) As Object
            Get
                Return GetValue(row, FindColumn(colName), colName)
            End Get
            Set(value As Object)
                SetValue(row, FindColumn(colName), colName, value)
            End Set
        End Property

        Default Public Shadows Property Item(row As Integer, col As Integer) As Object
            Get
                Dim c = MyBase.Columns(col)
                Return GetValue(row, c, c.Name)
            End Get
            Set(value As Object)
                Dim c = MyBase.Columns(col)
                SetValue(row, c, c.Name, value)
            End Set
        End Property

        ''' <summary>Current row (display row; the same number is its bookmark): the first row, once the list has rows
        ''' (shown or not), until another is picked.</summary>
        <Browsable(False)> Public Property Row As Integer
            Get
                If CurrentCellAddress.Y < 0 AndAlso ((MyBase.Rows.Count > 0 AndAlso Not MyBase.Rows(0).IsNewRow) OrElse BoundItem(0) IsNot Nothing) Then Return 0
                Return CurrentCellAddress.Y
            End Get
            Set(value As Integer)
                MoveTo(value, Math.Max(0, CurrentCellAddress.X))
            End Set
        End Property

        <Browsable(False)> Public Property Col As Integer
            Get
                Return CurrentCellAddress.X
            End Get
            Set(value As Integer)
                MoveTo(Math.Max(0, CurrentCellAddress.Y), value)
            End Set
        End Property

        <Browsable(False)> Public Property Bookmark As Integer
            Get
                Return Row
            End Get
            Set(value As Integer)
                Row = value
            End Set
        End Property

        Private Sub MoveTo(r As Integer, c As Integer)
            If r < 0 OrElse r >= MyBase.Rows.Count OrElse MyBase.Columns.Count = 0 Then Return
            If c >= MyBase.Columns.Count OrElse Not MyBase.Columns(c).Visible Then
                c = -1
                For Each dc As DataGridViewColumn In MyBase.Columns
                    If dc.Visible Then c = dc.Index : Exit For
                Next
                If c < 0 Then Return
            End If
            CurrentCell = MyBase.Rows(r).Cells(c)
        End Sub

        Public Function RowBookmark(row As Integer) As Integer
            Return row
        End Function

        ' ---- columns ----

        Friend Function DataColumnOf(c As DataGridViewColumn) As C1DataColumn
            Dim dc As C1DataColumn = Nothing
            If Not _dataCols.TryGetValue(c, dc) Then
                dc = New C1DataColumn(Me, c)
                _dataCols(c) = dc
            End If
            Return dc
        End Function

        Friend Function DisplayColumnOf(c As DataGridViewColumn) As C1DisplayColumn
            Dim dc As C1DisplayColumn = Nothing
            If Not _displayCols.TryGetValue(c, dc) Then
                dc = New C1DisplayColumn(Me, c)
                _displayCols(c) = dc
            End If
            Return dc
        End Function

        Friend Function GridColumns() As DataGridViewColumnCollection
            Return MyBase.Columns
        End Function

        Friend Function GridRows() As DataGridViewRowCollection
            Return MyBase.Rows
        End Function

        Public Shadows ReadOnly Property Columns As C1DataColumnCollection
            Get
                Return New C1DataColumnCollection(Me)
            End Get
        End Property
    End Class

    ''' <summary>Widens the last visible column over the free width of a grid; a column that stops being the last gets its width back.</summary>
    Friend Class LastColumnFiller
        Private _busy As Boolean
        Private _col As DataGridViewColumn
        Private _width As Integer

        Public Sub Fill(grid As DataGridView, vScroll As Boolean)
            If _busy Then Return
            Dim last As DataGridViewColumn = Nothing
            For Each c As DataGridViewColumn In grid.Columns
                If c.Visible AndAlso (last Is Nothing OrElse c.DisplayIndex > last.DisplayIndex) Then last = c
            Next
            _busy = True
            If last IsNot _col Then
                If _col IsNot Nothing AndAlso _col.DataGridView Is grid Then _col.Width = _width
                _col = last
                If last IsNot Nothing Then _width = last.Width
            End If
            _busy = False
            If last Is Nothing Then Return
            Dim used = If(grid.RowHeadersVisible, grid.RowHeadersWidth, 0) + If(vScroll, SystemInformation.VerticalScrollBarWidth, 0) + If(grid.BorderStyle = BorderStyle.None, 0, 4)
            For Each c As DataGridViewColumn In grid.Columns
                If c.Visible AndAlso c IsNot last Then used += c.Width
            Next
            Dim w = Math.Max(grid.ClientSize.Width - used, _width)
            If w = last.Width Then Return
            _busy = True
            last.Width = w
            _busy = False
        End Sub
    End Class

    ''' <summary>The data grid.</summary>
    Public Class C1TrueDBGrid
        Inherits GridBase

        Private _marquee As MarqueeEnum = MarqueeEnum.DottedCellBorder
        Private _multi As MultiSelectEnum = MultiSelectEnum.Simple
        Private _editStartValue As Object

        Public Event RowColChange As RowColChangeEventHandler
        Public Event ColEdit As ColEventHandler
        Public Event AfterColEdit As ColEventHandler
        Public Event AfterColUpdate As ColEventHandler
        Public Event FetchCellStyle As FetchCellStyleEventHandler
        Public Event OwnerDrawCell As OwnerDrawCellEventHandler

        Public Sub New()
            Splits = New SplitCollection(Me)
            MultiSelect = MultiSelectEnum.Simple
            MarqueeStyle = MarqueeEnum.DottedCellBorder
        End Sub

        Public ReadOnly Property Splits As SplitCollection
        Public ReadOnly Property PrintInfo As New PrintInfo
        Public ReadOnly Property PreviewInfo As New PrintPreviewInfo
        Public Property FilterBar As Boolean
        Public Property FilterActive As Boolean
        ''' <summary>
        ''' DataView, FilterBar, GroupByCaption and ScrollTrack only keep their values here: no
        ''' group-by area, multi-line layout or filter bar is shown, unlike the real grid.
        ''' </summary>
        Public Property DataView As DataViewEnum
        Public Property GroupByCaption As String = ""
        Public Property DirectionAfterEnter As DirectionAfterEnterEnum = DirectionAfterEnterEnum.MoveRight
        Public Property ScrollTrack As Boolean = True

        Public Property AllowUpdate As Boolean
            Get
                Return Not [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = Not value
            End Set
        End Property

        Public Property AllowAddNew As Boolean
            Get
                Return AllowUserToAddRows
            End Get
            Set(value As Boolean)
                AllowUserToAddRows = value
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

        Public Property RecordSelectors As Boolean
            Get
                Return RowHeadersVisible
            End Get
            Set(value As Boolean)
                RowHeadersVisible = value
            End Set
        End Property

        Public Property RecordSelectorWidth As Integer
            Get
                Return RowHeadersWidth
            End Get
            Set(value As Integer)
                RowHeadersWidth = Math.Max(4, value)
            End Set
        End Property

        Public Property MarqueeStyle As MarqueeEnum
            Get
                Return _marquee
            End Get
            Set(value As MarqueeEnum)
                _marquee = value
                ' Only HighlightRow changes what the stub shows (full-row selection).
                ' DottedCellBorder and HighlightCell both give plain cell selection, while the
                ' real grid draws a dotted border or a highlighted cell for them.
                SelectionMode = If(value = MarqueeEnum.HighlightRow, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
            End Set
        End Property

        Public Shadows Property MultiSelect As MultiSelectEnum
            Get
                Return _multi
            End Get
            Set(value As MultiSelectEnum)
                _multi = value
                ' Simple and Extended both turn on the DataGridView's ordinary multi-selection, so
                ' this stub does not tell them apart as the real grid does.
                MyBase.MultiSelect = value <> MultiSelectEnum.None
            End Set
        End Property

        ''' <summary>Rows of the data: DataRows of the table behind the grid.</summary>
        <Browsable(False)> Public Shadows ReadOnly Property Rows As GridRowCollection
            Get
                Return New GridRowCollection(Me)
            End Get
        End Property

        ''' <summary>Number of data rows; the add-new row is not one.</summary>
        <Browsable(False)> Public Shadows ReadOnly Property RowCount As Integer
            Get
                Return MyBase.RowCount - If(AllowUserToAddRows AndAlso MyBase.RowCount > 0, 1, 0)
            End Get
        End Property

        ''' <summary>Numbers of the selected rows.</summary>
        <Browsable(False)> Public Shadows ReadOnly Property SelectedRows As SelectedRowCollection
            Get
                Dim l As New List(Of Integer)
                For Each r As DataGridViewRow In MyBase.SelectedRows
                    If Not r.IsNewRow Then l.Add(r.Index)
                Next
                l.Sort()
                Return New SelectedRowCollection(l)
            End Get
        End Property

        ''' <summary>A new row of the table behind the grid (add it with Rows.Add).</summary>
        Public Function NewRow() As DataRow
            Return Table().NewRow()
        End Function

        ''' <summary>Without arguments: a bound grid binds to its data source again (rows and columns stay); an unbound grid
        ''' starts over with no rows.</summary>
        Public Sub SetDataBinding()
            If DataSource Is Nothing OrElse DataSource Is OwnTable Then
                Table().Rows.Clear()
            Else
                Refresh()
            End If
        End Sub

        Public Sub SetDataBinding(dataSource As Object, dataMember As String)
            Me.DataMember = dataMember
            Me.DataSource = dataSource
        End Sub

        ''' <summary>
        ''' holdFields is ignored here; in the real grid it decides whether the current column
        ''' layout is kept when the grid binds again.
        ''' </summary>
        Public Sub SetDataBinding(dataSource As Object, dataMember As String, holdFields As Boolean)
            SetDataBinding(dataSource, dataMember)
        End Sub

        Public Sub RefreshRow(row As Integer)
            If row >= 0 AndAlso row < GridRows.Count Then InvalidateRow(row)
        End Sub

        Public Sub MoveLast()
            If GridRows.Count > 0 Then Row = GridRows.Count - 1 - If(AllowUserToAddRows, 1, 0)
        End Sub

        ''' <summary>Deletes the current row from the data.</summary>
        Public Sub Delete()
            Dim r = Row
            If r < 0 Then Return
            Dim drv = TryCast(BoundItem(r), DataRowView)
            If drv IsNot Nothing Then drv.Delete() Else If Not GridRows(r).IsNewRow Then GridRows.RemoveAt(r)
        End Sub

        Public Function PointAt(x As Integer, y As Integer) As PointAtEnum
            Dim h = HitTest(x, y)
            Select Case h.Type
                Case DataGridViewHitTestType.Cell : Return PointAtEnum.AtDataArea
                Case DataGridViewHitTestType.ColumnHeader : Return PointAtEnum.AtColumnHeader
                Case DataGridViewHitTestType.RowHeader : Return PointAtEnum.AtRecordSelector
                ' A point on a caption lands here as NotInGrid: the stub has no caption bar and
                ' never returns AtCaption, which the real grid gives for its caption.
                Case Else : Return PointAtEnum.NotInGrid
            End Select
        End Function

        Public Function RowContaining(y As Integer) As Integer
            For r = FirstDisplayedScrollingRowIndex To GridRows.Count - 1
                If r < 0 Then Exit For
                Dim rect = GetRowDisplayRectangle(r, False)
                If rect.Height = 0 Then Exit For
                If y >= rect.Top AndAlso y < rect.Bottom Then Return r
            Next
            Return -1
        End Function

        ''' <summary>Writes the rows as shown (visible columns, captions first) to an Excel XML spreadsheet.</summary>
        Public Sub ExportToExcel(fileName As String)
            Dim cols = GridColumns().Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim esc = Function(o As Object) Security.SecurityElement.Escape(If(o Is Nothing OrElse TypeOf o Is DBNull, "", o.ToString()))
            Using w As New StreamWriter(fileName, False, System.Text.Encoding.UTF8)
                w.WriteLine("<?xml version=""1.0""?>")
                w.WriteLine("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet""><Worksheet ss:Name=""Sheet1""><Table>")
                w.Write("<Row>")
                For Each c In cols
                    w.Write("<Cell><Data ss:Type=""String"">" & esc(c.HeaderText) & "</Data></Cell>")
                Next
                w.WriteLine("</Row>")
                For Each r As DataGridViewRow In GridRows
                    If r.IsNewRow Then Continue For
                    w.Write("<Row>")
                    For Each c In cols
                        Dim v = r.Cells(c.Index).Value
                        Dim num = v IsNot Nothing AndAlso (TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short)
                        Dim txt = If(num, Convert.ToString(v, Globalization.CultureInfo.InvariantCulture), esc(r.Cells(c.Index).FormattedValue))
                        w.Write("<Cell><Data ss:Type=""" & If(num, "Number", "String") & """>" & txt & "</Data></Cell>")
                    Next
                    w.WriteLine("</Row>")
                Next
                w.WriteLine("</Table></Worksheet></Workbook>")
            End Using
        End Sub

        ' ---- events ----

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            Static lastRow As Integer = -1, lastCol As Integer = -1
            MyBase.OnCurrentCellChanged(e)
            RaiseEvent RowColChange(Me, New RowColChangeEventArgs(lastRow, lastCol))
            lastRow = CurrentCellAddress.Y
            lastCol = CurrentCellAddress.X
        End Sub

        ''' <summary>A click in a data cell leaves the filter bar, as the real grid's FilterActive tells.</summary>
        Protected Overrides Sub OnCellMouseDown(e As DataGridViewCellMouseEventArgs)
            If e.RowIndex >= 0 AndAlso FilterActive Then
                FilterActive = False
                RaiseEvent RowColChange(Me, New RowColChangeEventArgs(-1, -1))
            End If
            MyBase.OnCellMouseDown(e)
        End Sub
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            If e.Cancel Then Return
            _editStartValue = GridRows(e.RowIndex).Cells(e.ColumnIndex).Value
            Dim a As New ColEventArgs(e.ColumnIndex, DisplayColumnOf(GridColumns(e.ColumnIndex)))
            RaiseEvent ColEdit(Me, a)
            e.Cancel = a.Cancel
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            Dim a As New ColEventArgs(e.ColumnIndex, DisplayColumnOf(GridColumns(e.ColumnIndex)))
            If Not Equals(_editStartValue, GridRows(e.RowIndex).Cells(e.ColumnIndex).Value) Then RaiseEvent AfterColUpdate(Me, a)
            RaiseEvent AfterColEdit(Me, a)
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim dc = DisplayColumnOf(GridColumns(e.ColumnIndex))
            If Not dc.FetchStyle Then Return
            Dim a As New FetchCellStyleEventArgs(e.RowIndex, e.ColumnIndex, dc)
            RaiseEvent FetchCellStyle(Me, a)
            a.CellStyle.ApplyTo(e.CellStyle)
        End Sub

        Protected Overrides Sub OnCellPainting(e As DataGridViewCellPaintingEventArgs)
            MyBase.OnCellPainting(e)
            If e.Handled OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim dc = DisplayColumnOf(GridColumns(e.ColumnIndex))
            If Not dc.OwnerDraw Then Return
            Dim a As New OwnerDrawCellEventArgs(e.RowIndex, e.ColumnIndex, dc, e.Graphics, e.CellBounds, Convert.ToString(e.FormattedValue))
            RaiseEvent OwnerDrawCell(Me, a)
            If a.Handled Then
                e.Handled = True
            ElseIf (a.DrawCellFlags And Global.C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.Background) = 0 Then
                e.Paint(e.CellBounds, DataGridViewPaintParts.All And Not DataGridViewPaintParts.Background And Not DataGridViewPaintParts.SelectionBackground)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            ' Only MoveRight is handled. MoveNone and MoveDown both leave Enter to the
            ' DataGridView, which moves down a row, whereas the real grid keeps the current cell
            ' for MoveNone.
            If e.KeyCode = Keys.Enter AndAlso DirectionAfterEnter = DirectionAfterEnterEnum.MoveRight AndAlso Not IsCurrentCellInEditMode Then
                Col = Math.Min(Col + 1, GridColumns.Count - 1)
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>A drop-down list grid for a column; shown and bound like the grid.</summary>
    Public Class C1TrueDBDropdown
        Inherits GridBase

        ''' <summary>
        ''' DisplayMember and ValueMember are only kept in this stub: no column is tied to this
        ''' drop-down, opens it or takes its value, unlike the real drop-down.
        ''' </summary>
        Public Property DisplayMember As String = ""
        Public Property ValueMember As String = ""
    End Class

    ' ---- columns, splits, rows ----

    Public Class C1DataColumn
        Private ReadOnly _grid As GridBase
        Friend ReadOnly Column As DataGridViewColumn

        Friend Sub New(grid As GridBase, column As DataGridViewColumn)
            _grid = grid
            Me.Column = column
        End Sub

        Public Property Caption As String
            Get
                Return Column.HeaderText
            End Get
            Set(value As String)
                Column.HeaderText = value
            End Set
        End Property

        Public Property DataField As String
            Get
                Return Column.DataPropertyName
            End Get
            Set(value As String)
                Column.DataPropertyName = value
            End Set
        End Property

        Public Property FilterDropdown As Boolean

        ''' <summary>Value of this column in the current row.</summary>
        Public Property Value As Object
            Get
                If _grid.Row < 0 Then Return Nothing
                Return _grid.GetValue(_grid.Row, Column, Column.Name)
            End Get
            Set(value As Object)
                If _grid.Row >= 0 Then _grid.SetValue(_grid.Row, Column, Column.Name, value)
            End Set
        End Property

        ''' <summary>Text of this column in the current row.</summary>
        Public Property Text As String
            Get
                Dim v = Value
                If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
                Return v.ToString()
            End Get
            Set(value As String)
                Me.Value = value
            End Set
        End Property
    End Class

    Public Class C1DataColumnCollection
        Implements IEnumerable

        Private ReadOnly _grid As GridBase

        Friend Sub New(grid As GridBase)
            _grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _grid.GridColumns.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As C1DataColumn
            Get
                Return _grid.DataColumnOf(_grid.GridColumns(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As C1DataColumn
            Get
                Dim c = _grid.FindColumn(name)
                If c Is Nothing Then Throw New ArgumentException("No such column: " & name)
                Return _grid.DataColumnOf(c)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _grid.GridColumns.Cast(Of DataGridViewColumn)().Select(Function(c) _grid.DataColumnOf(c)).GetEnumerator()
        End Function
    End Class

    Public Class C1DisplayColumn
        Private ReadOnly _grid As GridBase
        Friend ReadOnly Column As DataGridViewColumn

        Friend Sub New(grid As GridBase, column As DataGridViewColumn)
            _grid = grid
            Me.Column = column
            ColumnDivider = New GridLines(Nothing)
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Column.HeaderText
            End Get
        End Property

        Public ReadOnly Property DataColumn As C1DataColumn
            Get
                Return _grid.DataColumnOf(Column)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return Column.Visible
            End Get
            Set(value As Boolean)
                Column.Visible = value
                _grid.ExtendLast()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Column.Width
            End Get
            Set(value As Integer)
                Column.Width = Math.Max(value, Column.MinimumWidth)
                _grid.ExtendLast()
            End Set
        End Property

        Public Property FetchStyle As Boolean
        Public Property OwnerDraw As Boolean
        ''' <summary>
        ''' AutoDropDown, AutoComplete and FilterDropdown only keep their values here, and
        ''' ColumnDivider's GridLines has no apply callback, so its colour and style change nothing;
        ''' the real grid acts on each of these.
        ''' </summary>
        Public Property AutoDropDown As Boolean
        Public Property AutoComplete As Boolean
        Public ReadOnly Property ColumnDivider As GridLines
    End Class

    Public Class C1DisplayColumnCollection
        Implements IEnumerable

        Private ReadOnly _grid As GridBase

        Friend Sub New(grid As GridBase)
            _grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _grid.GridColumns.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As C1DisplayColumn
            Get
                Return _grid.DisplayColumnOf(_grid.GridColumns(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As C1DisplayColumn
            Get
                Dim c = _grid.FindColumn(name)
                If c Is Nothing Then Throw New ArgumentException("No such column: " & name)
                Return _grid.DisplayColumnOf(c)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _grid.GridColumns.Cast(Of DataGridViewColumn)().Select(Function(c) _grid.DisplayColumnOf(c)).GetEnumerator()
        End Function
    End Class

    ''' <summary>A view of the grid's columns; the stand-in has one split.</summary>
    Public Class Split
        Friend Sub New(grid As GridBase)
            DisplayColumns = New C1DisplayColumnCollection(grid)
        End Sub

        Public ReadOnly Property DisplayColumns As C1DisplayColumnCollection
    End Class

    Public Class SplitCollection
        Private ReadOnly _split As Split

        Friend Sub New(grid As GridBase)
            _split = New Split(grid)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                ' The real grid can have several splits; this stub always has one and throws for
                ' any index but 0.
                Return 1
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Split
            Get
                If index <> 0 Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return _split
            End Get
        End Property
    End Class

    ''' <summary>The grid's data rows as DataRows.</summary>
    Public Class GridRowCollection
        Private ReadOnly _grid As C1TrueDBGrid

        Friend Sub New(grid As C1TrueDBGrid)
            _grid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Dim n = _grid.GridRows.Count
                If _grid.AllowUserToAddRows AndAlso n > 0 Then n -= 1
                Return n
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As DataRow
            Get
                Dim drv = TryCast(_grid.BoundItem(index), DataRowView)
                Return If(drv Is Nothing, Nothing, drv.Row)
            End Get
        End Property

        Public Sub Add(row As DataRow)
            row.Table.Rows.Add(row)
        End Sub

        Public Sub Clear()
            Dim t = _grid.Table()
            If t IsNot Nothing Then t.Rows.Clear()
        End Sub
    End Class

    Public Class SelectedRowCollection
        Private ReadOnly _rows As List(Of Integer)

        Friend Sub New(rows As List(Of Integer))
            _rows = rows
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Integer
            Get
                Return _rows(index)
            End Get
        End Property
    End Class

    ' ---- event arguments ----

    Public Delegate Sub RowColChangeEventHandler(sender As Object, e As RowColChangeEventArgs)
    Public Delegate Sub ColEventHandler(sender As Object, e As ColEventArgs)
    Public Delegate Sub FetchCellStyleEventHandler(sender As Object, e As FetchCellStyleEventArgs)
    Public Delegate Sub OwnerDrawCellEventHandler(sender As Object, e As OwnerDrawCellEventArgs)

    Public Class RowColChangeEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' lastCol is dropped and there is no LastCol property, unlike the real event arguments,
        ''' which give the previous column too.
        ''' </summary>
        Public Sub New(lastRow As Integer, lastCol As Integer)
            Me.LastRow = lastRow
        End Sub

        Public ReadOnly Property LastRow As Integer
    End Class

    Public Class ColEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' colIndex is dropped and there is no ColIndex property, which the real event arguments
        ''' have.
        ''' </summary>
        Public Sub New(colIndex As Integer, column As C1DisplayColumn)
            Me.Column = column
        End Sub

        Public ReadOnly Property Column As C1DisplayColumn
        Public Property Cancel As Boolean
    End Class

    Public Class FetchCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(row As Integer, col As Integer, column As C1DisplayColumn)
            Me.Row = row
            Me.Col = col
            Me.Column = column
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Col As Integer
        Public ReadOnly Property Column As C1DisplayColumn
        Public ReadOnly Property CellStyle As New Style
    End Class

    Public Class OwnerDrawCellEventArgs
        Inherits EventArgs

        Public Sub New(row As Integer, col As Integer, column As C1DisplayColumn, graphics As Graphics, cellRect As Rectangle, text As String)
            Me.Row = row
            Me.Col = col
            Me.Column = column
            Me.Graphics = graphics
            Me.CellRect = cellRect
            Me.Text = text
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Col As Integer
        Public ReadOnly Property Column As C1DisplayColumn
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property CellRect As Rectangle
        Public Property Text As String
        Public Property Handled As Boolean
        Public Property DrawCellFlags As Global.C1.Win.C1TrueDBGrid.Styles.DrawCellFlags = Global.C1.Win.C1TrueDBGrid.Styles.DrawCellFlags.All
    End Class

End Namespace

Namespace C1.Win.C1TrueDBGrid.Styles

    <Flags>
    Public Enum DrawCellFlags
        Background = 1
        Border = 2
        Content = 4
        All = 7
    End Enum

End Namespace
