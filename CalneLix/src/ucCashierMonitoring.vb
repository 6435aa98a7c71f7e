''' <summary>
''' A user control that polls the database to show, live, the current order of one or two cashiers
''' picked from combo boxes. C1Button1 stores the chosen user ids and starts one timer per side.
''' Each tick fetches that user's monitoring row, refills the line-item grid for its invoice, writes
''' the totals, and switches between a Totals page and a Change page. Pause buttons stop or restart
''' one side's timer, and the return buttons stop both timers. Shown must run after mainform is set,
''' since it closes the main screen's waiting form.
''' </summary>
Public Class ucCashierMonitoring

    Dim dialogs As New ErrorMsg
    Public mainform As MainScreen


    ''' <summary>
    ''' Set from the first column of C1Combo1 on start and read on every tick of timer A; OrderIdA
    ''' keeps the last InvoiceID seen as a string.
    ''' </summary>
    Dim useridA As String
    Dim OrderIdA As String
    Dim needMoveLastRow As Boolean = True


    Dim useridB As String
    Dim OrderIdB As String

    ''' <summary>
    ''' Hides the tab strips so pages change only from code, opens the filter page and loads the
    ''' Users table that the cashier combos list; failures appear in an error dialog.
    ''' </summary>
    Public Sub Shown()
        Try
            advBandedGridView1.OptionsView.ColumnAutoWidth = True


            AdvBandedGridView2.OptionsView.ColumnAutoWidth = True

            C1DockingTabB.ShowTabs = False
            C1DockingTabA.ShowTabs = False


            C1DockingTotalA.Show()

            C1DockingTab1.ShowTabs = False
            C1DockingTabFilter.Show()

            UsersTableAdapter.Fill(Me.POSDataSet.Users)

            mainform.closeWaitingForm()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Refills side A's grid for OrderIdA and scrolls to the last row, so the newest item scanned
    ''' stays in view.
    ''' </summary>
    Public Sub UpdateGridA()
        Try
            DualMonitorTableAdapter.Fill(Me.POSDataSet.DualMonitor, CInt(OrderIdA))
            Me.advBandedGridView1.MoveLastVisible()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    Private Sub TimerInvoiceID_Tick(sender As Object, e As System.EventArgs) Handles TimerInvoiceIDA.Tick

        ' The timer is stopped while the query runs, so no tick overlaps another, and it is
        ' restarted on both the success and the error paths, so polling continues after a failed
        ' query without any message.
        TimerInvoiceIDA.Stop()
        Dim disc As Decimal = 0
        Dim subTot As Decimal = 0
        Dim qty As Integer = 1
        Dim tta As Decimal = 0
        Dim cha As Decimal = 0
        Dim total As Decimal
        Dim TAX As Decimal
        Dim dt As DataTable

        Try
            dt = tallebex.dbConnection.GetCashierMonitoringByUserId(useridA)

            ' With no row for the user, nothing is changed and the previous order stays on screen.
            If dt.Rows.Count > 0 Then

                ' Each field is assigned only when not DBNull. The amounts that start at 0 then
                ' stay 0, and OrderIdA keeps the previous invoice.
                If Not Convert.IsDBNull(dt.Rows(0).Item("InvoiceID")) Then OrderIdA = CStr(dt.Rows(0).Item("InvoiceID"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("OrderTotal")) Then total = CDec(dt.Rows(0).Item("OrderTotal"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("OrderTax")) Then TAX = CDec(dt.Rows(0).Item("OrderTax"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("OrderSubTotal")) Then subTot = CDec(dt.Rows(0).Item("OrderSubTotal"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("Discount")) Then disc = CDec(dt.Rows(0).Item("Discount"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("TenderAmount")) Then tta = CDec(dt.Rows(0).Item("TenderAmount"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("Change")) Then cha = CDec(dt.Rows(0).Item("Change"))

                DualMonitorTableAdapter.Fill(Me.POSDataSet.DualMonitor, CInt(OrderIdA))
                ' The filter is built from the invoice id, e.g. 1042 gives "OrderID=1042".
                DualMonitorBindingSource.Filter = "OrderID=" & OrderIdA
                txtOrderID.Text = OrderIdA
                ' "#.00" writes 12.5 as "12.50" but 0 as ".00", because # drops a leading zero;
                ' the tender fields below use "0.00", which gives "0.00".
                txtTotal.Text = Format(total, "#.00")
                txtTax.Text = Format(TAX, "#.00")
                txtSubTotal.Text = Format(subTot, "#.00")
                txtDiscount.Text = Format(disc, "#.00")

                UpdateGridA()

                ' A nonzero tender switches to the Change page. A zero tender switches back to
                ' Totals for the next order.
                If tta <> 0 Then
                    C1DockingChangeA.Show()
                    txtTendered.Text = Format(tta, "0.00")
                    txtChange.Text = Format(cha, "0.00")
                Else
                    C1DockingTotalA.Show()
                End If
            End If

            TimerInvoiceIDA.Start()

        Catch ex As Exception
            TimerInvoiceIDA.Start()
        End Try

    End Sub

    ''' <summary>
    ''' Starts monitoring: side A always, side B only when a second cashier was chosen.
    ''' </summary>
    Private Sub C1Button1_Click(sender As System.Object, e As System.EventArgs) Handles C1Button1.Click

        useridA = Me.C1Combo1.Columns(0).Text
        txtUserName.Text = C1Combo1.Text
        C1DockingTabMonitor.Show()
        TimerInvoiceIDA.Start()

        If C1Combo2.Text <> String.Empty Then


            SplitContainer1.Panel2Collapsed = False


            C1DockingTotalB.Show()

            ' CInt rounds half to even, so a width of 1201 gives 600.5, which rounds to a splitter
            ' distance of 600.
            Dim amount As Integer = CInt(Me.Width / 2)
            SplitContainer1.SplitterDistance = amount

            useridB = Me.C1Combo2.Columns(0).Text
            txtUserNameb.Text = C1Combo2.Text

            C1DockingTabMonitor.Show()
            TimerInvoiceIDB.Start()


        Else

            ' With no second cashier, panel B is hidden and timer B is not started.
            SplitContainer1.Panel2Collapsed = True
        End If


    End Sub

    ''' <summary>
    ''' Both timers are stopped before leaving, so no queries run while the control is not shown.
    ''' </summary>
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        TimerInvoiceIDA.Stop()
        TimerInvoiceIDB.Stop()
        mainform.returntomain()
    End Sub

    ''' <summary>
    ''' The button's caption is the pause state: "Pause" means running and "Start" means stopped,
    ''' and a click flips caption, image and timer together.
    ''' </summary>
    Private Sub cmdPauseA_Click(sender As System.Object, e As System.EventArgs) Handles cmdPauseA.Click

        If cmdPauseA.Text = "Pause" Then
            cmdPauseA.Text = "Start"
            cmdPauseA.Image = My.Resources.Media_Play
            TimerInvoiceIDA.Stop()
        ElseIf cmdPauseA.Text = "Start" Then
            cmdPauseA.Text = "Pause"
            cmdPauseA.Image = My.Resources.Media_Pause
            TimerInvoiceIDA.Start()
        End If

    End Sub

    ''' <summary>
    ''' Stops both sides, even when only side A was running, and goes back to cashier selection.
    ''' </summary>
    Private Sub cmdReturn_Click(sender As System.Object, e As System.EventArgs) Handles cmdReturn.Click
        TimerInvoiceIDA.Stop()
        TimerInvoiceIDB.Stop()
        C1DockingTabFilter.Show()
    End Sub

    Private Sub cmdPauseB_Click(sender As System.Object, e As System.EventArgs) Handles cmdPauseB.Click
        If cmdPauseB.Text = "Pause" Then

            cmdPauseB.Image = My.Resources.Media_Play
            cmdPauseB.Text = "Start"
            TimerInvoiceIDB.Stop()
        ElseIf cmdPauseB.Text = "Start" Then

            cmdPauseB.Image = My.Resources.Media_Pause
            cmdPauseB.Text = "Pause"
            TimerInvoiceIDB.Start()
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the side A tick for useridB and OrderIdB, but sets no binding-source filter, and any
    ''' error restarts the timer silently.
    ''' </summary>
    Private Sub TimerInvoiceIDB_Tick(sender As Object, e As System.EventArgs) Handles TimerInvoiceIDB.Tick
        TimerInvoiceIDB.Stop()

        Dim disc As Decimal = 0
        Dim subTot As Decimal = 0
        Dim qty As Integer = 1
        Dim tta As Decimal = 0
        Dim cha As Decimal = 0
        Dim total As Decimal
        Dim TAX As Decimal
        Dim dt As DataTable
        Try
            dt = tallebex.dbConnection.GetCashierMonitoringByUserId(useridB)

            If dt.Rows.Count > 0 Then

                If Not Convert.IsDBNull(dt.Rows(0).Item("InvoiceID")) Then OrderIdB = CStr(dt.Rows(0).Item("InvoiceID"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("OrderTotal")) Then total = CDec(dt.Rows(0).Item("OrderTotal"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("OrderTax")) Then TAX = CDec(dt.Rows(0).Item("OrderTax"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("OrderSubTotal")) Then subTot = CDec(dt.Rows(0).Item("OrderSubTotal"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("Discount")) Then disc = CDec(dt.Rows(0).Item("Discount"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("TenderAmount")) Then tta = CDec(dt.Rows(0).Item("TenderAmount"))
                If Not Convert.IsDBNull(dt.Rows(0).Item("Change")) Then cha = CDec(dt.Rows(0).Item("Change"))

                DualMonitorBTableAdapter.Fill(Me.POSDataSet.DualMonitorB, CInt(OrderIdB))
                txtOrderIDB.Text = OrderIdB
                txtTotalB.Text = Format(total, "#.00")
                txtTaxB.Text = Format(TAX, "#.00")
                txtSubTotalB.Text = Format(subTot, "#.00")
                txtDiscountB.Text = Format(disc, "#.00")

                UpdateGridb()

                If tta <> 0 Then
                    C1DockingChangeB.Show()
                    txtTenderedb.Text = Format(tta, "0.00")
                    txtChangeB.Text = Format(cha, "0.00")

                Else
                    C1DockingTotalB.Show()
                End If
            End If

            TimerInvoiceIDB.Start()

        Catch ex As Exception
            TimerInvoiceIDB.Start()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike UpdateGridA, an exception here is swallowed, so a bad OrderIdB leaves the grid
    ''' unchanged without a message.
    ''' </summary>
    Public Sub UpdateGridb()
        Try
            DualMonitorBTableAdapter.Fill(Me.POSDataSet.DualMonitorB, CInt(OrderIdB))
            Me.AdvBandedGridView2.MoveLastVisible()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as cmdReturn: stops both timers and shows the filter page.
    ''' </summary>
    Private Sub cmdReturnB_Click(sender As System.Object, e As System.EventArgs) Handles cmdReturnB.Click
        TimerInvoiceIDA.Stop()
        TimerInvoiceIDB.Stop()
        C1DockingTabFilter.Show()
    End Sub



End Class
