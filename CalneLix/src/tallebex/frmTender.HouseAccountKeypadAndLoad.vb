' Handles the house-account tender, the on-screen keypad, closing, function-key shortcuts and
' loading of the tender form. The house-account button fills in an amount and checks it against
' the customer's credit limit. If it fits, it records the tender, then refreshes totals with
' TenderedAmountTotal and RemainingAmount before calling Tender. The keypad buttons shown and the
' Z key all feed Append. Loading shows or hides each tender's panel from settings and fills the
' invoice and remaining totals. Several handlers share the str field and use txtAmount "0.00" to
' mean no amount has been entered.
Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

    Private Sub cmdHouseAccount_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdHouseAccount.Click
        Try
            Dim TenderSettingAmount As Double
            Dim totundertendered As Double = 0
            Dim totalcredit As Double
            Dim totaldue As Double

            ' In either classic register mode a named customer is required; the header text "Walk
            ' In Customer" means none is chosen, so the tender is refused, the totals are
            ' refreshed and the amount is reset.
            If My.Settings.RegisterSetupClassicMode Or My.Settings.RegisterSetup_ClassicV2 Then
                If FormClassic.lblHeaderCustomer.Text = "Walk In Customer" Then
                    str = ""
                    MessageBox.Show("You Must Select a Customer to Use This Tender", "House Account", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Call TenderedAmountTotal()
                    Call RemainingAmount()
                    txtAmount.Text = "0.00"
                    Exit Sub
                End If
            End If


            ' "0.00" means nothing was typed, so the amount defaults to what is still owed,
            ' computed by implicit string-to-number conversion; for example, invoice 50.00 with
            ' 20.00 tendered puts 30 in txtAmount and uses 30.
            If txtAmount.Text = "0.00" Then
                str = txtInvoiceTotal.Text - txtTenderedAmount.Text
                txtAmount.Text = str
                totundertendered = CDbl(str)
            Else
                ' When the invoice total text contains "(", the typed amount is negated before it
                ' is recorded, so 10.00 becomes -10.00.
                If txtInvoiceTotal.Text.Contains("(") Then
                    totundertendered = txtAmount.Text * -1
                Else
                    totundertendered = txtAmount.Text
                End If
            End If

            TenderSettingAmount = InvoiceCreditLimit

            ' The limit check adds the text of txtAmount, not the possibly negated
            ' totundertendered, to the existing balance. Example: balance 80, amount 30, limit 100
            ' gives 110, which is refused.
            totalcredit = InvoiceCustBalance + Convert.ToDouble(txtAmount.Text)
            If totalcredit <= TenderSettingAmount Then
                Call AddTendertoGrid("House Account", totundertendered, "")
                ' The field is enabled only long enough to set its Text and Value, then disabled
                ' again so it stays display-only.
                txtHouseAccount.Enabled = True
                txtHouseAccount.Text = totundertendered
                txtHouseAccount.Value = totundertendered
                txtHouseAccount.Enabled = False
                Call TenderedAmountTotal()
                Call RemainingAmount()
                str = ""
                ' Totals are refreshed and str is cleared before Tender runs, so Tender sees the
                ' new tendered and remaining values and an empty entry buffer.
                Call Tender(Sender, e)
                ' Restoring the "0.00" marker makes the next tender button default again to the
                ' remaining amount.
                txtAmount.Text = "0.00"
            Else
                str = ""
                txtAmount.Text = "0.00"
                totaldue = TenderSettingAmount - totalcredit
                ' totaldue is limit minus (balance plus amount), so in the refusal case it is
                ' negative; with the example above the message shows -10.
                MessageBox.Show("Customer Doesnt have enough credit - Limit " & totaldue, "House Account", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Call TenderedAmountTotal()
                Call RemainingAmount()
                txtAmount.Text = "0.00"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub cmdClear_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        ' Clear reuses Append with "-1" as its clear code. Digit buttons pass integers, while
        ' double zero passes the string "00".
        Call Append("-1")
    End Sub

    Private Sub btn00_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn00.Click
        Call Append("00")
    End Sub

    Private Sub btn3_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Call Append(3)
    End Sub

    Private Sub btn2_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Call Append(2)
    End Sub

    Private Sub btn1_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Call Append(1)
    End Sub

    Private Sub btn4_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Call Append(4)
    End Sub

    Private Sub btn5_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click
        Call Append(5)
    End Sub

    Private Sub btn6_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn6.Click
        Call Append(6)
    End Sub

    Private Sub btn7_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click
        Call Append(7)
    End Sub

    Private Sub btn8_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn8.Click
        Call Append(8)
    End Sub

    Private Sub btn9_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btn9.Click
        Call Append(9)
    End Sub


    Private Sub cmdclose_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Try
            ' Closing is blocked once any of these tender counters is nonzero. Tender_Cash is not
            ' among them, so a cash tender alone does not block closing.
            If Tender_Check <> 0 Or _
               Tender_Credit <> 0 Or _
               Tender_Debit <> 0 Or _
               Tender_EBTCash <> 0 Or _
               Tender_EBTFood <> 0 Or _
               Tender_GiftCard <> 0 Or _
               Tender_HouseAccount <> 0 Then

                MessageBox.Show("You have used a Tender. You must complete this transaction first.", "Tender", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmTender_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' F1 through F8 call the tender buttons' handlers directly in on-screen order: cash,
            ' credit, check, debit, food stamp, EBT cash, gift card, house account. F9, F11 and
            ' F12 are caught but do nothing.
            If e.KeyCode = Keys.F1 Then
                cmdCash_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F2 Then
                cmdCreditCard_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F3 Then
                cmdCheck_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F4 Then
                cmdDebit_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F5 Then
                cmdFoodStamp_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F6 Then
                cmdEBTCash_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F7 Then
                cmdGiftCard_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F8 Then
                cmdHouseAccount_ClickButtonArea(sender, e)
            ElseIf e.KeyCode = Keys.F9 Then

            ElseIf e.KeyCode = Keys.F11 Then

            ElseIf e.KeyCode = Keys.F12 Then

            End If
            ' Z acts as a double-zero key. SuppressKeyPress stops the letter from also being typed
            ' into the focused text box.
            If e.KeyCode = Keys.Z Then
                e.SuppressKeyPress = True
                Call Append("00")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmTender_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
            C1DockingTab1.ShowTabs = False
            Me.Height = "592"
            ' The tender state is reset first. Each setting below then shows or hides a tender's
            ' panel, button and amount field together.
            reset_tender()
            txtAmount.Focus()
            If My.Settings.TenderSetting_Cash_UseTender Then
                PanelCash.Visible = True
                cmdCash.Visible = True
                txtCash.Visible = True
            Else
                PanelCash.Visible = False
                cmdCash.Visible = False
                txtCash.Visible = False
            End If
            'Credit'
            If My.Settings.TenderSetting_Credit_UseTender Then
                PanelCredit.Visible = True
                cmdCreditCard.Visible = True
                txtCredit.Visible = True
            Else
                PanelCredit.Visible = False
                cmdCreditCard.Visible = False
                txtCredit.Visible = False
            End If
            'Check'
            If My.Settings.TenderSetting_Check_UseTender Then
                PanelCheck.Visible = True
                cmdCheck.Visible = True
                txtCheck.Visible = True
            Else
                PanelCheck.Visible = False
                cmdCheck.Visible = False
                txtCheck.Visible = False
            End If
            'Debit'
            If My.Settings.TenderSetting_Debit_UseTender Then
                PanelDebit.Visible = True
                cmdDebit.Visible = True
                txtDebit.Visible = True
            Else
                PanelDebit.Visible = False
                cmdDebit.Visible = False
                txtDebit.Visible = False
            End If
            'FoodStamp'
            If My.Settings.TenderSetting_FoodStamp_UseTender Then
                PanelEBTFood.Visible = True
                cmdFoodStamp.Visible = True
                txtFoodStamp.Visible = True
                Label4.Visible = True
                txtFoodStampTotal.Visible = True
                txtFoodStampTotal.Enabled = True
                ' The food-stamp eligible total shown excludes tax: the amount with tax minus the
                ' food-stamp taxes.
                txtFoodStampTotal.Text = FoodStampAmoutWithTax - FoodStampTaxes
            Else
                PanelEBTFood.Visible = False
                cmdFoodStamp.Visible = False
                txtFoodStamp.Visible = False
                Label4.Visible = False
                txtFoodStampTotal.Visible = False
            End If
            'EBTCASH'
            If My.Settings.TenderSetting_EBTCash_UseTender Then
                PanelEBTCash.Visible = True
                cmdEBTCash.Visible = True
                txtEBTCash.Visible = True
            Else
                PanelEBTCash.Visible = False
                cmdEBTCash.Visible = False
                txtEBTCash.Visible = False
            End If
            'GiftCard'
            If My.Settings.TenderSetting_GiftCard_UseTender Then
                PanelGiftCard.Visible = True
                cmdGiftCard.Visible = True
                txtGiftCard.Visible = True
            Else
                PanelGiftCard.Visible = False
                cmdGiftCard.Visible = False
                txtGiftCard.Visible = False
            End If
            'House Account'
            If My.Settings.TenderSetting_HouseAccount_UseTender Then
                PanelHouseAccount.Visible = True
                cmdHouseAccount.Visible = True
                txtHouseAccount.Visible = True
            Else
                PanelHouseAccount.Visible = False
                cmdHouseAccount.Visible = False
                txtHouseAccount.Visible = False
            End If

            txtAmount.Text = "0.00"
            ' "#.00" always gives two decimals but omits a leading zero, so 12.5 shows "12.50" and
            ' 0.5 shows ".50". Remaining starts equal to this text because nothing has been
            ' tendered yet.
            txtInvoiceTotal.Text = Format(InvoiceTotal, "#.00")
            txtRemaining.Enabled = True
            txtRemaining.Text = txtInvoiceTotal.Text
            invoice_id = InvoiceNumber

            ' Quick cash runs the cash tender immediately, after the invoice total and remaining
            ' fields are filled, so the handler works from current totals.
            If QuickCash = True Then
                cmdCash_ClickButtonArea(sender, e)
            End If

            If My.Settings.UseDriveThruSystem = True Then
                ' With the drive-thru system enabled, the invoice's tax and total are sent to the
                ' database when the tender screen opens.
                dbConnection.UpdatedrivethruTotalTotaled(invoice_id, InvoiceTax, InvoiceTotal)
            End If
            If My.Settings.ShowOrderType = False Then
                lblOrder.Visible = False
            End If


            'Txt Line up

            txtInvoiceTotal.Left = txtAmount.Left - ((txtInvoiceTotal.Width) - txtAmount.Width)
            ' This line and the one above right-align each box with txtAmount: Left = amount.Left
            ' - (width - amount.Width). Example: amount at Left 300, width 100, and a 150-wide box
            ' give Left 250, so both right edges sit at 400.
            txtTenderedAmount.Left = txtAmount.Left - ((txtTenderedAmount.Width) - txtAmount.Width)

            txtFoodStampTotal.Left = txtAmount.Left - ((txtFoodStampTotal.Width) - txtAmount.Width)
            ' Remaining is right-aligned with FlowLayoutPanel1 by the same formula rather than
            ' with txtAmount.
            txtRemaining.Left = FlowLayoutPanel1.Left - ((txtRemaining.Width) - FlowLayoutPanel1.Width)
            ' Focus is set again last, after the visibility and layout changes, so keyboard entry
            ' goes to the amount box.
            txtAmount.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
End Namespace
