' Handlers for a bank tab on the user control. One handler works out a cash balance over a
' reconciliation window and records it. Two others take an amount from a dialog and record it as a
' deposit or a paid-out entry, then reload the bank grid and adjust the reconciliation for the
' picked day. The rest show or hide the date panels, reload the grid for one day, or go back to
' the main form. Option Strict Off lets Object sums and Format strings be used directly in Double
' arithmetic.
Option Strict Off
Partial Class ucBank
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Balance is previous balance plus bank cash plus loans, less paid out, plus cash less change,
    ''' less cash back. For example, 100 + 50 + 20 − 30 = 140, then 140 + (200 − 15) = 325, then 325
    ''' − 10 = 315.
    ''' </summary>
    Private Sub C1Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button1.Click
        Dim dt As DataTable
        Dim CashFromBank, CashLoanFromOther, CashTakeAway, PreviBalance, TodayCashBalance As Double
        Dim StrBuilder, Strbuilder1 As String
        Dim Cash, Change, CashBack As Object
        TodayCashBalance = 0
        CashTakeAway = 0
        PreviBalance = 0
        CashFromBank = 0
        CashLoanFromOther = 0
        dt = tallebex.dbConnection.SelectBankRecon
        Dim dt1 As Date = Date.Now
        If dt.Rows.Count > 0 Then
            ' When reconciliations exist, the first row returned gives the window start (column 5)
            ' and the carried balance (column 3).
            dt1 = CDate(dt.Rows(0).Item(5))
            PreviBalance = CDbl(dt.Rows(0).Item(3))
        End If
        ' The window runs from the last reconciliation's date, or from now when none exists, to
        ' the picked date and time. The dates are joined as text in the sortable form, which
        ' reads the same whatever the culture.
        StrBuilder = ">='" & dt1.ToString("s") & "' AND Date <='" & (DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay).ToString("s") & "'"
        dt = tallebex.dbConnection.SelectBank(StrBuilder)
        If dt.Rows.Count > 0 Then
            CashFromBank = dt.Compute("Sum(CashFromBank)", "")
            CashLoanFromOther = dt.Compute("Sum(CashLoanFromOther)", "")
            CashTakeAway = dt.Compute("Sum(PaidOutAmount)", "")
            ' Format returns text that is turned back into a Double, so the balance is rounded to
            ' two places at each step.
            TodayCashBalance = Format(CashFromBank + CashLoanFromOther + PreviBalance, "0.00")
            CashTakeAway = Format(CashTakeAway, "0.00")
            TodayCashBalance = Format(TodayCashBalance - CashTakeAway, "0.00")
        End If
        Strbuilder1 = "OrderDate >= '" & dt1.ToString("s") & "' And OrderDate <= '" & (DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay).ToString("s") & "'"

        ' Tender totals use the same window, but on OrderDate.
        dt = tallebex.dbConnection.CloseDayOPOSTender(Strbuilder1)
        Cash = dt.Compute("Sum(Cash)", "")
        Change = dt.Compute("Sum(Change)", "")
        CashBack = dt.Compute("Sum(CashBack)", "")
        ' Sums over no rows come back as DBNull, so they are set to zero before any arithmetic.
        If IsDBNull(Cash) Then Cash = 0
        If IsDBNull(Change) Then Change = 0
        If IsDBNull(CashBack) Then CashBack = 0
        ' When cash is zero, the cash-less-change step is skipped, so the change is not subtracted
        ' on its own.
        If Not IsDBNull(Cash) AndAlso Cash <> 0 Then
            Dim deno As Object
            ' Change handed back is taken off the cash.
            deno = Cash - Change
            TodayCashBalance = Format(TodayCashBalance + deno, "0.00")
        End If
        If Not IsDBNull(CashBack) AndAlso CashBack <> 0 Then
            TodayCashBalance = Format(TodayCashBalance - CashBack, "0.00")
        End If

        txtTodayCashBalance.Text = Format(TodayCashBalance, "#.00")
        ' The new reconciliation is stamped with today's date and covers the window start up to
        ' the end time built from the two pickers' text.
        tallebex.dbConnection.InsertBankRecon(Date.Today, PreviBalance, TodayCashBalance, dt1, CDate(DateTimePicker1.Text & " " & DateTimePicker2.Text))
        updatetotal()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Groupdate.Visible = True
    End Sub

    ''' <summary>
    ''' Records a manual deposit for the customer code in the selected user's first column. It is
    ''' dated on the calendar's selected day at the current time of day.
    ''' </summary>
    Private Sub C1Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button3.Click
        Dim CustCode As String
        Dim Price As Double = 0
        CustCode = CmboUser.Columns.Item(0).Text
        Dim frm As New frmManualPrice
        frm.Text = "Enter Amount"
        frm.ShowDialog()
        ' Cancel leaves before anything is written.
        If frm.DialogResult = DialogResult.Cancel Then
            frm.Dispose()
            frm = Nothing
            Exit Sub
        End If
        ' The text is converted implicitly, so a non-numeric entry throws here.
        Price = frm.txtAmount.Text

        frm.Dispose()
        frm = Nothing

        Dim dt As Date = MonthCalendar1.SelectionStart
        tallebex.dbConnection.InsertBankTransaction(CDate(dt.Date & " " & TimeOfDay), Price, 0, 0, "", 0, CustCode, 0, "")
        ' The grid reloads with entries from the start of yesterday until now.
        BankTableAdapter.FillBy(POSDataSet.Bank, CDate(Date.Today.AddDays(-1) & " 00:00:00AM"), Now)
        Groupdate.Visible = False
        Dim dt1 As Date = MonthCalendar1.SelectionStart
        Dim dt1st As Date = dt1.Date
        ' The same amount is also applied to the reconciliation for the selected day. That date is
        ' passed as sortable text.
        tallebex.dbConnection.UpdateBankRecon(dt1st.ToString("s"), Price)
        updatetotal()
    End Sub

    Private Sub C1Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button2.Click
        Groupdate.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupDatePaidOut.Visible = True
    End Sub

    ''' <summary>
    ''' Works like the deposit handler, but the amount goes in the paid-out position together with
    ''' the trimmed comment. The grid is then reloaded through FillBy2.
    ''' </summary>
    Private Sub C1Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button4.Click
        Dim CustCode, comment As String
        Dim Price As Double = 0
        CustCode = CmboUser.Columns.Item(0).Text
        Dim frm As New frmManualPrice
        frm.Text = "Enter Amount"
        frm.Comment = True
        frm.ShowDialog()
        If frm.DialogResult = DialogResult.Cancel Then
            frm.Dispose()
            frm = Nothing
            Exit Sub
        End If
        Price = frm.txtAmount.Text
        comment = frm.txtComment.Text.Trim
        frm.Dispose()
        frm = Nothing

        Dim dt As Date = MonthCalendar2.SelectionStart
        tallebex.dbConnection.InsertBankTransaction(CDate(dt.Date & " " & TimeOfDay), 0, 0, 0, "", 0, "", Price, comment)
        BankTableAdapter.FillBy2(POSDataSet.Bank, CDate(Date.Today.AddDays(-1) & " 00:00:00AM"), Now)
        GroupDatePaidOut.Visible = False
        Dim dt1 As Date = MonthCalendar2.SelectionStart
        Dim dt1st As Date = dt1.Date
        ' The amount is applied to the selected day's reconciliation through the takeaway update.
        tallebex.dbConnection.UpdateBankReconTakeaway(dt1st.ToString("s"), Price)
        updatetotal()
    End Sub

    Private Sub C1Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1Button5.Click
        GroupDatePaidOut.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads whichever tab is showing for the whole day set in DateTimeMain. When neither tab is
    ''' visible, nothing is loaded.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If TabPageBank.Visible Then
            BankTableAdapter.FillBy(POSDataSet.Bank, CDate(DateTimeMain.Text & " 00:00:00AM"), CDate(DateTimeMain.Text & " 11:59:59PM"))
        ElseIf TabPagePaidOut.Visible Then
            BankTableAdapter.FillBy2(POSDataSet.Bank, CDate(DateTimeMain.Text & " 00:00:00AM"), CDate(DateTimeMain.Text & " 11:59:59PM"))
        End If
    End Sub

    ''' <summary>
    ''' Clicking the embedded control hands control back to the main form.
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

End Class
