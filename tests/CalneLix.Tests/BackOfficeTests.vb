Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Xunit

<Collection("Database")>
Public Class BackOfficeTests
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
    End Sub

    ''' <summary>Types into a field and leaves it, so its binding takes the value.</summary>
    Private Shared Sub Enter(box As Control, text As String)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Shared Sub Click(nav As Control, name As String)
        CType(nav.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub AnItemAddedThroughTheItemScreenIsSavedToInventory()
        Using frm As New CalneLix.frmInventoryInput
            frm.AddItem = True
            frm.Show()
            Enter(frm.txtUPCCode, "880001")
            Enter(frm.txtItemDescription, "Test Soap")
            Enter(frm.numPrice, "2.49")
            Enter(frm.cmboDepartment, "1")
            Click(frm.MetroNavigation1, "NavUpdate")
        End Using
        Assert.Equal("Test Soap", db.Scalar("SELECT ItemDescription FROM Inventory WHERE UPCCode = '880001'"))
        Assert.Equal(2.49D, CDec(db.Scalar("SELECT Price FROM Inventory WHERE UPCCode = '880001'")))
    End Sub
    Private Shared Sub Key(target As Object, handler As String, box As Control, k As Keys)
        target.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {box, New KeyEventArgs(k)})
    End Sub

    <Fact>
    Public Sub AChangedPriceIsSavedWithItsHistory()
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, OnHand) VALUES ('880002', 'Test Rice', 1.50, 0.90, 5)")
        Using host As New Form, uc As New CalneLix.ucChangePrice
            host.Controls.Add(uc)
            host.Show()
            uc.txtUPC.Text = "880002"
            Key(uc, "txtUPC_KeyDown", uc.txtUPC, Keys.Enter)
            Assert.Equal("Test Rice", uc.lblItemDescription.Text)
            For Each k In {Keys.D1, Keys.D9, Keys.D9, Keys.Enter}
                Key(uc, "txtNewPrice_KeyDown", uc.txtNewPrice, k)
            Next
        End Using
        Assert.Equal(1.99D, CDec(db.Scalar("SELECT Price FROM Inventory WHERE UPCCode = '880002'")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM PriceChangeHistory WHERE UPCCode = '880002'")))
    End Sub
End Class
