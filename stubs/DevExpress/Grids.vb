' Stand-in for DevExpress XtraGrid (GridControl with an AdvBandedGridView of bands and columns) and XtraPivotGrid
' (PivotGridControl, PivotGridField): grids that show their data source; the pivot grid sums its data field by its row
' and column fields and hands the result to a chart.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Private grid As GridControl
        Public Property GridControl As GridControl
            Get
                Return grid
            End Get
            Set(ByVal value As GridControl)
                grid = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If grid IsNot Nothing Then grid.BuildColumns()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    Public Class BandedGridColumn
        Inherits Component
        Public Property Name As String
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Visible As Boolean
        Public Property Width As Integer = 75
        Public Property AutoFillDown As Boolean
        Public Property RowCount As Integer = 1
        Public Property RowIndex As Integer
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
    End Class

    Public Class GridBand
        Inherits Component
        Public Property Name As String
        Public Property Caption As String = ""
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
    End Class

    Public Class OptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class AdvBandedGridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView
        Public ReadOnly Property Bands As New List(Of GridBand)
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
        Public ReadOnly Property OptionsView As New OptionsView

        ''' <summary>Visible columns, band by band.</summary>
        Friend Function Shown() As List(Of BandedGridColumn)
            Dim r As New List(Of BandedGridColumn)
            ' Bands only order the columns here: no band headers are drawn, and RowIndex, RowCount
            ' and AutoFillDown are ignored, so every column sits in one header row, unlike a
            ' DevExpress banded view.
            For Each b In Bands.OrderBy(Function(x) x.VisibleIndex)
                r.AddRange(b.Columns.Where(Function(c) c.Visible))
            Next
            r.AddRange(Columns.Where(Function(c) c.Visible AndAlso Not r.Contains(c)))
            Return r
        End Function

        ''' <summary>Scrolls to and selects the last row.</summary>
        Public Sub MoveLastVisible()
            Dim g = GridControl
            If g Is Nothing OrElse g.Rows.Count = 0 Then Return
            Dim last = g.Rows(g.Rows.Count - 1)
            If last.Cells.Count = 0 Then Return
            g.CurrentCell = last.Cells(0)
            g.FirstDisplayedScrollingRowIndex = last.Index
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    ''' <summary>A read-only grid showing the columns of its main view.</summary>
    Public Class GridControl
        Inherits DataGridView
        Private view As Views.Base.BaseView
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            ' Cells can never be edited, whereas a DevExpress grid view is editable unless its
            ' behaviour options turn editing off.
            Me.ReadOnly = True
            AllowUserToAddRows = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            BackgroundColor = Color.White
        End Sub

        Public Property MainView As Views.Base.BaseView
            Get
                Return view
            End Get
            Set(ByVal value As Views.Base.BaseView)
                view = value
                If value IsNot Nothing AndAlso value.GridControl IsNot Me Then value.GridControl = Me
            End Set
        End Property

        ''' <summary>A row without a picture shows none (Mono's image cell cannot format DBNull).</summary>
        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            If TypeOf e.Value Is DBNull AndAlso TypeOf Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
                e.Value = Nothing
                e.FormattingApplied = True
                Return
            End If
            MyBase.OnCellFormatting(e)
        End Sub

        Friend Sub BuildColumns()
            Dim v = TryCast(view, Views.BandedGrid.AdvBandedGridView)
            If v Is Nothing Then Return
            Dim cols = v.Shown()
            If cols.Count = 0 Then Return
            AutoGenerateColumns = False
            Columns.Clear()
            Dim props As PropertyDescriptorCollection = Nothing
            If DataSource IsNot Nothing Then props = ListBindingHelper.GetListItemProperties(ListBindingHelper.GetList(DataSource, DataMember))
            For Each c In cols
                Dim p = If(props Is Nothing, Nothing, props.Find(c.FieldName, True))
                Dim isImage = p IsNot Nothing AndAlso (p.PropertyType Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(p.PropertyType))
                Dim col As DataGridViewColumn = If(isImage, New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom}, New DataGridViewTextBoxColumn)
                col.Name = c.Name
                col.DataPropertyName = c.FieldName
                col.HeaderText = c.Caption
                col.Width = c.Width
                If c.AppearanceCell.Font IsNot Nothing Then col.DefaultCellStyle.Font = c.AppearanceCell.Font
                If Not c.AppearanceCell.ForeColor.IsEmpty Then col.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor
                ' Any numeric DisplayFormat becomes two decimals because its FormatString is not
                ' read, whereas DevExpress formats the cells by that string.
                If c.DisplayFormat.FormatType = FormatType.Numeric Then col.DefaultCellStyle.Format = "N2"
                Columns.Add(col)
                ' Mono's cells draw no text in a row lower than their font needs.
                RowTemplate.Height = Math.Max(RowTemplate.Height, If(col.DefaultCellStyle.Font, Font).Height + 8)
            Next
            ColumnHeadersVisible = v.OptionsView.ShowColumnHeaders
            AutoSizeColumnsMode = If(v.OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPivotGrid
    Public Enum PivotArea
        RowArea = 0
        ColumnArea = 1
        FilterArea = 2
        DataArea = 3
    End Enum

    Public Enum PivotGroupInterval
        [Default] = 0
        [Date] = 1
        DateDay = 2
        DateDayOfWeek = 3
        DateDayOfYear = 4
        DateWeekOfMonth = 5
        DateWeekOfYear = 6
        DateMonth = 7
        DateQuarter = 8
        DateYear = 9
    End Enum

    Public Class PivotGridFieldOptions
        Public Property IsFilterRadioMode As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class PivotGridField
        Inherits Component
        Public Property Name As String
        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property UnboundFieldName As String = ""
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer
        Public Property Width As Integer = 100
        Public Property GroupInterval As PivotGroupInterval
        Public ReadOnly Property CellFormat As New FormatInfo
        Public ReadOnly Property Options As New PivotGridFieldOptions

        ''' <summary>The value a row is grouped by, with a key that sorts it.</summary>
        Friend Function Group(ByVal v As Object, ByRef key As String) As String
            key = ""
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If TypeOf v Is Date Then
                Dim d = CDate(v)
                key = d.ToString("yyyyMMddHHmmss")
                Select Case GroupInterval
                    Case PivotGroupInterval.DateYear : key = d.Year.ToString("D4") : Return d.Year.ToString
                    Case PivotGroupInterval.DateMonth : key = d.Month.ToString("D2") : Return Globalization.CultureInfo.CurrentCulture.DateTimeFormat.GetMonthName(d.Month)
                    Case PivotGroupInterval.DateQuarter : key = ((d.Month + 2) \ 3).ToString : Return "Qtr " & key
                End Select
                Return d.ToShortDateString
            End If
            key = If(IsNumeric(v), CDbl(v).ToString("000000000000000.0000"), v.ToString)
            Return v.ToString
        End Function
    End Class

    Public Class PivotGridFieldCollection
        Inherits List(Of PivotGridField)
    End Class

    Public Class OptionsChartDataSource
        Public Property ProvideDataByColumns As Boolean = True
    End Class

    Public Class PivotGridCells
        Private ReadOnly grid As PivotGridControl
        Friend Sub New(ByVal grid As PivotGridControl)
            Me.grid = grid
        End Sub
        ''' <summary>Selects the row (or column) whose field value is the given one.</summary>
        Public Sub SetSelectionByFieldValues(ByVal isColumn As Boolean, ByVal ParamArray values As Object())
            If values.Length = 0 Then Return
            Dim want = Convert.ToString(values(0))
            grid.ClearSelection()
            If isColumn Then
                For Each c As DataGridViewColumn In grid.Columns
                    If String.Equals(c.HeaderText, want, StringComparison.OrdinalIgnoreCase) Then c.Selected = True
                Next
            Else
                For Each r As DataGridViewRow In grid.Rows
                    If r.Cells.Count > 0 AndAlso String.Equals(Convert.ToString(r.Cells(0).Value), want, StringComparison.OrdinalIgnoreCase) Then r.Selected = True
                Next
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Sums the data field for each pair of row and column values and shows the table. As a list source (for a
    ''' chart) it gives Series, Arguments and Values: series from the rows, or from the columns with
    ''' ProvideDataByColumns.
    ''' </summary>
    Public Class PivotGridControl
        Inherits DataGridView
        Implements IListSource
        Private src As Object, updating As Integer
        Private sums As New DataTable
        Public ReadOnly Property Fields As New PivotGridFieldCollection
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property OptionsChartDataSource As New OptionsChartDataSource
        Public ReadOnly Property Cells As PivotGridCells

        Public Sub New()
            Cells = New PivotGridCells(Me)
            Me.ReadOnly = True
            AllowUserToAddRows = False
            RowHeadersVisible = False
            BackgroundColor = Color.White
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return src
            End Get
            Set(ByVal value As Object)
                src = value
                If updating = 0 Then Recalc()
            End Set
        End Property

        Public Sub BeginUpdate()
            updating += 1
        End Sub

        Public Sub EndUpdate()
            updating = Math.Max(0, updating - 1)
            If updating = 0 Then Recalc()
        End Sub

        Private Function InArea(ByVal a As PivotArea) As PivotGridField
            ' Only the field with the lowest AreaIndex in an area is used, so further row or
            ' column fields add no nested levels, as they would in a DevExpress pivot grid.
            Return Fields.Where(Function(f) f.Area = a).OrderBy(Function(f) f.AreaIndex).FirstOrDefault
        End Function

        ''' <summary>Builds the summed table; may run on a worker thread, so the grid is filled on its own thread.</summary>
        Private Sub Recalc()
            Dim t As New DataTable
            Dim rowF = InArea(PivotArea.RowArea), colF = InArea(PivotArea.ColumnArea), dataF = InArea(PivotArea.DataArea)
            If src IsNot Nothing AndAlso dataF IsNot Nothing Then
                Dim list = TryCast(ListBindingHelper.GetList(src), IList)
                Dim props = ListBindingHelper.GetListItemProperties(src)
                Dim pr = If(rowF Is Nothing, Nothing, props.Find(rowF.FieldName, True))
                Dim pc = If(colF Is Nothing, Nothing, props.Find(colF.FieldName, True))
                Dim pd = props.Find(dataF.FieldName, True)
                If list IsNot Nothing AndAlso pd IsNot Nothing Then
                    Dim rowKeys As New SortedDictionary(Of String, String), colKeys As New SortedDictionary(Of String, String)
                    Dim cell As New Dictionary(Of String, Double)
                    For Each rec In list
                        Dim rk = "", ck = ""
                        Dim rv = If(pr Is Nothing, "", rowF.Group(pr.GetValue(rec), rk))
                        Dim cv = If(pc Is Nothing, "", colF.Group(pc.GetValue(rec), ck))
                        rowKeys(rk) = rv : colKeys(ck) = cv
                        Dim v = pd.GetValue(rec)
                        Dim key = rv & vbTab & cv
                        cell(key) = If(cell.ContainsKey(key), cell(key), 0) + If(IsNumeric(v), CDbl(v), 0)
                    Next
                    t.Columns.Add(If(rowF Is Nothing, "", If(rowF.Caption <> "", rowF.Caption, rowF.FieldName)), GetType(String))
                    For Each c In colKeys.Values
                        If Not t.Columns.Contains(c) Then t.Columns.Add(c, GetType(Double))
                    Next
                    ' Totals appear only as this last column, with no grand-total row, which a
                    ' DevExpress pivot grid shows below the rows by default.
                    t.Columns.Add("Grand Total", GetType(Double))
                    For Each r In rowKeys.Values
                        Dim dr = t.NewRow
                        dr(0) = r
                        Dim total = 0.0
                        For Each c In colKeys.Values
                            Dim v = If(cell.ContainsKey(r & vbTab & c), cell(r & vbTab & c), 0)
                            dr(c) = v : total += v
                        Next
                        dr("Grand Total") = total
                        t.Rows.Add(dr)
                    Next
                End If
            End If
            sums = t
            If IsHandleCreated AndAlso InvokeRequired Then BeginInvoke(New MethodInvoker(AddressOf Show)) Else Show()
        End Sub

        Private Shadows Sub Show()
            MyBase.DataSource = sums
            For Each c As DataGridViewColumn In Columns
                If c.Index > 0 Then c.DefaultCellStyle.Format = "N2"
            Next
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Dim t As New DataTable
            t.Columns.Add("Series", GetType(String))
            t.Columns.Add("Arguments", GetType(String))
            t.Columns.Add("Values", GetType(Double))
            Dim data = sums
            For Each r As DataRow In data.Rows
                For i = 1 To data.Columns.Count - 2
                    Dim c = data.Columns(i).ColumnName
                    If OptionsChartDataSource.ProvideDataByColumns Then t.Rows.Add(c, r(0), r(i)) Else t.Rows.Add(r(0), c, r(i))
                Next
            Next
            Return t.DefaultView
        End Function
    End Class
End Namespace
