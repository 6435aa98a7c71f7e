Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' A sale rung up on the classic register and tendered by card through Mercury: the card is swiped
''' into the card screen the tender screen opens, and the processor stand-in approves the amount asked.
''' </summary>
<Collection("Database")>
Public Class CardSaleTests
    Implements IDisposable
    Private ReadOnly db As Database
    Private ReadOnly saved As New Dictionary(Of String, Object)
    Private ReadOnly openBefore As New List(Of Form)
    Private Const Swipe As String = "%B4111111111111111^TESTER/PAT^2512101000000000?;4111111111111111=25121010000000000000?"

    Public Sub New(db As Database)
        Me.db = db
        openBefore.AddRange(Application.OpenForms.Cast(Of Form)())
        For Each name In {"RegisterSetupClassicMode", "RegisterSetup_ClassicV2", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword", "RegisterSetupUseMercuryPay", "TenderSetting_Credit_UseTender"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        CalneLix.My.MySettings.Default.RegisterSetupClassicMode = True
        CalneLix.My.MySettings.Default.RegisterSetup_ClassicV2 = True
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserID = "1"
        CalneLix.My.MySettings.Default.RegisterSetup_LastUserPassword = "1234"
        CalneLix.My.MySettings.Default.RegisterSetupUseMercuryPay = True
        CalneLix.My.MySettings.Default.TenderSetting_Credit_UseTender = True
        db.Scalar("DELETE FROM MercuryConfig")
        db.Scalar("INSERT INTO MercuryConfig (Server1, MerchantID) VALUES ('127.0.0.1', '494901')")
        DSICLIENTXLib.DSICLientX.DeclineWith = ""
        db.Scalar("IF NOT EXISTS (SELECT * FROM Department WHERE Name = 'Grocery') INSERT INTO Department (Name, AgeVerify) VALUES ('Grocery', 0)")
        db.Scalar("IF NOT EXISTS (SELECT * FROM Inventory WHERE UPCCode = '41') INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Cost, Taxed, ManualPrice, UseMixandMatch, FoodStamp, Scale) VALUES ('41', 'Batteries', 'Grocery', 12.5, 6, 0, 0, 0, 0, 0)")
    End Sub

    ''' <summary>Disposes the forms a test left open, removes its card rows and puts the settings back.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm In Application.OpenForms.Cast(Of Form)().Except(openBefore).Reverse().ToList()
            frm.Dispose()
        Next
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
        db.Scalar("DELETE FROM CreditCard WHERE CardNumber = 'XXXXXXXX1111'")
        db.Scalar("DELETE FROM MercuryConfig")
    End Sub

    ''' <summary>Swipes the test card into the card screen, key by key, as the reader types it.</summary>
    Private Shared Sub SwipeCard(ByVal frm As frmCreditCardMercury)
        Dim press As Reflection.MethodInfo = GetType(frmCreditCardMercury).GetMethod("frmCreditCardMercury_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In Swipe & vbCr
            press.Invoke(frm, New Object() {frm, New KeyPressEventArgs(c)})
        Next
    End Sub

    <Fact>
    Public Sub ACreditSaleOnTheRegisterIsApprovedSavedAndShownInTheBatch()
        Dim f As New frmInvoiceClassic
        f.Show()
        Application.DoEvents()
        f.btn4.PerformClick()
        f.btn1.PerformClick()
        f.cmdTouch.PerformClick()
        Dim invoice As Integer = f.invoice_id
        Dim swiped As Boolean = False
        Using dialogs As New DialogCloser()
            dialogs.OnOpen(Of frmTender)(Function(t)
                                             If t.txtChange.Visible Then
                                                 t.cmdOK.PerformClick()
                                                 Return True
                                             End If
                                             If Not swiped Then
                                                 swiped = True
                                                 ' Clicked once the closer's tick returns, so it answers the card screen too.
                                                 t.BeginInvoke(New MethodInvoker(AddressOf t.cmdCreditCard.PerformClick))
                                             End If
                                             Return False
                                         End Function)
            dialogs.OnOpen(Of frmCreditCardMercury)(Function(m)
                                                        SwipeCard(m)
                                                        Return True
                                                    End Function)
            f.cmdTender.PerformClick()
        End Using
        f.Close()
        Dim id As New SqlParameter("@ID", invoice)
        Assert.Equal(12.5D, CDec(db.Scalar("SELECT CreditCard FROM Invoices WHERE InvoiceID = @ID AND OnHold = 0", id)))
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM InvoiceDetails WHERE OrderID = @ID AND ProductID = '41'", New SqlParameter("@ID", invoice))))
        Assert.Equal(12.5, CDbl(db.Scalar("SELECT PurchaseAmount FROM CreditCard WHERE InvoiceID = @ID AND CardType = 'VISA'", New SqlParameter("@ID", invoice.ToString))))
        Dim batch As New ucCreditCardBatch With {.mainform = New MainScreen()}
        Using host As New Form
            host.Controls.Add(batch)
            host.Show()
            batch.Shown()
            batch.cmborangedates.Text = "Today"
            GetType(C1.Win.C1Ribbon.RibbonItem).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(batch.cmdcreditSearch, {EventArgs.Empty})
            Assert.Contains(batch.POSDataSet.CreditCard.Rows.Cast(Of DataRow)(), Function(r) r("InvoiceID").ToString = invoice.ToString)
        End Using
    End Sub
End Class
