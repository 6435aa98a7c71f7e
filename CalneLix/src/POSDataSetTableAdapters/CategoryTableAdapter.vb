Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters

    ''' <summary>Fills and saves POSDataSet.Category (table Category).</summary>
    Public Class CategoryTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Loads every row of the database table Category into the typed CategoryDataTable and
        ''' writes changes to its Name column back. Fill always reads the whole table because its
        ''' query has no filter. The Update overloads choose the insert, update or delete command
        ''' according to each row's state. The adapter, the connection and the select command are
        ''' created on first use. The Connection and Transaction setters copy their value onto every
        ''' command.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' InitCommandCollection builds this array with one unfiltered SELECT, which Fill installs
        ''' as the adapter's select command.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            ' True from construction, so repeated calls to Fill do not pile up copies of the
            ' categories.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Reading this property creates the adapter and its three data-changing commands if they
        ''' do not exist yet.
        ''' </summary>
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
                ' The new value is assigned before Adapter is touched, so an adapter built during
                ' this setter already picks up this connection.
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
                Dim i As Integer = 0
                ' Reading CommandCollection creates the select command if needed, so it also moves
                ' to the new connection.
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
                ' The value is only copied onto the commands. It must belong to the same
                ' connection as the commands, or SqlClient refuses to execute them.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' InitCommandCollection fills the single slot, so no null check is needed
                    ' before the assignment.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter builds itself on first read, so the Nothing test on it always passes.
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
            ' The string comes from the POSConnectionString setting, which the other two adapters
            ' shown also read.
            Me._connection.ConnectionString = Global.CalneLix.My.MySettings.Default.POSConnectionString
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Maps the default source name "Table" onto the dataset table Category.
            Me._adapter.TableMappings.Add(New Global.System.Data.Common.DataTableMapping("Table", "Category"))
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' The row is matched on IDnumber as originally loaded. A zero row count raises
            ' DBConcurrencyException unless the adapter is set to continue on errors.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Category] WHERE ([IDnumber] = @Original_IDnumber)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDnumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDnumber", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The follow-up SELECT fetches the new row by SCOPE_IDENTITY, so the server's IDnumber
            ' replaces the placeholder key the new DataRow was given.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Category] ([Name]) VALUES (@Name); SELECT [IDnumber], [Name] FROM [Category] " & _
                "WHERE ([IDnumber] = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Only Name is written, and the row is located by its original IDnumber. A concurrent
            ' change to the same category is overwritten without warning.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Category] SET [Name] = @Name WHERE ([IDnumber] = @Original_IDnumber)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDnumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDnumber", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Has no WHERE clause, so Fill reads every category each time it is called.
            Me._commandCollection(0).CommandText = "SELECT [IDnumber], [Name] FROM [Category]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        ''' <summary>
        ''' Returns the number of rows that DbDataAdapter.Fill added or refreshed. An empty Category
        ''' table gives zero, and the table is still cleared first while ClearBeforeFill is true.
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.CategoryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Rows in the Unchanged state are skipped. The return value counts only the rows actually
        ''' sent to the database.
        ''' </summary>
        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.CategoryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            ' Saves the rows of the DataSet table named "Category".
            Return Me.Adapter.Update(dataSet, "Category")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The row is put into a one-element array and saved through the row-array path.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

    End Class

End Namespace
