Imports System.Windows.Forms
Imports Xunit

<Collection("Database")>
Public Class PaymentsServiceTests
    Private ReadOnly db As Database
    Private Const Swipe As String = "%B4111111111111111^TESTER/PAT^2512101000000000?;4111111111111111=25121010000000000000?"

    Public Sub New(db As Database)
        Me.db = db
        db.Scalar("DELETE FROM MercuryConfig")
        db.Scalar("INSERT INTO MercuryConfig (Server1, MerchantID) VALUES ('127.0.0.1', '494901')")
        DSICLIENTXLib.DSICLientX.DeclineWith = ""
    End Sub

    ' Opens the card screen as the tender screen does and swipes the card into it, key by key.
    Private Function SwipeSale(ByVal ticket As String, ByVal amount As String) As frmCreditCardMercury
        Dim frm As New frmCreditCardMercury
        frm.txtTicket.Text = ticket
        frm.txtAmount.Text = amount
        frm.Show()
        Dim press As Reflection.MethodInfo = GetType(frmCreditCardMercury).GetMethod("frmCreditCardMercury_KeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In Swipe & vbCr
            press.Invoke(frm, New Object() {frm, New KeyPressEventArgs(c)})
        Next
        Return frm
    End Function

    <Fact>
    Public Sub ACreditSaleIsApprovedForItsAmountAndItsTransactionSaved()
        Dim frm As frmCreditCardMercury = SwipeSale("9101", "25.40")
        Assert.True(frm.Captured)
        Assert.Equal("Captured", frm.AuthorizationNum)
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM CreditCard WHERE InvoiceID = '9101' AND CardNumber = 'XXXXXXXX1111' AND CardType = 'VISA' AND MemberName = 'PAT TESTER'")))
        Assert.Equal(25.4, CDbl(db.Scalar("SELECT PurchaseAmount FROM CreditCard WHERE InvoiceID = '9101'")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ADeclinedCardLeavesTheSaleOpenAndSavesNothing()
        DSICLIENTXLib.DSICLientX.DeclineWith = "DECLINE"
        Dim frm As frmCreditCardMercury = SwipeSale("9102", "12.00")
        Assert.False(frm.Captured)
        Assert.Contains("Declined: DECLINE", frm.Status.Text)
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM CreditCard WHERE InvoiceID = '9102'")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub WithNoPaymentServersSetTheCardIsNotCharged()
        db.Scalar("DELETE FROM MercuryConfig")
        db.Scalar("INSERT INTO MercuryConfig (MerchantID) VALUES ('494901')")
        Using New DialogCloser()
            Dim frm As frmCreditCardMercury = SwipeSale("9103", "5.00")
            Assert.False(frm.Captured)
            frm.Dispose()
        End Using
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM CreditCard WHERE InvoiceID = '9103'")))
    End Sub
End Class

' Closes the program's message dialogs (frmError) as they open, answering Yes.
Public Class DialogCloser
    Implements IDisposable
    Private ReadOnly timer As New Timer With {.Interval = 50}
    Public Shown As New List(Of String)

    Public Sub New()
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If TypeOf f Is frmError Then
                                           Shown.Add(CType(f, frmError).message)
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
