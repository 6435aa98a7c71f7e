Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' xUnit runs the classes of one collection one after another, and the Database given to the
''' constructor is that collection's shared fixture.
''' </summary>
<Collection("Database")>
Public Class BackOfficeTests
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
        ' xUnit builds a new instance for each test, so every test here starts with the last user
        ' set to ID 1 with password 1234.
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
    End Sub

    <Fact>
    Public Sub AChangedPriceIsSavedWithItsHistory()
        ' The item is seeded at 1.50, so the 1.99 typed below is a real change that the history
        ' table must record.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, OnHand) VALUES ('880002', 'Test Rice', 1.50, 0.90, 5)")
        Using host As New Form, uc As New CalneLix.ucChangePrice
            host.Controls.Add(uc)
            host.Show()
            uc.txtUPC.Text = "880002"
            ' The UPC box's KeyDown handler is driven with Enter to look the item up, and the
            ' description check confirms that the seeded row was found before any price is typed.
            Key(uc, "txtUPC_KeyDown", uc.txtUPC, Keys.Enter)
            Assert.Equal("Test Rice", uc.lblItemDescription.Text)
            ' The keys D1, D9, D9 type 199, and the assertion below expects 1.99 from them, so the
            ' new-price entry is read in cents; Enter then saves it.
            For Each k In {Keys.D1, Keys.D9, Keys.D9, Keys.Enter}
                Key(uc, "txtNewPrice_KeyDown", uc.txtNewPrice, k)
            Next
        End Using
        ' This is read after the Using block has disposed the control and its host, so only what
        ' reached the database counts.
        Assert.Equal(1.99D, CDec(db.Scalar("SELECT Price FROM Inventory WHERE UPCCode = '880002'")))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM PriceChangeHistory WHERE UPCCode = '880002'")))
    End Sub

    ''' <summary>
    ''' A user's delete asked twice in one run: each question shows its text on a new band, and the button
    ''' clicked there is the answer the screen gets (No keeps the user, Yes terminates it).
    ''' </summary>
    <Fact>
    Public Sub EachDeleteQuestionTakesTheButtonClickedOnItsBand()
        ' SCOPE_IDENTITY in the same batch gives the new user's IDNumber, and Terminated starts at
        ' 0 so that each pass below can tell whether its answer set it.
        Dim id = CInt(db.Scalar("INSERT INTO Users (Name, Password, Level, Terminated, Locked, AttemptLogin) VALUES ('Asked', 'x', '3', 0, 0, 0); SELECT SCOPE_IDENTITY()"))
        Using host As New Form, uc As New CalneLix.ucUsers With {.mainform = New CalneLix.MainScreen}
            host.Controls.Add(uc)
            host.Show()
            uc.Shown()
            ' No comes first: it leaves Terminated at 0, and then Yes sets it; in the other order
            ' the No pass would read the 1 left by Yes.
            For Each clicked In {"cmdNo", "cmdyes"}
                Dim asked As String = Nothing
                ' Each pass gets its own ten-second limit for its band to appear.
                Dim giveUp = Date.Now.AddSeconds(10)
                ' The handler is set up before the delete click, because the question opens during
                ' that click; it returns False while no band has shown and the limit has not
                ' passed.
                Answer(Of CalneLix.frmError)(Function(f)
                                                 ' Matching the band's mainform to this frmError ties
                                                 ' the band to the current question, so a band left
                                                 ' over from the first pass is not taken for the
                                                 ' second.
                                                 Dim band = Application.OpenForms.OfType(Of CalneLix.frmError2)().FirstOrDefault(Function(b) b.Visible AndAlso b.mainform Is f)
                                                 If band Is Nothing Then
                                                     ' A band that never shows fails the test instead of leaving it waiting.
                                                     If Date.Now < giveUp Then Return False
                                                     f.Close()
                                                     Return True
                                                 End If
                                                 asked = band.lblMessage.Text
                                                 ' Find with True also searches nested containers,
                                                 ' and the first control found under the name is
                                                 ' clicked.
                                                 CType(band.Controls.Find(clicked, True)(0), Button).PerformClick()
                                                 Return True
                                             End Function)
                ' The seeded user is made current by its IDNumber before each delete, so NavDel
                ' acts on that row and not on whichever row happened to be selected.
                uc.UsersBindingSource.Position = uc.UsersBindingSource.Find("IDNumber", id)
                Click(uc.MetroNavigation1, "NavDel")
                Assert.Equal("Are you sure you want to delete record", asked)
                ' Terminated reads true only on the Yes pass; the No pass must leave the user
                ' untouched.
                Assert.Equal(clicked = "cmdyes", CBool(db.Scalar("SELECT Terminated FROM Users WHERE IDNumber = @id", New SqlParameter("@id", id))))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ACustomerAddedThroughTheCustomerScreenIsSaved()
        Using frm As New CalneLix.frmCustomerInput
            frm.AddNew = True
            frm.Show()
            ' DoEvents lets the shown form process its pending messages before its boxes are
            ' filled.
            Application.DoEvents()
            Enter(frm.txtCustomerNumber, "C-880")
            Enter(frm.txtCompanyName, "Test Bakery")
            Click(frm.MetroNavigation1, "NavUpdate")
        End Using
        ' The check is made after the form is disposed, from the database alone.
        Assert.Equal("Test Bakery", db.Scalar("SELECT CompanyName FROM Customers WHERE CustomerNumber = 'C-880'"))
    End Sub

    <Fact>
    Public Sub APurchaseOrderReceivedAddsItsQuantityToStockAtTheOrderedCost()
        db.Scalar("INSERT INTO Vendors (Name) VALUES ('Test Mill')")
        ' The item starts with 4 on hand at a cost of 1.20, so receiving the 10 ordered must give
        ' 14 at that cost.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, Price, Cost, OnHand, Taxed) VALUES ('880003', 'Test Flour', 3.00, 1.20, 4, 0)")
        Using host As New Form, uc As New CalneLix.ucPurchaseOrder With {.mainform = New CalneLix.MainScreen}
            host.Controls.Add(uc)
            host.Show()
            uc.Shown()
            ' The vendor screen's handler waits until its worker is idle and its grid has rows,
            ' then selects the Test Mill row by name; it is set up before the clicks that follow.
            Answer(Of CalneLix.frmVendorSelect)(Function(f)
                                                    If f.BackgroundWorker1.IsBusy OrElse f.C1TrueDBGrid1.RowCount = 0 Then Return False
                                                    ' First throws when no row is named Test Mill, which
                                                    ' fails the test at once.
                                                    f.C1TrueDBGrid1.Row = Enumerable.Range(0, f.C1TrueDBGrid1.RowCount).First(Function(i) f.C1TrueDBGrid1(i, "Name").ToString = "Test Mill")
                                                    f.cmdSelect.PerformClick()
                                                    Return True
                                                End Function)
            uc.cmdNew.PerformClick()
            uc.txtItemNumber.Text = "880003"
            Key(uc, "txtItemNumber_KeyDown", uc.txtItemNumber, Keys.Enter)
            uc.txtQty.Text = "10"
            uc.cmdAddItem_Click(uc, EventArgs.Empty)
            uc.cmdSave.PerformClick()
            ' rbtnReturnToSearch_Click is not public, so it is invoked through reflection with the
            ' control as sender.
            uc.GetType().GetMethod("rbtnReturnToSearch_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(uc, {uc, EventArgs.Empty})
            ' The item's cost changes after ordering; receiving brings back the ordered cost.
            db.Scalar("UPDATE Inventory SET Cost = 1.50 WHERE UPCCode = '880003'")
            ' The order just saved is picked in the grid by comparing each row's InvoiceId, as
            ' text, with uc.OrderID.
            uc.C1TrueDBGrid1.Row = Enumerable.Range(0, uc.C1TrueDBGrid1.RowCount).First(Function(i) uc.C1TrueDBGrid1(i, "InvoiceId").ToString = uc.OrderID)
            Answer(Of CalneLix.frmError2)(Function(f)
                                              f.cmdyes.PerformClick()
                                              Return True
                                          End Function)
            ' The receiving screen arrives as a plain Form hosting a ucReceiving; the handler
            ' waits until that control's worker is idle and its grid has at least two rows, then
            ' receives and closes the host.
            Answer(Of Form)(Function(f)
                                Dim r = f.Controls.OfType(Of CalneLix.ucReceiving)().FirstOrDefault()
                                If r Is Nothing OrElse r.BackgroundWorker1.IsBusy OrElse r.C1FlexGrid2.Rows.Count < 2 Then Return False
                                r.cmdReceive.PerformClick()
                                f.Close()
                                Return True
                            End Function)
            ' All three handlers are in place before this click, since the band and the receiving
            ' screen open from it.
            uc.cmdReceiveOrder.PerformClick()
        End Using
        ' The 4 on hand plus the 10 ordered gives 14.
        Assert.Equal(14.0, CDbl(db.Scalar("SELECT OnHand FROM Inventory WHERE UPCCode = '880003'")))
        ' The cost must be 1.2, the ordered cost, and not the 1.50 set after ordering.
        Assert.Equal(1.2D, CDec(db.Scalar("SELECT Cost FROM Inventory WHERE UPCCode = '880003'")))
        Assert.True(CBool(db.Scalar("SELECT Received FROM PurchaseOrder WHERE VendorID = (SELECT VendorID FROM Vendors WHERE Name = 'Test Mill')")))
        ' Exactly one Receiving row with RecordStatus 1 must exist for the vendor, so the order
        ' was received only once.
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM Receiving WHERE VendorName = 'Test Mill' AND RecordStatus = 1")))
    End Sub
End Class
