Imports System.Windows.Forms
Imports Xunit

<Collection("Database")>
Public Class StoreJobs2Tests
    Implements IDisposable
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Scalar("DELETE FROM DailyDeal WHERE VoucherID LIKE 'DD9%'")
    End Sub

    <Fact>
    Public Sub ADailyDealVoucherIsRedeemedOncePerNameADay()
        db.Scalar("INSERT INTO DailyDeal (VoucherID, Name, Sold, Expired, Mon, Tues, Wed, Thru, Fri, Sat, Sun, VoucherAmount) VALUES ('DD91', 'Deal Tester', 0, 0, 1, 1, 1, 1, 1, 1, 1, 20)")
        ' Opened as the tender screen opens it for a check tender.
        Using dd As New frmDailyDeal
            dd.invoiceid = "9171"
            dd.Amount = 15
            dd.Show()
            dd.C1TrueDBGrid4.Row = 0
            dd.cmdSelect.PerformClick()
            Assert.True(dd.accepted)
        End Using
        Assert.Equal(1, CInt(db.Scalar("SELECT COUNT(*) FROM DailyDeal WHERE VoucherID = 'DD91' AND Sold = 1 AND InvoiceID = '9171'")))
        ' A second voucher of the same name is refused the same day and stays unsold.
        db.Scalar("INSERT INTO DailyDeal (VoucherID, Name, Sold, Expired, Mon, Tues, Wed, Thru, Fri, Sat, Sun, VoucherAmount) VALUES ('DD92', 'Deal Tester', 0, 0, 1, 1, 1, 1, 1, 1, 1, 20)")
        Using dd As New frmDailyDeal, closer As New DialogCloser()
            dd.invoiceid = "9172"
            dd.Amount = 15
            dd.Show()
            dd.C1TrueDBGrid4.Row = 0
            dd.cmdSelect.PerformClick()
            Assert.Contains(closer.Shown, Function(m) m.Contains("Voucher has been used today"))
            Assert.False(dd.accepted)
        End Using
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM DailyDeal WHERE VoucherID = 'DD92' AND Sold = 1")))
    End Sub
End Class
