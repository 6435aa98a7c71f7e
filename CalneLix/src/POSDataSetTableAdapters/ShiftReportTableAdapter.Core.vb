Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters

    ''' <summary>Connection, commands, Fill and the standard Update overloads of the ShiftReport adapter.</summary>
    Partial Public Class ShiftReportTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Supplied by the Adapter property, which calls InitAdapter the first time it is read;
        ''' Fill and every Update go through that property.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Nothing by default; when set, the select command and any write commands the adapter has
        ''' all share it.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Index 0 holds the ShiftReport select that InitCommandCollection builds.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            ' ClearBeforeFill starts as True, so Fill replaces the table's rows.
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
                    ' The connection string is read from POSConnectionString, and the connection
                    ' stays closed until the adapter opens it for a Fill or Update.
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Assigned before Adapter and CommandCollection are read, so any command built
                ' during this setter is already created on the new connection.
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
                ' Transactions are set on the commands without changing their connection, so
                ' Connection must already be the transaction's connection or SqlClient refuses to
                ' run them.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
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
                ' Building the command reads Connection, which creates it from the
                ' POSConnectionString setting if no connection was assigned.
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
            Me._connection.ConnectionString = Global.CalneLix.My.MySettings.Default.POSConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Lists the columns explicitly and has no WHERE clause, so Fill loads every stored
            ' shift report; each bracketed name must match a database column or the query fails
            ' when run.
            Me._commandCollection(0).CommandText = "SELECT [ID], [UserID], [DateTime], [Tender_Cash], [Tender_CreditCard], [Tender_DebitCard]," & _
                " [Tender_FoodStamp], [Tender_HouseAccount], [Tender_[Check]], [Tender_GiftCard], [Sales_Ta" & _
                "xableSales], [Sales_NonTaxableSales], [Sales_TaxesCollected], [Sales_Layaway], [Sales_Retu" & _
                "rns], [Sales_Cancels], [Sales_Discount], [Financial_SafeDrop], [Financial_SafeLoan], [Fina" & _
                "ncial_ARCollect], [Financial_PaidOut], [Financial_Layaway], [Balance_Qty1], [Balance_Qty5]" & _
                ", [Balance_Qty10], [Balance_Qty20], [Balance_Qty50], [Balance_Qty100], [Balance_QtyChecks]" & _
                ", [Balance_Amount1], [Balance_Amount5], [Balance_Amount10], [Balance_Amount20], [Balance_A" & _
                "mount50], [Balance_Amount100], [Balance_AmountChecks], [Balance_QtyPennies], [Balance_QtyN" & _
                "ickles], [Balance_QtyDimes], [Balance_QtyQuarters], [Balance_AmountPennies], [Balance_Amou" & _
                "ntNicles], [Balance_AmountDimes], [Balance_AmountQuarters], [Balance_TotalAmount], [Sales_" & _
                "CancelsQTY], [Financial_PaidIn] FROM [ShiftReport]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.ShiftReportDataTable) As Integer
            ' Rebinding SelectCommand on each call keeps Fill on the command that carries the
            ' current Connection and Transaction.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                ' With ClearBeforeFill False, new results are added to the rows already present,
                ' or merged by primary key where the table defines one.
                dataTable.Clear
            End If
            ' Returns the number of rows loaded or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.ShiftReportDataTable) As Integer
            ' Each row is written according to its RowState through the adapter's insert, update
            ' or delete command, and the count of written rows is returned.
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            ' Selects the ShiftReport table of the data set by name and ignores the other tables.
            Return Me.Adapter.Update(dataSet, "ShiftReport")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' A single row is sent as a one-element array, so only its pending change is saved.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

    End Class

End Namespace
