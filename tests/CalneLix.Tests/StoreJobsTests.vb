Imports System.Windows.Forms
Imports Xunit

<Collection("Database")>
Public Class StoreJobsTests
    Implements IDisposable
    ''' <summary>
    ''' The shared fixture; Dispose uses it to remove the layaway rows that one of the tests
    ''' inserts.
    ''' </summary>
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after every test; the details are deleted before the layaway, then the
    ''' item, so the fixed 9141 rows can be inserted again on the next run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        db.Scalar("DELETE FROM LayawayDetails WHERE OrderID = 9141")
        db.Scalar("DELETE FROM Layaway WHERE InvoiceID = 9141")
        db.Scalar("DELETE FROM Inventory WHERE UPCCode = 'LW9141'")
    End Sub

    <Fact>
    Public Sub AgeIsVerifiedByDateOfBirthAndByAScannedLicence()
        Using closer As New DialogCloser()
        ' Typed at the register's prompt, as the register opens it for a 21+ item.
        Dim va As New frmVerifyage
        va.AgeToVerify = 21
        va.Show()
        ' A birth date 30 years and 10 days ago, typed as MMddyyyy, gives an age of exactly 30
        ' with no message.
        va.txtDate.Text = Today.AddYears(-30).AddDays(-10).ToString("MMddyyyy")
        va.cmdVerify.PerformClick()
        Assert.Equal("", String.Join(";", closer.Shown))
        Assert.True(va.AgeVerified)
        Assert.Equal("30", va.CustomerAge)
        va.Dispose()
        ' Read from a licence swiped into the scan screen: born in 1987.
        va = AgeFromSwipe(closer, "%CATESTER^PAT?;6360100462172082009=210119870908?")
        ' The age depends on today's date, so only a lower bound is checked.
        Assert.True(CInt(va.CustomerAge) >= 38)
        va.Dispose()
        End Using
    End Sub

    ''' <summary>Verifies an age of 21 from the licence swiped into the scan screen, with no message shown.</summary>
    Private Shared Function AgeFromSwipe(closer As DialogCloser, stripe As String) As frmVerifyage
        Dim va As New frmVerifyage
        va.AgeToVerify = 21
        va.Show()
        ' When the scan screen opens, the stripe is typed and its private tick is invoked at once,
        ' without waiting for the timer.
        closer.OnOpen(Of frmScanIDAge)(Function(f)
                                           f.txtID.Text = stripe
                                           GetType(frmScanIDAge).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {f, EventArgs.Empty})
                                           Return False
                                       End Function)
        va.cmdScanID.PerformClick()
        ' No message may be shown for a licence that passes.
        Assert.Equal("", String.Join(";", closer.Shown))
        Assert.True(va.AgeVerified)
        Return va
    End Function

    <Fact>
    Public Sub ACustomerTwoMonthsShortOfTheAgeIsRecordedAtTheYearsCompleted()
        Using closer As New DialogCloser()
            Dim va As New frmVerifyage
            va.AgeToVerify = 21
            va.Show()
            ' Two months short of 21 years is 20 completed years, so 21 is refused with "Under Age
            ' 20".
            va.txtDate.Text = Today.AddYears(-21).AddMonths(2).ToString("MMddyyyy")
            va.cmdVerify.PerformClick()
            Assert.False(va.AgeVerified)
            Assert.Equal("20", va.CustomerAge)
            Assert.Equal("Under Age 20", String.Join(";", closer.Shown))
            va.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ALicenceSwipedAgainAfterAShortSwipeIsReadFromTheNewSwipe()
        Using closer As New DialogCloser()
            Dim va As New frmVerifyage
            va.AgeToVerify = 21
            va.Show()
            ' The tick method is looked up once so the queued action can run it twice.
            Dim tick As Reflection.MethodInfo = GetType(frmScanIDAge).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim swiped As Boolean = False
            ' A swipe cut short is refused; the card is swiped again, born in 1987.
            closer.OnOpen(Of frmScanIDAge)(Function(f)
                                               ' swiped makes the handler act only on the first
                                               ' time the scan screen opens.
                                               If Not swiped Then
                                                   swiped = True
                                                   ' BeginInvoke holds the swipes back until the scan
                                                   ' screen's loop runs them, as keystrokes would come
                                                   ' while it is open.
                                                   f.BeginInvoke(New Action(Sub()
                                                                                f.txtID.AppendText("%CATESTER^PAT?;6360100462172082009=2101")
                                                                                tick.Invoke(f, New Object() {f, EventArgs.Empty})
                                                                                ' The full swipe is appended after the cut-off text,
                                                                                ' so the box holds both; the second tick must read
                                                                                ' its birth date from the new swipe.
                                                                                f.txtID.AppendText("%CATESTER^PAT?;6360100462172082009=210119870908?")
                                                                                tick.Invoke(f, New Object() {f, EventArgs.Empty})
                                                                            End Sub))
                                               End If
                                               Return False
                                           End Function)
            va.cmdScanID.PerformClick()
            ' Exactly one message is shown: the refusal of the short swipe.
            Assert.Equal(1, closer.Shown.Count)
            Assert.True(va.AgeVerified)
            Assert.True(CInt(va.CustomerAge) >= 38)
            va.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ASwipedLicenceIsReadByItsBirthDateNotItsExpiryMonth()
        Using closer As New DialogCloser()
            ' Born 31 January 1987; the licence expires in February 2028.
            Dim va = AgeFromSwipe(closer, "%CATESTER^PAT?;6360100462172082009=280219870131?")
            ' Only a lower bound, since the age moves with today's date.
            Assert.True(CInt(va.CustomerAge) >= 39)
            va.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub ALayawayAuditRemovesAnItemLowersTheBalanceAndReturnsTheStock()
        ' OnHand starts at 3; removing the line of 2 must bring it back to 5.
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, OnHand) VALUES ('LW9141', 'Layaway item', 3)")
        db.Scalar("INSERT INTO Layaway (InvoiceID, OrderTotal, RemainingAmount, Paid) VALUES (9141, 60, 50, 0)")
        ' Removing this line must lower the remaining 50 to 39.6, a drop of 10.4: the 10 of 2 x 5,
        ' plus 0.4 with TaxRate1.
        db.Scalar("INSERT INTO LayawayDetails (OrderID, ProductID, Qty, UnitPrice, TaxRate1, TaxRate2, TaxRate3, TaxRate4) VALUES (9141, 'LW9141', 2, 5, 0.4, 0, 0, 0)")
        Dim main As New frmLayawayMain
        main.Show()
        Using closer As New DialogCloser()
            ' While the audit is open, the handler loads the layaway by double-clicking its grid,
            ' deletes the detail line with the Delete key, then saves with update.
            closer.OnOpen(Of frmLayawayAudit)(Function(f)
                                                  Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                                                  GetType(frmLayawayAudit).GetMethod("C1TrueDBGrid1_DoubleClick", flags).Invoke(f, New Object() {f, EventArgs.Empty})
                                                  GetType(frmLayawayAudit).GetMethod("C1FlexGrid3_KeyDown", flags).Invoke(f, New Object() {f, New KeyEventArgs(Keys.Delete)})
                                                  f.cmdupdate.PerformClick()
                                                  Return True
                                              End Function)
            ' The view button opens the audit for the layaway; the handler above drives it while
            ' it is open.
            main.cmdView.PerformClick()
        End Using
        main.Dispose()
        ' Compared to 2 decimal places, as the balance is a double read back from the database.
        Assert.Equal(39.6, CDbl(db.Scalar("SELECT RemainingAmount FROM Layaway WHERE InvoiceID = 9141")), 2)
        Assert.Equal(5.0, CDbl(db.Scalar("SELECT OnHand FROM Inventory WHERE UPCCode = 'LW9141'")))
    End Sub
End Class
