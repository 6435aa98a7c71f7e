' Runs a credit card search screen. A ribbon picks which docked tab is shown, and a preset-range
' list fills the first two date editors. The search button loads credit card rows between those
' two dates into the dataset's CreditCard table. Shown sets all four date editors to today and
' closes the main form's waiting form. Each search also runs its load inside that waiting form.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid
Imports C1.Win.C1TrueDBGrid
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.PointOfService
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils

Partial Public Class ucCreditCardBatch
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Resetting the editors to today makes an immediate search cover only the current day. Hiding
    ''' the main tab strip leaves the ribbon handler below to switch the docked tabs.
    ''' </summary>
    Public Sub Shown()
        Try
            C1DateEdit1.Value = Date.Today
            C1DateEdit2.Value = Date.Today
            C1DateEdit3.Value = Date.Today
            C1DateEdit4.Value = Date.Today

            C1DockingTabMain.ShowTabs = False

            C1DockingTabcredit.Visible = True
            C1DockingTabcredit.Focus()


            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' The three ribbon tabs are checked in order and only the first selected one acts. If none of
    ''' them is selected, the docked tab stays as it was.
    ''' </summary>
    Private Sub C1Ribbon1_SelectedTabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1Ribbon1.SelectedTabChanged
        If RibbonTabCredit.Selected = True Then
            C1DockingTabcredit.Show()

        ElseIf RibbonTabBatch.Selected = True Then
            C1DockingTabBatch.Show()
        ElseIf RibbonTabPreview.Selected = True Then
            C1DockingTabReport.Show()
        End If
    End Sub

    Private Sub cmborangedates_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmborangedates.SelectedIndexChanged
        Try
            ' Matching is on the exact, case-sensitive list text, so an entry spelled differently
            ' from these cases leaves the dates unchanged. Only the first two editors, the ones
            ' the search reads, are set here.
            Select Case cmborangedates.Text
                Case "Today"
                    C1DateEdit1.Text = DateTime.Now
                    C1DateEdit2.Text = DateTime.Now
                Case "Yesterday"
                    C1DateEdit1.Text = DateTime.Now.AddDays(-1)
                    C1DateEdit2.Text = DateTime.Now.AddDays(-1)
                Case "This week"
                    ' DayOfWeek counts Sunday as 0, so the week starts on Sunday; on a Wednesday
                    ' (3) this steps back 3 days. The end is the Saturday, six days
                    ' later.
                    C1DateEdit1.Value = DateTime.Now.AddDays(0 - DateTime.Now.DayOfWeek)
                    C1DateEdit2.Value = C1DateEdit1.Value.AddDays(6)
                Case "Last week"
                    C1DateEdit1.Value = DateTime.Now.AddDays(0 - DateTime.Now.DayOfWeek).AddDays(-7)
                    C1DateEdit2.Value = C1DateEdit1.Value.AddDays(6)
                Case "This Month"
                    C1DateEdit1.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1)
                    C1DateEdit2.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, DateTime.DaysInMonth(DateTime.Now.Year, DateTime.Now.Month))
                Case "Last Month"
                    ' Start is the first of this month moved back one month. End is the day before
                    ' the first of this month, so it is the last day of the previous month whether
                    ' that month has 28, 29, 30 or 31 days.
                    C1DateEdit1.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1).AddMonths(-1)
                    C1DateEdit2.Value = New DateTime(DateTime.Now.Year, DateTime.Now.Month, 1).AddDays(-1)
                Case "This Year"
                    C1DateEdit1.Value = New DateTime(DateTime.Now.Year, 1, 1)
                    C1DateEdit2.Value = New DateTime(DateTime.Now.Year, 12, 31)
                Case "Last Year"
                    C1DateEdit1.Value = New DateTime(DateTime.Now.Year - 1, 1, 1)
                    C1DateEdit2.Value = New DateTime(DateTime.Now.Year - 1, 12, 31)
            End Select
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    Private Sub cmdcreditSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcreditSearch.Click
        ' The waiting form opens before the Try, so the Finally closes it whether the load
        ' succeeds or throws. An empty date value fails in CDate and is reported as an error.
        mainform.ShowWaitingForm()

        Try
            ' The time part of the date is dropped, so the start bound is midnight of the first
            ' chosen day.
            Dim wherestart As Date = CDate(C1DateEdit1.Value).Date
            ' The end bound is the last moment of the second chosen day, so a single-day range
            ' covers that whole day.
            Dim whereend As Date = CDate(C1DateEdit2.Value).Date.AddDays(1).AddMilliseconds(-3)


            ' For a one-day range the bounds are 00:00:00 and 23:59:59.997. If the column is SQL
            ' Server datetime, which stores time in steps of about a third of a millisecond, .997
            ' is the last value that does not round up to the next midnight.
            Me.CreditCardTableAdapter.Fill(Me.POSDataSet.CreditCard, wherestart, whereend)
        Catch ex As Exception
            ShowError(ex.Message, "Software Error")
        Finally
            mainform.closeWaitingForm()
        End Try
    End Sub


End Class
