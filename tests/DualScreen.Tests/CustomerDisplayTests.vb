Imports System.Data.SqlClient
Imports System.IO
Imports Xunit

''' <summary>The customer display driven through Class1 the way CalneLix drives it.</summary>
Public Class CustomerDisplayTests
    Implements IDisposable
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "dualscreen-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As SqlServer.Server

    Public Sub New()
        ' Walks up parent folders from the test assembly's folder until it reaches the one holding
        ' the solution file, then passes the database scripts under it to the server.
        Dim root = Path.GetDirectoryName(GetType(CustomerDisplayTests).Assembly.Location)
        Do Until File.Exists(Path.Combine(root, "CalneLix.sln"))
            root = Path.GetDirectoryName(root)
        Loop
        server = New SqlServer.Server(0, folder, Path.Combine(root, "CalneLix", "src", "Database"))
        ' Points DualScreen at the test server before any display opens.
        DualScreen.Class1.SaveConnection("Data Source=127.0.0.1," & server.Port & ";Initial Catalog=POS;User ID=sa;Password=sa")
    End Sub

    Private Shared Function Display() As DualScreen.frmDualScreen
        ' Single fails the test if no display is open or more than one is.
        Return Application.OpenForms.OfType(Of DualScreen.frmDualScreen)().Single()
    End Function

    <Fact>
    Public Sub DisplayOpensWithTheStoreAndShowsTenderedAndChangeUntilReset()
        DualScreen.Class1.DualScreenOpen("Welcome", "1", False, False, False, "93304", 0, False)
        Try
            Dim frm = Display()
            Assert.Equal("Welcome", frm.txtMessage.Text)
            Assert.Equal(1, frm.DataSet1.LocationInfo.Rows.Count)
            DualScreen.Class1.Open()
            DualScreen.Class1.changescreen("$10.00", "$2.50")
            ' Amounts are shown with a space after the dollar sign, so "$10.00" becomes "$ 10.00".
            Assert.Equal("$ 10.00", frm.txtTendered.Text)
            Assert.Equal("$ 2.50", frm.txtChange.Text)
            DualScreen.Class1.resetaftertender()
            Assert.Equal("$0.00", frm.txtChange.Text)
        Finally
            ' In Finally so the display closes even when an assert fails.
            DualScreen.Class1.exitall()
        End Try
        Assert.Empty(Application.OpenForms.OfType(Of DualScreen.frmDualScreen)())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pools are cleared before the server stops, so no open connection holds its files when
        ' the folder is deleted.
        SqlConnection.ClearAllPools()
        server.Stop()
        Directory.Delete(folder, True)
    End Sub
End Class
