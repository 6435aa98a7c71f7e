' Reprints receipts and slips for the current invoice and turns fixed-amount buttons into cash
' tenders. Report paths load a template, replace the "?" in its record source with the invoice
' number and print it. The slip and endorsement handlers wait for a slip to be inserted in the
' touch or classic register's printer, then send built text to the slip station. LoadInvoice fills
' the tender totals and a line grid from the Invoices and InvoiceDetails tables. Bill buttons, and
' the Shown event when a denomination is passed in, set txtAmount and str and then run the cash
' handler.
Imports DevComponents.Editors
Imports System.Data.SqlClient
Imports System.Threading

Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Pads strBuf with spaces so that strPrice ends at column iRecLineChars: with a width of 20,
    ''' "Milk" and "3.49" get 20-(4+4)=12 spaces. When the two strings already fill or exceed the
    ''' width, iCharDiff is zero or negative, the loop never runs and they are joined with no space.
    ''' </summary>
    Public Function MakePrintStringWIC(ByVal iRecLineChars As Integer, ByVal strBuf As String, ByVal strPrice As String) As String

        Dim iCharDiff As Integer = 0
        Dim i As Integer
        Dim spaces As String = ""

        iCharDiff = iRecLineChars - (strBuf.Length + strPrice.Length)

        For i = 0 To (iCharDiff - 1)
            spaces = spaces & " "
        Next

        Return strBuf & spaces & strPrice

    End Function

    ''' <summary>
    ''' Stops after one tick, so the panel shown by the slip handlers stays up for one timer
    ''' interval and then hides; each print has to restart the timer.
    ''' </summary>
    Private Sub TimerOPOS_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerOPOS.Tick
        TimerOPOS.Stop()
        panelopos.Visible = False
    End Sub

    ''' <summary>
    ''' Brings the saved invoice InvoiceNumber into what the POS printer prints: its lines into grid,
    ''' the invoice grid of a register not shown, and its totals and tenders into this tender.
    ''' </summary>
    Friend Sub LoadInvoice(ByVal grid As C1.Win.C1FlexGrid.C1FlexGrid)
        ' Val reads the leading number of InvoiceNumber, so "1205" gives 1205 and text with no
        ' leading number gives 0; the same id filters both the header and detail queries. If no
        ' Invoices row matches, the sub returns before any tender field, textbox or grid row is
        ' changed.
        Dim id As Integer = CInt(Val(InvoiceNumber))
        Dim inv As DataTable = Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteDataset(My.Settings.POSConnectionString, CommandType.Text, "SELECT * FROM Invoices WHERE InvoiceID = @InvoiceID", New SqlParameter("@InvoiceID", id)).Tables(0)
        If inv.Rows.Count = 0 Then Exit Sub
        Dim row As DataRow = inv.Rows(0)
        ' Each money field goes through ToString and Val, so a DBNull column becomes an empty
        ' string and then 0 rather than throwing.
        Tender_Cash = Val(row("Cash").ToString)
        Tender_Credit = Val(row("CreditCard").ToString)
        Tender_Debit = Val(row("DebitCard").ToString)
        Tender_Check = Val(row("Check").ToString)
        Tender_EBTFood = Val(row("FoodStamp").ToString)
        Tender_EBTCash = Val(row("EBTCash").ToString)
        Tender_GiftCard = Val(row("GiftCard").ToString)
        Tender_HouseAccount = Val(row("HouseAccount").ToString)
        CashBack = Val(row("CashBack").ToString)
        InvoiceTax = Val(row("OrderTax").ToString)
        InvoiceTotal = Val(row("OrderTotal").ToString)
        InvoiceDailyNumber = row("DailyNumber").ToString
        InvoicesOrderStatus = row("OrderStatus").ToString
        ' Tendered amount and change are shown with two decimals, e.g. 7.5 shows as 7.50.
        txtTenderedAmount.Text = Format(Val(row("TenderAmount").ToString), "0.00")
        txtChange.Text = Format(Val(row("Change").ToString), "0.00")
        ' The LEFT JOIN keeps detail lines whose ProductID has no Inventory row; for those,
        ' FoodStamp and Scale are DBNull and end up as empty strings in the grid. Rows come back
        ' in InvoiceDetailID order, which is the order they are appended.
        Dim lines As DataTable = Microsoft.ApplicationBlocks.Data.SqlHelper.ExecuteDataset(My.Settings.POSConnectionString, CommandType.Text, "SELECT InvoiceDetails.*, Inventory.FoodStamp, Inventory.Scale FROM InvoiceDetails LEFT JOIN Inventory ON Inventory.UPCCode = InvoiceDetails.ProductID WHERE OrderID = @InvoiceID ORDER BY InvoiceDetailID", New SqlParameter("@InvoiceID", id)).Tables(0)
        ' Only the header row stays of the empty rows the grid is made with.
        grid.Rows.Count = 1
        For Each line As DataRow In lines.Rows
            ' The new row's index equals the count before Add, so r addresses the row Add just
            ' created; with only the header present, the first line goes to row 1.
            Dim r As Integer = grid.Rows.Count
            grid.Rows.Add()
            grid(r, "description") = line("ItemDescription").ToString
            grid(r, "quantity") = Val(line("Qty").ToString)
            grid(r, "price") = Val(line("UnitPrice").ToString)
            ' Subtotal is recomputed from quantity times unit price rather than read from the
            ' table: 2 at 1.25 gives 2.5.
            grid(r, "subtotal") = Val(line("Qty").ToString) * Val(line("UnitPrice").ToString)
            grid(r, "tax") = Val(line("Tax").ToString)
            grid(r, "FS") = line("FoodStamp").ToString
            ' Scale is lowercased, so a stored "True" becomes "true".
            grid(r, "Scale") = line("Scale").ToString.ToLower
        Next
    End Sub

    Friend Sub cmdPrintLast_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdPrintLast.LinkClicked


        ' Without OPOS, the last receipt is reprinted from the report template, printer and
        ' invoice number remembered in settings, not from the current InvoiceNumber.
        If My.Settings.UseOPOS = False Then
            Try
                ' Disabled while printing and re-enabled both on success and in the Catch, so a
                ' failed print does not leave the link unusable.
                cmdPrintLast.Enabled = False
                Dim strReport1, strReportName1, strPrinter1, strInvoiceNumber1 As String

                strReport1 = My.Settings.LastInvoiceReport
                strReportName1 = My.Settings.LastInvoiceReportName
                strPrinter1 = My.Settings.LastInvoicePrinter
                strInvoiceNumber1 = My.Settings.LastInvoiceNumber

                ' The template path is built under the user's Documents folder, with the relative
                ' path from LastInvoiceReport appended.
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp" & strReport1, strReportName1)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport

                ' Only the two CashReceipt40 templates get a SUB_CREDIT subreport set up here; the
                ' "?" in its record source becomes an InvoiceID condition, e.g.
                ' "Invoices.InvoiceID = 1205".
                If My.Settings.InvoiceSetupTemplate = "CashReceipt40_4" Or My.Settings.InvoiceSetupTemplate = "CashReceipt40_5" Then
                    C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                    C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource = C1Report1.Fields("SUB_CREDIT").Subreport.DataSource.RecordSource.Replace("?", "Invoices.InvoiceID = " & CLng(Val(strInvoiceNumber1)).ToString)
                End If


                If My.Settings.InvoiceSetupUseLogo = True Then
                    C1Report1.Fields("Logo").Picture = My.Settings.InvoiceSetupLogoPath
                End If

                ' The main record source's "?" becomes "InvoiceDetails.OrderID = n". Replace
                ' changes every "?", and CLng(Val(...)) keeps only the leading number, so "1205"
                ' and "1205 " both give 1205.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & CLng(Val(strInvoiceNumber1)).ToString)
                C1Report1.Document.PrinterSettings.PrinterName = strPrinter1
                C1Report1.Document.Print()
                cmdPrintLast.Enabled = True

            Catch ex As Exception
                cmdPrintLast.Enabled = True
                MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' With OPOS, the touch and classic registers print through separate routines. Skipped
            ' mirrors OverrideKitchen, and the kitchen copy prints only when the kitchen isn't
            ' overridden and report 3 is enabled.
            If UsingTouch = True Then
                OPOSPrintTouch()

                If OverrideKitchen = True Then
                    Skipped = True
                Else
                    Skipped = False
                End If

                If OverrideKitchen = False Then
                    If My.Settings.ReceiptSetup_UseReport3 = True Then
                        OPOSPrintTouchKitchen()
                    End If
                End If

            Else
                ' The override flag is set before OPOSPrint runs.
                OPOS_Print_Override = True
                OPOSPrint()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Errors from cashreceipt2 are shown in a message box titled with this handler's name instead
    ''' of escaping the event.
    ''' </summary>
    Private Sub cmdprintreceipt13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdprintreceipt13.LinkClicked
        Try
            cashreceipt2()
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdPackingList_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdPackingList.LinkClicked
        Try

            ' While a render is in progress, nothing is printed now: a warning is appended to the
            ' title, Print_PackingReceipt records the request, and TimerDelayReceipt is started.
            ' Each click made while busy appends another copy of the warning.
            If C1Report1.IsBusy Then
                Me.Text = Me.Text & " ***Warning**  Report busy rendering"
                Print_PackingReceipt = True
                TimerDelayReceipt.Start()
            Else
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp" & "\Reports\Invoices.xml", "PackingList")

                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport

                ' Unlike the reprint, the "?" here is replaced with the number alone, e.g. 1205,
                ' with no column name around it.
                C1Report1.DataSource.RecordSource = C1Report1.DataSource.RecordSource.Replace("?", CLng(Val(InvoiceNumber)).ToString)

                ' Copies comes from settings and is narrowed to Short, the type
                ' PrinterSettings.Copies takes; collation keeps each copy's pages together.
                C1Report1.Document.PrinterSettings.Copies = CType(My.Settings.ReceiptSetup_Copies2, Short)
                C1Report1.Document.PrinterSettings.Collate = True
                C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter2
                C1Report1.Document.Print()
                ' ShowCommandButton is queued through BeginInvoke with the link as its argument,
                ' so it runs on the UI thread after this handler returns.
                Me.BeginInvoke(New ShowControl(AddressOf ShowCommandButton), cmdPackingList)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub cmdSlip_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdSlip.LinkClicked
        ' Slip printing needs both OPOS and report 18; otherwise the click does nothing. The
        ' short-form answer sets how many lines the slip is taken to hold: 50 for Yes, 60 for No.
        If My.Settings.UseOPOS = True And My.Settings.ReceiptSetup_UseReport18 = True Then
            Dim Y As Integer = 0
            Dim b As Boolean = False
            If MessageBox.Show("Are you using form 105 short form?", "Short Form?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                b = True
            End If

            Dim blank As String = ""
            ' Shown and timed so the prompt panel hides itself on TimerOPOS's next tick, even if
            ' the user cancels insertion below.
            panelopos.Visible = True
            panelopos.Visible = True
            panelopos.Visible = True
            panelopos.Visible = True
            panelopos.Visible = True
            TimerOPOS.Start()
            ' ESC starts the OPOS escape sequences; ESC & "|N" after each credit field returns the
            ' printer to normal print attributes.
            Dim ESC As String = Chr(27)
            Try
                ' Each failed BeginInsertion waits up to 5 seconds and throws PosControlException,
                ' which is caught, and the user may retry or cancel. The loop ends once insertion succeeds.
                While True
                    panelopos.Visible = True
                    Try
                        formTouch.m_Printer.BeginInsertion(5000)
                        formTouch.m_Printer.EndInsertion()
                        Exit While
                    Catch ex As Microsoft.PointOfService.PosControlException
                        If MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.RetryCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Cancel Then Exit Sub
                    End Try
                End While

                Cursor.Current = Cursors.WaitCursor

                ' blank is a left margin of SlpLineChars-33 spaces placed before every line. A
                ' 60-character slip runs the loop from 33 to 59, giving 27 spaces; at 33
                ' characters or fewer there is no margin.
                For i As Integer = 33 To formTouch.m_Printer.SlpLineChars - 1
                    blank &= " "
                Next

                ' Drawer B is printed only when the DrawerB setting equals the last user's ID;
                ' otherwise drawer A is printed.
                Dim ss As String = "DrawerID= A  " & "UserID=" & My.Settings.RegisterSetup_LastUserID
                If My.Settings.DrawerB = My.Settings.RegisterSetup_LastUserID Then
                    ss = "Drawer ID= B  " & "UserID=" & My.Settings.RegisterSetup_LastUserID
                End If

                Dim sPrint As String = blank & My.Settings.LocationName & vbCrLf
                ' Y counts the printed lines and later sets how many blank lines go before the
                ' text.
                Y = Y + 1
                sPrint = sPrint & blank & My.Settings.LocAddress1 & vbCrLf
                Y = Y + 1
                sPrint = sPrint & blank & DateTime.Now & vbCrLf
                Y = Y + 1
                sPrint = sPrint & blank & "INVOICE #" & InvoiceNumber & vbCrLf
                Y = Y + 1
                sPrint = sPrint & blank & ss & vbCrLf
                Y = Y + 1
                sPrint = sPrint & blank & "QTY   DESCRIPTION       TOTAL" & vbCrLf
                Y = Y + 1

                Dim iQty As String
                Dim dAmount As Double = 0
                Dim sDescription As String
                Dim iTotal As String
                Dim iPrice As String
                Dim quantity As String
                Dim iTax As String
                Dim iItemType As String
                ' Row 0 is the grid header, so items start at row 1.
                For i As Integer = 1 To formTouch.flexGridInvoice.Rows.Count - 1
                    sDescription = formTouch.flexGridInvoice.Item(i, "Description")
                    ' "#.00" drops a leading zero, so 0.5 prints as ".50" and 12 as "12.00".
                    iTotal = Format(formTouch.flexGridInvoice.Item(i, "SubTotal"), "#.00")
                    iItemType = formTouch.flexGridInvoice.Item(i, "ItemType")
                    iTax = formTouch.flexGridInvoice.Item(i, "Tax")
                    quantity = formTouch.flexGridInvoice.Item(i, "quantity")
                    iPrice = Format(formTouch.flexGridInvoice.Item(i, "Price"), "#.00")
                    ' A missing description becomes an empty string. One of 15 characters or more
                    ' is cut to its first 14, so "Whole Wheat Bread Loaf" prints as "Whole Wheat
                    ' Br".
                    If Not sDescription Is Nothing Then
                        If sDescription.Length >= 15 Then sDescription = sDescription.Substring(0, 14)
                    Else
                        sDescription = String.Empty
                    End If
                    ' Rows whose description contains "Guest#" print nothing and add nothing to Y.
                    ' Every other row prints its department line and then a 28-column item line.
                    If sDescription.Contains("Guest#") Then

                    Else
                        sPrint = sPrint + blank + formTouch.flexGridInvoice.Item(i, "Department") + vbCrLf
                        Y = Y + 1
                        sPrint = sPrint & blank & formTouch.MakePrintStringSLIP(28, sDescription, iTotal, "", "", iTax, quantity, iPrice) & vbCrLf
                        Y = Y + 1
                    End If
                Next

                sPrint = sPrint & blank & "       TOTAL" & vbCrLf
                Y = Y + 1
                ' Totals and tenders use 28-column lines with fixed-point "F" formatting, and only
                ' nonzero tenders are listed.
                sPrint = sPrint & blank & formTouch.MakePrintString3(28, "Total", "$" & InvoiceTotal.ToString("F")) & vbCrLf
                Y = Y + 1
                sPrint = sPrint & blank & "     TENDERED AMOUNT" & vbCrLf
                Y = Y + 1

                If Not Tender_Cash = 0 Then
                    sPrint = sPrint & blank & formTouch.MakePrintString3(28, "Cash", "$" & Tender_Cash.ToString("F")) & vbCrLf
                    Y = Y + 1
                End If
                If Not Tender_Credit = 0 Then
                    sPrint = sPrint & blank & formTouch.MakePrintString3(28, "Credit", "$" & Tender_Credit.ToString("F")) & vbCrLf
                    Y = Y + 1

                    ' For a credit tender, the first credit-sale detail row for the invoice adds
                    ' one line for each column that is not DBNull; with no rows, nothing more is
                    ' printed. Each such line adds to Y.
                    Dim salesdetails As DataTable = DBConnection.GetCreditSalesDetails(InvoiceNumber)
                    Dim name As String = String.Empty
                    Dim reference As String = String.Empty
                    Dim result As String = String.Empty
                    Dim cardnumber As String = String.Empty
                    Dim approval As String = String.Empty
                    Dim purchaseamount As String = String.Empty
                    If salesdetails.Rows.Count > 0 Then
                        If Not Convert.IsDBNull(salesdetails.Rows(0)("MemberName")) Then
                            name = CType(salesdetails.Rows(0)("MemberName"), String)
                            sPrint = sPrint & blank & "Name: " & name & ESC & "|N" & vbCrLf
                            Y = Y + 1
                        End If

                        If Not Convert.IsDBNull(salesdetails.Rows(0)("Reference")) Then
                            reference = CType(salesdetails.Rows(0)("Reference"), String)
                            sPrint = sPrint & blank & "Reference: " & reference & ESC & "|N" & vbCrLf
                            Y = Y + 1
                        End If

                        If Not Convert.IsDBNull(salesdetails.Rows(0)("Result")) Then
                            result = CType(salesdetails.Rows(0)("Result"), String)
                            sPrint = sPrint & blank & "Result: " & result & ESC & "|N" & vbCrLf
                            Y = Y + 1
                        End If

                        If Not Convert.IsDBNull(salesdetails.Rows(0)("CardNumber")) Then
                            cardnumber = CType(salesdetails.Rows(0)("CardNumber"), String)
                            sPrint = sPrint & blank & "CardNumber: " & cardnumber & ESC & "|N" & vbCrLf
                            Y = Y + 1
                        End If

                        If Not Convert.IsDBNull(salesdetails.Rows(0)("PurchaseAmount")) Then
                            purchaseamount = CType(salesdetails.Rows(0)("PurchaseAmount"), String)
                            sPrint = sPrint & blank & "PurchaseAmount: " & purchaseamount & ESC & "|N" & vbCrLf
                            Y = Y + 1
                        End If
                    End If
                End If

                If Not Tender_Check = 0 Then
                    sPrint = sPrint & blank & formTouch.MakePrintString3(28, "Check", "$" & Tender_Check.ToString("F")) & vbCrLf
                    Y = Y + 1
                    ' The check number line is printed only when the check file setting is on, and
                    ' it is looked up by invoice_id.
                    If My.Settings.RegisterSetupUseCheckFile = True Then
                        Dim check_account As String = DBConnection.GetCheckAccount(invoice_id)
                        sPrint = sPrint & blank & "Check#  " & check_account & vbCrLf
                        Y = Y + 1
                    End If
                End If

                ' Change is taken as already formatted in txtChange. This last line has no line
                ' break.
                Dim sChange As String = txtChange.Text.ToString
                sPrint = sPrint & blank & formTouch.MakePrintString3(28, "Change", "$" & sChange)
                Y = Y + 1

                ' The text is pushed toward the bottom of the form: padding = capacity - (Y + 8),
                ' and the loop runs from 0 to padding inclusive, adding padding+1 blank lines. A
                ' 15-line slip on the short form gets 50-23=27, so 28 blank lines; when Y+8
                ' exceeds the capacity, the loop doesn't run.
                If b = True Then
                    Dim numlines_d As Integer = 50 - (Y + 8)
                    Dim sPrint2 As String = ""
                    For i As Integer = 0 To numlines_d
                        sPrint2 = sPrint2 & blank & vbCrLf
                    Next
                    sPrint2 = sPrint2 & sPrint
                    formTouch.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Slip, sPrint2)
                Else
                    Dim numlines_d As Integer = 60 - (Y + 8)
                    Dim sPrint2 As String = ""
                    For i As Integer = 0 To numlines_d
                        sPrint2 = sPrint2 & blank & vbCrLf
                    Next
                    sPrint2 = sPrint2 & sPrint
                    formTouch.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Slip, sPrint2)
                End If

                Cursor.Current = Cursors.Default
                ' Waits up to 10 seconds for the slip to be removed, then clears any output still
                ' buffered.
                formTouch.m_Printer.BeginRemoval(10000)
                formTouch.m_Printer.EndRemoval()
                formTouch.m_Printer.ClearOutput()
            Catch ex As Microsoft.PointOfService.PosControlException
                Cursor.Current = Cursors.Default
                MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If


    End Sub


    ''' <summary>
    ''' Endorsement prints only under OPOS. The classic and touch branches print the same text and
    ''' differ only in which form's printer they use.
    ''' </summary>
    Private Sub cmdCheckEndorse_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdCheckEndorse.LinkClicked
        Try
            If My.Settings.UseOPOS Then
                If Not UsingTouch Then
                    Dim space As String = ""
                    Dim printString As String

                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    TimerOPOS.Start()
                    Dim ESC As String = Chr(27)

                    ' Each failed BeginInsertion throws after its 5-second timeout, and the user may
                    ' retry or cancel. The loop ends once insertion succeeds.
                    While True
                        panelopos.Visible = True
                        Try
                            FormClassic.m_Printer.BeginInsertion(5000)
                            FormClassic.m_Printer.EndInsertion()
                            Exit While
                        Catch ex As Microsoft.PointOfService.PosControlException
                            If MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.RetryCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Cancel Then Exit Sub
                        End Try
                    End While

                    Cursor.Current = Cursors.WaitCursor

                    For i As Integer = 33 To FormClassic.m_Printer.SlpLineChars - 1
                        space &= " "
                    Next

                    ' After one leading blank line come seven bank lines, the current time, then
                    ' the last user's ID and invoice_id, each behind the same SlpLineChars-33
                    ' margin as the slip.
                    printString = vbCrLf & space & My.Settings.Bank1 & vbCrLf
                    printString = printString & space & My.Settings.Bank2 & vbCrLf
                    printString = printString & space & My.Settings.Bank3 & vbCrLf
                    printString = printString & space & My.Settings.Bank4 & vbCrLf
                    printString = printString & space & My.Settings.Bank5 & vbCrLf
                    printString = printString & space & My.Settings.Bank6 & vbCrLf
                    printString = printString & space & My.Settings.Bank7 & vbCrLf
                    printString = printString & space & DateTime.Now & vbCrLf

                    printString = printString & Space & My.Settings.RegisterSetup_LastUserID & "  " & invoice_id & vbCrLf


                    ' The whole text goes to the slip station in one call; removal then waits up
                    ' to 10 seconds.
                    FormClassic.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Slip, printString)

                    Cursor.Current = Cursors.Default
                    FormClassic.m_Printer.BeginRemoval(10000)
                    FormClassic.m_Printer.EndRemoval()
                    FormClassic.m_Printer.ClearOutput()

                Else

                    ' Same sequence as the classic branch, run against the touch register's
                    ' printer.
                    Dim space As String = ""
                    Dim printString As String

                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    TimerOPOS.Start()
                    Dim ESC As String = Chr(27)

                    While True
                        panelopos.Visible = True
                        Try
                            formTouch.m_Printer.BeginInsertion(5000)
                            formTouch.m_Printer.EndInsertion()
                            Exit While
                        Catch ex As Microsoft.PointOfService.PosControlException
                            If MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.RetryCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Cancel Then Exit Sub
                        End Try
                    End While

                    Cursor.Current = Cursors.WaitCursor
                    For i As Integer = 33 To formTouch.m_Printer.SlpLineChars - 1
                        space &= " "
                    Next

                    printString = vbCrLf & space & My.Settings.Bank1 & vbCrLf
                    printString = printString & space & My.Settings.Bank2 & vbCrLf
                    printString = printString & space & My.Settings.Bank3 & vbCrLf
                    printString = printString & space & My.Settings.Bank4 & vbCrLf
                    printString = printString & space & My.Settings.Bank5 & vbCrLf
                    printString = printString & space & My.Settings.Bank6 & vbCrLf
                    printString = printString & space & My.Settings.Bank7 & vbCrLf
                    printString = printString & space & DateTime.Now & vbCrLf
                    printString = printString & Space & My.Settings.RegisterSetup_LastUserID & "  " & invoice_id & vbCrLf


                    formTouch.m_Printer.PrintNormal(Microsoft.PointOfService.PrinterStation.Slip, printString)

                    Cursor.Current = Cursors.Default

                    formTouch.m_Printer.BeginRemoval(10000)
                    formTouch.m_Printer.EndRemoval()
                    formTouch.m_Printer.ClearOutput()

                End If

            End If
        Catch ex As Microsoft.PointOfService.PosControlException
            Cursor.Current = Cursors.Default
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmdShippingLabel_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles cmdShippingLabel.LinkClicked
        ' The label form gets the invoice's customer and number, runs modally, and is disposed
        ' once it is closed.
        Dim frmshipp As New frmShippingLabel
        frmshipp.CustID = InvoiceCustomerID
        frmshipp.InvoiceID = InvoiceNumber
        frmshipp.ShowDialog()
        frmshipp.Dispose()
        frmshipp = Nothing
    End Sub

    Private Sub btn0_ClickButtonArea(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click
        Append(0)
    End Sub

    Private Sub frmTender_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus goes to the amount box first. When PassDenomination is set, 5, 10, 20, 50 and 100
        ' run the matching bill button, so 20 sets "20.00"; any other amount goes straight to the
        ' cash handler with whatever txtAmount already holds.
        txtAmount.Focus()
        If PassDenomination = True Then
            Select Case PassedDenomAmount
                Case 5
                    cmd5_Click(sender, e)
                Case 10
                    cmd10_Click(sender, e)
                Case 20
                    cmd20_Click(sender, e)
                Case 50
                    cmd50_Click(sender, e)
                Case 100
                    cmd100_Click(sender, e)
                Case Else
                    cmdCash_ClickButtonArea(sender, e)
            End Select
        End If

    End Sub

    Private Sub cmdIncreased_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncreased.Click
        Try
            ' The button's caption is taken as the amount. txtAmount and str receive the same text
            ' before the cash handler runs, and any error it raises is caught here.
            txtAmount.Text = cmdIncreased.Text
            str = cmdIncreased.Text
            cmdCash_ClickButtonArea(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5.Click
        Try
            ' Each bill button writes its fixed amount to both txtAmount and str, then hands over
            ' to the cash handler; any exception is shown in a message box named after the clicked
            ' handler.
            txtAmount.Text = "5.00"
            str = "5.00"
            cmdCash_ClickButtonArea(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmd10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd10.Click
        Try
            txtAmount.Text = "10.00"
            str = "10.00"
            cmdCash_ClickButtonArea(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmd20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd20.Click
        Try
            txtAmount.Text = "20.00"
            str = "20.00"
            cmdCash_ClickButtonArea(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmd50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd50.Click
        Try
            txtAmount.Text = "50.00"
            str = "50.00"
            cmdCash_ClickButtonArea(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmd100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd100.Click
        Try
            txtAmount.Text = "100.00"
            str = "100.00"
            cmdCash_ClickButtonArea(sender, e)
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
End Namespace
