Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO
Imports Microsoft.ApplicationBlocks.Data
Imports Xunit

''' <summary>Starts the SQL Server stand-in on a free port with an empty data folder.</summary>
Public Class ServerFixture
    Implements IDisposable
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "sqlserver-tests-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Server As New Server(0, Folder)
    Public ReadOnly Property ConnectionString As String
        Get
            Return "Data Source=127.0.0.1," & Server.Port & ";Initial Catalog=POS;User ID=sa;Password=any"
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Server.Stop()
        Directory.Delete(Folder, True)
    End Sub
End Class

Public Class SqlServerTests
    Implements IClassFixture(Of ServerFixture)
    Private ReadOnly _f As ServerFixture

    Public Sub New(f As ServerFixture)
        _f = f
    End Sub

    Private Function Open() As SqlConnection
        Dim c As New SqlConnection(_f.ConnectionString)
        c.Open()
        Return c
    End Function

    Private Shared Function Scalar(c As SqlConnection, sql As String, ParamArray params As SqlParameter()) As Object
        Using cmd As New SqlCommand(sql, c)
            cmd.Parameters.AddRange(params)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub InsertWithParametersReturnsScopeIdentity()
        Using c = Open()
            Scalar(c, "CREATE TABLE [dbo].[Items]([ID] [int] IDENTITY(1,1) NOT NULL, [Name] [nvarchar](50) NULL, [Price] [money] NULL, CONSTRAINT [PK_Items] PRIMARY KEY CLUSTERED ([ID] ASC)) ON [PRIMARY]")
            For expected = 1 To 2
                Dim id = Scalar(c, "INSERT INTO Items (Name, Price) VALUES (@Name, @Price); SELECT SCOPE_IDENTITY()", New SqlParameter("@Name", "Item " & expected), New SqlParameter("@Price", 1.25D * expected))
                Assert.Equal(expected, CInt(id))
            Next
            Assert.Equal(2.5D, CDec(Scalar(c, "SELECT Price FROM Items WHERE Name = @n", New SqlParameter("@n", "item 2"))))
        End Using
    End Sub

    <Fact>
    Public Sub AdapterFillAndUpdateRoundTrip()
        Using c = Open()
            Scalar(c, "CREATE TABLE Stock (ID int IDENTITY(1,1) PRIMARY KEY, UPC nvarchar(20), OnHand int, Added datetime)")
            Scalar(c, "INSERT INTO Stock VALUES ('111', 5, '10/28/2013 08:30:00')")
            Dim da As New SqlDataAdapter("SELECT ID, UPC, OnHand, Added FROM Stock", c)
            da.InsertCommand = New SqlCommand("INSERT INTO [Stock] ([UPC], [OnHand], [Added]) VALUES (@UPC, @OnHand, @Added);" & vbCrLf & "SELECT ID, UPC, OnHand, Added FROM Stock WHERE (ID = SCOPE_IDENTITY())", c)
            da.InsertCommand.Parameters.Add("@UPC", SqlDbType.NVarChar, 0, "UPC")
            da.InsertCommand.Parameters.Add("@OnHand", SqlDbType.Int, 0, "OnHand")
            da.InsertCommand.Parameters.Add("@Added", SqlDbType.DateTime, 0, "Added")
            da.UpdateCommand = New SqlCommand("UPDATE [Stock] SET [OnHand] = @OnHand WHERE (([ID] = @Original_ID) AND ([OnHand] = @Original_OnHand))", c)
            da.UpdateCommand.Parameters.Add("@OnHand", SqlDbType.Int, 0, "OnHand")
            da.UpdateCommand.Parameters.Add(New SqlParameter("@Original_ID", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "ID", DataRowVersion.Original, Nothing))
            da.UpdateCommand.Parameters.Add(New SqlParameter("@Original_OnHand", SqlDbType.Int, 0, ParameterDirection.Input, False, 0, 0, "OnHand", DataRowVersion.Original, Nothing))
            Dim t As New DataTable
            da.Fill(t)
            Assert.Equal(New DateTime(2013, 10, 28, 8, 30, 0), t.Rows(0)("Added"))
            Assert.Equal(GetType(Integer), t.Columns("OnHand").DataType)
            t.Rows(0)("OnHand") = 7
            t.Rows.Add(Nothing, "222", 3, New DateTime(2020, 1, 2))
            Assert.Equal(2, da.Update(t))
            Assert.Equal(2, t.Rows(1)("ID"))

            Dim again As New DataTable
            da.Fill(again)
            Assert.Equal({"111|7", "222|3"}, again.Rows.Cast(Of DataRow).Select(Function(r) r("UPC") & "|" & r("OnHand")).ToArray())
            t.Rows(0)("OnHand") = 9
            Scalar(c, "UPDATE Stock SET OnHand = 8 WHERE ID = 1")
            Assert.Throws(Of DBConcurrencyException)(Sub() da.Update(t))
        End Using
    End Sub

    <Fact>
    Public Sub TranslatesTopIsNullGetDateAndConcatenation()
        Using c = Open()
            Scalar(c, "CREATE TABLE People (ID int IDENTITY(1,1) NOT NULL, FirstName nvarchar(30), LastName nvarchar(30), Visits int)")
            Scalar(c, "INSERT INTO People (FirstName, LastName, Visits) VALUES (N'Ann', 'Lee', 2) INSERT INTO People (FirstName, LastName, Visits) VALUES ('Bo', NULL, 3)")
            Using r = New SqlCommand("SELECT TOP 1 FirstName + ' ' + ISNULL(LastName, '?') AS Label, Visits + 1 AS Next, GETDATE() AS Now, " &
                                     "(SELECT TOP 1 FirstName FROM People ORDER BY ID) AS First FROM People ORDER BY ID DESC", c).ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal("Bo ?", r("Label"))
                Assert.Equal(4, r("Next"))
                Assert.InRange(CDate(r("Now")), DateTime.Now.AddMinutes(-1), DateTime.Now.AddMinutes(1))
                Assert.Equal("Ann", r("First"))
                Assert.False(r.Read())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub RolledBackTransactionLeavesNoRow()
        Using c = Open()
            Scalar(c, "CREATE TABLE Audit (Id int IDENTITY(1,1), Description nvarchar(100))")
            Dim tran = c.BeginTransaction()
            Using cmd As New SqlCommand("INSERT INTO Audit (Description) VALUES (@d)", c, tran)
                cmd.Parameters.AddWithValue("@d", "rolled back")
                Assert.Equal(1, cmd.ExecuteNonQuery())
            End Using
            tran.Rollback()
            Assert.Equal(0, CInt(Scalar(c, "SELECT COUNT(*) FROM Audit")))
        End Using
    End Sub

    <Fact>
    Public Sub ErrorComesBackAsSqlExceptionAndConnectionStaysUsable()
        Using c = Open()
            Dim ex = Assert.Throws(Of SqlException)(Sub() Scalar(c, "SELECT Missing FROM NoSuchTable"))
            Assert.Equal(208, ex.Number)
            Assert.Equal(5, CInt(Scalar(c, "SELECT 2 + 3")))
        End Using
    End Sub

    <Fact>
    Public Sub SqlHelperRunsThroughTheServer()
        Dim cs = _f.ConnectionString
        SqlHelper.ExecuteNonQuery(cs, CommandType.Text, "CREATE TABLE Settings (POSNumber nvarchar(10), ConfigFileXML ntext)")
        Assert.Equal(1, SqlHelper.ExecuteNonQuery(cs, CommandType.Text, "INSERT INTO Settings VALUES(@POSNumber, @ConfigFile)", New SqlParameter("@POSNumber", "1"), New SqlParameter("@ConfigFile", "<x/>")))
        Dim ds = SqlHelper.ExecuteDataset(cs, CommandType.Text, "SELECT ConfigFileXML FROM Settings Where POSNumber =@POSNumber", New SqlParameter("@POSNumber", "1"))
        Assert.Equal("<x/>", ds.Tables(0).Rows(0)(0))
        Using reader = SqlHelper.ExecuteReader(cs, CommandType.Text, "SELECT POSNumber FROM Settings")
            Assert.True(reader.Read())
            Assert.Equal("1", reader(0))
        End Using
        Using c As New SqlConnection(cs)
            Assert.Equal(1, CInt(SqlHelper.ExecuteScalar(c, CommandType.Text, "SELECT COUNT(*) FROM Settings")))
            Assert.Equal(ConnectionState.Closed, c.State)
        End Using
    End Sub

    <Fact>
    Public Sub SqlCeReadsARowBackFromTheSdfFile()
        Using con As New SqlCeConnection("Data Source=" & Path.Combine(_f.Folder, "POS.sdf"))
            con.Open()
            Dim cmd = con.CreateCommand()
            cmd.CommandText = "CREATE TABLE PreModifier (ID integer, [Tax Rate1] nvarchar(10)); INSERT INTO PreModifier VALUES (1, 'State')"
            cmd.ExecuteReader().Close()
            cmd.CommandText = "SELECT [Tax Rate1] FROM PreModifier WHERE ID = @ID"
            cmd.Parameters.AddWithValue("@ID", 1)
            Dim reader = cmd.ExecuteReader()
            Assert.True(reader.Read())
            Assert.Equal("State", reader("Tax Rate1"))
            reader.Close()
            Dim ds As New DataSet
            Dim da As New SqlCeDataAdapter(cmd)
            da.Fill(ds)
            Assert.Equal("State", ds.Tables(0).Rows(0)(0))
        End Using
    End Sub
End Class
