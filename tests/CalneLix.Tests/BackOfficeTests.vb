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
End Class
