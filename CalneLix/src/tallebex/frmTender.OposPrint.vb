' Prints a sale receipt on the OPOS/UPOS receipt printer held by FormClassic when the tender form
' finishes a sale. The header comes from My.Settings, the item lines from
' FormClassic.flexGridInvoice, and the tender lines from the form's Tender_ fields. For credit,
' debit and EBT tenders, card details are also read through dbConnection.GetCreditSalesDetails for
' the current InvoiceNumber. The tax, total, payment and change lines are printed last. The
' printer is put in asynchronous mode and the receipt is wrapped in one print transaction, ending
' with a paper cut; both modes are switched back once the receipt is done.
Imports System.Drawing
Imports System.Management
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Util
Imports C1.C1Excel
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports C1.Win.C1Input
Imports C1.Win.C1Ribbon
Imports C1.Win.C1List
Imports System.Data.SqlClient
Imports DevComponents.Editors
Imports EpsonStatusAPI
Imports MenuDriveAPICall
Imports Microsoft.Win32
Imports System.Security.Principal
Imports Microsoft.PointOfService
Imports Microsoft.SqlServer
Imports Microsoft.SqlServer.Management.Smo

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

#Region "Opos Printing"
    ''' <summary>
    ''' Runs only when My.Settings.ReceiptSetup_UseReport1 or OPOS_Print_Override is True. Printer
    ''' errors of type PosControlException are shown in a message box and are not rethrown to the
    ''' caller.
    ''' </summary>
    Public Sub OPOSPrint()
        Try
            ' Uses And, so both operands are evaluated. The method exits only when both of them
            ' are False.
            If My.Settings.ReceiptSetup_UseReport1 = False And _
            OPOS_Print_Override = False Then
                Exit Sub
            End If

            ' In asynchronous mode each PrintNormal call queues its output and returns without
            ' waiting for the device. The mode is set back to False near the end of the method,
            ' after the receipt block.
            FormClassic.m_Printer.AsyncMode = True

            Dim SalesDate As DateTime = Nothing
            ' A new DateTimeFormatInfo is culture-independent, so month names come out the same
            ' whatever culture the machine runs.
            Dim formatProvider As New System.Globalization.DateTimeFormatInfo()
            '*************** IMPORTANT TO HAVE FOR THIS TEST TO WORK *******************************
            formatProvider.MonthDayPattern = "MMMM"
            Dim asThirdLine As String() = {""}
            Dim CityZipLine1 As String
            Dim TelLine As String
            Dim DateLine As String
            Dim InvoiceLine As String
            Dim UseLine As String 'User Line

            ' The receipt is stamped with the moment of printing, not with a time stored for the
            ' sale.
            SalesDate = Date.Now

            ' Every UPOS escape sequence sent below starts with this ESC character, followed by a
            ' pipe and a code such as cA (centre), bC (bold), uC (underline), 2C (double wide) or
            ' N (back to normal).
            Dim esc As String = Chr(&H1B)


            ' Gives the full month name, then the two-digit day, the four-digit year, two spaces
            ' and the 24-hour time, with commas between the first three parts.
            DateLine = SalesDate.ToString("MMMM,dd,yyyy,  HH:mm", formatProvider)

            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' A printer without a receipt station skips the whole body. It still reaches the
            ' AsyncMode reset below.
            If FormClassic.m_Printer.CapRecPresent Then
                ' The inner Try keeps an error during the receipt separate from the outer handler.
                ' It lets the catch clear any partly buffered receipt before the message is shown.
                Try
                    'TALLEBEX begin transaction
                    FormClassic.m_Printer.TransactionPrint(PrinterStation.Receipt, PrinterTransactionControl.Transaction)

                    ' Parts are joined with single spaces, so an empty state or zip setting leaves
                    ' a doubled or trailing space on the centred line.
                    CityZipLine1 = My.Settings.LocCity & " " & My.Settings.LocState & " " & My.Settings.LocZip
                    'Build Header
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & _
                                            "|cA" & My.Settings.LocationName & vbNewLine)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & _
                                            "|cA" & My.Settings.LocAddress1 & vbNewLine)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & _
                                            "|cA" & CityZipLine1 & vbNewLine)
                    TelLine = "TEL " & My.Settings.LocPhone1
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & _
                                            "|cA" & TelLine & vbNewLine)
                    ' Feeds the paper by 200 units with no text, leaving a gap between the address
                    ' block and the date. The same feed separates later sections.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|200uF")

                    ' The second newline leaves one blank line between the date and the invoice
                    ' number.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & _
                                            "|cA" & DateLine & vbNewLine & vbNewLine)
                    InvoiceLine = "INVOICE # " & InvoiceNumber
                    ' The trailing ESC |N turns bold off again, so the bold style ends with the
                    ' invoice line.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & InvoiceLine & esc & "|N" & vbNewLine)

                    UseLine = "USER:     " & My.Settings.CurrentUser
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & UseLine & esc & "|N" & vbNewLine)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|200uF")
                    ' The column heading is underlined. DESCRIPTION sits at the left and TOTAL at
                    ' the right, over the item lines printed below.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|uCDESCRIPTION                          TOTAL" & vbNewLine)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|200uF")
                    Dim Description As String

                    Dim SubTotal As String
                    Dim Scale As String
                    Dim FS As String
                    Dim Tax As String
                    Dim Quantity As String
                    Dim Price As String

                    'Loop through flexGrid
                    Dim i As Integer
                    Dim i_total As Double = 0.0
                    ' Reused for every formatted line in the rest of the receipt: items, tenders,
                    ' tax, total, payment and change.
                    Dim mod_desc As String = ""
                    ' Row 0 is skipped. Rows 1 through Count - 1 are printed in grid order, so a
                    ' grid holding only row 0 prints no item lines.
                    For i = 1 To FormClassic.flexGridInvoice.Rows.Count - 1
                        Description = FormClassic.flexGridInvoice.Item(i, "Description")
                        ' The "#.00" pattern always gives two decimals but no leading zero. For
                        ' example, 5 prints as "5.00", 0.5 as ".50" and 0 as ".00".
                        SubTotal = Format(FormClassic.flexGridInvoice.Item(i, "SubTotal"), "#.00")
                        Scale = FormClassic.flexGridInvoice.Item(i, "Scale")
                        FS = FormClassic.flexGridInvoice.Item(i, "FS")
                        Tax = FormClassic.flexGridInvoice.Item(i, "Tax")
                        Quantity = FormClassic.flexGridInvoice.Item(i, "quantity")
                        ' Price uses the same "#.00" pattern, so 12.3 prints as "12.30".
                        Price = Format(FormClassic.flexGridInvoice.Item(i, "Price"), "#.00")

                        ' An empty cell becomes an empty string, so the length test and the
                        ' formatter never see Nothing. A description of 30 characters or more is
                        ' cut to its first 28 characters.
                        If Description IsNot Nothing Then
                            If Description.Length >= 30 Then Description = Description.Substring(0, 28)
                        Else
                            Description = String.Empty
                        End If


                        ' RecLineChars is the number of characters the receipt station fits on one
                        ' line. It is passed so the formatter can fit the item to the paper width.
                        mod_desc = FormClassic.MakePrintString(FormClassic.m_Printer.RecLineChars, Description, SubTotal, Scale, FS, Tax, Quantity, Price)

                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, mod_desc & vbNewLine)

                        ' A second line is printed for a row whose Scale text is "true" or whose
                        ' quantity is not 1. For example, a quantity of 3 adds a line built by
                        ' MakePrintString1. Or evaluates both tests.
                        If (Scale = "true") Or Quantity <> 1 Then
                            mod_desc = FormClassic.MakePrintString1(FormClassic.m_Printer.RecLineChars, Description, SubTotal, Scale, FS, Tax, Quantity, Price)

                            FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, mod_desc & vbNewLine)

                        End If

                    Next i


                    ' An underlined run of spaces draws a rule under the item list before the
                    ' tender section.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|uC" & "                                          " & vbNewLine)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|200uF")
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|cA" & "TENDERED AMOUNT" & vbNewLine)

                    ' Each tender type with a non-zero amount gets its own bold line, and zero
                    ' amounts are skipped, so a split payment lists several tenders. ToString("F")
                    ' uses the culture's default number of decimals, usually two, so 12.5 prints
                    ' as "$12.50".
                    If Tender_Cash <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Cash", "$" + Tender_Cash.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)
                    End If

                    If Tender_Credit <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Credit", "$" + Tender_Credit.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)

                        'patch for client

                        Dim dtResultCrd As DataTable
                        Dim strName As String = String.Empty
                        Dim strReference As String = String.Empty
                        Dim strResult As String = String.Empty
                        Dim strCardnumber As String = String.Empty
                        Dim strEBTBalance As String = String.Empty
                        Dim strPurchaseAmount As String = String.Empty


                        ' Card details are looked up by invoice number, and only the first
                        ' returned row is used. Each field is printed only when its column is not
                        ' DBNull, so missing values leave out their line instead of printing a
                        ' blank label.
                        dtResultCrd = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        If dtResultCrd.Rows.Count > 0 Then
                            'Read the values form dtResult
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("MemberName")) Then
                                ' The DataRow value is an Object and is converted to String on
                                ' assignment.
                                strName = dtResultCrd.Rows(0)("MemberName")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Name: " & strName & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("Reference")) Then
                                strReference = dtResultCrd.Rows(0)("Reference")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Reference: " & strReference & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("Result")) Then
                                strResult = dtResultCrd.Rows(0)("Result")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Result: " & strResult & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("CardNumber")) Then
                                strCardnumber = dtResultCrd.Rows(0)("CardNumber")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "CardNumber: " & strCardnumber & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("PurchaseAmount")) Then
                                strPurchaseAmount = dtResultCrd.Rows(0)("PurchaseAmount")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "PurchaseAmount: " & strPurchaseAmount & esc & "|N" & vbNewLine)
                            End If
                        End If

                        'end Patch
                    End If

                    If Tender_Check <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Check", "$" + Tender_Check.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)
                    End If

                    If Tender_Debit <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Debit", "$" + Tender_Debit.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)

                        'patch for client

                        Dim dtResultCrd As DataTable
                        Dim strName As String = String.Empty
                        Dim strReference As String = String.Empty
                        Dim strResult As String = String.Empty
                        Dim strCardnumber As String = String.Empty
                        Dim strEBTBalance As String = String.Empty
                        Dim strPurchaseAmount As String = String.Empty


                        ' The debit block runs the same invoice query as the credit block. When
                        ' both tenders are non-zero, the first row's details are printed once
                        ' under each.
                        dtResultCrd = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        If dtResultCrd.Rows.Count > 0 Then
                            'Read the values form dtResult
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("MemberName")) Then
                                strName = dtResultCrd.Rows(0)("MemberName")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Name: " & strName & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("Reference")) Then
                                strReference = dtResultCrd.Rows(0)("Reference")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Reference: " & strReference & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("Result")) Then
                                strResult = dtResultCrd.Rows(0)("Result")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Result: " & strResult & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("CardNumber")) Then
                                strCardnumber = dtResultCrd.Rows(0)("CardNumber")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "CardNumber: " & strCardnumber & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultCrd.Rows(0)("PurchaseAmount")) Then
                                strPurchaseAmount = dtResultCrd.Rows(0)("PurchaseAmount")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "PurchaseAmount: " & strPurchaseAmount & esc & "|N" & vbNewLine)
                            End If
                            ' Cash back is printed only when a details row exists. The "0.00"
                            ' pattern keeps the leading zero, so 5 prints as "5.00" and 0.5 as
                            ' "0.50".
                            If CashBack > 0 Then
                                Dim strCashBack As String = String.Empty
                                strCashBack = Format(CashBack, "0.00")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "CashBack: " & strCashBack & esc & "|N" & vbNewLine)
                            End If

                        End If

                        'end Patch
                    End If


                    If Tender_EBTCash <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "EBT Cash", "$" + Tender_EBTCash.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)

                        'patch for client

                        Dim dtResultEBTCash As DataTable
                        Dim strName As String = String.Empty
                        Dim strReference As String = String.Empty
                        Dim strResult As String = String.Empty
                        Dim strCardnumber As String = String.Empty
                        Dim strPurchaseAmount As String = String.Empty
                        Dim strEBTBalance As String = String.Empty
                        Dim strEBTCashBalance As String = String.Empty

                        ' The EBT cash block uses the same query as the credit and debit blocks.
                        ' It also prints the two balance columns when they hold values.
                        dtResultEBTCash = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        If dtResultEBTCash.Rows.Count > 0 Then
                            'Read the values form dtResult
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("MemberName")) Then
                                strName = dtResultEBTCash.Rows(0)("MemberName")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Name: " & strName & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("Reference")) Then
                                strReference = dtResultEBTCash.Rows(0)("Reference")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Reference: " & strReference & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("Result")) Then
                                strResult = dtResultEBTCash.Rows(0)("Result")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Result: " & strResult & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("CardNumber")) Then
                                strCardnumber = dtResultEBTCash.Rows(0)("CardNumber")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "CardNumber: " & strCardnumber & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("PurchaseAmount")) Then
                                strPurchaseAmount = dtResultEBTCash.Rows(0)("PurchaseAmount")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "PurchaseAmount: " & strPurchaseAmount & esc & "|N" & vbNewLine)
                            End If
                            ' EBTBalance and EBTCashBalance are read from the same first row as
                            ' the other card fields.
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("EBTBalance")) Then
                                strEBTBalance = dtResultEBTCash.Rows(0)("EBTBalance")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "EBTBalance: " & strEBTBalance & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTCash.Rows(0)("EBTCashBalance")) Then
                                strEBTCashBalance = dtResultEBTCash.Rows(0)("EBTCashBalance")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "EBT Cash Balance: " & strEBTCashBalance & esc & "|N" & vbNewLine)
                            End If
                        End If

                        'end Patch
                    End If

                    If Tender_EBTFood <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "EBT Food", "$" + Tender_EBTFood.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)

                        'patch for client

                        Dim dtResultEBTFood As DataTable
                        Dim strName As String = String.Empty
                        Dim strReference As String = String.Empty
                        Dim strResult As String = String.Empty
                        Dim strCardnumber As String = String.Empty
                        Dim strPurchaseAmount As String = String.Empty
                        Dim strEBTBalance As String = String.Empty
                        Dim strEBTCashBalance As String = String.Empty

                        ' The EBT food block repeats the EBT cash lookup and prints the same set
                        ' of fields, including the EBT cash balance line.
                        dtResultEBTFood = dbConnection.GetCreditSalesDetails(InvoiceNumber)
                        If dtResultEBTFood.Rows.Count > 0 Then
                            'Read the values form dtResult
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("MemberName")) Then
                                strName = dtResultEBTFood.Rows(0)("MemberName")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Name: " & strName & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("Reference")) Then
                                strReference = dtResultEBTFood.Rows(0)("Reference")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Reference: " & strReference & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("Result")) Then
                                strResult = dtResultEBTFood.Rows(0)("Result")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "Result: " & strResult & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("CardNumber")) Then
                                strCardnumber = dtResultEBTFood.Rows(0)("CardNumber")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "CardNumber: " & strCardnumber & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("PurchaseAmount")) Then
                                strPurchaseAmount = dtResultEBTFood.Rows(0)("PurchaseAmount")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "PurchaseAmount: " & strPurchaseAmount & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("EBTBalance")) Then
                                strEBTBalance = dtResultEBTFood.Rows(0)("EBTBalance")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "EBTBalance: " & strEBTBalance & esc & "|N" & vbNewLine)
                            End If
                            If Not Convert.IsDBNull(dtResultEBTFood.Rows(0)("EBTCashBalance")) Then
                                strEBTCashBalance = dtResultEBTFood.Rows(0)("EBTCashBalance")
                                FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & "EBT Cash Balance: " & strEBTCashBalance & esc & "|N" & vbNewLine)
                            End If
                        End If

                        'end Patch
                    End If

                    ' Gift card and house account tenders print only their amount line, with no
                    ' database lookup.
                    If Tender_GiftCard <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Gift Card", "$" + Tender_GiftCard.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)
                    End If
                    If Tender_HouseAccount <> 0 Then
                        mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "House Account", "$" + Tender_HouseAccount.ToString("F"))
                        FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|bC" & mod_desc & vbNewLine)
                    End If

                    ' Feeds a gap between the tender list and the tax and total lines.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|200uF")


                    'Print the tax and invoice total
                    mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Tax", "$" + InvoiceTax.ToString("F"))
                    ' The tax line is underlined. It is built at the full line width, unlike the
                    ' double-wide total that follows.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|uC" & mod_desc & vbNewLine)
                    ' Total is printed double wide by the |2C sequence, so only half as many
                    ' characters fit. Integer division drops the half, giving 21 for a
                    ' 42-character line and 21 for a 43-character line.
                    mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars \ 2, "Total", "$" + InvoiceTotal.ToString("F"))
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|2C" & mod_desc & vbNewLine)

                    Dim payment As Double

                    ' The text box value is parsed into a Double, so no two-decimal formatting is
                    ' kept. It is printed without the $ prefix the other amounts get. Empty
                    ' or non-numeric text leaves the payment at zero.
                    Double.TryParse(txtTenderedAmount.Text, payment)
                    mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Customer's payment", payment)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, mod_desc & vbNewLine)

                    ' The change is printed exactly as the text box shows it after the $ sign. No
                    ' number formatting is applied, so an empty box prints a bare "$".
                    Dim changeStr As String = txtChange.Text
                    mod_desc = FormClassic.MakePrintString3(FormClassic.m_Printer.RecLineChars, "Change", "$" + changeStr)
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, mod_desc & vbNewLine)
                    ' This 500-unit feed is larger than the 200-unit gaps above and runs just
                    ' before the cut.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|500uF")
                    ' The cut is sent before the transaction is closed, so it is buffered with the
                    ' rest of the receipt. Switching back to Normal on the next call releases the
                    ' whole receipt to the printer as one unit.
                    FormClassic.m_Printer.PrintNormal(PrinterStation.Receipt, esc & "|fP")   'Full (complete) cut paper.
                    'TALLEBEX end transaction
                    FormClassic.m_Printer.TransactionPrint(PrinterStation.Receipt, PrinterTransactionControl.Normal)

                Catch ex As PosControlException
                    ' ClearOutput drops the buffered transaction and any queued output, so a
                    ' failed receipt is not printed in part. The cashier is then shown the error.
                    FormClassic.m_Printer.ClearOutput()
                    MessageBox.Show(ex.Message, "Receipt printer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
            ' Runs after the receipt whether it printed, failed into the inner catch or was
            ' skipped for lack of a receipt station. A failure while turning asynchronous mode on
            ' or off goes to the outer catch.
            FormClassic.m_Printer.AsyncMode = False

        Catch ex As PosControlException
            ' Handles PosControlException raised outside the inner receipt block, such as from
            ' setting AsyncMode. Other exception types are not caught here.
            MessageBox.Show(ex.Message, "Receipt printer", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region

End Class
End Namespace
