' A punch-clock keypad control: an employee types a four-digit code on the on-screen digit
' buttons, the code is looked up, and the control switches to a second tab whose clock and lunch
' buttons are captioned from today's punch records. Shown must run first so the pay-period dates
' and week number used by the grid and weekly total are loaded. Each punch writes through
' dbConnection, refreshes the grid and totals, then Timer1 returns to the keypad tab. Timer2,
' restarted on every login, later sends control back to the main form or closes the owner. The
' userid field carries the looked-up employee through all of these steps.
Imports CalneLix.tallebex

Public Class ucTimeCardPunch
    ''' <summary>
    ''' UsingTouch picks which main form receives closeWaitingForm and returntomain calls;
    ''' ReturntoMain chooses between calling that form and closing Owner.
    ''' </summary>
    Public UsingTouch As Boolean = False
    Public Mainform As tallebex.frmInvoiceClassic
    Public Mainform_Touch As tallebex.FrmInvoiceTouch
    Public Owner As Form
    Public ReturntoMain As Boolean = True
    ''' <summary>
    ''' Set by checkpassword, read by every database call and the grid fill, and reset to Nothing by
    ''' Timer1_Tick.
    ''' </summary>
    Dim userid As String
    ''' <summary>
    ''' Both dates stay at today until Shown loads the current period.
    ''' </summary>
    Dim StartDate As Date = Today, EndDate As Date = Today
    Dim CurrentWeek As Integer = 0
    Dim dialogs As New ErrorMsg

    ''' <summary>
    ''' Hides the tab strip so pages change only from code, starts the clock, and loads the first
    ''' period row; with no row the dates remain today and the week stays 0.
    ''' </summary>
    Public Sub Shown()
        Try

            Me.C1DockingTab1.ShowTabs = False
            Me.C1DockingTabPage1.Show()
            Me.Clock.Start()

            Dim dt As DataTable = dbConnection.getReportDates
            If dt.Rows.Count > 0 Then
                ' The string values are converted implicitly to Integer and Date on assignment.
                CurrentWeek = dt.Rows(0)("ID").ToString
                StartDate = dt.Rows(0)("StartDate").ToString
                EndDate = dt.Rows(0)("EndDate").ToString
            End If
            If ReturntoMain Then
                If UsingTouch Then
                    Mainform_Touch.closeWaitingForm()
                Else
                    Mainform.closeWaitingForm()
                End If
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub Clock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clock.Tick
        ' Both labels get the same text: day name, abbreviated month, day number, year and short
        ' time.
        Me.lbltime.Text = Today.DayOfWeek.ToString & "  " & Date.Now.ToString("MMM") & " " & Today.Date.Day.ToString & " " & Today.Date.Year.ToString & "   " & Date.Now.ToShortTimeString()
        Me.lbltime2.Text = Today.DayOfWeek.ToString & "  " & Date.Now.ToString("MMM") & " " & Today.Date.Day.ToString & " " & Today.Date.Year.ToString & "   " & Date.Now.ToShortTimeString()

    End Sub

    ''' <summary>
    ''' One handler serves all ten digit buttons; the button caption is the digit appended to the
    ''' code.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click, btn0.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click
        Try

            Dim xy1 As New DevComponents.DotNetBar.ButtonX
            xy1 = sender
            Me.txtpass.Text = Me.txtpass.Text & xy1.Text
            checkpassword()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Acts only once the entry reaches exactly four characters; longer input is discarded so the
    ''' next press starts over.
    ''' </summary>
    Private Sub checkpassword()
        If txtpass.Text.Length = 4 Then
            Dim userpass As String = Me.txtpass.Text.Trim
            Dim userdt As DataTable = dbConnection.GetClockDetails(userpass)
            If userdt.Rows.Count > 0 Then
                userid = userdt.Rows(0)("IDnumber").ToString
                txtEmpName.Text = userdt.Rows(0)("Name").ToString.ToUpper & "   " & userdt.Rows(0)("LastName").ToString.ToUpper
                Check_Info(userid)
                txtTotalHours.Text = String.Empty
                txtOT1.Text = String.Empty

                Me.C1DockingTabPage2.Show()
                ' Stop then Start restarts the countdown, giving each new login the full interval
                ' before the automatic return.
                Me.Timer2.Stop()
                Me.Timer2.Start()
            End If
            ' Cleared whether or not the code matched, so a wrong code simply resets the keypad.
            Me.txtpass.Text = ""
        ElseIf txtpass.Text.Length > 4 Then
            Me.txtpass.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Sets the button captions from today's records: no clock-in gives Clock In only; a lunched-in
    ''' row gives Lunch Out; a lunched-out row gives Lunch In with the clock button hidden;
    ''' otherwise Clock Out alone.
    ''' </summary>
    Private Sub Check_Info(ByVal IDNumber As String)

        ' Records are keyed by a date string with a two-digit month and an unpadded day, the same
        ' format every punch call uses.
        Dim dt As DataTable = dbConnection.AlreadyClockedIn(IDNumber, Format(Now, "MM/d/yyyy"))
        If dt.Rows.Count > 0 Then
            cmdClock.Text = "&Clock Out"
            cmdClock.Visible = True
            ' The clock-in time is kept as h:mm:ss tt text; the clock-out and lunch punches
            ' rebuild a full time from this text.
            txtClockIn.Text = Format(dt.Rows(0)("time_timein"), "h:mm:ss tt")


            Dim dtLunch As DataTable = dbConnection.AlreadylunchedIn(IDNumber, Format(Now, "MM/d/yyyy"))
            If dtLunch.Rows.Count > 0 Then
                Me.CmdLunch.Visible = True
                Me.CmdLunch.Text = "&Lunch Out"
            Else
                Dim dtLunchOut As DataTable = dbConnection.Alreadylunchedout(IDNumber, Format(Now, "MM/d/yyyy"))
                If dtLunchOut.Rows.Count > 0 Then
                    Me.CmdLunch.Visible = True
                    Me.CmdLunch.Text = "&Lunch In"
                    cmdClock.Visible = False
                Else
                    cmdClock.Visible = True
                    CmdLunch.Visible = False
                End If
            End If
        Else
            CmdLunch.Visible = False
            cmdClock.Text = "&Clock In"
            cmdClock.Visible = True
        End If
        refreshgrids()
    End Sub
    ''' <summary>
    ''' Refills the grid for this user over the loaded period, then recomputes both totals.
    ''' </summary>
    Private Sub refreshgrids()
        ClockInTableAdapter.Fill(Me.POSDataSet.ClockIn, userid, StartDate, EndDate)
        lblPeriodDates.Text = CurrentWeek & "  -  " & StartDate & " - " & EndDate
        CheckTotals()
    End Sub
    ''' <summary>
    ''' Sums the RegularHours TimeSpan over every row returned for the user; for example 8:00:00 and
    ''' 7:30:00 give 15:30:00, and totals past a day display with a day part such as 1.01:00:00. The
    ''' box is left unchanged when there are no rows.
    ''' </summary>
    Private Sub CheckTotals()

        Dim Hrs As DataTable = dbConnection.gettotalhoursByUser(userid)
        Dim totalhours As New TimeSpan
        Dim currenthours As TimeSpan
        Dim currentDailyOT As TimeSpan
        Dim ts1 As New TimeSpan
        Dim FRC As Double = 0.0

        If Hrs.Rows.Count > 0 Then
            For i = 0 To Hrs.Rows.Count - 1
                currenthours = totalhours + CType(Hrs.Rows(i)("RegularHours"), TimeSpan)
                totalhours = currenthours
                currentDailyOT = CType(Hrs.Rows(i)("Total"), TimeSpan)
            Next
            txtTotalHours.Text = totalhours.ToString
        End If
        checktotalweek()

    End Sub

    ''' <summary>
    ''' Same summation limited to the current period dates, written to txtOT1.
    ''' </summary>
    Private Sub checktotalweek()
        Dim Hrs As DataTable = dbConnection.gettotalhoursByUserbyWeek(userid, StartDate, EndDate)
        Dim totalhours As New TimeSpan
        Dim currenthours As TimeSpan
        Dim currentDailyOT As TimeSpan
        Dim ts1 As New TimeSpan
        Dim FRC As Double = 0.0

        If Hrs.Rows.Count > 0 Then
            For i = 0 To Hrs.Rows.Count - 1
                currenthours = totalhours + CType(Hrs.Rows(i)("RegularHours"), TimeSpan)
                totalhours = currenthours
                currentDailyOT = CType(Hrs.Rows(i)("Total"), TimeSpan)
            Next
            txtOT1.Text = totalhours.ToString
        End If

    End Sub
    ''' <summary>
    ''' Returns either through the chosen main form or, when ReturntoMain is False, by closing Owner
    ''' and disposing this control.
    ''' </summary>
    Private Sub UserControl11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserControl11.Click
        If ReturntoMain Then

            If Not UsingTouch Then
                Mainform.returntomain()
            Else
                Mainform_Touch.returntomain()
            End If
        Else
            If Not IsNothing(Owner) Then Owner.Close()
            Dispose()
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Stopped first so the one-shot return fires only once.
        Timer2.Stop()
        UserControl11_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The branch is chosen by the caption Check_Info set. Clock-out sends the clock-in time
    ''' rebuilt from today's date and txtClockIn, then CalcTotalHours must run after Clockout
    ''' because it reads the stored time-out.
    ''' </summary>
    Private Sub cmdClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClock.Click
        Try
            If cmdClock.Text = "&Clock In" Then
                txtClockIn.Text = Format(Now, "h:mm:ss tt")
                Dim x As String
                x = Format(Now, "MM/d/yyyy h:mm:ss tt")

                dbConnection.ClockIn(userid, Format(Now, "MM/d/yyyy"), x)
                cmdClock.Visible = False
                Timer1.Start()
            Else
                txtClockOut.Text = Format(Now, "h:mm:ss tt")
                Dim x As String
                x = Format(Now, "MM/d/yyyy h:mm:ss tt")

                dbConnection.Clockout(userid, Format(Now, "MM/d/yyyy"), Convert.ToDateTime(Now.Date & " " & Me.txtClockIn.Text), x)
                CalcTotalHours()

                cmdClock.Visible = False
                Timer1.Start()
            End If
            ' Hidden in both branches so no second punch can be made before Timer1 resets the
            ' screen.
            cmdClock.Visible = False
            refreshgrids()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Returns to the keypad page and forgets the user, so the next punch needs a code again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        C1DockingTabPage1.Show()
        userid = Nothing

    End Sub
    ''' <summary>
    ''' Worked minutes are time-out minus time-in, less lunch-in minus lunch-out when a lunch row
    ''' exists. Example: in 8:00, out 17:30, lunch 12:00 to 12:30 gives 570 - 30 = 540 minutes, so
    ''' regular is "9:0:0", overtime "1:0:0" and the daily figure "8:00:00". At 450 minutes all
    ''' three stay at "7:30:0", with overtime "00:00:00".
    ''' </summary>
    Private Sub CalcTotalHours()
        Dim x As String
        x = Format(Now, "MM/d/yyyy h:mm:ss tt")
        Dim Lunchdt As DataTable = dbConnection.LunchHours(userid, Format(Now, "MM/d/yyyy"), x)
        If Lunchdt.Rows.Count > 0 Then
            Dim clockinDate As Date = Lunchdt.Rows(0)("time_LunchOut")
            Dim clockInSince As Date = Lunchdt.Rows(0)("time_Lunchin")
            Dim d1 As Double = clockInSince.Subtract(clockinDate).TotalHours
            d1 = Format(d1, "0.##")
            Dim dt1 As DataTable = dbConnection.InOutHours(userid, Format(Now, "MM/d/yyyy"), x)
            Dim InSince As Date
            Dim outSince As Date
            If dt1.Rows.Count > 0 Then
                InSince = dt1.Rows(0)("time_timeout")
                outSince = dt1.Rows(0)("time_timein")

                Dim d2 As Double = InSince.Subtract(outSince).TotalHours
                d2 = Format(d2, "0.##")
            End If
            Dim ot As Integer = CInt(InSince.Subtract(outSince).TotalMinutes - clockInSince.Subtract(clockinDate).TotalMinutes)

            Dim ts As New TimeSpan(0, ot, 0)
            ' The parts are not zero-padded, so nine hours is written as "9:0:0".
            Dim my2 As String = String.Format("{0}:{1}:{2}", ts.Hours, ts.Minutes, ts.Seconds)
            Dim myRegularHr As String = my2
            Dim myOT As String
            Dim myDT As String
            If (ts.TotalHours > 8 And ts.TotalMinutes > 0) Then
                myOT = String.Format("{0}:{1}:{2}", ts.Hours - 8, ts.Minutes, ts.Seconds)
                If ts.Hours = 8 Then
                    myDT = String.Format("{0}:{1}:{2}", ts.Hours, "00", "00")
                Else
                    myDT = String.Format("{0}:{1}:{2}", "8", "00", "00")
                End If
            Else
                myOT = "00:00:00"
                myDT = myRegularHr
            End If
            dbConnection.Totals(userid, Format(Now, "MM/d/yyyy"), x, myDT, myOT, myRegularHr)
        Else
            ' Without a lunch row the whole time-in to time-out span counts, split at eight hours
            ' the same way.
            Dim dt1 As DataTable = dbConnection.InOutHours(userid, Format(Now, "MM/d/yyyy"), x)
            If dt1.Rows.Count > 0 Then
                Dim InSince As Date = dt1.Rows(0)("time_timeout")
                Dim outSince As Date = dt1.Rows(0)("time_timein")
                Dim d2 As Double = InSince.Subtract(outSince).TotalHours
                d2 = Format(d2, "0.##")

                Dim ot As Integer = CInt(InSince.Subtract(outSince).TotalMinutes)

                Dim ts As New TimeSpan(0, ot, 0)
                Dim my2 As String = String.Format("{0}:{1}:{2}", ts.Hours, ts.Minutes, ts.Seconds)
                Dim myRegularHr As String = my2
                Dim myOT As String
                Dim myDT As String
                If (ts.TotalHours > 8 And ts.TotalMinutes > 0) Then
                    myOT = String.Format("{0}:{1}:{2}", ts.Hours - 8, ts.Minutes, ts.Seconds)
                    If ts.Hours = 8 Then
                        myDT = String.Format("{0}:{1}:{2}", ts.Hours, "00", "00")
                    Else
                        myDT = String.Format("{0}:{1}:{2}", "8", "00", "00")
                    End If
                Else
                    myOT = "00:00:00"
                    myDT = myRegularHr
                End If
                dbConnection.Totals(userid, Format(Now, "MM/d/yyyy"), x, myDT, myOT, myRegularHr)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Backspace for the keypad; an empty entry is left alone.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        If Me.txtpass.Text.Length = 0 Then Exit Sub
        txtpass.Text = txtpass.Text.Substring(0, txtpass.Text.Length - 1)
    End Sub

    ''' <summary>
    ''' Chooses lunch-in or lunch-out by caption; both paths hide the lunch and clock buttons,
    ''' refresh the grid and start Timer1 to return to the keypad.
    ''' </summary>
    Private Sub CmdLunch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLunch.Click

        Try
            If CmdLunch.Text = "&Lunch In" Then
                Dim x As String
                x = Format(Now, "MM/d/yyyy h:mm:ss tt")

                dbConnection.Lunchin(userid, Format(Now, "MM/d/yyyy"), Convert.ToDateTime(Now.Date & " " & Me.txtClockIn.Text))
                CmdLunch.Visible = False
                Timer1.Start()
            Else
                txtClockOut.Text = Format(Now, "h:mm:ss tt")
                Dim x As String
                x = Format(Now, "MM/d/yyyy h:mm:ss tt")

                dbConnection.Lunchout(userid, Format(Now, "MM/d/yyyy"), Convert.ToDateTime(Now.Date & " " & Me.txtClockIn.Text), x)
                CmdLunch.Visible = False
                Timer1.Start()
            End If
            cmdClock.Visible = False
            refreshgrids()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
