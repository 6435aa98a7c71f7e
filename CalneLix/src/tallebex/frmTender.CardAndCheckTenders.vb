' Handles the check, debit, EBT food stamp and gift card buttons on the tender screen. Each one
' turns the amount box into a tender. Each handler takes the typed amount, or the balance still
' owed when the box reads 0.00, and writes it into its own tender field. It may then open a check,
' daily-deal, security or card-processor dialog, chosen by My.Settings. Paths that record a
' payment call AddTendertoGrid, then TenderedAmountTotal and RemainingAmount in that order, clear
' txtAmount and the form-level str, and call Tender with the original sender and arguments.
' Refused or cancelled paths zero the tender field, run the same two totals and exit with no grid
' row.
Option Explicit On
Imports CalneLix.dbConnection
Imports System.Windows.Forms

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

#Region "Tender control"
#End Region

    ''' <summary>
    ''' Records a check tender after up to three gates, in this order: the check-file dialog, the
    ''' daily-deal voucher, then the over-tender security override. Any refusal zeroes txtCheck and
    ''' returns before AddTendertoGrid runs.
    ''' </summary>
    Private Sub cmdCheck_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        Try
            Dim dblamount As Double = 0.0
            ''just in case that no amount entered on textbox
            If txtAmount.Text = "0.00" Then
                ' Default amount is the balance owed: the invoice total text minus the tendered
                ' text, converted implicitly. For example, 42.50 less 10.00 gives 32.5, which is
                ' also written back into txtAmount and kept in str.
                str = txtInvoiceTotal.Text - txtTenderedAmount.Text
                txtAmount.Text = str
                dblamount = str
            ElseIf txtInvoiceTotal.Text.Contains("(") Then
                ' A parenthesised invoice total is treated as a negative invoice, so a typed 12.00
                ' is recorded as -12.
                dblamount = txtAmount.Text * -1
            Else
                dblamount = txtAmount.Text
            End If

            ' The tender field is enabled only while it is written, then disabled again. The same
            ' four lines reset it to 0.00 on each refusal below.
            txtCheck.Enabled = True
            txtCheck.Text = dblamount
            txtCheck.Value = dblamount
            txtCheck.Enabled = False
            ' A zero amount skips the check-file dialog. Text is compared with 0 after implicit
            ' conversion.
            If txtCheck.Text <> 0 And My.Settings.RegisterSetupUseCheckFile = True Then
                ''show checking dialogbox
                Dim cashcheck As New frmCashCheck
                cashcheck.amount = txtCheck.Text
                cashcheck.tender = Me
                cashcheck.orderid = invoice_id
                cashcheck.ShowDialog()
                ' cancelcheck is a form-level flag read after the dialog closes; the dialog was
                ' handed this form as tender. When it is True, nothing is recorded and the amount
                ' box is reset.
                If cancelcheck = True Then
                    txtCheck.Enabled = True
                    txtCheck.Text = "0.00"
                    txtCheck.Value = "0.00"
                    txtCheck.Enabled = False
                    Call TenderedAmountTotal()
                    Call RemainingAmount()
                    str = ""
                    txtAmount.Text = "0.00"
                    cashcheck.Dispose()
                    Exit Sub
                End If
                cashcheck.Dispose()
            End If
            ' The voucher is asked for with the same signed dblamount, and before the over-tender
            ' test, so a refused voucher ends the tender without any security prompt.
            If My.Settings.UseDailyDeal = True Then
                Dim dailydeal As New frmDailyDeal
                dailydeal.invoiceid = invoice_id
                dailydeal.Amount = dblamount
                dailydeal.ShowDialog()
                If dailydeal.accepted = True Then

                Else
                    MessageBox.Show("Can't cancel transaction. You must select a valid voucher to continue.", "Daily Deal", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtCheck.Enabled = True
                    txtCheck.Text = "0.00"
                    txtCheck.Value = "0.00"
                    txtCheck.Enabled = False
                    Call TenderedAmountTotal()
                    Call RemainingAmount()
                    str = ""
                    txtAmount.Text = "0.00"
                    dailydeal.Dispose()
                    dailydeal = Nothing
                    Exit Sub
                End If


            End If
            ' The over-tender limit is enforced only when TenderSetting_Check_AllowOverTender is
            ' on. For example, 150 against a CheckOTAmount of 100 needs the last user to pass
            ' security check 61 or an override.
            If txtCheck.Text <> 0 And My.Settings.TenderSetting_Check_AllowOverTender = True Then
                If dblamount > Convert.ToDouble(My.Settings.CheckOTAmount) Then
                    Dim securityMessage As String = String.Empty
                    ' CheckSecurity fills securityMessage by reference. On failure, that text and
                    ' form id 61 go to frmSecurityOverride, and only an authorised override lets
                    ' the flow reach AddTendertoGrid.
                    If (Not dbConnection.CheckSecurity(61, My.Settings.RegisterSetup_LastUserPassword, True, securityMessage, My.Settings.RegisterSetup_LastUserID)) Then
                        Dim overrideForm As New frmSecurityOverride()
                        overrideForm.SecurityMessage = securityMessage
                        overrideForm.FormId = 61
                        overrideForm.ShowDialog()
                        If (overrideForm.Authorized) Then
                            ' Continue with transaction.
                        Else
                            txtCheck.Enabled = True
                            txtCheck.Text = "0.00"
                            txtCheck.Value = "0.00"
                            txtCheck.Enabled = False
                            Call TenderedAmountTotal()
                            Call RemainingAmount()
                            str = ""
                            txtAmount.Text = "0.00"
                            overrideForm.Dispose()
                            Exit Sub
                        End If
                        overrideForm.Dispose()
                    End If
                End If
            End If
            ' The check field is cleared before recording because the amount now lives in the grid
            ' row. Totals are recomputed before Tender runs.
            txtCheck.Enabled = True
            txtCheck.Text = "0.00"
            txtCheck.Value = "0.00"
            txtCheck.Enabled = False
            Call AddTendertoGrid("Check", dblamount, "")
            Call TenderedAmountTotal()
            Call RemainingAmount()
            str = ""
            txtAmount.Text = "0.00"
            Call Tender(Sender, e)
        Catch ex As Exception
            ' Unexpected errors are shown with this handler's name as the caption. Fields already
            ' changed before the error are left as they are.
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    ''' <summary>
    ''' Records a debit tender. PCCharge is tested first, so it wins when both processor settings
    ''' are on. It captures through frmCreditCardScan and records no authorization number.
    ''' MercuryPay captures through frmCreditCardMercury and records AuthorizationNum and the
    ''' approved cash back.
    ''' </summary>
    Private Sub cmdDebit_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdDebit.Click
        Try
            Dim dblamount As Double = 0.0   ''Entered amount of textbox
            ''just in case that no amount entered on textbox
            If txtAmount.Text = "0.00" Then
                str = txtInvoiceTotal.Text - txtTenderedAmount.Text
                txtAmount.Text = str
                dblamount = str
            ElseIf txtInvoiceTotal.Text.Contains("(") Then
                dblamount = txtAmount.Text * -1
            Else
                dblamount = txtAmount.Text
            End If

            txtDebit.Enabled = True
            txtDebit.Text = dblamount
            txtDebit.Value = dblamount
            txtDebit.Enabled = False
            ' Without PCCharge or MercuryPay, or for a zero amount, the payment is recorded below
            ' as "Debit" with an empty authorization number.
            If txtDebit.Text <> 0 And (My.Settings.RegisterSetupUsePCCharge = True Or My.Settings.RegisterSetupUseMercuryPay = True) Then
                txtDebit.Enabled = True  ''textbox should be enabled to make the plug-in
                ' txtInvoiceTotal is enabled here and is not disabled again in this handler.
                txtInvoiceTotal.Enabled = True

                ' Where the amount is negative, the dollar amount is made absolute and the card processor type is changed.
                If My.Settings.RegisterSetupUsePCCharge = True Then
                    Dim bd As New frmCreditCardScan()

                    bd.txtTicket.Text = InvoiceNumber

                    txtDebit.Enabled = True
                    bd.txtAmount.Text = Convert.ToDouble(txtDebit.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Replace("-", "")).ToString(0.0)
                    txtDebit.Enabled = False
                    ' A minus sign is what selects the credit transaction for PCCharge. The
                    ' Mercury branch tests for parentheses instead.
                    If txtDebit.Text.Contains("-") Then
                        bd.cboTrans.Text = "2   CREDIT"
                    End If
                    bd.txtCard.Focus()
                    bd.ShowDialog()

                    Try
                        ' A cancel resets the tender through reset_tender. Any exception from that
                        ' step is swallowed so the Captured test still runs.
                        If bd.Canceled = True Then

                            ' Reset the payment type.
                            reset_tender()
                        End If
                    Catch ex As Exception

                    End Try
                    ' Without a capture the handler leaves at once, skipping the totals and the
                    ' Tender call at the end.
                    If Not bd.Captured Then
                        Exit Sub   ''invoice process canceled
                    End If
                    ' A captured PCCharge debit then falls through to the common block after this
                    ' If.
                    Call AddTendertoGrid("Debit", dblamount, "")

                ElseIf My.Settings.RegisterSetupUseMercuryPay = True Then

                    Dim bd As New frmCreditCardMercury()
                    bd.txtTicket.Text = InvoiceNumber

                    txtDebit.Enabled = True
                    ' Mercury receives the amount with sign and formatting stripped. A
                    ' parenthesised debit switches the dialog to a return.
                    bd.txtAmount.Text = txtDebit.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Replace("-", "").Trim
                    If txtDebit.Text.Contains("(") Then
                        bd.transactionType.Text = "return"
                    End If
                    bd.cmdManualTran.Visible = False
                    ' TranTypeDebit runs the shared Mercury dialog as a debit, with its
                    ' manual-transaction button hidden.
                    bd.TranTypeDebit = True
                    bd.ShowDialog()
                    txtDebit.Enabled = False
                    If bd.Canceled Then
                        txtDebit.Enabled = True
                        txtDebit.Text = "0.00"
                        txtDebit.Value = "0.00"
                        txtDebit.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        bd.Dispose()
                        str = ""
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If
                    ' A dialog that closes neither cancelled nor captured is reset the same way,
                    ' except that str is left as it was.
                    If Not bd.Captured Then
                        bd.Dispose()
                        txtDebit.Enabled = True
                        txtDebit.Text = "0.00"
                        txtDebit.Value = "0.00"
                        txtDebit.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If
                    ' This is always true at this point. The path copies the approved cash back
                    ' into the form-level CashBack and returns after Tender, so it never reaches
                    ' the common block below.
                    If bd.Captured Then
                        Call AddTendertoGrid("Debit", dblamount, bd.AuthorizationNum)
                        CashBack = bd.cashBackApproved
                        bd.Dispose()
                        txtDebit.Enabled = True
                        txtDebit.Text = "0.00"
                        txtDebit.Value = "0.00"
                        txtDebit.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        str = ""
                        txtAmount.Text = "0.00"
                        Call Tender(Sender, e)
                        Exit Sub
                    End If

                End If
            Else
                Call AddTendertoGrid("Debit", dblamount, "")
                txtDebit.Enabled = True
                txtDebit.Text = "0.00"
                txtDebit.Value = "0.00"
                txtDebit.Enabled = False
                Call TenderedAmountTotal()
                Call RemainingAmount()
                str = ""
                txtAmount.Text = "0.00"
            End If

            ' Reached after a PCCharge capture or the non-processor branch. Unlike the other
            ' exits, it leaves txtDebit holding the recorded amount rather than 0.00 when Tender
            ' is called.
            txtDebit.Enabled = True
            txtDebit.Text = dblamount
            txtDebit.Value = dblamount
            txtDebit.Enabled = False
            Call TenderedAmountTotal()
            Call RemainingAmount()
            str = ""
            txtAmount.Text = "0.00"
            Call Tender(Sender, e)

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Records an EBT food stamp tender, capped by txtFoodStampTotal, the amount still eligible.
    ''' Only MercuryPay runs a card capture here. With PCCharge alone, no processor, or a zero
    ''' amount, the amount stays in txtFoodStamp and no grid row is added.
    ''' </summary>
    Private Sub cmdFoodStamp_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdFoodStamp.Click
        Try
            ' Only the exact text $0.00 counts as having no eligible items. This check runs before
            ' any amount is worked out.
            If txtFoodStampTotal.Text = "$0.00" Then
                MessageBox.Show("Non EBT Items on this Invoice", "EBT Warning Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtFoodStamp.Enabled = True
                txtFoodStamp.Text = "0.00"
                txtFoodStamp.Value = "0.00"
                txtFoodStamp.Enabled = False
                Call TenderedAmountTotal()
                Call RemainingAmount()
                str = ""
                txtAmount.Text = "0.00"
                Exit Sub
            End If
            Dim dblamount As Double = 0.0   ''Entered amount of textbox

            ''just in case that no amount entered on textbox
            If txtAmount.Text = "0.00" Then
                ' The default EBT amount is the eligible total less everything tendered so far,
                ' not only earlier EBT payments. For example, 20.00 eligible with 5.00 tendered
                ' gives 15. Captured EBT payments already came off the eligible total, so they are
                ' added back.
                str = txtFoodStampTotal.Text - txtTenderedAmount.Text + Tender_EBTFood
                txtAmount.Text = str
                dblamount = str
            ElseIf txtAmount.Text.Contains("(") Then
                dblamount = txtAmount.Text * -1
            Else
                dblamount = txtAmount.Text
            End If
            ' The cap compares txtAmount, which holds the default balance when nothing was typed,
            ' against the eligible total. With 20.00 eligible, typing 25 is refused while 15
            ' passes.
            If Convert.ToDouble(txtAmount.Text) > txtFoodStampTotal.Text Then
                MessageBox.Show("Amount can not be greater than approved Food Stamp Amount.", "EBT Warning Message", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtFoodStamp.Enabled = True
                txtFoodStamp.Text = "0.00"
                txtFoodStamp.Value = "0.00"
                txtFoodStamp.Enabled = False
                Call TenderedAmountTotal()
                Call RemainingAmount()
                str = ""
                txtAmount.Text = "0.00"
                Exit Sub
            End If
            txtFoodStamp.Enabled = True  ''textbox should be enabled to make the plug-in

            txtFoodStamp.Text = dblamount
            txtFoodStamp.Value = dblamount
            txtFoodStamp.Enabled = False

            ' Only the MercuryPay setting leads to a capture inside this block. With PCCharge
            ' alone, the block is entered and left without a dialog.
            If txtFoodStamp.Text <> 0 And (My.Settings.RegisterSetupUsePCCharge = True Or My.Settings.RegisterSetupUseMercuryPay = True) Then
                txtFoodStamp.Enabled = True  ''textbox should be enabled to make the plug-in

                txtFoodStamp.Enabled = True
                If My.Settings.RegisterSetupUseMercuryPay = True Then
                    Dim bd As New frmCreditCardMercury()
                    bd.txtTicket.Text = InvoiceNumber
                    ' The amount goes out unsigned. A parenthesised field switches the dialog to a
                    ' return.
                    bd.txtAmount.Text = txtFoodStamp.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Replace("-", "").Trim
                    If txtFoodStamp.Text.Contains("(") Then
                        bd.transactionType.Text = "return"
                    End If
                    ' TranTypeEBTFood runs the shared Mercury dialog as an EBT food transaction.
                    bd.TranTypeEBTFood = True
                    bd.ShowDialog()
                    txtFoodStamp.Enabled = False

                    If bd.Canceled Then
                        txtFoodStamp.Enabled = True
                        txtFoodStamp.Text = "0.00"
                        txtFoodStamp.Value = "0.00"
                        txtFoodStamp.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        bd.Dispose()
                        str = ""
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If
                    If Not bd.Captured Then
                        bd.Dispose()
                        txtFoodStamp.Enabled = True
                        txtFoodStamp.Text = "0.00"
                        txtFoodStamp.Value = "0.00"
                        txtFoodStamp.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If
                    If bd.Captured Then
                        ' The captured amount comes off the eligible total, which also caps later
                        ' EBT tenders. For example, 20.00 eligible less 15 captured leaves 5.
                        txtFoodStampTotal.Text -= dblamount
                        ' Food stamp taxes are taken off the invoice total once. The flag stops a
                        ' second EBT capture on the same invoice from removing them again.
                        If FoodStampTaxesAlreadyExempted = False Then
                            txtInvoiceTotal.Text -= FoodStampTaxes
                            FoodStampTaxesAlreadyExempted = True
                        End If
                        Call AddTendertoGrid("EBT FoodStamp", dblamount, bd.AuthorizationNum)
                        bd.Dispose()
                        txtFoodStamp.Enabled = True
                        txtFoodStamp.Text = "0.00"
                        txtFoodStamp.Value = "0.00"
                        txtFoodStamp.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        str = ""
                        txtAmount.Text = "0.00"
                        Call Tender(Sender, e)
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If

                End If

            End If

            ' Reached without a capture. The amount stays in txtFoodStamp, no grid row is added,
            ' and neither the eligible total nor the invoice taxes change before Tender is called.
            txtFoodStamp.Enabled = True
            txtFoodStamp.Text = dblamount
            txtFoodStamp.Value = dblamount
            txtFoodStamp.Enabled = False
            str = ""
            txtAmount.Text = "0.00"
            Call TenderedAmountTotal()
            Call RemainingAmount()
            Call Tender(Sender, e)


        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Records a gift card tender. When a processor is set, the amount may not exceed the typed
    ''' amount or the remaining balance. PCCharge captures through frmGiftCard and records the
    ''' requested amount. MercuryPay captures through frmGiftCardMercury and records the approved
    ''' amount and authorization number.
    ''' </summary>
    Private Sub cmdGiftCard_ClickButtonArea(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cmdGiftCard.Click
        Try

            Dim dblamount As Double = 0.0   ''Entered amount of textbox
            ''just in case that no amount entered on textbox
            If txtAmount.Text = "0.00" Then
                ' Same default as the check and debit handlers: the balance owed on the invoice.
                str = txtInvoiceTotal.Text - txtTenderedAmount.Text
                txtAmount.Text = str
                dblamount = str
            ElseIf txtInvoiceTotal.Text.Contains("(") Then
                dblamount = txtAmount.Text * -1
            Else
                dblamount = txtAmount.Text
            End If

            txtGiftCard.Enabled = True  ''textbox should be enabled to make the plug-in
            txtGiftCard.Text = dblamount
            txtGiftCard.Value = dblamount
            txtGiftCard.Enabled = False
            ' Errors in the processor section are shown with a "gift card section" suffix. The
            ' gift card field is then cleared and nothing is recorded.
            Try
                If txtGiftCard.Text <> 0 And (My.Settings.RegisterSetupUsePCCharge = True Or My.Settings.RegisterSetupUseMercuryPay = True) Then
                    ' No change may be given from a gift card. With 30.00 remaining, a 40.00 gift
                    ' tender is refused and cleared.
                    If CDbl(txtGiftCard.Text) > CDbl(txtAmount.Text) Or CDbl(txtGiftCard.Text) > CDbl(txtRemaining.Text) Then
                        MessageBox.Show("you can not have change")
                        txtGiftCard.Enabled = True  ''textbox should be enabled to make the plug-in
                        txtGiftCard.Text = "0.00"
                        txtGiftCard.Value = "0.00"
                        txtGiftCard.Enabled = False
                        Call TenderedAmountTotal()
                        Call RemainingAmount()
                        str = ""
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If
                    If My.Settings.RegisterSetupUsePCCharge = True Then
                        Dim cd As New frmGiftCard

                        txtGiftCard.Enabled = True
                        cd.cboTrans.Text = "25  REDEMPTION/SALE"
                        cd.txtAmount.Text = txtGiftCard.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Trim
                        txtGiftCard.Enabled = False
                        ' Parentheses in the field text switch the transaction from 25
                        ' REDEMPTION/SALE to 0B REFUND.
                        If txtGiftCard.Text.Contains("(") Then
                            cd.cboTrans.Text = "0B  REFUND"
                        End If
                        cd.InvoiceId = InvoiceNumber
                        cd.txtCard.Focus()
                        cd.ShowDialog()
                        Try
                            If cd.Canceled = True Then
                                reset_tender()
                            End If
                        Catch ex As Exception

                        End Try
                        ' Any result without a capture, cancelled or not, resets through
                        ' reset_tender and leaves before the totals or Tender run.
                        If Not cd.Captured Then
                            reset_tender()
                            Exit Sub
                        End If
                        ' A captured PCCharge gift card is recorded at the requested amount with
                        ' no authorization number, then continues to the closing block.
                        Call AddTendertoGrid("GiftCard", dblamount, "")
                    ElseIf My.Settings.RegisterSetupUseMercuryPay = True Then
                        ' The local variable shares its type's name; the members used below belong
                        ' to this instance.
                        Dim frmGiftCardMercury As New frmGiftCardMercury()
                        txtGiftCard.Enabled = True
                        frmGiftCardMercury.transactionType.Text = "Sale"

                        frmGiftCardMercury.txtAmount.Text = txtGiftCard.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Trim
                        txtGiftCard.Enabled = False
                        If txtGiftCard.Text.Contains("(") Then
                            frmGiftCardMercury.transactionType.Text = "Return"
                        End If
                        frmGiftCardMercury.txtTicket.Text = InvoiceNumber

                        frmGiftCardMercury.ShowDialog()

                        If frmGiftCardMercury.Canceled Then
                            txtGiftCard.Enabled = True  ''textbox should be enabled to make the plug-in
                            txtGiftCard.Text = "0.00"
                            txtGiftCard.Value = "0.00"
                            txtGiftCard.Enabled = False
                            Call TenderedAmountTotal()
                            Call RemainingAmount()
                            frmGiftCardMercury.Dispose()
                            str = ""
                            txtAmount.Text = "0.00"
                            Exit Sub
                        End If
                        If Not frmGiftCardMercury.Captured Then
                            txtGiftCard.Enabled = True  ''textbox should be enabled to make the plug-in
                            txtGiftCard.Text = "0.00"
                            txtGiftCard.Value = "0.00"
                            txtGiftCard.Enabled = False
                            Call TenderedAmountTotal()
                            Call RemainingAmount()
                            frmGiftCardMercury.Dispose()
                            str = ""
                            txtAmount.Text = "0.00"
                            Exit Sub
                        End If
                        If frmGiftCardMercury.Captured Then
                            ' The grid row takes GiftCardApprovedAmount from the dialog rather
                            ' than dblamount, so it carries the figure the dialog reports as
                            ' approved.
                            Call AddTendertoGrid("GiftCard", frmGiftCardMercury.GiftCardApprovedAmount, frmGiftCardMercury.AuthorizedNumber)
                            frmGiftCardMercury.Dispose()
                            txtGiftCard.Enabled = True  ''textbox should be enabled to make the plug-in
                            txtGiftCard.Text = "0.00"
                            txtGiftCard.Value = "0.00"
                            txtGiftCard.Enabled = False
                            Call TenderedAmountTotal()
                            Call RemainingAmount()
                            str = ""
                            txtAmount.Text = "0.00"
                            Call Tender(Sender, e)
                            Exit Sub
                        End If
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name & "gift card section", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtGiftCard.Enabled = True  ''textbox should be enabled to make the plug-in
                txtGiftCard.Text = "0.00"
                txtGiftCard.Value = "0.00"
                txtGiftCard.Enabled = False
                Call TenderedAmountTotal()
                Call RemainingAmount()
                str = ""
                txtAmount.Text = "0.00"
                Exit Sub
            End Try
            ' Reached after a PCCharge capture, or when no processor is set or the amount is zero.
            ' In the last two cases no grid row is added and txtGiftCard still holds the amount.
            Call TenderedAmountTotal()
            Call RemainingAmount()
            str = ""
            txtAmount.Text = "0.00"
            Call Tender(Sender, e)


        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

End Class
End Namespace
