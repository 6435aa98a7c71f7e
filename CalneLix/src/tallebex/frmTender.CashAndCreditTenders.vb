' Handles the cash and credit card buttons of the tender form, plus the reset that clears every
' tender box. Each button works out an amount due, either from what the cashier typed in txtAmount
' or, while that still reads "0.00", from the invoice total less what is already tendered. It
' records the tender as a row in C1FlexGrid1 through AddTendertoGrid, calls TenderedAmountTotal
' before RemainingAmount, and then hands off to Tender. The form-level str and txtAmount serve as
' a shared entry buffer and are reset once a tender is recorded. Card tenders may pass through a
' PCCharge or MercuryPay dialog, chosen by My.Settings.
Imports C1.Win.C1Input

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

    Public WithEvents txtDiscount As C1.Win.C1Input.C1NumericEdit

    Public Sub reset_tender()
        ' Any failing assignment is skipped and the remaining resets still run.
        On Error Resume Next
        txtDiscount.Text = dTotalDiscount.ToString
        ' Each tender box is enabled only for the write and then disabled again, so it shows an
        ' amount but cannot take typed input.
        txtCash.Enabled = True
        txtCash.Text = "0.00"
        txtCash.Enabled = False
        txtCredit.Enabled = True
        txtCredit.Text = "0.00"
        txtCredit.Enabled = False
        txtCheck.Enabled = True
        txtCheck.Text = "0.00"
        txtCheck.Enabled = False
        txtDebit.Enabled = True
        txtDebit.Text = "0.00"
        txtDebit.Enabled = False
        txtFoodStamp.Enabled = True
        txtFoodStamp.Text = "0.00"
        txtFoodStamp.Enabled = False
        txtEBTCash.Enabled = True
        txtEBTCash.Text = "0.00"
        txtEBTCash.Enabled = False
        txtGiftCard.Enabled = True
        txtGiftCard.Text = "0.00"
        txtGiftCard.Enabled = False
        txtHouseAccount.Enabled = True
        txtHouseAccount.Text = "0.00"
        txtHouseAccount.Enabled = False
        txtFoodStampTotal.Enabled = True
        txtFoodStampTotal.Text = "0.00"
        txtFoodStampTotal.Enabled = False
        ' All seven tender buttons are re-enabled, so a fresh tender can start with any method.
        cmdCash.Enabled = True
        cmdCheck.Enabled = True
        cmdCreditCard.Enabled = True
        cmdDebit.Enabled = True
        cmdFoodStamp.Enabled = True
        cmdGiftCard.Enabled = True
        cmdHouseAccount.Enabled = True
        txtRemaining.Text = "0.00"
        txtTenderedAmount.Text = "0.00"
        ' Totals are recomputed after the fields are zeroed, tendered total first and then the
        ' remaining amount, the same order the button handlers use.
        TenderedAmountTotal()
        RemainingAmount()
    End Sub
    Private Sub AddTendertoGrid(ByVal Tender As String, ByVal Amount As Double, ByVal Auth As String)
        ' Sets the form height to 687 each time a row is added; VB converts the string to an
        ' Integer.
        Me.Height = "687"
        Dim MyRow As C1.Win.C1FlexGrid.Row
        ' The new row takes the tender name in column 1, the authorization number in column 2 and
        ' the amount in column 3.
        MyRow = Me.C1FlexGrid1.Rows.Add()
        MyRow(1) = Tender
        MyRow(2) = Auth
        MyRow(3) = Amount
    End Sub
    Private Sub cmdCash_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdCash.Click
        Try
            Dim AmountDue As Double = 0
            ''''''''''''''''''''''''''''''''''''
            '##INVOICE - RECEIPT
            ''''''''''''''''''''''''''''''''''''

            If Len(str) > 10 Then
                ' Rejects the entry when the shared str buffer holds more than ten characters,
                ' clearing both str and txtAmount so the next attempt starts empty.
                MessageBox.Show("Large Amount")
                str = Nothing
                txtAmount.Text = "0.00"
                Exit Sub
            End If
            If txtAmount.Text = "0.00" Then
                ' With no typed amount, the due amount is the balance: an invoice of 25.00 with
                ' 10.00 already tendered gives 15, which is written back into txtAmount
                ' unformatted.
                str = CType(txtInvoiceTotal.Text, Double) - CType(txtTenderedAmount.Text, Double)
                txtAmount.Text = str
                AmountDue = CType(str, Double)
            ElseIf txtInvoiceTotal.Text.Contains("(") Then 'Credit Amounts Will Be Negative Values
                ' An invoice total shown in parentheses is a credit, so the typed amount is
                ' negated; typing 5.00 gives -5.
                AmountDue = CType(txtAmount.Text, Double) * -1
            Else
                AmountDue = CType(txtAmount.Text, Double)
                ' Reached when the typed amount is zero but not written exactly as "0.00", for
                ' example "0".
                If AmountDue = 0 Then
                    MessageBox.Show("Cash = 0 Not Allowed")
                    Exit Sub
                End If
            End If

            AddTendertoGrid("Cash", AmountDue, "")

            ''''''''''''''''''''''''''''''''''''
            '##INVOICE
            ''''''''''''''''''''''''''''''''''''
            txtCash.Enabled = True
            ' Text and Value are both set, so the edit control displays and reports the same
            ' amount.
            txtCash.Text = AmountDue
            txtCash.Value = AmountDue

            txtCash.Enabled = False
            ' TenderedAmountTotal must run before RemainingAmount, because txtRemaining is read
            ' again a few lines below.
            TenderedAmountTotal()
            RemainingAmount()
            str = ""
            txtAmount.Text = "0.00"
            ' Tender runs before the auto-save check, and that check reads state Tender may have
            ' changed, including whether cmdCash is still enabled.
            Tender(Sender, e)
            ' Tender has saved when cmdSave_Click locked the tender buttons; the change page is not
            ' visible yet while the form loads (quick cash), so it alone would save a second time.
            If C1DockingTabChange.Visible = False And cmdCash.Enabled Then
                ' The remaining and invoice totals are parsed from their text boxes to decide
                ' whether the sale can be saved without further input.
                Dim Remaining As Double = CType(txtRemaining.Text, Double)
                Dim Total As Double = CType(txtInvoiceTotal.Text, Double)
                If txtInvoiceTotal.Text.Contains("(") Then
                    '' Do Nothing Payment is Less then Returns
                ElseIf Remaining > Total Or Remaining = "0.0" Then
                    ' Saves when nothing remains or the remaining amount exceeds the invoice
                    ' total; VB converts "0.0" to the Double 0 for the comparison.
                    cmdSave_Click()
                End If
            End If

        Catch ex As Exception
            ' The handler's own name becomes the caption, so the error box shows which button
            ' failed.
            MessageBox.Show(ex.Message, Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub cmdCreditCard_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdCreditCard.Click
        Dim Capture As Boolean = False
        Try
            Dim AmountDue As Double = 0

            ''''''''''''''''''''''''''''''''''''
            '##INVOICE - RECEIPT
            ''''''''''''''''''''''''''''''''''''

            If txtAmount.Text = "0.00" Then
                ' The balance is formatted to two decimals: 25.00 less 10.50 gives "14.50".
                str = Format(CDbl(txtInvoiceTotal.Text) - CDbl(txtTenderedAmount.Text), "0.00")
                txtAmount.Text = str
                AmountDue = CType(str, Double)
            ElseIf txtInvoiceTotal.Text.Contains("(") Then 'Credit Amounts Will Be Negative Values
                AmountDue = CType(txtAmount.Text, Double) * -1
            Else
                AmountDue = CType(txtAmount.Text, Double)
            End If

            ''''''''''''''''''''''''''''''''''''
            '##INVOICE
            ''''''''''''''''''''''''''''''''''''
            txtCredit.Enabled = True
            ' The credit box holds the amount first, because the processor checks below read
            ' txtCredit.Value and txtCredit.Text.
            txtCredit.Text = AmountDue
            txtCredit.Value = AmountDue
            txtCredit.Enabled = False
            ' The card processor path runs only for a nonzero amount and only when PCCharge or
            ' MercuryPay is enabled; otherwise the manual branch further down is used.
            If txtCredit.Value <> 0 And (My.Settings.RegisterSetupUsePCCharge Or My.Settings.RegisterSetupUseMercuryPay) Then
                txtCredit.Enabled = True
                txtInvoiceTotal.Enabled = True
                ' A card cannot produce change: with 12.00 remaining, a 15.00 charge is refused
                ' and the credit box and buffer are cleared.
                If txtCredit.Value > InvoiceTotal Or txtCredit.Value > txtRemaining.Text Then
                    MessageBox.Show("you can not have change", "Credit Card", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtCredit.Enabled = True
                    txtCredit.Text = "0.00"
                    txtCredit.Value = "0.00"
                    txtCredit.Enabled = False
                    TenderedAmountTotal()
                    RemainingAmount()
                    str = ""
                    txtAmount.Text = "0.00"
                    Exit Sub
                End If
                If My.Settings.RegisterSetupUsePCCharge Then
                    Dim cCreditCardPCCharge As New frmCreditCardScan
                    cCreditCardPCCharge.txtTicket.Text = InvoiceNumber
                    txtCredit.Enabled = True
                    ' Formatting is stripped before the dialog gets the amount, so "($1,234.50)"
                    ' becomes "1234.50".
                    cCreditCardPCCharge.txtAmount.Text = txtCredit.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Trim
                    txtCredit.Enabled = False
                    If txtCredit.Text.Contains("(") Then
                        ' A parenthesized credit amount means a refund, so the dialog's
                        ' transaction type is switched.
                        cCreditCardPCCharge.cboTrans.Text = "2   CREDIT"
                    End If

                    cCreditCardPCCharge.txtCard.Focus()
                    cCreditCardPCCharge.ShowDialog()
                    If cCreditCardPCCharge.Canceled Then
                        ' On cancel every tender box is reset; the capture check that follows then
                        ' decides whether to stop.
                        reset_tender()
                    End If
                    ' An uncaptured charge ends the handler; a captured one falls through to the
                    ' shared tail with txtCredit still holding the charged amount.
                    If cCreditCardPCCharge.Captured = False Then
                        Exit Sub
                    ElseIf cCreditCardPCCharge.Captured = True Then
                        ' A captured charge is recorded, then falls through to the shared tail
                        ' below, which recomputes totals and calls Tender.
                        AddTendertoGrid("Credit", AmountDue, "")
                        Capture = True
                    End If

                ElseIf My.Settings.RegisterSetupUseMercuryPay Then

                    Dim cCreditCardMercury As New frmCreditCardMercury
                    cCreditCardMercury.txtTicket.Text = InvoiceNumber
                    txtCredit.Enabled = True
                    ' The MercuryPay dialog gets the invoice number and the same stripped amount;
                    ' a refund sets its transaction type to "return".
                    cCreditCardMercury.txtAmount.Text = txtCredit.Text.Replace("$", "").Replace("(", "").Replace(")", "").Replace(",", "").Trim
                    txtCredit.Enabled = False
                    If txtCredit.Text.Contains("(") Then
                        cCreditCardMercury.transactionType.Text = "return"
                    End If
                    cCreditCardMercury.ShowDialog()
                    ' On cancel the credit box is zeroed, the totals are recomputed and the dialog
                    ' is disposed before leaving.
                    If cCreditCardMercury.Canceled Then
                        txtCredit.Enabled = True
                        txtCredit.Text = "0.00"
                        txtCredit.Value = "0.00"
                        txtCredit.Enabled = False
                        TenderedAmountTotal()
                        RemainingAmount()
                        cCreditCardMercury.Dispose()
                        str = ""
                        txtAmount.Text = "0.00"
                        Exit Sub
                    End If
                    ' A failed or declined capture clears the credit box the same way and also
                    ' tells the cashier.
                    If cCreditCardMercury.Captured = False Then
                        txtCredit.Enabled = True
                        txtCredit.Text = "0.00"
                        txtCredit.Value = "0.00"
                        txtCredit.Enabled = False
                        TenderedAmountTotal()
                        RemainingAmount()
                        MessageBox.Show("Error Occured During Credit Card process, or user canceled", "Credit Card Mercury", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        cCreditCardMercury.Dispose()
                        txtAmount.Text = "0.00"
                        str = ""
                        Exit Sub
                    ElseIf cCreditCardMercury.Captured = True Then
                        ' Only this path stores an authorization number in the grid row.
                        AddTendertoGrid("Credit", AmountDue, cCreditCardMercury.AuthorizationNum)
                        cCreditCardMercury.Dispose()
                        txtCredit.Enabled = True
                        txtCredit.Text = "0.00"
                        txtCredit.Value = "0.00"
                        txtCredit.Enabled = False
                        TenderedAmountTotal()
                        RemainingAmount()
                        str = ""
                        txtAmount.Text = "0.00"
                        ' Flags a signature capture for this credit tender when digital signatures
                        ' are enabled.
                        If My.Settings.RegisterSetup_UseDigitalSignature = True Then
                            GetSignatureCredit = True
                        End If
                        Tender(Sender, e)
                        ' Leaving here skips the shared tail, so Tender runs once for a MercuryPay
                        ' capture.
                        Exit Sub
                    End If

                End If
            Else
                ' Reached when no processor is enabled or the amount is zero; the same no-change
                ' limit applies.
                If txtCredit.Value > InvoiceTotal Or txtCredit.Value > txtRemaining.Text Then
                    MessageBox.Show("you can not have change", "Credit Card", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtCredit.Enabled = True
                    txtCredit.Text = "0.00"
                    txtCredit.Value = "0.00"
                    txtCredit.Enabled = False
                    TenderedAmountTotal()
                    RemainingAmount()
                    str = ""
                    txtAmount.Text = "0.00"
                    Exit Sub
                End If
                ' The row is added without an authorization number, and the credit box is zeroed
                ' once the amount is in the grid.
                AddTendertoGrid("Credit", AmountDue, "")
                txtCredit.Enabled = True
                txtCredit.Text = "0.00"
                txtCredit.Value = "0.00"
                txtCredit.Enabled = False


                TenderedAmountTotal()
                RemainingAmount()
                str = ""
                txtAmount.Text = "0.00"

            End If


            ' The shared tail, reached after a PCCharge capture or the manual branch, recomputes
            ' the totals and hands off to Tender.
            TenderedAmountTotal()
            RemainingAmount()
            str = ""
            txtAmount.Text = "0.00"
            Tender(Sender, e)

        Catch ex As Exception
            ' Any parse or dialog exception is reported under the handler's name, and nothing else
            ' is undone.
            MessageBox.Show(ex.Message, Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
End Namespace
