' Reads billing payment records, joined with the paying customer and the user who recorded them,
' from the POS SQL Server database into the typed BillingPayments table of POSDataSet. One
' SqlDataAdapter, one SqlConnection and an array of four prepared SELECT commands are created on
' first use and shared by every query method. Each Fill or GetData method first points the
' adapter's SelectCommand at one command in that array. It then sets that command's parameters by
' position and runs Adapter.Fill. Fill variants load a caller's table and clear it first while
' ClearBeforeFill is True, while GetData variants return a new table. The Connection and
' Transaction setters push their value onto the commands, so all queries run on the same
' connection and transaction.
Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BillingPaymentsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Shared by every query method, which reassigns its SelectCommand on each call, so after a
        ''' call it still points at the last command used. InitAdapter assigns it no insert, update
        ''' or delete command.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created from the POSConnectionString setting on first read of Connection unless a caller
        ''' assigns one first, and the same instance is handed to every command.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Only stored and pushed onto the commands by the Transaction setter; nothing in this
        ''' class begins, commits or rolls it back.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds four SELECT commands at indexes 0 to 3, filled by InitCommandCollection. Query
        ''' methods reach commands and their parameters purely by position, so reordering either
        ''' would bind values to the wrong query.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill methods empty the target table before loading, so rows from an earlier
        ''' query do not remain. When False, new rows are loaded on top of the existing contents.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing, so repeated Fill calls on the same table replace its rows
            ' rather than accumulate them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first access builds the adapter together with its table mapping, and later
                ' accesses reuse that instance.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Builds a connection from application settings only while none is held, so a
                ' connection assigned earlier through the setter is kept.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before the commands are touched. Reading CommandCollection below may
                ' build the commands for the first time, and InitCommandCollection reads
                ' Me.Connection, so the commands receive this new value.
                Me._connection = value
                ' Reading Adapter here creates it if needed. The insert, delete and update checks
                ' find Nothing unless other code has assigned those commands, because InitAdapter
                ' sets none.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Rebinds each SELECT command so that later Fill and GetData calls run against the
                ' assigned connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Pushed onto every command so that queries run inside the caller's transaction.
                ' SqlClient requires a command run on a connection with a pending local
                ' transaction to carry that transaction.
                Me._transaction = value
                Dim i As Integer = 0
                ' No per-element Nothing check is made here, unlike in the Connection setter;
                ' InitCommandCollection fills all four slots.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter is never Nothing here because its getter builds it on demand, so each
                ' check reduces to whether that modifying command was assigned elsewhere.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once on first use. Because InitCommandCollection reads Me.Connection, this
                ' can also create the default connection.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Maps the adapter's default result-set name, Table, to the BillingPayments DataTable,
            ' with each column mapped to the same name. Column names must match the SELECT aliases
            ' exactly, including CombinedOrdereID as spelled.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "BillingPayments"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Date", "Date")
            tableMapping.ColumnMappings.Add("OrderID", "OrderID")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("Cash", "Cash")
            tableMapping.ColumnMappings.Add("Check", "Check")
            tableMapping.ColumnMappings.Add("Credit", "Credit")
            tableMapping.ColumnMappings.Add("Debit", "Debit")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Change", "Change")
            tableMapping.ColumnMappings.Add("CombinedOrdereID", "CombinedOrdereID")
            tableMapping.ColumnMappings.Add("Name", "Name")
            ' CustomerNumber is selected only by commands 0 and 1, so rows filled through commands
            ' 2 and 3 get no value for it from the query.
            tableMapping.ColumnMappings.Add("CustomerNumber", "CustomerNumber")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Only the connection string is set here; nothing opens the connection.
            ' SqlDataAdapter.Fill opens a closed connection for the call and closes it again
            ' afterwards.
            Me._connection.ConnectionString = My.MySettings.Default.POSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 3 gives four slots, one per query built below.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Command 0, used by Fill and GetData, returns every payment joined to its invoice by
            ' OrderID, to that invoice's customer by CustID, and to the recording user by UserID.
            ' The inner joins drop any payment that lacks one of these matches, and a payment
            ' repeats once per matching BillingInvoices row. Check is bracketed because it is a
            ' reserved word in T-SQL, and the CR LF pairs only break the text into lines.
            Me._commandCollection(0).CommandText = "SELECT     BillingPayments.ID, BillingPayments.Date, BillingPayments.OrderID, Bi" & _
                "llingPayments.Notes, Customers.CustomerID, Customers.CompanyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments" & _
                ".Cash, BillingPayments.[Check], BillingPayments.Credit, BillingPayments.Debit, " & _
                "BillingPayments.Total, BillingPayments.Change, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments." & _
                "CombinedOrdereID, Users.Name, Customers.CustomerNumber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Customers INNER J" & _
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingInvoices ON Customers.CustomerID = BillingInvoices.CustID IN"& _
                "NER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Users INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments " & _
                "ON Users.IDNumber = BillingPayments.UserID ON BillingInvoices.OrderID = BillingP"& _
                "ayments.OrderID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Command 1 is command 0 with a filter on Customers.CustomerID. FillByCustID and
            ' GetDataBy1 use it.
            Me._commandCollection(1).CommandText = "SELECT     BillingPayments.ID, BillingPayments.Date, BillingPayments.OrderID, Bi" & _
                "llingPayments.Notes, Customers.CustomerID, Customers.CompanyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments" & _
                ".Cash, BillingPayments.[Check], BillingPayments.Credit, BillingPayments.Debit, " & _
                "BillingPayments.Total, BillingPayments.Change, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments." & _
                "CombinedOrdereID, Users.Name, Customers.CustomerNumber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Customers INNER J" & _
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingInvoices ON Customers.CustomerID = BillingInvoices.CustID IN"& _
                "NER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Users INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments " & _
                "ON Users.IDNumber = BillingPayments.UserID ON BillingInvoices.OrderID = BillingP"& _
                "ayments.OrderID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Customers.CustomerID = @CustID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' The @CustID parameter is an Int of size 4. Its source column and row version matter
            ' only when an adapter writes rows, not for this SELECT.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Command 2 matches one customer and one exact Date value, and it omits
            ' Customers.CustomerNumber. Equality compares the full datetime, so a payment stored
            ' at 14:30 does not match an @Date set to 00:00 of the same day.
            Me._commandCollection(2).CommandText = "SELECT     BillingPayments.ID, BillingPayments.Date, BillingPayments.OrderID, Bi" & _
                "llingPayments.Notes, Customers.CustomerID, Customers.CompanyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments" & _
                ".Cash, BillingPayments.[Check], BillingPayments.Credit, BillingPayments.Debit, " & _
                "BillingPayments.Total, BillingPayments.Change, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments." & _
                "CombinedOrdereID, Users.Name"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Customers INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _
                "                BillingInvoices ON Customers.CustomerID = BillingInvoices.CustID"& _
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Users INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments " & _
                "ON Users.IDNumber = BillingPayments.UserID ON BillingInvoices.OrderID = BillingP"& _
                "ayments.OrderID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (BillingPayments.Date = @Date) AND (Customers.CustomerID = @CustI"& _
                "D)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' @Date is added first and @CustID second, which is the order FillByCustIDDate and
            ' GetDataBy2 rely on when they set Parameters(0) and Parameters(1).
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Command 3 covers all customers between two dates, with both ends inclusive, and it
            ' also omits CustomerNumber. With @DateEnd at 00:00 of a day, a payment at 09:15 that
            ' same day is excluded, because the comparison uses the full datetime.
            Me._commandCollection(3).CommandText = "SELECT     BillingPayments.ID, BillingPayments.Date, BillingPayments.OrderID, Bi" & _
                "llingPayments.Notes, Customers.CustomerID, Customers.CompanyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments" & _
                ".Cash, BillingPayments.[Check], BillingPayments.Credit, BillingPayments.Debit, " & _
                "BillingPayments.Total, BillingPayments.Change, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments." & _
                "CombinedOrdereID, Users.Name"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Customers INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _
                "                BillingInvoices ON Customers.CustomerID = BillingInvoices.CustID"& _
                " INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Users INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      BillingPayments " & _
                "ON Users.IDNumber = BillingPayments.UserID ON BillingInvoices.OrderID = BillingP"& _
                "ayments.OrderID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (BillingPayments.Date >= @DateStart) AND (Billing"& _
                "Payments.Date <= @DateEnd)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Index 0 is the start bound and index 1 the end bound, matching how FillByDate and
            ' GetDataBy set them.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateStart", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateEnd", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.BillingPaymentsDataTable) As Integer
            ' Points the shared adapter at the unfiltered query. Every query method does this
            ' first because an earlier call may have left another command attached.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows SqlDataAdapter.Fill added or refreshed in the table. Zero
            ' means the query matched nothing, not that it failed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As POSDataSet.BillingPaymentsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As POSDataSet.BillingPaymentsDataTable = New POSDataSet.BillingPaymentsDataTable()
            ' The row count from Fill is discarded and the caller gets the populated new table.
            ' ClearBeforeFill has no effect here because the table starts empty.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustID(ByVal dataTable As POSDataSet.BillingPaymentsDataTable, ByVal CustID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Set by position: Parameters(0) is @CustID, the only parameter of command 1.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal CustID As Integer) As POSDataSet.BillingPaymentsDataTable
            ' Runs the same query with the same binding as FillByCustID, but into a new table.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustID,Integer)
            Dim dataTable As POSDataSet.BillingPaymentsDataTable = New POSDataSet.BillingPaymentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustIDDate(ByVal dataTable As POSDataSet.BillingPaymentsDataTable, ByVal _Date As Global.System.Nullable(Of Date), ByVal CustID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' A Nothing date is sent as DBNull. Because Date = NULL is never true under standard
            ' SQL null comparison, the query then returns no rows; it does not drop the date
            ' filter.
            If (_Date.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_Date.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Parameters(1) is @CustID because command 2 adds @Date first.
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal _Date As Global.System.Nullable(Of Date), ByVal CustID As Integer) As POSDataSet.BillingPaymentsDataTable
            ' Uses the same binding as FillByCustIDDate, but returns a new table instead of
            ' loading the caller's.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (_Date.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(_Date.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustID,Integer)
            Dim dataTable As POSDataSet.BillingPaymentsDataTable = New POSDataSet.BillingPaymentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As POSDataSet.BillingPaymentsDataTable, ByVal DateStart As Global.System.Nullable(Of Date), ByVal DateEnd As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Each bound is handled separately and becomes DBNull when Nothing. A comparison with
            ' NULL makes every row fail the WHERE clause, so one missing bound gives an empty
            ' result, not an open-ended range.
            If (DateStart.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DateStart.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DateEnd.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateEnd.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal DateStart As Global.System.Nullable(Of Date), ByVal DateEnd As Global.System.Nullable(Of Date)) As POSDataSet.BillingPaymentsDataTable
            ' Runs the same range query as FillByDate. The new table starts empty, so no clearing
            ' step is needed.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (DateStart.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DateStart.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DateEnd.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DateEnd.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As POSDataSet.BillingPaymentsDataTable = New POSDataSet.BillingPaymentsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
