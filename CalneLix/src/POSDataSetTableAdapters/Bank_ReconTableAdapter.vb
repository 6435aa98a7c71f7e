' Reads and writes rows of the Bank_Recon table in a SQL Server database, moving each
' reconciliation's date, starting and ending cash and start and end timestamps between the
' database and POSDataSet's typed Bank_ReconDataTable. The adapter, the connection and the query
' command list are each built on first use: reading Adapter builds the insert, update and delete
' commands, and these pull in Connection, whose string comes from application settings. Fill and
' GetData run the single stored SELECT, and the Update overloads that take tables, data sets or
' rows let the data adapter pick a command by each row's state. Insert, Delete and the value-based
' Update set command parameters by position from their arguments and run the command directly.
' Deletes and updates match every original column value, so a row changed elsewhere since it was
' read is left untouched, and the Connection and Transaction setters copy their value onto every
' command.
Namespace POSDataSetTableAdapters
    
    ''' <summary>
    ''' Deriving from Component lets instances be hosted like other components; all database work
    ''' goes through the lazily built SqlDataAdapter and its commands below, which share one
    ''' connection and an optional transaction.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Bank_ReconTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter by InitAdapter and kept for the adapter's lifetime; it
        ''' holds the table mapping and the three write commands, while its SelectCommand is
        ''' attached by Fill and GetData just before each read.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned; each command is bound to what
        ''' this holds when the command is built, so a later change has to go through the Connection
        ''' setter to reach the commands.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Nothing unless a caller assigns Transaction, in which case the setter copies it onto
        ''' every command so all of them run inside it.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Filled on first read of CommandCollection by InitCommandCollection; index 0 is the full,
        ''' ordered SELECT that Fill and GetData both use.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading, so the table ends up holding
        ''' exactly the rows the query returned.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' By default each Fill replaces the table's rows rather than adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Building the adapter here means its insert, update and delete commands already
                ' exist whenever a caller reaches them through this property.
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
                ' The connection is only created here, not opened; commands and the data adapter
                ' open and close it as needed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored first so that, if reading Adapter below triggers InitAdapter, the
                ' commands it builds already pick up this new value through the Connection getter.
                Me._connection = value
                ' Each write command is rebound only if it exists; the query commands are handled
                ' by the loop further down.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Rebinds every query command as well, so Fill and GetData use the new connection
                ' too; reading CommandCollection builds the commands if needed.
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
                ' SqlClient will not run a command on a connection that has an open local
                ' transaction unless the command's Transaction is set to it, so the value is
                ' copied onto every command; assigning Nothing detaches them all again.
                Me._transaction = value
                Dim i As Integer = 0
                ' Query commands first, so Fill and GetData take part in the same transaction as
                ' the writes.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Then the delete, insert and update commands used by Delete, Insert and the
                ' Update overloads.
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
                ' Built once and reused on every call, so a change to a command's text or
                ' parameters stays in effect for later calls on this instance.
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
            ' Builds the adapter, its name mapping and the three write commands; Insert, Delete
            ' and the value-based Update set parameters by index, so the order in which parameters
            ' are added here must stay in step with those methods.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the data adapter gives the first result set, so query results
            ' land in the data set's Bank_Recon table; each column mapping keeps its name
            ' unchanged.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Bank_Recon"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("ReconDate", "ReconDate")
            tableMapping.ColumnMappings.Add("StartingCash", "StartingCash")
            tableMapping.ColumnMappings.Add("EndingCash", "EndingCash")
            tableMapping.ColumnMappings.Add("ReconStartDateTime", "ReconStartDateTime")
            tableMapping.ColumnMappings.Add("ReconEndDateTime", "ReconEndDateTime")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete uses optimistic concurrency: a row is removed only if its ID and every other
            ' column still hold the values originally read.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each nullable column is tested as (@IsNull_X = 1 AND X IS NULL) OR (X =
            ' @Original_X), because an equality test against NULL is never true. For example, an
            ' original StartingCash of 150.00 gives flag 0 and value 150.00, so only the equality
            ' can match; an original null gives flag 1 and DBNull, so only the IS NULL branch can
            ' match.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Bank_Recon] WHERE (([ID] = @Original_ID) AND ((@IsNull_ReconDate = 1 " &
                "AND [ReconDate] IS NULL) OR ([ReconDate] = @Original_ReconDate)) AND ((@IsNull_S" &
                "tartingCash = 1 AND [StartingCash] IS NULL) OR ([StartingCash] = @Original_Start" &
                "ingCash)) AND ((@IsNull_EndingCash = 1 AND [EndingCash] IS NULL) OR ([EndingCash" &
                "] = @Original_EndingCash)) AND ((@IsNull_ReconStartDateTime = 1 AND [ReconStartD" &
                "ateTime] IS NULL) OR ([ReconStartDateTime] = @Original_ReconStartDateTime)) AND " &
                "((@IsNull_ReconEndDateTime = 1 AND [ReconEndDateTime] IS NULL) OR ([ReconEndDate" &
                "Time] = @Original_ReconEndDateTime)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Every delete parameter reads the Original version of the row, meaning the values as
            ' loaded, not as edited since.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The IsNull parameters set source-column null mapping, so during a data adapter
            ' update they receive 1 when the row's original value is null and 0 otherwise, instead
            ' of the value itself.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReconDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReconDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartingCash", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingCash", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingCash", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EndingCash", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndingCash", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EndingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndingCash", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReconStartDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconStartDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReconStartDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconStartDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReconEndDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconEndDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReconEndDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconEndDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert leaves ID out so the database assigns it, then selects the new row back
            ' by SCOPE_IDENTITY(), which gives the identity created in this statement's own scope
            ' rather than one made by another session or a trigger.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' When the data adapter runs this command, the row the SELECT returns is copied back
            ' into the DataRow, so a newly added row picks up its database ID; the Insert method
            ' below runs it with ExecuteNonQuery and so never reads that row.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Bank_Recon] ([ReconDate], [StartingCash], [EndingCash], [ReconStartD"& _ 
                "ateTime], [ReconEndDateTime]) VALUES (@ReconDate, @StartingCash, @EndingCash, @R"& _ 
                "econStartDateTime, @ReconEndDateTime);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, ReconDate, StartingCash,"& _ 
                " EndingCash, ReconStartDateTime, ReconEndDateTime FROM Bank_Recon WHERE (ID = SCO"& _ 
                "PE_IDENTITY()) ORDER BY ReconDate DESC"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current version of the row, meaning the values as edited.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReconDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndingCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReconStartDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconStartDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReconEndDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconEndDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Writes all five data columns from current values, but only where ID and every
            ' original value still match; the trailing SELECT reads the row back by @ID so the
            ' DataRow reflects what the database now holds.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Bank_Recon] SET [ReconDate] = @ReconDate, [StartingCash] = @StartingCash"& _ 
                ", [EndingCash] = @EndingCash, [ReconStartDateTime] = @ReconStartDateTime, [ReconE"& _ 
                "ndDateTime] = @ReconEndDateTime WHERE (([ID] = @Original_ID) AND ((@IsNull_Recon"& _ 
                "Date = 1 AND [ReconDate] IS NULL) OR ([ReconDate] = @Original_ReconDate)) AND ((@"& _ 
                "IsNull_StartingCash = 1 AND [StartingCash] IS NULL) OR ([StartingCash] = @Origin"& _ 
                "al_StartingCash)) AND ((@IsNull_EndingCash = 1 AND [EndingCash] IS NULL) OR ([En"& _ 
                "dingCash] = @Original_EndingCash)) AND ((@IsNull_ReconStartDateTime = 1 AND [Rec"& _ 
                "onStartDateTime] IS NULL) OR ([ReconStartDateTime] = @Original_ReconStartDateTim"& _ 
                "e)) AND ((@IsNull_ReconEndDateTime = 1 AND [ReconEndDateTime] IS NULL) OR ([Reco"& _ 
                "nEndDateTime] = @Original_ReconEndDateTime)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, Reco"& _ 
                "nDate, StartingCash, EndingCash, ReconStartDateTime, ReconEndDateTime FROM Bank_"& _ 
                "Recon WHERE (ID = @ID) ORDER BY ReconDate DESC"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameter positions: 0 to 4 are the new values, 5 is Original_ID, 6 to 15 are flag
            ' and original-value pairs for each nullable column in table order, and 16 is @ID for
            ' the read-back.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReconDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndingCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReconStartDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconStartDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReconEndDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconEndDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReconDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReconDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_StartingCash", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingCash", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StartingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StartingCash", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EndingCash", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndingCash", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EndingCash", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndingCash", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReconStartDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconStartDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReconStartDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconStartDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ReconEndDateTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconEndDateTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReconEndDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReconEndDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @ID reads the Current ID while @Original_ID reads the Original one, so the WHERE
            ' clause finds the row by its key as loaded and the read-back looks it up by the key
            ' as it now stands in memory.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' Only constructs the connection; it stays closed until a command or the data adapter
            ' opens it.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the application setting POSConnectionString;
            ' another database can be used by changing that setting or by assigning Connection.
            Me._connection.ConnectionString = My.MySettings.Default.POSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In VB an array bound of 0 means one element, so the collection holds a single
            ' command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns every row and column with the most recent ReconDate first; there is no
            ' filter, so Fill and GetData always load the whole table.
            Me._commandCollection(0).CommandText = "SELECT        ID, ReconDate, StartingCash, EndingCash, ReconStartDateTime, R"& _ 
                "econEndDateTime"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Bank_Recon"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
                " ReconDate DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.Bank_ReconDataTable) As Integer
            ' The select command is attached on every call, since the adapter is shared and its
            ' write commands are the only ones InitAdapter sets.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                ' With ClearBeforeFill False, nothing is removed, and loaded rows are added to
                ' those already present, or refresh rows with the same key if the table defines a
                ' primary key.
                dataTable.Clear
            End If
            ' The data adapter opens the connection if it is closed and closes it again
            ' afterwards; the result is the number of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As POSDataSet.Bank_ReconDataTable
            ' Attaches the same select command as Fill, so both return the same rows in the same
            ' order.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table is always empty, so ClearBeforeFill plays no part here and the caller
            ' owns the table returned.
            Dim dataTable As POSDataSet.Bank_ReconDataTable = New POSDataSet.Bank_ReconDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.Bank_ReconDataTable) As Integer
            ' The data adapter chooses insert, update or delete for each row from its RowState and
            ' skips unchanged rows; it returns how many rows were saved, and an update or delete
            ' that affects no database row raises a DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            ' Saves the rows of the data set's Bank_Recon table the same way, each by its own
            ' RowState.
            Return Me.Adapter.Update(dataSet, "Bank_Recon")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array and hands it to the adapter's array
            ' overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Each row in the array is saved according to its own RowState, using the same
            ' commands and parameter bindings as the table overload.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As Integer, ByVal Original_ReconDate As Global.System.Nullable(Of Date), ByVal Original_StartingCash As Global.System.Nullable(Of Decimal), ByVal Original_EndingCash As Global.System.Nullable(Of Decimal), ByVal Original_ReconStartDateTime As Global.System.Nullable(Of Date), ByVal Original_ReconEndDateTime As Global.System.Nullable(Of Date)) As Integer
            ' Sets the delete parameters from arguments rather than from a DataRow; positions
            ' follow the order InitAdapter added them: 0 for ID, then a flag and value pair for
            ' each nullable column.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            ' A known ReconDate sends flag 0 and the date, so the WHERE clause compares by
            ' equality; Nothing sends flag 1 and DBNull, so only a row whose ReconDate is NULL can
            ' match.
            If (Original_ReconDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ReconDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                ' DBNull rather than Nothing is what sends SQL NULL; a parameter whose Value is
                ' Nothing is treated by SqlClient as not supplied and the command fails.
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_StartingCash.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_StartingCash.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_EndingCash.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_EndingCash.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_ReconStartDateTime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ReconStartDateTime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_ReconEndDateTime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ReconEndDateTime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            ' ConnectionState is a set of flags, so Open is tested with a bitwise And; the state
            ' recorded here decides whether the connection is closed again afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opens only when not already open, so a caller that opened the connection, for
                ' instance to share a transaction, keeps control of it.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted; 0 means no row still matched every original
                ' value, and in that case no exception is raised.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was found Closed is closed again, after success and
                ' failure alike; one the caller had open stays open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ReconDate As Global.System.Nullable(Of Date), ByVal StartingCash As Global.System.Nullable(Of Decimal), ByVal EndingCash As Global.System.Nullable(Of Decimal), ByVal ReconStartDateTime As Global.System.Nullable(Of Date), ByVal ReconEndDateTime As Global.System.Nullable(Of Date)) As Integer
            ' Each Nothing argument is sent as DBNull, storing NULL in that column; indexes 0 to 4
            ' follow the column order of the INSERT.
            If (ReconDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ReconDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StartingCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(StartingCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EndingCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(EndingCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ReconStartDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ReconStartDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ReconEndDateTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ReconEndDateTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' Same open-if-needed and close-only-if-found-closed handling as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the INSERT's affected-row count, normally 1; the
                ' trailing SELECT's row is not read, so the new ID is not handed back to the
                ' caller.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ReconDate As Global.System.Nullable(Of Date), ByVal StartingCash As Global.System.Nullable(Of Decimal), ByVal EndingCash As Global.System.Nullable(Of Decimal), ByVal ReconStartDateTime As Global.System.Nullable(Of Date), ByVal ReconEndDateTime As Global.System.Nullable(Of Date), ByVal Original_ID As Integer, ByVal Original_ReconDate As Global.System.Nullable(Of Date), ByVal Original_StartingCash As Global.System.Nullable(Of Decimal), ByVal Original_EndingCash As Global.System.Nullable(Of Decimal), ByVal Original_ReconStartDateTime As Global.System.Nullable(Of Date), ByVal Original_ReconEndDateTime As Global.System.Nullable(Of Date), ByVal ID As Integer) As Integer
            ' New values go in positions 0 to 4, with Nothing becoming DBNull so the column is set
            ' to NULL.
            If (ReconDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ReconDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StartingCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(StartingCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EndingCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(EndingCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ReconStartDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ReconStartDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ReconEndDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ReconEndDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' The original values from position 5 onward only decide which row is changed; they
            ' are never written to the table.
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_ID,Integer)
            ' Each original pair is set as in Delete: flag 0 plus the value when known, flag 1
            ' plus DBNull when Nothing.
            If (Original_ReconDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_ReconDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Original_StartingCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_StartingCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_EndingCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_EndingCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_ReconStartDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ReconStartDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_ReconEndDateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ReconEndDateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' @ID is used only by the trailing SELECT that reads the row back, which
            ' ExecuteNonQuery here does not read, so it has no effect on which row is updated.
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows updated; 0 means the ID was not found or some column
                ' no longer held its original value.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ReconDate As Global.System.Nullable(Of Date), ByVal StartingCash As Global.System.Nullable(Of Decimal), ByVal EndingCash As Global.System.Nullable(Of Decimal), ByVal ReconStartDateTime As Global.System.Nullable(Of Date), ByVal ReconEndDateTime As Global.System.Nullable(Of Date), ByVal Original_ID As Integer, ByVal Original_ReconDate As Global.System.Nullable(Of Date), ByVal Original_StartingCash As Global.System.Nullable(Of Decimal), ByVal Original_EndingCash As Global.System.Nullable(Of Decimal), ByVal Original_ReconStartDateTime As Global.System.Nullable(Of Date), ByVal Original_ReconEndDateTime As Global.System.Nullable(Of Date)) As Integer
            ' Passes Original_ID again as the final ID argument, for callers that leave the key
            ' unchanged; the read-back then looks up the same row the WHERE clause matched.
            Return Me.Update(ReconDate, StartingCash, EndingCash, ReconStartDateTime, ReconEndDateTime, Original_ID, Original_ReconDate, Original_StartingCash, Original_EndingCash, Original_ReconStartDateTime, Original_ReconEndDateTime, Original_ID)
        End Function
    End Class
    
End Namespace
