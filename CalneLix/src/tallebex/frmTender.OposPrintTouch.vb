' Prints a customer receipt for the current tender on the OPOS printer held by formTouch, using
' UnifiedPOS escape sequences for centring, bold, double-wide, underline, paper feed and cut.
' Store details come from My.Settings and line items from formTouch.flexGridInvoice, each laid out
' by formTouch's MakePrintString helpers. Tender amounts come from this form's Tender_* fields,
' with card details looked up through dbConnection.GetCreditSalesDetails. The totals use
' InvoiceTax, InvoiceTotal and the txtTenderedAmount and txtChange boxes. All output is wrapped in
' one receipt-station print transaction, so lines are buffered until the end and a printer error
' inside the transaction drops the whole receipt.
Imports System.Globalization
Imports Microsoft.PointOfService

Namespace tallebex
Partial Public Class frmTender
    Inherits Form

#Region "Public Printing functions"
#Region "Oposprinter Printing"
    ''' <summary>
    ''' Prints the customer receipt for the current tender on formTouch's OPOS printer, receipt
    ''' station only. Any PosControlException is caught and shown to the cashier in a message box;
    ''' the caller is not notified of a print failure.
    ''' </summary>
    Public Sub OPOSPrintTouch()
        ' Only PosControlException is caught here and in the inner block. Any other exception,
        ' such as one from the database lookup or from reading grid cells, leaves the method and
        ' reaches the caller.
        Try

            Dim mydate As Date = Nothing

            ' A DateTimeFormatInfo made with New is culture-independent, so month names in the
            ' header do not follow the current thread culture.
            Dim df As New DateTimeFormatInfo()
            mydate = DateTime.Now
            df.MonthDayPattern = "MMMM"

            ' The custom pattern gives the full month name, a two-digit day, a four-digit year and
            ' 24-hour time, separated by commas with two spaces before the time.
            Dim newstring As String = mydate.ToString("MMMM,dd,yyyy,  HH:mm", df)

            Dim ddd() As String = New String() {""}

            Dim sline As String
            Dim escp As String
            ' Chr(27) is ESC. Every formatting code sent below starts with it, for example ESC|cA
            ' to centre a line, ESC|bC for bold, ESC|2C for double-wide, ESC|uC for underline and
            ' ESC|N to reset to normal.
            escp = Chr(27)
            Cursor.Current = Cursors.WaitCursor


            ' When the printer reports no receipt station, nothing is printed and no message is
            ' shown. Control goes straight on to the AsyncMode reset after this block.
            If formTouch.m_Printer.CapRecPresent Then
                Try

                    ' Opening a transaction makes each PrintNormal below be buffered rather than
                    ' printed. The buffer is printed only when the transaction is ended with
                    ' PrinterTransactionControl.Normal at the end of this block.
                    formTouch.m_Printer.TransactionPrint(PrinterStation.Receipt, PrinterTransactionControl.Transaction)

                    ' The parts are joined with single spaces, so an empty setting leaves a
                    ' doubled or trailing space in the centred line.
                    Dim citystatezip As String = My.Settings.LocCity + " " + My.Settings.LocState + " " + My.Settings.LocZip

                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|cA" & My.Settings.LocationName + vbCrLf)
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|cA" & My.Settings.LocAddress1 + vbCrLf)
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|cA" & citystatezip + vbCrLf)

                    Dim tel As String = "TEL " + My.Settings.LocPhone1
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|cA" & tel + vbCrLf)
                    ' ESC|200uF feeds the paper 200 units in the printer's current map mode, which
                    ' gives a gap between receipt sections. The same code is repeated wherever a
                    ' gap is wanted.
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")

                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|cA" & newstring + vbCrLf + vbCrLf)
                    ' Order lines appear only when ShowOrderType is on. The status line is skipped
                    ' when InvoicesOrderStatus is empty, and the LastDailyNumber line always
                    ' prints. The InvoiceDailyNumber line is added when that value is not empty,
                    ' so both order-number lines can appear together.
                    If My.Settings.ShowOrderType Then
                        If InvoicesOrderStatus <> String.Empty Then
                            ' Bold, double-wide and centre codes are stacked in front of the text,
                            ' so the status prints large and centred.
                            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & escp & "|2C" & escp & "|cA" & InvoicesOrderStatus + vbCrLf)
                        End If
                        Dim Ordernumber As String = "Order #" + My.Settings.LastDailyNumber
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & escp & "|2C" & escp & "|cA" & Ordernumber + vbCrLf)
                        If InvoiceDailyNumber <> String.Empty Then
                            Dim OrderNum As String = "Order # " + InvoiceDailyNumber
                            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & escp & "|2C" & escp & "|cA" & OrderNum + vbCrLf)

                        End If
                    End If
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")

                    Dim invNum As String = "INVOICE # " + InvoiceNumber
                    ' ESC|N after the invoice number turns bold off before the newline, so the
                    ' following lines start in normal style.
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & invNum & escp & "|N" + vbCrLf)
                    Dim sname As String = "USER:     " + My.Settings.CurrentUser
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sname & escp & "|N" + vbCrLf)

                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")
                    ' The column header is sent underlined as a fixed literal. Its spacing does
                    ' not come from RecLineChars, unlike the item lines built below.
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|uCQTY   DESCRIPTION                    TOTAL" + vbCrLf)
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")

                    Dim itemdiscount As Double = 0
                    sline = ""
                    Dim itemprice As String
                    ' Rows start at index 1, so row 0 of the grid is never printed. When
                    ' Rows.Count is 1 or less, the loop body does not run and no item lines
                    ' appear.
                    For i = 1 To formTouch.flexGridInvoice.Rows.Count - 1


                        Dim itemname As String = formTouch.flexGridInvoice(i, "Description")

                        ' The "#.00" pattern always gives two decimals but no leading zero: 5
                        ' becomes "5.00", 0.5 becomes ".50" and 0 becomes ".00".
                        Dim itemtotal As String = Format(formTouch.flexGridInvoice(i, "SubTotal"), "#.00")
                        Dim itemtype As String = formTouch.flexGridInvoice(i, "ItemType")
                        Dim qty As String = formTouch.flexGridInvoice(i, "quantity")
                        itemprice = Format(formTouch.flexGridInvoice(i, "Price"), "#.00")
                        Dim itemtax As String = formTouch.flexGridInvoice(i, "Tax")

                        If itemname IsNot Nothing Then
                            ' Names of 30 characters or more are cut to their first 28. A
                            ' 35-character name prints 28 characters, while a 29-character name is
                            ' left whole.
                            If itemname.Length >= 30 Then
                                itemname = itemname.Substring(0, 28)
                            End If
                        Else
                            ' A missing description becomes an empty string, so the Contains test
                            ' below cannot fail on Nothing.
                            itemname = String.Empty
                        End If

                        ' Rows whose description contains "Guest#" print as a double-wide heading
                        ' on their own, with no quantity, price or total columns.
                        If itemname.Contains("Guest#") Then
                            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|2C" & itemname + vbCrLf)
                        Else
                            ' Ordinary items are laid out by formTouch.MakePrintString against the
                            ' printer's RecLineChars width, with the two middle text arguments
                            ' passed empty.
                            sline = formTouch.MakePrintString(formTouch.m_Printer.RecLineChars, itemname, itemtotal, "", "", itemtax, qty, itemprice)
                            formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sline + vbCrLf)

                        End If
                    Next
                    ' An underlined run of spaces prints as a horizontal rule under the item list.
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|uC                                          " + vbCrLf)
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|cA" & "TENDERED AMOUNT" + vbCrLf)
                    ' Each tender type prints only when its amount is non-zero, so negative
                    ' amounts also print. ToString("F") uses the current culture's default decimal
                    ' count, giving "12.50" for 12.5 under en-US.
                    If Tender_Cash <> 0 Then

                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Cash", "$" + Tender_Cash.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                    End If
                    If Tender_Credit <> 0 Then
                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Credit", "$" + Tender_Credit.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                        ' The details are looked up by InvoiceNumber and only the first returned
                        ' row is used. Each column is printed only when it is not DBNull. An empty
                        ' table adds nothing beyond the Credit amount line.
                        Dim dt As DataTable = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        Dim membername As String = String.Empty
                        Dim reference As String = String.Empty
                        Dim result As String = String.Empty
                        Dim cardnum As String = String.Empty
                        Dim PurchasedAmount As String = String.Empty
                        Dim Status As String = String.Empty
                        If dt.Rows.Count > 0 Then
                            If Not Convert.IsDBNull(dt.Rows(0)("MemberName")) Then
                                membername = CStr(dt.Rows(0)("MemberName"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCName: " & membername & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Reference")) Then
                                reference = CStr(dt.Rows(0)("Reference"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCReference: " & reference & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Result")) Then
                                result = CStr(dt.Rows(0)("Result"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCResult: " & result & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("CardNumber")) Then
                                cardnum = CStr(dt.Rows(0)("CardNumber"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCCardNumber: " & cardnum & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("PurchaseAmount")) Then
                                PurchasedAmount = CStr(dt.Rows(0)("PurchaseAmount"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCPurchaseAmount: " & PurchasedAmount & escp & "|N" + vbCrLf)
                            End If


                        End If

                    End If
                    If Tender_Check <> 0 Then

                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Check", "$" + Tender_Check.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                    End If

                    If Tender_Debit <> 0 Then
                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Debit", "$" + Tender_Debit.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                        ' The Debit block runs the same lookup on the same invoice. When several
                        ' card tenders are non-zero, each block prints its details from that same
                        ' first row.
                        Dim dt As DataTable = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        Dim membername As String = String.Empty
                        Dim reference As String = String.Empty
                        Dim result As String = String.Empty
                        Dim cardnum As String = String.Empty
                        Dim PurchasedAmount As String = String.Empty
                        Dim Status As String = String.Empty
                        If dt.Rows.Count > 0 Then
                            If Not Convert.IsDBNull(dt.Rows(0)("MemberName")) Then
                                membername = CStr(dt.Rows(0)("MemberName"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCName: " & membername & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Reference")) Then
                                reference = CStr(dt.Rows(0)("Reference"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCReference: " & reference & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Result")) Then
                                result = CStr(dt.Rows(0)("Result"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCResult: " & result & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("CardNumber")) Then
                                cardnum = CStr(dt.Rows(0)("CardNumber"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCCardNumber: " & cardnum & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("PurchaseAmount")) Then
                                PurchasedAmount = CStr(dt.Rows(0)("PurchaseAmount"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCPurchaseAmount: " & PurchasedAmount & escp & "|N" + vbCrLf)
                            End If

                            ' Cash back is printed only inside the Debit block, and only when the
                            ' lookup returned a row and CashBack is above zero. The value is
                            ' joined with its default string form, with no dollar sign or fixed
                            ' decimals, so 20 prints as "CashBack: 20".
                            If CashBack > 0 Then
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & "CashBack: " & CashBack & escp & "|N" & vbCrLf)

                            End If


                        End If

                    End If
                    ' The EBT blocks print the same card fields as Credit and also read the
                    ' EBTBalance and EBTCashBalance columns of the first row.
                    If Tender_EBTCash <> 0 Then

                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "EBT Cash", "$" + Tender_EBTCash.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                        Dim dt As DataTable = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        Dim membername As String = String.Empty
                        Dim reference As String = String.Empty
                        Dim result As String = String.Empty
                        Dim cardnum As String = String.Empty
                        Dim PurchasedAmount As String = String.Empty
                        Dim EBTBalance As String = String.Empty
                        Dim EBTCashBalance As String = String.Empty
                        If dt.Rows.Count > 0 Then
                            If Not Convert.IsDBNull(dt.Rows(0)("MemberName")) Then
                                membername = CStr(dt.Rows(0)("MemberName"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCName: " & membername & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Reference")) Then
                                reference = CStr(dt.Rows(0)("Reference"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCReference: " & reference & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Result")) Then
                                result = CStr(dt.Rows(0)("Result"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCResult: " & result & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("CardNumber")) Then
                                cardnum = CStr(dt.Rows(0)("CardNumber"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCCardNumber: " & cardnum & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("PurchaseAmount")) Then
                                PurchasedAmount = CStr(dt.Rows(0)("PurchaseAmount"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCPurchaseAmount: " & PurchasedAmount & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("EBTBalance")) Then
                                EBTBalance = CStr(dt.Rows(0)("EBTBalance"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCEBTBalance: " & EBTBalance & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("EBTCashBalance")) Then
                                EBTCashBalance = CStr(dt.Rows(0)("EBTCashBalance"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCEBT Cash Balance: " & EBTCashBalance & escp & "|N" + vbCrLf)
                            End If


                        End If

                    End If
                    ' The EBT Food block repeats the EBT Cash lookup and printing. When both EBT
                    ' amounts are non-zero, the same balances print twice.
                    If Tender_EBTFood <> 0 Then

                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "EBT Food", "$" + Tender_EBTFood.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                        Dim dt As DataTable = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        Dim membername As String = String.Empty
                        Dim reference As String = String.Empty
                        Dim result As String = String.Empty
                        Dim cardnum As String = String.Empty
                        Dim PurchasedAmount As String = String.Empty
                        Dim EBTBalance As String = String.Empty
                        Dim EBTCashBalance As String = String.Empty
                        If dt.Rows.Count > 0 Then
                            If Not Convert.IsDBNull(dt.Rows(0)("MemberName")) Then
                                membername = CStr(dt.Rows(0)("MemberName"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCName: " & membername & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Reference")) Then
                                reference = CStr(dt.Rows(0)("Reference"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCReference: " & reference & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("Result")) Then
                                result = CStr(dt.Rows(0)("Result"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCResult: " & result & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("CardNumber")) Then
                                cardnum = CStr(dt.Rows(0)("CardNumber"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCCardNumber: " & cardnum & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("PurchaseAmount")) Then
                                PurchasedAmount = CStr(dt.Rows(0)("PurchaseAmount"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCPurchaseAmount: " & PurchasedAmount & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("EBTBalance")) Then
                                EBTBalance = CStr(dt.Rows(0)("EBTBalance"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCEBTBalance: " & EBTBalance & escp & "|N" + vbCrLf)
                            End If
                            If Not Convert.IsDBNull(dt.Rows(0)("EBTCashBalance")) Then
                                EBTCashBalance = CStr(dt.Rows(0)("EBTCashBalance"))
                                formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bCEBT Cash Balance: " & EBTCashBalance & escp & "|N" + vbCrLf)
                            End If


                        End If
                    End If
                    ' Gift card and house account tenders print only the amount line, with no
                    ' database lookup.
                    If Tender_GiftCard <> 0 Then

                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Gift Card", "$" + Tender_GiftCard.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                    End If
                    If Tender_HouseAccount <> 0 Then

                        sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "House Account", "$" + Tender_HouseAccount.ToString("F"))
                        formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|bC" & sline + vbCrLf)

                    End If

                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")
                    ' The tax line is underlined, which rules it off from the total printed below
                    ' it.
                    sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Tax", "$" + InvoiceTax.ToString("F"))
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|uC" & sline + vbCrLf)


                    ' Total is printed double-wide, so it is laid out in half the line width.
                    ' Integer division drops the half: 42 columns give 21, 43 columns give 21.
                    sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars \ 2, "Total", "$" + InvoiceTotal.ToString("F"))
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|2C" & sline + vbCrLf)

                    ' The tendered text is printed exactly as typed, with no dollar sign added.
                    ' The change text gets a "$" prefix, so a change box holding "3.50" prints
                    ' "$3.50".
                    Dim tenderstr As String = txtTenderedAmount.Text
                    sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Customer's payment", tenderstr)
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sline + vbCrLf)
                    Dim changestr As String = txtChange.Text
                    sline = formTouch.MakePrintString3(formTouch.m_Printer.RecLineChars, "Change", "$" + changestr)
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, sline + vbCrLf)
                    ' The two feeds move the last printed line past the cutter. ESC|fP then feeds
                    ' to the cutting position and cuts the paper.
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|500uF")
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|200uF")
                    formTouch.m_Printer.PrintNormal(PrinterStation.Receipt, escp & "|fP")
                    ' Ending the transaction with Normal sends the whole buffered receipt to
                    ' print. If any call above threw first, this line is skipped and the catch
                    ' below discards the buffer.
                    formTouch.m_Printer.TransactionPrint(PrinterStation.Receipt, PrinterTransactionControl.Normal)
                Catch ex As PosControlException

                    ' ClearOutput drops whatever the transaction had buffered. The cashier is
                    ' then shown the error with no retry, so the sale carries on with no
                    ' receipt.
                    formTouch.m_Printer.ClearOutput()
                    MessageBox.Show(ex.Message, "Receipt printer", MessageBoxButtons.OK, MessageBoxIcon.Error)

                End Try
            End If
            ' The printer object belongs to formTouch, so this leaves it in synchronous mode for
            ' every later caller. It runs after a printed receipt, after an inner printer error,
            ' and when there is no receipt station.
            formTouch.m_Printer.AsyncMode = False

        Catch ex As PosControlException
            ' This outer handler catches printer errors raised outside the inner block, such as
            ' when reading CapRecPresent or setting AsyncMode.
            MessageBox.Show(ex.Message, "Receipt printer", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#End Region

End Class
End Namespace
