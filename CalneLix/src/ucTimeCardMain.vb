' Runs a time card screen. Shown loads users and report periods, then starts two timers: one
' refreshes a clock label, the other refreshes today's who-is-in list and the hour and pay totals.
' The employee picked in the grid, or "all", is kept in UserID. Together with the pay period
' chosen in cmboPeriod, it drives the search, the saving of edited clock records, the adding of a
' record and the report preview. Adding a record first fills the regular, overtime and total hour
' boxes from the entered times, then stores the record and reruns the search to refresh the grid.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Public Class ucTimeCardMain
    ''' <summary>
    ''' Called to go back to the main screen and to close its waiting form once Shown has loaded its
    ''' data.
    ''' </summary>
    Public mainform As MainScreen
    Public mainform1 As Form
    ''' <summary>
    ''' When True, clicking UserControl11 does nothing instead of returning to the main screen.
    ''' </summary>
    Public IsInvoiceClassic As Boolean = False
    ''' <summary>
    ''' Holds the IdNumber of the employee picked in the grid, "all" after select-all, or nothing
    ''' before any pick; it is passed to the clock-in queries and to ADDClockIn.
    ''' </summary>
    Public UserID As String
    Dim dialogs As New ErrorMsg


    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        If IsInvoiceClassic Then
        Else
            mainform.returntomain()
        End If

    End Sub

    ''' <summary>
    ''' Any failure in the loads shows an error and skips closeWaitingForm.
    ''' </summary>
    Public Sub Shown()
        Try
            C1DockingTab1.ShowTabs = False
            TimerUpdate.Start()
            Clock.Start()


            UsersTableAdapter.Fill(Me.POSDataSet.Users)
            ReportDatesTableAdapter.Fill(Me.POSDataSet.ReportDates)

            Dim dt As DataTable
            dt = tallebex.dbConnection.getReportDates()
            ' Only the first row of the report dates is shown, as its id followed by its start and
            ' end dates; with no rows the label keeps its previous text.
            If dt.Rows.Count > 0 Then
                lblPeriodDates.Text = dt.Rows(0)("id").ToString + "  -  " + dt.Rows(0)("StartDate").ToString + " - " + dt.Rows(0)("EndDate").ToString
            End If

            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    Private Sub Clock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clock.Tick
        lbltime.Text = Today.DayOfWeek.ToString + "  " + Date.Now.ToString("MMM") + " " + Today.Date.Day.ToString + " " + Today.Date.Year.ToString + "   " + Date.Now.ToShortTimeString

    End Sub
    Private Sub TimerUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate.Tick
        Try
            UpdateScreen()
        Catch ex As Exception
            ' The timer waits while the message is shown, so a lasting fault shows one at a time.
            TimerUpdate.Stop()
            dialogs.ShowError(ex.Message, "Software Error")
            TimerUpdate.Start()
        End Try
    End Sub

    Private Sub UpdateScreen()

        ' Today's date is passed as text in the current culture's short date form.
        WhoIsInTableAdapter.Fill(Me.POSDataSet.WhoIsIn, Now.ToShortDateString)

        Dim dt As DataTable = tallebex.dbConnection.gettotalhours
        Dim Totalhr As New TimeSpan
        Dim Regularhr As New TimeSpan
        Dim OT1 As New TimeSpan
        Dim TotalPay As Double = 0.0

        If dt.Rows.Count > 0 Then
            ' The RegularHours column is summed into Totalhr and the OT1 column into Regularhr,
            ' while each row's Total is read into OT1 only for that row's pay and is not summed.
            For i As Integer = 0 To dt.Rows.Count - 1
                Totalhr += dt.Rows(i)("RegularHours")
                Regularhr += dt.Rows(i)("OT1")
                OT1 = dt.Rows(i)("Total")


                ' Each row's Total hours are multiplied by its PayRate, or by 1 when PayRate is
                ' null; the hours pass through text and are turned back into a number by late
                ' binding. Example: a Total of 7:30:00 at rate 12 gives 7.5 × 12 = 90.
                If IsDBNull(dt.Rows(i)("PayRate")) Then

                    TotalPay = TotalPay + OT1.TotalHours.ToString * 1
                Else
                    TotalPay = TotalPay + OT1.TotalHours.ToString * dt.Rows(i)("PayRate")
                End If

            Next
            txtTotalHours.Text = Totalhr.ToString
            txtOT1.Text = Regularhr.ToString
            ' "#.00" keeps two decimals, so 90 becomes "$90.00" and a zero total shows as "$.00".
            ' With no rows the three boxes keep their previous values.
            txtPay.Text = "$" + Format(TotalPay, "#.00")
        End If

    End Sub
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        ' The first column of the selected period row is the key passed to GetPayPeriod; with no
        ' matching period the grid is left unchanged.
        Dim y As String = cmboPeriod.Columns(0).Text
        Dim dt As DataTable
        Dim startdatetime, enddatedate As New Date
        startdatetime = Nothing
        enddatedate = Nothing
        dt = tallebex.dbConnection.GetPayPeriod(y)
        If dt.Rows.Count > 0 Then
            startdatetime = dt.Rows(0)("StartDate")
            enddatedate = dt.Rows(0)("EndDate")

        Else
            dialogs.ShowError("No Dates Selected", "Wrong Date")
            Exit Sub
        End If


        EditClockInTableAdapter.Fill(POSDataSet.EditClockIn, startdatetime, enddatedate, UserID)
    End Sub

    Private Sub cmdUpdateEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateEdit.Click
        Try
            ' EndEdit pushes any pending grid edit into its row so that Update writes it as well.
            EditClockInBindingSource.EndEdit()
            EditClockInTableAdapter.Update(POSDataSet.EditClockIn)
            dialogs.ShowToast("Record Updated", Me, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
            Dim y As String = cmboPeriod.Columns(0).Text
            Dim dt As DataTable
            Dim startdatetime, enddatedate As New Date
            startdatetime = Nothing
            enddatedate = Nothing
            dt = tallebex.dbConnection.GetPayPeriod(y)
            ' If no period matches, the error is shown and the reload still runs, with both dates
            ' at the default Date value.
            If dt.Rows.Count > 0 Then
                startdatetime = dt.Rows(0)("StartDate")
                enddatedate = dt.Rows(0)("EndDate")
            Else
                dialogs.ShowError("No Dates Selected", "Wrong Date")
            End If


            EditClockInTableAdapter.Fill(POSDataSet.EditClockIn, startdatetime, enddatedate, UserID)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")

        End Try
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Clears the entry fields so each new record starts blank, then shows the entry panel.
        AddLunchIn.Text = String.Empty
        AddLunchOut.Text = String.Empty
        AddTimeIn.Text = String.Empty
        AddTimeOut.Text = String.Empty
        addLunch.Checked = False
        AddDate1.Text = String.Empty
        grpRecord.Visible = True
    End Sub
    Private Sub cmdPreviewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPreviewReport.Click
        Try
            Dim Dates As String
            Dim startdatetime, enddatedate As New Date
            startdatetime = Nothing
            enddatedate = Nothing
            Dates = cmboPeriod.Columns(0).Text

            Dim dt As DataTable
            dt = tallebex.dbConnection.GetPayPeriod(Dates)
            ' As in the update, a missing period shows an error but the preview goes on with
            ' default dates.
            If dt.Rows.Count > 0 Then
                startdatetime = dt.Rows(0)("StartDate")
                enddatedate = dt.Rows(0)("EndDate")

            Else
                dialogs.ShowError("No Dates Selected", "Wrong Date")

            End If

            ' Return leaves before the cursor changes, so a busy report keeps the normal cursor.
            If C1Report1.IsBusy Then
                dialogs.ShowError("The report is busy rendering. Please try again later", "Report is busy rendering")

                Return
            End If
            Me.Cursor = Cursors.WaitCursor
            ' The definition is reloaded from TimeCard.xml in the user's Documents folder each
            ' time, so the record source below starts again from the stored text with its
            ' placeholder.
            C1Report1.Load(System.Environment.GetFolderPath(System.Environment.SpecialFolder.MyDocuments) + "\DraleVik Corp\Reports" + "\TimeCard.xml", "TimeCard")

            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.CommandTimeOut = 99999999

            ' The "?" placeholder in the stored record source becomes the period's date range. The
            ' Date values are turned into text in the sortable form, which reads the same whatever
            ' the culture.
            C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", "date_timein >= '" & startdatetime.ToString("s") & "' AND  date_timein  < = '" & enddatedate.ToString("s") & "'")

            ' DateFrom shows both dates in their default text form, joined by " - ".
            C1Report1.Fields("DateFrom").Value = startdatetime & " - " & enddatedate
            C1PrintPreviewControl1.Document = C1Report1
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        Finally

        End Try


    End Sub

    Private Sub C1TrueDBGrid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1TrueDBGrid1.Click
        ' Clicking a grid row picks that employee: the label shows the first and last name and
        ' UserID takes the row's IdNumber.
        lblSelUser.Text = Me.C1TrueDBGrid1(C1TrueDBGrid1.Row, "Name") & "  " & C1TrueDBGrid1(C1TrueDBGrid1.Row, "LastName")
        UserID = C1TrueDBGrid1(C1TrueDBGrid1.Row, "IdNumber")
    End Sub

    Private Sub cmdselall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselall.Click
        lblSelUser.Text = "All"
        ' "all" is the value the clock-in queries receive for every employee; adding a record
        ' refuses it.
        UserID = "all"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' A record is added for one employee; "all" or no pick is no employee.
        If String.IsNullOrEmpty(UserID) OrElse UserID = "all" Then
            dialogs.ShowError("No Employee Selected", "Wrong Employee")
            Exit Sub
        End If
        ' Fills AddRegularHours, AddOT1 and AddTotal from the entered times before they are read
        ' for the insert.
        CalcTotalHoursAddTime()
        ' Without lunch, the two lunch values are the text "NULL" rather than times.
        Dim LunchOut As String = "NULL"
        Dim LunchIn As String = "NULL"
        If addLunch.Checked Then
            LunchOut = AddLunchOut.Value
            LunchIn = AddLunchIn.Value

        Else
            LunchOut = "NULL"
            LunchIn = "NULL"

        End If
        tallebex.dbConnection.ADDClockIn(UserID, AddDate1.Text, AddTimeIn.Value, AddTimeOut.Value, LunchOut, LunchIn, AddRegularHours.Text.ToString, AddOT1.Text, AddTotal.Text, "")

        grpRecord.Visible = False
        ' Reruns the search so the grid shows the new record, as long as the period in cmboPeriod
        ' still resolves.
        cmdSearch_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Works in whole minutes: out minus in, less lunch-in minus lunch-out when lunch is checked.
    ''' Over 8 hours, the surplus is overtime and regular is "8:00:00"; otherwise overtime is
    ''' "00:00:00" and regular equals total. The hour, minute and second parts are not zero-padded.
    ''' </summary>
    Private Sub CalcTotalHoursAddTime()
        Dim RegHours, otndt, totaldt As String
        Dim dt1, dt2, RegularDt, PreviousDt2 As Date
        Dim ot1d, Regd2 As Double
        Dim RegTs As TimeSpan
        Dim MinutesRe As Integer
        If addLunch.Checked Then

            dt1 = AddLunchOut.Value
            dt2 = AddLunchIn.Value
            ot1d = dt2.Subtract(dt1).TotalHours
            ot1d = Format(ot1d, "0.##")


            RegularDt = AddTimeOut.Value
            PreviousDt2 = AddTimeIn.Value
            Regd2 = RegularDt.Subtract(PreviousDt2).TotalHours
            Regd2 = Format(Regd2, "0.##")

            ' The Double difference is rounded to whole minutes when stored in the Integer.
            ' Example: in at 8:00, out at 17:30, lunch from 12:00 to 12:30 gives 570 − 30 = 540
            ' minutes.
            MinutesRe = (RegularDt.Subtract(PreviousDt2).TotalMinutes) - (dt2.Subtract(dt1).TotalMinutes)

            RegTs = New TimeSpan(0, MinutesRe, 0)

            ' 540 minutes gives Hours 9, Minutes 0 and Seconds 0, so "9:0:0"; TimeSpan.Hours
            ' leaves out whole days.
            totaldt = String.Format("{0}:{1}:{2}", RegTs.Hours, RegTs.Minutes, RegTs.Seconds)
            RegHours = totaldt
            ' Exactly 8 hours is not over, so it earns no overtime. 540 minutes gives overtime
            ' "1:0:0" and regular "8:00:00", and both inner branches yield "8:00:00".
            If RegTs.TotalHours > 8 And RegTs.TotalMinutes > 0 Then
                otndt = String.Format("{0}:{1}:{2}", RegTs.Hours - 8, RegTs.Minutes, RegTs.Seconds)
                If RegTs.Hours = 8 Then
                    RegHours = String.Format("{0}:{1}:{2}", RegTs.Hours, "00", "00")
                Else
                    RegHours = String.Format("{0}:{1}:{2}", "8", "00", "00")
                End If

            Else
                otndt = "00:00:00"
                RegHours = totaldt
            End If

            AddRegularHours.Text = RegHours
            AddOT1.Text = otndt
            AddTotal.Text = totaldt
        Else
            RegularDt = AddTimeOut.Value
            PreviousDt2 = AddTimeIn.Value
            Regd2 = RegularDt.Subtract(PreviousDt2).TotalHours
            Regd2 = Format(Regd2, "0.##")

            ' Same steps as the lunch branch with no lunch taken off: in at 8:00 and out at 16:00
            ' gives 480 minutes, a total of "8:0:0" and no overtime.
            MinutesRe = (RegularDt.Subtract(PreviousDt2).TotalMinutes)

            RegTs = New TimeSpan(0, MinutesRe, 0)

            totaldt = String.Format("{0}:{1}:{2}", RegTs.Hours, RegTs.Minutes, RegTs.Seconds)
            RegHours = totaldt
            If RegTs.TotalHours > 8 And RegTs.TotalMinutes > 0 Then
                otndt = String.Format("{0}:{1}:{2}", RegTs.Hours - 8, RegTs.Minutes, RegTs.Seconds)
                If RegTs.Hours = 8 Then
                    RegHours = String.Format("{0}:{1}:{2}", RegTs.Hours, "00", "00")
                Else
                    RegHours = String.Format("{0}:{1}:{2}", "8", "00", "00")
                End If

            Else
                otndt = "00:00:00"
                RegHours = totaldt
            End If

            AddRegularHours.Text = RegHours
            AddOT1.Text = otndt
            AddTotal.Text = totaldt

        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides the entry panel without saving; the fields are cleared the next time Add is
        ' clicked.
        grpRecord.Visible = False
    End Sub
End Class
