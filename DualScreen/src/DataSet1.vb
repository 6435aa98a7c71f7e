Option Strict Off
Option Explicit On

''' <summary>The typed DataSet of the customer display: the slide show, the store and the items of the sale on screen.</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The three tables are built in code. Each table is found again by the name passed to its
    ''' constructor, so those names must match the ones the properties below look up.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DataSet1"
        Me.Tables.Add(New SlideShowDataTable())
        Me.Tables.Add(New LocationInfoDataTable())
        Me.Tables.Add(New DualMonitorDataTable())
    End Sub

    Public ReadOnly Property SlideShow() As SlideShowDataTable
        Get
            Return CType(Me.Tables("SlideShow"), SlideShowDataTable)
        End Get
    End Property

    Public ReadOnly Property LocationInfo() As LocationInfoDataTable
        Get
            Return CType(Me.Tables("LocationInfo"), LocationInfoDataTable)
        End Get
    End Property

    Public ReadOnly Property DualMonitor() As DualMonitorDataTable
        Get
            Return CType(Me.Tables("DualMonitor"), DualMonitorDataTable)
        End Get
    End Property

    Public Class SlideShowDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SlideShow")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Description", GetType(String))
            ' Pictures in all three tables are Byte() columns, so the database bytes are kept as
            ' they are.
            Me.Columns.Add("image", GetType(Byte()))
        End Sub
    End Class

    Public Class LocationInfoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LocationInfo")
            Me.Columns.Add("Number", GetType(String))
            Me.Columns.Add("LocationName", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Logo", GetType(Byte()))
        End Sub
    End Class

    Public Class DualMonitorDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DualMonitor")
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            ' TotalPrice is not stored in the database. The DualMonitor adapter's query computes
            ' it for each invoice line as Qty times UnitPrice, so 3 × 2.50 gives 7.50.
            Me.Columns.Add("TotalPrice", GetType(Decimal))
            Me.Columns.Add("Image", GetType(Byte()))
        End Sub
    End Class

End Class

Namespace DataSet1TableAdapters

    ''' <summary>Fills DataSet1.SlideShow.</summary>
    Public Class SlideShowTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built on first use by Adapter, so the ConString setting is read then and not when this
        ''' component is constructed.
        ''' </summary>
        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            ' True by default, so each Fill replaces the table's rows rather than adding to them.
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' Each adapter gets its own connection from the ConString setting.
                    ' SqlDataAdapter.Fill opens a closed connection itself and closes it again
                    ' afterwards.
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT ID, Description, image FROM SlideShow", New Global.System.Data.SqlClient.SqlConnection(Global.DualScreen.My.MySettings.Default.ConString))
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.SlideShowDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                ' With ClearBeforeFill False the fetched rows are appended. No primary key is set
                ' on these tables, so a second Fill repeats every row.
                dataTable.Clear
            End If
            ' Returns the number of rows Fill added to the table.
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

    ''' <summary>Fills DataSet1.LocationInfo.</summary>
    Public Class LocationInfoTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' There is no WHERE clause, so Fill loads every LocationInfo row.
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT Number, LocationName, Phone, Logo FROM LocationInfo", New Global.System.Data.SqlClient.SqlConnection(Global.DualScreen.My.MySettings.Default.ConString))
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.LocationInfoDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

    ''' <summary>Fills DataSet1.DualMonitor.</summary>
    Public Class DualMonitorTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    ' Each invoice line is joined to its inventory item where the product ID
                    ' equals the UPC code. Because this is an inner join, a line whose product has
                    ' no Inventory row is left out.
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter("SELECT InvoiceDetails.OrderID, Inventory.ItemDescription, InvoiceDetails.Qty, InvoiceDetai" & _
                "ls.Qty * InvoiceDetails.UnitPrice AS TotalPrice, Inventory.Image FROM InvoiceDetails INNER" & _
                " JOIN Inventory ON InvoiceDetails.ProductID = Inventory.UPCCode WHERE (InvoiceDetails.Orde" & _
                "rID = @OrderID)", New Global.System.Data.SqlClient.SqlConnection(Global.DualScreen.My.MySettings.Default.ConString))
                    ' This is the only parameter, and Fill sets it by position 0. It is declared
                    ' NVarChar(50), so the order ID goes to the server as text.
                    Me._adapter.SelectCommand.Parameters.Add("@OrderID", Global.System.Data.SqlDbType.NVarChar, 50)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.DualMonitorDataTable, ByVal OrderID As String) As Integer
            ' A Nothing order ID is sent as DBNull. Under the default ANSI_NULLS setting "= NULL"
            ' matches no row, so the table ends up empty once it is cleared.
            Me.Adapter.SelectCommand.Parameters(0).Value = If(OrderID Is Nothing, CObj(Global.System.DBNull.Value), OrderID)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
