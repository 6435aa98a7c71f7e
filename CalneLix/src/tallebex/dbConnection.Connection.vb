Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
Partial Public NotInheritable Class dbConnection

    ''' <summary>
    ''' The one connection every helper hands to SqlHelper, built from the POSConnectionString
    ''' setting when the class is first used.
    ''' </summary>
    Public Shared SqlConn As New SqlConnection(My.Settings.POSConnectionString)

    ''' <summary>
    ''' Closes the shared connection if it is open.
    ''' </summary>
    Private Shared Sub CloseSqlConn()
        If SqlConn.State = ConnectionState.Open Then SqlConn.Close()
    End Sub

    ''' <summary>
    ''' Closes the shared connection and builds it again from the current setting, so a reconnect
    ''' after offline mode starts clean.
    ''' </summary>
    Public Shared Sub SqlConnClose()
        CloseSqlConn()
        SqlConn = New SqlConnection(My.Settings.POSConnectionString)
    End Sub

    Public Shared Function GetServerDateTime() As DateTime
        Return CDate(SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, "SELECT GETDATE()"))
    End Function

    ''' <summary>
    ''' Backs the database up to Path &amp; "POS" &amp; month, day and year &amp; ".bak", the name
    ''' frmDatabaseBackup shows and moves.
    ''' </summary>
    Public Shared Sub BackupDatabase(ByVal Path As String)
        Dim dbName As String = New SqlConnectionStringBuilder(SqlConn.ConnectionString).InitialCatalog
        Dim file As String = Path & "POS" & Today.Month & Today.Day & Today.Year & ".bak"
        Dim strSQL As String = "BACKUP DATABASE [" & dbName.Replace("]", "]]") & "] TO DISK = @File WITH INIT"
        SqlHelper.ExecuteNonQuery(SqlConn, CommandType.Text, strSQL, NewTextParameter("@File", file))
        CloseSqlConn()
    End Sub

    ''' <summary>
    ''' Sales by department between the first day of StartYear and the last day of EndYear, for
    ''' the dashboard pivot grid (fields CategoryName, Extended Price, OrderDate).
    ''' </summary>
    Public Shared Function GetDashBoard(ByVal StartYear As String, ByVal EndYear As String) As DataTable
        Dim strSQL As String = "SELECT Inventory.DepartmentID AS CategoryName, InvoiceDetails.Qty * InvoiceDetails.UnitPrice AS [Extended Price], Invoices.OrderDate " & _
            "FROM Invoices INNER JOIN InvoiceDetails ON Invoices.InvoiceID = InvoiceDetails.OrderID INNER JOIN Inventory ON InvoiceDetails.ProductID = Inventory.UPCCode " & _
            "WHERE Invoices.Type = N'Sale' AND Invoices.OnHold = 0 AND Invoices.OrderDate >= @Start AND Invoices.OrderDate < @End"
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, strSQL, New SqlParameter("@Start", New DateTime(CInt(StartYear), 1, 1)), New SqlParameter("@End", New DateTime(CInt(EndYear) + 1, 1, 1)))
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' The tables that the offline import copies into the local database.
    ''' </summary>
    Public Shared Function GetofflineTable() As DataTable
        Dim ds As DataSet = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT ID, TableName FROM OfflineTables ORDER BY ID")
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Copies every row of one server table into the same table of the local (SQL CE) database,
    ''' replacing the rows there, and writes the outcome into the grid row's Status cell.
    ''' </summary>
    Public Shared Sub GetOfflineData(ByVal tableName As String, ByRef r As C1.Win.C1FlexGrid.Row)
        Dim name As String = "[" & tableName.Replace("]", "]]") & "]"
        Try
            Dim dt As DataTable = SqlHelper.ExecuteDataset(SqlConn, CommandType.Text, "SELECT * FROM " & name).Tables(0)
            ' The identity column (an invoice number) keeps counting in the local copy.
            Dim identity As Object = SqlHelper.ExecuteScalar(SqlConn, CommandType.Text, "SELECT c.name FROM sys.columns c INNER JOIN sys.tables t ON c.object_id = t.object_id WHERE t.name = @Table AND c.is_identity = 1", New SqlParameter("@Table", tableName))
            Using con As New SqlCeConnection(SqlCEConnStr)
                con.Open()
                Dim del As SqlCeCommand = con.CreateCommand()
                del.CommandText = "DELETE FROM " & name
                Try
                    del.ExecuteNonQuery()
                Catch
                    ' A local copy without the table gets it, with the server's columns.
                    Dim defs As New List(Of String)
                    For Each c As DataColumn In dt.Columns
                        defs.Add("[" & c.ColumnName & "] " & If(c.ColumnName.Equals(If(identity, "").ToString, StringComparison.OrdinalIgnoreCase), "int IDENTITY(1,1) PRIMARY KEY", CeType(c.DataType)))
                    Next
                    del.CommandText = "CREATE TABLE " & name & " (" & String.Join(", ", defs) & ")"
                    del.ExecuteNonQuery()
                End Try
                If identity IsNot Nothing Then
                    del.CommandText = "SET IDENTITY_INSERT " & name & " ON"
                    del.ExecuteNonQuery()
                End If
                Dim cols As New List(Of String), pars As New List(Of String)
                For i As Integer = 0 To dt.Columns.Count - 1
                    cols.Add("[" & dt.Columns(i).ColumnName & "]")
                    pars.Add("@p" & i)
                Next
                For Each row As DataRow In dt.Rows
                    Dim ins As SqlCeCommand = con.CreateCommand()
                    ins.CommandText = "INSERT INTO " & name & " (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", pars) & ")"
                    For i As Integer = 0 To dt.Columns.Count - 1
                        ins.Parameters.AddWithValue("@p" & i, row(i))
                    Next
                    ins.ExecuteNonQuery()
                Next
            End Using
            r("Status") = dt.Rows.Count & " rows imported"
        Catch ex As Exception
            r("Status") = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Runs one statement with its parameters on the local (SQL CE) copy, as GetPreMod reads it
    ''' offline: the rows a SELECT gives; after an INSERT, one row with the new identity, as
    ''' SCOPE_IDENTITY() gives online.
    ''' </summary>
    Public Shared Function ExecuteOffline(ByVal sql As String, ByVal ParamArray params() As SqlParameter) As DataTable
        Dim dt As New DataTable
        Using con As New SqlCeConnection(SqlCEConnStr)
            con.Open()
            Dim cmd As SqlCeCommand = con.CreateCommand()
            cmd.CommandText = sql
            For Each p As SqlParameter In params
                cmd.Parameters.AddWithValue(p.ParameterName, p.Value)
            Next
            If Not sql.StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
                cmd.ExecuteNonQuery()
                If Not sql.StartsWith("INSERT", StringComparison.OrdinalIgnoreCase) Then Return dt
                cmd.CommandText = "SELECT @@IDENTITY"
            End If
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Function CeType(ByVal t As Type) As String
        Select Case Type.GetTypeCode(t)
            Case TypeCode.Boolean : Return "bit"
            Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32 : Return "int"
            Case TypeCode.Int64 : Return "bigint"
            Case TypeCode.Decimal : Return "numeric(19,4)"
            Case TypeCode.Double, TypeCode.Single : Return "float"
            Case TypeCode.DateTime : Return "datetime"
            Case TypeCode.String : Return "nvarchar(4000)"
            Case Else : Return "image"
        End Select
    End Function

End Class
End Namespace
