Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters

    ''' <summary>Fills and saves POSDataSet.WorkOrderItems (table WorkOrderDetails).</summary>
    Public Class WorkOrderItemsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built on first use by the Adapter getter, together with its delete, insert and update
        ''' commands against WorkOrderDetails. Fill assigns its SelectCommand on each run.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' One connection serves the item query and all three edit commands. Fill and Update open
        ''' it only for the length of the call when it is closed, and leave an already open
        ''' connection open.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Index 0 is the per-order item query, created on the first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            ' The default of True makes every Fill replace the table's rows with those of the
            ' requested order.
            Me.ClearBeforeFill = True
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Storing the field before touching Me.Adapter matters here. If the adapter does
                ' not exist yet, InitAdapter builds the three edit commands and binds each to
                ' Me.Connection, which already returns the new value.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The item query is rebound too, so Fill and Update go through the same
                ' connection, and a transaction begun on it can cover both.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The query and the edit commands receive the same transaction, so Update's
                ' inserts, updates and deletes run inside the caller's transaction and are undone
                ' if it rolls back. The transaction must belong to Connection, which must already
                ' be open.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Me.Adapter creates the adapter and its edit commands on first use. The
                ' checks below therefore find the commands InitAdapter built, unless other code
                ' has replaced them through the Adapter property.
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Every table adapter in this namespace reads the same POSConnectionString setting.
            Me._connection.ConnectionString = Global.CalneLix.My.MySettings.Default.POSConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The mapping sends the result set named "Table" into the WorkOrderItems DataTable.
            ' Update(dataSet) asks for the same table name.
            Me._adapter.TableMappings.Add(New Global.System.Data.Common.DataTableMapping("Table", "WorkOrderItems"))
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' A row is deleted by its InvoiceDetailID alone. No other column is compared, so a
            ' deleted row is removed even if others changed it since it was loaded.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [WorkOrderDetails] WHERE ([InvoiceDetailID] = @Original_InvoiceDetailID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' DataRowVersion.Original makes the parameter take the key as it was loaded. A row
            ' whose InvoiceDetailID was edited before deletion still removes the database record
            ' it came from.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceDetailID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDetailID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' InvoiceDetailID is left out of the insert and read back by the trailing SELECT on
            ' SCOPE_IDENTITY(). With the adapter's default UpdatedRowSource, that returned row is
            ' copied into the DataRow, so after Update a new row carries its server-assigned key.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [WorkOrderDetails] ([OrderID], [ProductID], [ItemDescription], [Qty], [UnitPri" & _
                "ce], [Cost], [Tax], [DepartmentID]) VALUES (@OrderID, @ProductID, @ItemDescription, @Qty, " & _
                "@UnitPrice, @Cost, @Tax, @DepartmentID); SELECT [InvoiceDetailID], [OrderID], [ProductID]," & _
                " [ItemDescription], [Qty], [UnitPrice], [Cost], [Tax], [DepartmentID] FROM [WorkOrderDetai" & _
                "ls] WHERE ([InvoiceDetailID] = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each insert parameter reads the Current version of its source column. Size 0 lets
            ' SqlClient size NVarChar values from the data; Float carries a Double and Money a
            ' Decimal.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemDescription", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Qty", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Qty", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cost", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Every non-key column is rewritten from the row's current values, and the WHERE tests
            ' only the original key. Changes others made since the Fill are overwritten, and if
            ' the record no longer exists, zero affected rows make SqlDataAdapter raise
            ' DBConcurrencyException.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [WorkOrderDetails] SET [OrderID] = @OrderID, [ProductID] = @ProductID, [ItemDescrip" & _
                "tion] = @ItemDescription, [Qty] = @Qty, [UnitPrice] = @UnitPrice, [Cost] = @Cost, [Tax] = " & _
                "@Tax, [DepartmentID] = @DepartmentID WHERE ([InvoiceDetailID] = @Original_InvoiceDetailID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemDescription", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Qty", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Qty", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cost", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepartmentID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepartmentID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Bound from the Original version, like the delete key. Editing InvoiceDetailID in a
            ' row therefore updates the record the row was loaded from, not one carrying the new
            ' value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceDetailID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDetailID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns the items of one work order. Without an ORDER BY, the order of the rows is
            ' whatever the server returns.
            Me._commandCollection(0).CommandText = "SELECT [InvoiceDetailID], [OrderID], [ProductID], [ItemDescription], [Qty], [UnitPrice], [" & _
                "Cost], [Tax], [DepartmentID] FROM [WorkOrderDetails] WHERE (OrderID = @OrderID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' An Int parameter matched with =. It is the only parameter, which is why Fill can
            ' address it as Parameters(0).
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Returns the number of item rows Adapter.Fill loaded for the order.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.WorkOrderItemsDataTable, ByVal OrderID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Without an OrderID the parameter is DBNull, and "OrderID = NULL" selects nothing
            ' under SQL Server's default ANSI_NULLS setting. With ClearBeforeFill on, the table
            ' then ends up empty.
            If (OrderID.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderID.Value, Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Turning ClearBeforeFill off lets items of several orders build up in one table
            ' across calls.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Update runs the delete, insert or update command for each row according to its RowState
        ''' and skips unchanged rows. It returns how many rows were written; the first failing row
        ''' throws unless ContinueUpdateOnError is set on the adapter.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.WorkOrderItemsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            ' Only the "WorkOrderItems" table of dataSet is sent. Pending changes in its other
            ' tables stay pending.
            Return Me.Adapter.Update(dataSet, "WorkOrderItems")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array so it follows the same path as the
            ' array overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are sent in array order. A caller mixing deletes and inserts therefore decides
            ' their sequence through the order of this array.
            Return Me.Adapter.Update(dataRows)
        End Function

    End Class

End Namespace
