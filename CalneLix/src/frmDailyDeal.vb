Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports MetroFramework
Public Class frmDailyDeal
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Amount must be set before Select is clicked. It is compared with the selected row's
    ''' VoucherAmount, and the voucher is refused only when Amount is strictly greater. For example,
    ''' 50 against 40 is refused, while 40 against 40 goes on to the day check.
    ''' </summary>
    Public Amount As Double = 0
    ''' <summary>
    ''' invoiceid is passed unchanged to UpdateDailyDeal when a voucher is accepted, so it should be
    ''' assigned before the form is used.
    ''' </summary>
    Public invoiceid As String
    ''' <summary>
    ''' accepted starts False and is set True only after UpdateDailyDeal returns. Every rejecting
    ''' path resets it to False.
    ''' </summary>
    Public accepted As Boolean = False
  
    Private Sub frmDailyDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each table adapter fills the table shown on one of the three tabs.
        Me.DailyDealTableAdapter.Fill(Me.POSDataSet.DailyDeal)
        Me.DailyDealAlreadySoldTableAdapter.Fill(Me.POSDataSet.DailyDealAlreadySold)
        Me.DailyDealExpTableAdapter.Fill(Me.POSDataSet.DailyDealExp)
        MetroTabControl1.SelectedIndex = 0
    End Sub

    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelect.Click
        ' Every value comes from the current row of the Daily Deals grid (unsold vouchers).
        Dim Tub As String = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "VoucherID")
        Dim nme As String
        Dim monday, tuesday, wednesday, thursday, friday, saturday, sunday As Boolean
        nme = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Name")
        ' Comparing the grid cell with a Double relies on late-bound conversion of the cell value.
        If Amount > C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "VoucherAmount") Then
            accepted = False
            dialogs.ShowError("Voucher amount is greater than approved amount", "Limit Reached")
            Exit Sub
        Else
            'Check Deal days
            monday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Mon")
            tuesday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Tues")
            wednesday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Wed")
            thursday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Thru")
            friday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Fri")
            saturday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Sat")
            sunday = C1TrueDBGrid4(C1TrueDBGrid4.RowBookmark(C1TrueDBGrid4.Row), "Sun")
            ' day becomes True when today's weekday matches a True flag in the row. The check is
            ' split across two If blocks, but either block alone is enough to set it.
            Dim day As Boolean = False
            If (Today.DayOfWeek = DayOfWeek.Monday And monday = True) Or (Today.DayOfWeek = DayOfWeek.Tuesday And tuesday = True) Or (Today.DayOfWeek = DayOfWeek.Wednesday And wednesday = True) Then
                day = True
            End If
            If (Today.DayOfWeek = DayOfWeek.Thursday And thursday = True) Or (Today.DayOfWeek = DayOfWeek.Friday And friday = True) Or (Today.DayOfWeek = DayOfWeek.Saturday And saturday = True) Or (Today.DayOfWeek = DayOfWeek.Sunday And sunday = True) Then
                day = True
            End If
            If day = True Then
                Dim dts As DataTable
                ' Any row returned for this voucher Name blocks the sale, whatever the row
                ' contains.
                dts = tallebex.dbConnection.DailyDealSold(nme)
                If dts.Rows.Count > 0 Then
                    accepted = False
                    dialogs.ShowError("Voucher has been used today. Limit of 1 voucher per customer as stated on the purchase.", "Limit Reached")
                    Exit Sub
                End If
                ' The voucher is recorded against the invoice before accepted is set and the form
                ' closes.
                tallebex.dbConnection.UpdateDailyDeal(Tub, nme, invoiceid)
                accepted = True

                Me.Close()
            Else
                accepted = False
                dialogs.ShowError("Voucher not accepted today", "Day Error")
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' The header text follows the tab index. Indexes 0 to 2 map to Deals, Sold and Expired.
    ''' </summary>
    Private Sub MetroTabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MetroTabControl1.SelectedIndexChanged
        If MetroTabControl1.SelectedIndex = 0 Then
            lblHeader.Text = "Daily Deals"
        ElseIf MetroTabControl1.SelectedIndex = 1 Then
            lblHeader.Text = "Daily Sold"
        ElseIf MetroTabControl1.SelectedIndex = 2 Then
            lblHeader.Text = "Daily Expired"
        End If
    End Sub

    ''' <summary>
    ''' Cancel closes the form without touching accepted.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub
End Class
