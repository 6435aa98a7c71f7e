' Prints the kitchen, drinks and cash receipts for the current invoice, adds up tender lines, and
' builds the amount typed on the keypad or keyboard. Each print method loads a named definition
' from Invoices.xml under the user's documents folder into the shared C1Report1. It then puts a
' filter in place of the "?" in the record source, takes printer, copies and collation from
' settings, and prints. If C1Report1 is still rendering, the method instead sets a pending flag
' and starts TimerDelayReceipt. Append and txtAmount_KeyDown share the digit string str, which
' holds the amount in cents and is shown in txtAmount with two implied decimals.
' TenderedAmountTotal writes its sum into txtTenderedAmount, and RemainingAmount subtracts that
' text from the invoice total, so the remaining figure is current only after TenderedAmountTotal
' has run.
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient
Imports C1.C1Excel
Imports CalneLix.ConnectionString
Imports C1.Win.C1Input
Imports DualScreen.Class1
Imports C1.C1Report
Imports C1.C1Preview
Imports System.Reflection


Namespace tallebex
Partial Public Class frmTender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the kitchen ticket with the report 3 settings, but only when Dother and
    ''' ReceiptSetup_UseReport3 are both True. Drinks sets Dother in classic mode when a grid row's
    ''' department is neither drinks department.
    ''' </summary>
    Public Sub Kitchen1()
        Try
            ' Loading a new definition while the shared report is rendering would disturb that
            ' job. So the ticket is marked pending, the timer is started, and the method returns
            ' without clearing Kictchen1Skipped2.
            If (C1Report1.IsBusy = True) Then

                Text += (" ***Warning**  Report busy rendering")
                Print_Kitchen1Receipt = True
                TimerDelayReceipt.Start()
                Return
            End If
            If Dother = True And My.Settings.ReceiptSetup_UseReport3 = True Then
                C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml", "Kitchen1")
                ' The filter starts as the invoice_id text; when UsePrintKitchenitems is on it
                ' gains " AND Inventory.PrintKitchen = 1", so only items flagged for the kitchen
                ' are selected.
                Dim InvoiceIDandPrintKitchen As String = invoice_id
                If My.Settings.UsePrintKitchenitems Then

                    InvoiceIDandPrintKitchen += " AND Inventory.PrintKitchen = 1"

                End If
                ' The same filter goes into both the SubKitchenSub subreport and the main record
                ' source, so both query the same rows; Replace substitutes every "?" in each query
                ' string.
                C1Report1.Fields("SubKitchenSub").Subreport.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.Fields("SubKitchenSub").Subreport.DataSource.RecordSource = _
                    C1Report1.Fields("SubKitchenSub").Subreport.DataSource.RecordSource.Replace("?", InvoiceIDandPrintKitchen)
                C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                C1Report1.DataSource.RecordSource = _
                    C1Report1.DataSource.RecordSource.Replace("?", InvoiceIDandPrintKitchen)
                C1Report1.Document.PrinterSettings.Copies = My.Settings.ReceiptSetup_Copies3
                C1Report1.Document.PrinterSettings.Collate = True
                C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter3
                C1Report1.Document.Print()
                ' Records the print against InvoiceNumber and printer 3 with the current time and
                ' the Skipped value.
                dbConnection.InsertIntoPrinted(InvoiceNumber, My.Settings.PrinterSetupPrinter3, 1, Date.Now, Skipped)
                ' BeginInvoke queues ShowCommandButton on the form's UI thread, so cmdKitchen1
                ' becomes visible after this method has returned to the message loop.
                BeginInvoke(New ShowControl(AddressOf ShowCommandButton), cmdKitchen1)
            End If
            ' Reached whether or not a ticket printed; only the busy path and an exception skip
            ' it.
            Kictchen1Skipped2 = False

        Catch ex As Exception

            MessageBox.Show(ex.Message, MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' Target of the ShowControl delegate passed to BeginInvoke by the print methods; a Nothing
    ''' button is ignored.
    ''' </summary>
    Public Sub ShowCommandButton(ByRef btn As C1.Win.C1Input.C1Button)
        If (btn Is Nothing = False) Then
            btn.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Prints with the report 5 settings and, unlike Kitchen1, needs no Dother flag. It puts
    ''' InvoiceNumber alone in place of "?", fills no subreport and writes no InsertIntoPrinted
    ''' record.
    ''' </summary>
    Public Sub kitchen3()

        Try
            ' Same busy deferral as Kitchen1, using Print_Kitchen3Receipt as the pending flag.
            If (C1Report1.IsBusy = True) Then
                Text += (" ***Warning**  Report busy rendering")
                Print_Kitchen3Receipt = True
                TimerDelayReceipt.Start()
                Return
            Else
                If My.Settings.ReceiptSetup_UseReport5 = True Then
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml", "Kitchen3")
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                    C1Report1.DataSource.RecordSource = _
                        C1Report1.DataSource.RecordSource.Replace("?", Me.InvoiceNumber)
                    C1Report1.Document.PrinterSettings.Copies = My.Settings.ReceiptSetup_Copies5
                    C1Report1.Document.PrinterSettings.Collate = True
                    C1Report1.Document.PrinterSettings.PrinterName = My.Settings.PrinterSetupPrinter5
                    C1Report1.Document.Print()
                    BeginInvoke(New ShowControl(AddressOf ShowCommandButton), cmdKitchen3)

                End If
            End If
            Kictchen3Skipped2 = False
        Catch ex As Exception

            MessageBox.Show(ex.Message, MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Calls cmdSave_Click only when the remaining amount shows the invoice is settled. A total in
    ''' parentheses saves when remaining is at most the total or zero. Any other total saves when
    ''' remaining is above the total, zero or negative: total 10.00 with 12.00 tendered leaves -2.00
    ''' and saves, while 3.00 remaining does not.
    ''' </summary>
    Public Sub Tender(ByVal Sender As Object, ByVal e As System.EventArgs)

        Try
            Dim remainingDue As Double = Convert.ToDouble(txtRemaining.Text)
            Dim invoiceTotalDue As Double = Convert.ToDouble(txtInvoiceTotal.Text)
            If txtInvoiceTotal.Text.Contains("(") Then
                If remainingDue < invoiceTotalDue Or remainingDue = "0" Or remainingDue = invoiceTotalDue Then
                    Me.cmdSave_Click()
                End If
            Else
                If remainingDue > invoiceTotalDue Or remainingDue = "0" Or remainingDue < 0 Then

                    Me.cmdSave_Click()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' Prints the drinks ticket (receipt setup 15) with only the invoice lines whose department
    ''' equals DepartmentSortFrom or DepartmentSortTO. The two values are treated as two separate
    ''' departments, not as a range.
    ''' </summary>
    Public Sub Drinks()

        Try

            If (My.Settings.ReceiptSetup_UseReport15) Then
                Dim dttable As DataTable = dbConnection.GetReceiptSetup(15)
                Dim DepartmentFrom As String = System.String.Empty
                Dim DepartmentTo As String = System.String.Empty
                Dim skip As Boolean = False
                ' A null DepartmentSortFrom skips the grid scan, which leaves bfrom and bto False
                ' so nothing prints. Rows(0) needs GetReceiptSetup to return at least one row; if
                ' it returns none, the exception goes to the Catch.
                If IsDBNull(dttable.Rows(0)("DepartmentSortFrom")) Then
                    skip = True
                Else
                    DepartmentFrom = CStr(dttable.Rows(0)("DepartmentSortFrom"))
                    DepartmentTo = dttable.Rows(0)("DepartmentSortTO").ToString

                End If
                Dim bfrom As Boolean = False
                Dim bto As Boolean = False
                If skip = False Then
                    If (My.Settings.RegisterSetupClassicMode) Then

                        ' Starts at row 1, skipping the grid's fixed header row. Departments are
                        ' compared after trimming both sides.
                        For i = 1 To FormClassic.flexGridInvoice.Rows.Count - 1

                            If (FormClassic.flexGridInvoice.Item(i, "Department").ToString.Trim.Equals(DepartmentFrom.Trim)) Then
                                bfrom = True
                            End If
                            If (FormClassic.flexGridInvoice.Item(i, "Department").ToString.Trim.Equals(DepartmentTo.Trim)) Then
                                bto = True
                            End If

                            ' A row that matches neither department sets Dother, which is what
                            ' allows Kitchen1 to print; this method never sets it back to False.
                            If (Not FormClassic.flexGridInvoice.Item(i, "Department").ToString.Trim.Equals(DepartmentTo.Trim) And Not FormClassic.flexGridInvoice.Item(i, "Department").ToString.Trim.Equals(DepartmentFrom.Trim)) Then
                                Dother = True
                            End If

                        Next

                    Else

                        ' Touch mode skips discount lines, whose description holds "Discount  = "
                        ' with two spaces, and never sets Dother.
                        For i = 1 To formTouch.flexGridInvoice.Rows.Count - 1
                            If (formTouch.flexGridInvoice.Item(i, "description").ToString.Contains("Discount  = ")) Then
                                Continue For
                            End If
                            If (formTouch.flexGridInvoice.Item(i, "Department").ToString.Trim.Equals(DepartmentFrom.Trim)) Then
                                bfrom = True
                            End If
                            If (formTouch.flexGridInvoice.Item(i, "Department").ToString.Trim.Equals(DepartmentTo.Trim)) Then
                                bto = True
                            End If
                        Next
                    End If
                End If

                ' Prints only if at least one of the two departments occurs on the invoice.
                If bfrom Or bto Then

                    If (C1Report1.IsBusy = True) Then


                        Me.Text += (" ***Warning**  Report busy rendering")


                        ' While busy, logs the attempt with "Report Was Still Rendering" added to
                        ' the printer name, then defers through the timer.
                        dbConnection.InsertIntoPrinted(InvoiceNumber,
                                                       My.Settings.PrinterSetupPrinter15 & "Report Was Still Rendering",
                                                       1, Date.Now, Skipped)

                        Print_Kitchen3Receipt = True
                        TimerDelayReceipt.Start()
                        Return
                    Else


                        ' Example: InvoiceNumber 1042 with From "Bar" and To "Wine" both present
                        ' gives "(InvoiceDetails.OrderID = 1042) And Inventory.DepartmentID in
                        ' (N'Bar',N'Wine')". With only To present the list is "(N'Wine')".
                        Dim Invoices As String = "(InvoiceDetails.OrderID = " & InvoiceNumber & ") " &
                        "And Inventory.DepartmentID in ("

                        If C1Report1.IsBusy Then
                            MessageBox.Show("The report is busy rendering. " _
                                    & "Please try again later", "Report is busy rendering", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                        End If


                        C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml", "Drinks")
                        C1Report1.DataSource.ConnectionString = GetConnectionStringreport()



                        If DepartmentFrom <> String.Empty And bfrom = True Then

                            ' Single quotes are doubled so a name such as O'Neil becomes
                            ' N'O''Neil' and stays one SQL string literal.
                            Invoices += "N'" & DepartmentFrom.Replace("'", "''") & "'"

                        End If

                        ' The comma is added only when both names are listed, so the IN list never
                        ' has a stray separator.
                        If (bfrom = True And bto = True) Then

                            Invoices += ","

                        End If

                        If DepartmentTo <> String.Empty And bto = True Then
                            Invoices += "N'" & DepartmentTo.Replace("'", "''") & "'"
                        End If


                        Invoices += ")"

                        If (My.Settings.ReceiptSetup_UseReport15) Then

                            ' Load replaces the definition loaded above, so the Replace below
                            ' works on a fresh record source that still holds its "?".
                            Dim DepartmentSortFrom As String = CStr(dttable.Rows(0)("DepartmentSortFrom"))
                            Dim DepartmentSortTo As String = dttable.Rows(0)("DepartmentSortTo").ToString

                            C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml", "Drinks")
                            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport()
                            C1Report1.DataSource.RecordSource =
                                C1Report1.DataSource.RecordSource.Replace("?",
                                                                          Invoices)
                            C1Report1.Document.PrinterSettings.Copies =
                                My.Settings.ReceiptSetup_Copies15
                            C1Report1.Document.PrinterSettings.Collate = True
                            C1Report1.Document.PrinterSettings.PrinterName =
                                My.Settings.PrinterSetupPrinter15
                            C1Report1.Document.Print()
                        End If

                    End If
                End If
            End If


        Catch ex As Exception

            MessageBox.Show(ex.Message, MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Prints the CashReceipt40_2 layout filtered by "InvoiceDetails.OrderID = n". The printer name
    ''' comes from GetSetting under TALLEBEX_NET, Receipt Printers, Printer14, which gives an empty
    ''' string when the value is missing.
    ''' </summary>
    Public Sub cashreceipt2()

        Try
            ' The busy branch logs the attempt, sets Print_CashReceipt2 and starts the timer; no
            ' Return is needed because printing sits in the Else.
            If (C1Report1.IsBusy = True) Then
                Text += (" ***Warning**  Report busy rendering")
                dbConnection.InsertIntoPrinted(InvoiceNumber, GetSetting("TALLEBEX_NET", "Receipt Printers", "Printer14", "") & "Report Was Still Rendering", 1, Date.Now, Skipped)

                Print_CashReceipt2 = True
                TimerDelayReceipt.Start()

            Else
                If (My.Settings.ReceiptSetup_UseReport14) Then
                    C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Reports\Invoices.xml", "CashReceipt40_2")
                    C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
                    C1Report1.DataSource.RecordSource = _
                        C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & Me.InvoiceNumber)
                    C1Report1.Document.PrinterSettings.Copies = My.Settings.ReceiptSetup_Copies14
                    C1Report1.Document.PrinterSettings.Collate = True
                    C1Report1.Document.PrinterSettings.PrinterName = GetSetting("TALLEBEX_NET", "Receipt Printers", "Printer14", "")
                    C1Report1.Document.Print()
                    BeginInvoke(New ShowControl(AddressOf ShowCommandButton), cmdprintreceipt13)

                End If
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message, MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' Keypad entry. Value "-1" acts as backspace, and any other Value is appended to str, the
    ''' amount in cents. For example, from "1234" a backspace gives "123", shown as "1.23"; then
    ''' "12" gives "0.12"; then "1" gives "0.01".
    ''' </summary>
    Public Sub Append(ByVal Value As String)

        Try

            If Value.Equals("-1") Then
                If str.Length > 3 Then
                    str = str.Substring(0, str.Length - 1)
                    txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)
                ElseIf str.Length = 3 Then

                    str = str.Substring(0, str.Length - 1)
                    txtAmount.Text = "0." & str

                ElseIf str.Length = 2 Then

                    str = str.Substring(0, str.Length - 1)
                    txtAmount.Text = "0.0" & str

                Else
                    str = "0"
                    txtAmount.Text = "0.00"
                End If

            Else

                str = str + Value


                ' Shown with two implied decimals: "5" gives "0.05", "57" gives "0.57", and "575"
                ' gives "5.75".
                If str.Length = 0 Then


                    txtAmount.Text = ""

                ElseIf str.Length = 1 Then

                    txtAmount.Text = "0.0" & str
                ElseIf str.Length = 2 Then


                    txtAmount.Text = "0." & str
                ElseIf str.Length > 2 Then

                    ' Removes one leading zero once there are four or more digits. From the reset
                    ' "0", typing 5, 7, 5 gives "05" (0.05), then "057" (0.57), then "0575", which
                    ' is trimmed to "575" (5.75).
                    If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                        str = str.Substring(1)
                    End If


                    txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)

                End If
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Remaining is the invoice total minus the tendered amount, formatted "#0.00"; 25.50 minus
    ''' 30.00 shows "-4.50". Text that CDbl cannot convert raises an exception, which is shown in a
    ''' message box.
    ''' </summary>
    Public Sub RemainingAmount()

        Try
            If (Not (Convert.IsDBNull(txtInvoiceTotal.Text))) And (Not Convert.IsDBNull(txtTenderedAmount.Text)) Then
                txtRemaining.Text = Format(CDbl(txtInvoiceTotal.Text) - CDbl(txtTenderedAmount.Text), "#0.00")
                ' Setting Left to the anchor's Left minus the width difference lines up each box's
                ' right edge with txtAmount's right edge. For txtRemaining the anchor is
                ' FlowLayoutPanel1.
                txtInvoiceTotal.Left = txtAmount.Left - (txtInvoiceTotal.Width - txtAmount.Width)
                txtTenderedAmount.Left = txtAmount.Left - (txtTenderedAmount.Width - txtAmount.Width)
                txtFoodStampTotal.Left = txtAmount.Left - (txtFoodStampTotal.Width - txtAmount.Width)
                txtRemaining.Left = FlowLayoutPanel1.Left - (txtRemaining.Width - FlowLayoutPanel1.Width)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Adds the Amount of each grid row into one of eight totals by its tender name. Names must
    ''' match exactly and with the same case, so a row with any other tender name is counted in none
    ''' of them.
    ''' </summary>
    Public Sub TenderedAmountTotal()

        Try
            Dim PayCash As Double = 0
            Dim PayEBTFood As Double = 0
            Dim PayEBTCash As Double = 0
            Dim PayCredit As Double = 0
            Dim PayDebit As Double = 0
            Dim PayGiftCert As Double = 0
            Dim PayCheck As Double = 0
            Dim PayHA As Double = 0

            For i As Integer = 0 To C1FlexGrid1.Rows.Count - 1

                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("Cash") Then

                    PayCash += C1FlexGrid1.Rows(i).Item("Amount")

                End If

                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("Credit") Then

                    PayCredit += C1FlexGrid1.Rows(i).Item("Amount")

                End If
                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("Check") Then

                    PayCheck += C1FlexGrid1.Rows(i).Item("Amount")

                End If

                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("Debit") Then

                    PayDebit += C1FlexGrid1.Rows(i).Item("Amount")

                End If

                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("GiftCard") Then

                    PayGiftCert += C1FlexGrid1.Rows(i).Item("Amount")

                End If

                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("EBT Cash") Then

                    PayEBTCash += C1FlexGrid1.Rows(i).Item("Amount")

                End If
                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("EBT FoodStamp") Then

                    PayEBTFood += C1FlexGrid1.Rows(i).Item("Amount")

                End If

                If (C1FlexGrid1.Rows(i)).Item("tender").ToString.Equals("House Account") Then

                    PayHA += C1FlexGrid1.Rows(i).Item("Amount")

                End If
            Next

            ' "0.00" shows a zero total as "0.00", which CDbl in RemainingAmount reads as 0.
            txtTenderedAmount.Text = Format(PayCash + PayCredit + PayCheck + PayDebit + PayGiftCert + PayEBTCash + PayEBTFood + PayHA, "0.00")
            ' Keeps the per-tender totals in the form's Tender_ fields, overwriting them on every
            ' call.
            Tender_Cash = PayCash
            Tender_Check = PayCheck
            Tender_Credit = PayCredit
            Tender_Debit = PayDebit
            Tender_EBTCash = PayEBTCash
            Tender_EBTFood = PayEBTFood
            Tender_GiftCard = PayGiftCert
            Tender_HouseAccount = PayHA
            Tender_EBTCash = PayEBTCash
        Catch ex As Exception

            MessageBox.Show(ex.Message, MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region " events "


    ''' <summary>
    ''' Keyboard version of Append's digit handling, working on the same str.
    ''' </summary>
    Private Sub txtAmount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyDown
        Try
            ' The length check runs before the key is applied, so str can reach 11 digits; the
            ' reset happens on the next key press after that.
            If (str.Length > 10) Then
                MessageBox.Show("Large Amount")
                str = String.Empty
                txtAmount.Text = "0.00"
                Return
            End If
            ' Enter tenders cash through cmdCash when that button is enabled. SuppressKeyPress
            ' stops the Enter character from reaching the text box.
            If e.KeyCode = Keys.Enter Then

                e.SuppressKeyPress = True
                If (Me.cmdCash.Enabled = True) Then
                    Me.cmdCash_ClickButtonArea(sender, e)

                End If
                Return
            End If
            Dim keyNumeric As Integer = e.KeyValue
            ' Only the top-row digits, keypad digits, Back and Delete go on; any other key leaves
            ' e.Handled False and returns.
            If IsNumeric(keyNumeric) And (keyNumeric >= Keys.D0 And keyNumeric <= Keys.D9 Or (keyNumeric >= Keys.NumPad0 And keyNumeric <= Keys.NumPad9) Or (keyNumeric = Keys.Back Or keyNumeric = Keys.Delete)) Then
                e.Handled = True
            Else
                e.Handled = False
                Exit Sub
            End If

            ' Back and Delete remove the last digit; on an empty str they change nothing and the
            ' display becomes empty.
            If (keyNumeric = Keys.Back Or keyNumeric = Keys.Delete) And (str.Length > 0) Then

                str = str.Substring(0, str.Length - 1)

            ElseIf Not (keyNumeric = Keys.Back Or keyNumeric = Keys.Delete) Then

                If (keyNumeric >= Keys.NumPad0 And keyNumeric <= Keys.NumPad9) Then
                    ' NumPad0 to NumPad9 are key codes 96 to 105. Subtracting 48 maps them to 48
                    ' to 57, the codes of the characters '0' to '9', so Convert.ToChar yields the
                    ' digit.
                    keyNumeric = keyNumeric - 48
                End If

                str = str & Convert.ToChar(keyNumeric)
            End If
            ' Same display rules as Append, including dropping a leading zero once there are four
            ' or more digits.
            If str.Length = 0 Then
                txtAmount.Text = ""
            ElseIf str.Length = 1 Then
                txtAmount.Text = "0.0" & str
            ElseIf str.Length = 2 Then
                txtAmount.Text = "0." & str
            ElseIf str.Length > 2 Then

                If str.Length >= 4 And str.Substring(0, 1) = "0" Then
                    str = str.Substring(1)
                End If
                txtAmount.Text = str.Substring(0, str.Length - 2) & "." & str.Substring(str.Length - 2)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub txtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmount.KeyPress

        Try


            ' Every character is marked handled, so the text box never inserts typed text itself;
            ' txtAmount changes only through str in KeyDown.
            e.Handled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' ResetAfterTender is set before Close so that code reading it after the form closes finds it
    ''' True; with the dual monitor setting on, the second screen is reset as well.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try

            ResetAfterTender = True
            If My.Settings.RegisterSetupUseDualMonitor Then
                DualScreen.Class1.resetaftertender()
            End If
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Records a no-sale for the last signed-in user before the drawer is opened.
    ''' </summary>
    Friend Sub cmdDrawer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDrawer.LinkClicked
        Try
            dbConnection.NoSale(My.Settings.RegisterSetup_LastUserID)
            opendrawer()
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Renders the last invoice again from the report, layout and order number saved in settings,
    ''' then offers to save it as a PDF.
    ''' </summary>
    Private Sub cmdPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPDF.LinkClicked
        Try
            Dim ReportPath As String = My.Settings.LastInvoiceReport
            Dim vReportName As String = My.Settings.LastInvoiceReportName
            Dim Printername As String = My.Settings.LastInvoicePrinter
            Dim orderid As String = My.Settings.LastInvoiceNumber
            ' ReportPath is joined directly after "\DraleVik Corp", so it has to begin with a
            ' backslash.
            C1Report1.Load(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp" & ReportPath, vReportName)
            C1Report1.DataSource.ConnectionString = ConnectionString.GetConnectionStringreport
            C1Report1.DataSource.RecordSource = _
                C1Report1.DataSource.RecordSource.Replace("?", "InvoiceDetails.OrderID = " & orderid)

            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.Filter = "PDF Files (*.pdf)|*.pdf"
            ' The suggested file name is "invoice#" followed by the order number; if the dialog is
            ' cancelled, nothing is rendered.
            SaveFileDialog1.FileName = "invoice#" & orderid
            Dim dr As DialogResult = SaveFileDialog1.ShowDialog()
            If dr = Windows.Forms.DialogResult.OK Then
                C1Report1.RenderToFile(SaveFileDialog1.FileName, FileFormatEnum.PDF)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, System.Reflection.MethodBase.GetCurrentMethod().Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
End Namespace
