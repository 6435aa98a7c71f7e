' A Windows form that runs a card payment through MPxmlTransaction, for swiped, PIN-pad (i6550) or
' hand-keyed cards, and records approved transactions. Swiped input arrives one character at a
' time through the form's KeyPress handler into a buffer, and Enter sends it to
' process_transaction. In manual mode, the typed account and expiration go through Command1_Click
' instead. Both paths fill the same transaction object, ask for a reference or authorization code
' when the transaction code needs one, and parse the XML response. On approval they save masked
' card details and close the form. When the i6550 setting is on, Load drives the device
' transaction and then calls process_transaction itself.
Imports Microsoft.VisualBasic.Strings
Imports System.Array
Imports CalneLix.utility
Public Class frmCreditCardMercury
    ''' <summary>
    ''' Collects swiped characters until Enter. It is cleared on load, after a bad swipe, after a
    ''' decline or balance inquiry, and when the swiped path refuses a missing reference or
    ''' authorization code.
    ''' </summary>
    Dim swipe As String
    ''' <summary>
    ''' Outcome flags: an approval sets Captured True and Processed False, and either cancel button
    ''' sets Canceled before closing.
    ''' </summary>
    Public Captured As Boolean
    Public Processed As Boolean
    Public Canceled As Boolean
    ''' <summary>
    ''' The mode flags are tested in the order Debit, EBT, EBTFood, so if several are True the first
    ''' one wins; when none is True the transaction is credit. TranTypeEBT sends card type "Cash"
    ''' and TranTypeEBTFood sends "Foodstamp".
    ''' </summary>
    Public TranTypeDebit As Boolean = False
    Public TranTypeEBT As Boolean = False
    Public TranTypeEBTFood As Boolean = False
    ''' <summary>
    ''' cashback is sent as the transaction's CashBack, and the i6550 path also adds it to the
    ''' amount. cashBackApproved takes the CashBack value from an approved response, or 0 when that
    ''' value is blank.
    ''' </summary>
    Public cashback As Double = 0.0
    Public cashBackApproved As Double = 0.0
    ''' <summary>
    ''' When non-empty, i6550Track2 replaces the swipe buffer as the track data and is emptied after
    ''' one use. The PIN block and derived key are copied onto the transaction before each
    ''' swiped-path send.
    ''' </summary>
    Public i6550Track2 As String
    Public i6550PinBlock As String
    Public i6550Dervdkey As String
    Public i6550Canceled As Boolean
    Public BalanceInquiryType As String
    ''' <summary>
    ''' With BalanceInquiry set, a response only shows its text and balance; nothing is saved and
    ''' the form stays open.
    ''' </summary>
    Public BalanceInquiry As Boolean = False
    Public isBilling As Boolean = False
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Implicit conversion makes the starting value the string "0". An approval overwrites it with
    ''' the response's CaptureStatus.
    ''' </summary>
    Public AuthorizationNum As String = 0
    Public t As New MPxmlTransaction
    ''' <summary>
    ''' Every key is swallowed: KeyAscii is zeroed up front, so Done writes Chr(0) back and marks
    ''' the event handled. As a result, no control receives the keystroke while KeyPreview routes
    ''' keys here.
    ''' </summary>
    Private Sub frmCreditCardMercury_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim KeyCode As Short = KeyAscii
        KeyAscii = 0

        transactionType.Focus()

        On Error GoTo baddata

        '&HD is an enter
        If KeyCode = &HD Then
            ' Switching the handler before processing means a failure re-raised from
            ' process_transaction is shown with its own description, not as a bad swipe.
            On Error GoTo L1
            process_transaction()
        Else
            swipe = swipe & Chr(KeyCode)

        End If
        Me.Cursor = Cursors.Default
        GoTo Done
L1:
        dialogs.ShowError(Err.Description, "Transaction Error")
        Me.Cursor = Cursors.Default
        GoTo Done
baddata:
        'This occurs when keyboard buffer can't keep up with the swipe
        dialogs.ShowError("swipe error: try again", "Bad Swipe")
        swipe = ""
        GoTo Done

Done:
        eventArgs.KeyChar = Chr(KeyAscii)
        If (KeyAscii = 0) Then
            eventArgs.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Builds the request from the PIN-pad track data or the swipe buffer, sends it, and acts on
    ''' the reply. Errors restore the cursor and are re-raised to whichever handler the caller has
    ''' active.
    ''' </summary>
    Private Sub process_transaction()
        On Error GoTo ErrorHandler
        Dim RefNum As String
        t.clear()
        t.merchant = Gmerchantnumber
        If (TranTypeDebit) Then
            t.trantype = MPxmlTransaction.trantypeenum.tdebit
        ElseIf (TranTypeEBT) Then
            t.trantype = MPxmlTransaction.trantypeenum.tEBT
            t.cardtype = "Cash"
        ElseIf (TranTypeEBTFood) Then
            t.trantype = MPxmlTransaction.trantypeenum.tEBT
            t.cardtype = "Foodstamp"
        Else
            t.trantype = MPxmlTransaction.trantypeenum.tcredit
        End If

        ' Pre-authorizations carry the value in authorize; every other code carries it in amount.
        t.trancode = utility.StringToTrancode(transactionType.Text)
        If (t.trancode = MPxmlTransaction.trancodeenum.tpreauth) Then
            t.authorize = CDec(txtAmount.Text)
        Else
            t.amount = CDec(txtAmount.Text)
        End If
        t.CashBack = cashback
        t.swipetype = MPxmlTransaction.swipetypeenum.swiped
        If i6550Track2 <> String.Empty Then
            t.track2 = i6550Track2
            t.name = "i6550 Input"
            ' Emptied so that a later Enter falls back to the keyboard swipe buffer.
            i6550Track2 = String.Empty
        Else
            Dim SwipedCard As New MPStripe
            SwipedCard.stripe = swipe
            t.track2 = SwipedCard.track2
            t.name = SwipedCard.name
        End If
        ' CheckState converts to 0 when unchecked, 1 when checked, or 2 when indeterminate.
        t.duplicate = CShort(Me.override.CheckState)
        t.Invoice = txtTicket.Text.Trim
        t.Operator_Renamed = My.Settings.RegisterSetup_LastUserID.Trim
        Select Case t.trancode
            Case MPxmlTransaction.trancodeenum.tvoid, MPxmlTransaction.trancodeenum.tadjust
                RefNum = InputBox("Please enter original four digit reference number for this transaction")
                ' Only the length is checked, and exactly 4 characters are required. Cancelling
                ' the InputBox returns an empty string, which aborts here and empties the swipe
                ' buffer for the next swipe.
                If Len(RefNum) = 4 Then
                    t.refno = RefNum
                Else
                    dialogs.ShowError("You must supply a 4 digit reference number to complete this transaction.", "")
                    swipe = ""
                    Exit Sub
                End If
            ' Voice authorizations and pre-auth captures accept any non-empty code. An empty
            ' reply, including Cancel, aborts the send and clears the swipe buffer.
            Case MPxmlTransaction.trancodeenum.tvoiceauth, MPxmlTransaction.trancodeenum.tpreauthcapture
                Dim auth As String = InputBox("Please enter the original authorization code for this transaction")
                If Len(auth) > 0 Then
                    t.authcode = auth
                Else
                    dialogs.ShowError("no auth code provided. no transaction performed", "QualaTiaPOS")
                    swipe = ""
                    Exit Sub
                End If
        End Select
        Status.Text = "Processing Card..."
        Me.Cursor = Cursors.WaitCursor
        ' Timer returns seconds since midnight, and the difference is shown with format "#.00". So
        ' 1.234 seconds reads "1.23", and 0.5 reads ".50" because # drops the leading zero.
        Dim starttime As Single = DateAndTime.Timer()
        t.tpin = i6550PinBlock
        t.tpinkey = i6550Dervdkey
        t.ProcessTransaction()
        Dim endtime As Single = DateAndTime.Timer
        Me.Cursor = Cursors.Default
        Dim statusParse As New MPxmlParse
        statusParse.xml = t.response
        If BalanceInquiry Then
            Status.Text = statusParse.item("TextResponse") & vbNewLine & "Balance: " & statusParse.item("Balance")
            swipe = ""
        Else
            If statusParse.item("CmdStatus") = "Approved" Then
                Status.Text = "Approved " & vbNewLine & "Elapsed: " & Convert.ToDouble(endtime - starttime).ToString("#.00")
                Captured = True
                Processed = False

                Dim ln1() As String
                ' The account part is the text before the first "=", and the mask keeps only its
                ' last four characters. For example, track data "1234567890123456=..." gives
                ' "XXXXXXXX3456".
                ln1 = t.track2.Trim.Split(New String() {"="}, StringSplitOptions.RemoveEmptyEntries)
                Dim Nt As String
                If ln1.Length > 0 Then
                    'get first number left spliter 
                    Nt = ln1(0)
                End If
                Dim AcctMasked As String
                AcctMasked = "XXXXXXXX" & ln1(0).Trim.Substring(ln1(0).Trim.Length - 4)
                Dim Approval As String
                Approval = statusParse.item("CaptureStatus")
                ' Both the saved approval value and AuthorizationNum come from CaptureStatus.
                AuthorizationNum = statusParse.item("CaptureStatus")

                REM Initialize strings for transaction code, reference numbers, and invoice number
                Dim str1 As String
                Dim str2 As String
                Dim str3 As String
                Dim str4 As String
                Dim str5 As String

                REM Setting some strings for approved trans
                str3 = statusParse.item("TranCode")
                str2 = statusParse.item("RefNo")
                str5 = statusParse.item("RefNo")
                str4 = statusParse.item("InvoiceNo")
                Dim str6 As String
                str6 = String.Empty

                REM Setting some default decimal values for the 3 EBT variables
                Dim dec1 As Double
                Dim dec2 As Double
                Dim dec3 As Double

                REM Give these variables their default values instead of null
                dec1 = 0.00
                dec2 = 0.00
                dec3 = 0.00

                REM Then we want to input values ONLY if this is a EBT transaction
                dec3 = statusParse.item("Authorize")
                If (TranTypeEBT Or TranTypeEBTFood) AndAlso statusParse.item("Balance") <> "" Then
                    dec1 = statusParse.item("Balance")
                    dec2 = statusParse.item("Balance")
                End If

                REM Set payment type for BELOW
                If (t.track2.ToString.StartsWith("4")) Then
                    str6 = "VISA"
                ElseIf (t.track2.ToString.StartsWith("5")) Then
                    str6 = "MC"
                ElseIf (t.track2.ToString.StartsWith("6")) Then
                    str6 = "DISCOVERY"
                ElseIf t.track2.ToString.StartsWith("3") Then
                    str6 = "AMEX"
                End If

                REM Remove the apostrophe from the name returned by Payment.Name
                str1 = t.name.ToString.Replace("'", "")

                REM Pass to the sales table all the variables. This is customized for EBT purpose and includes balance amounts
                tallebex.dbConnection.SaveTransactionDetails(str4, Approval, str3, str2, str5, AcctMasked, str1, str6, dec1, dec2, dec3, CInt(isBilling))

                REM Get value for cashback approved. This will be used and displayed when paying with EBT.
                If statusParse.item("CashBack") = "" Then
                    ' The string "0.00" converts implicitly to 0.
                    cashBackApproved = "0.00"
                Else
                    cashBackApproved = statusParse.item("CashBack")
                End If

                REM Close
                Me.Close()

            Else
                Status.Text = "Declined: " & statusParse.item("TextResponse") & vbNewLine & "Balance: " & statusParse.item("Balance") & vbNewLine & "You May Try Again"
                swipe = ""
            End If
        End If

        Exit Sub
' Re-raising lets the KeyPress handler (L1) or Load (locateproblem) show the message, depending on
' which one started the send.
ErrorHandler:
        Me.Cursor = Cursors.Default
        Err.Raise(Err.Number, Err.Source, Err.Description)
        Exit Sub
    End Sub
    Private Sub frmCreditCardMercury_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This height fits the swipe panel; the manual panel uses 454.
        Me.Height = 329
        C1DockingTab1.ShowTabs = False
        ' The cash-back buttons appear only for debit or EBT cash, not EBT food, and only when the
        ' register setting allows cash back.
        If (TranTypeDebit Or TranTypeEBT) AndAlso My.Settings.RegisterSetupGiveCashBack() Then
            cmdCashBack.Visible = True
            cmdcashback1.Visible = True
        End If
        Dim ServerList As Short
        swipe = ""
        Status.Text = "Connecting to Payment Servers...."
        On Error GoTo locateproblem
        Me.Cursor = Cursors.WaitCursor
        ' The returned count is held in a Short. Zero shows an error, but loading continues.
        ServerList = t.Item(Gserverlist)
        If ServerList = 0 Then
            dialogs.ShowError("No Processing Servers found. Check your Internet Connection", "")
        Else
            Status.Text = "Found " & ServerList & " good servers "
        End If
        Me.Cursor = Cursors.Default


        If My.Settings.MercurySetupUseI6550() = True Then

            Dim payment_type As String
            If TranTypeDebit Then
                payment_type = "Debit"
            ElseIf TranTypeEBT Then
                payment_type = "EBTCash"
            ElseIf TranTypeEBTFood Then
                payment_type = "EBTFood"
            Else
                payment_type = "Credit"
            End If

            ' Asks for cash back before the device runs, unless an amount has already been set.
            If (TranTypeDebit Or TranTypeEBT) AndAlso My.Settings.RegisterSetupGiveCashBack() AndAlso cashback = 0 Then
                'Call the cash back form here
                cashbackform()
            End If

            Dim dhamount As Double
            Dim mpxml As New MPxmlTransaction
            mpxml.creditcardform = Me
            ' The total is the sale plus cash back, rounded to two places through the "#.00"
            ' string. For example, 12.5 plus 20 gives "32.50" and then 32.5D.
            dhamount = CDbl(txtAmount.Text) + cashback
            mpxml.DoTransaction(CDec(dhamount.ToString("#.00")), payment_type)

            ' The send runs straight from Load. An error re-raised from it is shown under the
            ' "Error configuring payment servers" title, because locateproblem is the active
            ' handler.
            If Not i6550Canceled Then
                process_transaction()
            End If


        End If
        Exit Sub
locateproblem:
        dialogs.ShowError(Err.Description, "Error configuring payment servers ")

    End Sub

    ''' <summary>
    ''' Manual-entry counterpart of process_transaction. The account and expiration are typed, the
    ''' swipe type is notswiped, and errors are shown here rather than re-raised. Each status is
    ''' also mirrored into Label1, and a refused prompt leaves the swipe buffer untouched.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim RefNum As String
        Dim account As String
        Dim Approval As String
        On Error GoTo lp
        t.clear()
        t.merchant = Gmerchantnumber
        If (TranTypeDebit) Then
            t.trantype = MPxmlTransaction.trantypeenum.tdebit
        ElseIf (TranTypeEBT) Then
            t.trantype = MPxmlTransaction.trantypeenum.tEBT
            t.cardtype = "Cash"
        ElseIf (TranTypeEBTFood) Then
            t.trantype = MPxmlTransaction.trantypeenum.tEBT
            t.cardtype = "Foodstamp"
        Else
            t.trantype = MPxmlTransaction.trantypeenum.tcredit
        End If

        t.trancode = utility.StringToTrancode(transactionType.Text)

        If (t.trancode = MPxmlTransaction.trancodeenum.tpreauth) Then
            t.authorize = CDec(txtAmount.Text)
        Else
            t.amount = CDec(txtAmount.Text)
        End If
        t.CashBack = cashback

        t.swipetype = MPxmlTransaction.swipetypeenum.notswiped
        t.account = Me.account.Text
        t.expiration = expiration.Text

        t.duplicate = CShort(Me.override.CheckState)
        t.Invoice = txtTicket.Text.Trim
        t.Operator_Renamed = My.Settings.RegisterSetup_LastUserID.Trim
        ' The invoice doubles as the reference number unless the void or adjust prompt replaces
        ' it.
        t.refno = t.Invoice
        Select Case t.trancode
            Case MPxmlTransaction.trancodeenum.tvoid, MPxmlTransaction.trancodeenum.tadjust
                RefNum = InputBox("Please enter original four digit reference number for this transaction")
                If Len(RefNum) = 4 Then
                    t.refno = RefNum
                Else
                    MsgBox("You must supply a 4 digit reference number to complete this transaction. ")
                    Exit Sub
                End If
            Case MPxmlTransaction.trancodeenum.tvoiceauth, MPxmlTransaction.trancodeenum.tpreauthcapture
                Dim auth As String = InputBox("Please enter the original authorization code for this transaction")
                If Len(auth) > 0 Then
                    t.authcode = auth
                Else
                    dialogs.ShowError("no auth code provided. no transaction performed", "")
                    Exit Sub
                End If

        End Select

        Status.Text = "Processing ...."
        Me.Cursor = Cursors.WaitCursor
        Dim starttime As Single = DateAndTime.Timer()
        t.ProcessTransaction()
        Dim endtime As Single = DateAndTime.Timer
        Me.Cursor = Cursors.Default
        Dim statusParse As New MPxmlParse
        statusParse.xml = t.response
        Dim str1, str2, str3, str4, str5 As String
        If BalanceInquiry Then
            Status.Text = statusParse.item("TextResponse") & vbNewLine & "Balance: " & statusParse.item("Balance")
            Label1.Text = statusParse.item("TextResponse") & vbNewLine & "Balance: " & statusParse.item("Balance")
            swipe = ""
        Else
            If statusParse.item("CmdStatus") = "Approved" Then
                Status.Text = "Approved " & vbNewLine & "Elapsed: " & Convert.ToDouble(endtime - starttime).ToString("#.00")
                Label1.Text = "Approved " & vbNewLine & "Elapsed: " & Convert.ToDouble(endtime - starttime).ToString("#.00")
                Captured = True
                Processed = False

                Dim ln1() As String
                account = Me.account.Text
                ' Masks the typed account text, split at "=" the same way as track data.
                ln1 = account.Trim.Split(New String() {"="}, StringSplitOptions.RemoveEmptyEntries)
                If ln1.Length > 0 Then
                    str2 = ln1(0)
                End If
                Dim Nt As String
                Nt = "XXXXXXXX" & ln1(0).Trim.Substring(ln1(0).Trim.Length - 4)
                Approval = statusParse.item("CaptureStatus")
                AuthorizationNum = statusParse.item("CaptureStatus")

                REM Setting some strings for approved trans
                str1 = statusParse.item("TranCode")
                str2 = statusParse.item("RefNo")
                str5 = statusParse.item("RefNo")
                str4 = statusParse.item("InvoiceNo")
                str3 = String.Empty

                REM Setting some default decimal values for the 3 EBT variables
                Dim dec1 As Double
                Dim dec2 As Double
                Dim dec3 As Double

                REM Give these variables their default values instead of null
                dec1 = 0.00
                dec2 = 0.00
                dec3 = 0.00

                REM Then we want to input values ONLY if this is a EBT transaction

                dec3 = statusParse.item("Authorize")
                If (TranTypeEBT Or TranTypeEBTFood) AndAlso statusParse.item("Balance") <> "" Then
                    dec1 = statusParse.item("Balance")
                    dec2 = statusParse.item("Balance")
                End If

                REM Set payment type for BELOW
                If (t.account.ToString.StartsWith("4")) Then
                    str3 = "VISA"
                ElseIf (t.account.ToString.StartsWith("5")) Then
                    str3 = "MC"
                ElseIf (t.account.ToString.StartsWith("6")) Then
                    str3 = "DISCOVERY"
                ElseIf t.account.ToString.StartsWith("3") Then
                    str3 = "AMEX"
                End If

                REM Remove the apostrophe from the name returned by Payment.Name
                Dim str6 As String
                str6 = t.name.ToString.Replace("'", "")

                REM Pass to the sales table all the variables. This is customized for EBT purpose and includes balance amounts
                tallebex.dbConnection.SaveTransactionDetails(str4, Approval, str1, str2, str5, Nt, str6, str3, dec1, dec2, dec3, CInt(isBilling))

                REM Get value for cashback approved. This will be used and displayed when paying with EBT.
                If statusParse.item("CashBack") = "" Then
                    cashBackApproved = "0.00"
                Else
                    cashBackApproved = statusParse.item("CashBack")
                End If

                REM Close
                Me.Close()

            Else
                Status.Text = "Declined: " & statusParse.item("TextResponse") & vbNewLine & "Balance: " & statusParse.item("Balance") & vbNewLine & "You May Try Again"
                Label1.Text = "Declined: " & statusParse.item("TextResponse") & vbNewLine & "Balance: " & statusParse.item("Balance") & vbNewLine & "You May Try Again"

            End If

        End If
        statusParse = Nothing
        Exit Sub
lp:

        Me.Cursor = Cursors.Default
        dialogs.ShowError(Err.Description, "Error")

    End Sub

    ''' <summary>
    ''' Swipe mode: KeyPreview True sends keystrokes to the form's KeyPress handler first, and that
    ''' handler fills the swipe buffer.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Height = 329
        KeyPreview = True
        grpswiped.Visible = True
        grpmanual.Visible = False
        C1DockingTabPage1.Show()


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Canceled = True



        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        Me.Close()


    End Sub

    Private Sub cmdPhoneAuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPhoneAuth.Click
        ' Sets the code text and runs the manual path. That path reads the text through
        ' utility.StringToTrancode and asks for the original authorization code when the result is
        ' a voice authorization.
        transactionType.Text = "voice"
        Command1_Click(sender, e)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcashback1.Click
        cashbackform()
        account.Focus()
    End Sub
    Private Sub cmdCashBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCashBack.Click
        cashbackform()
    End Sub
    ''' <summary>
    ''' Shows frmCashBack modally with a reference to this form, then disposes of it once the dialog
    ''' closes.
    ''' </summary>
    Private Sub cashbackform()
        Dim cc As New frmCashBack
        cc.creditform = Me
        cc.ShowDialog()
        cc.Dispose()

    End Sub

    Private Sub account_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles account.KeyDown
        If e.KeyCode = Keys.Enter Then
            expiration.Focus()
        End If
        ' The Z key is suppressed and "00" is appended instead, with the caret moved to the end.
        If (e.KeyCode = Keys.Z) Then
            e.SuppressKeyPress = True
            account.Text += "00"
            account.SelectionStart = account.Text.Length()
            account.Focus()
        End If
    End Sub

    Private Sub expiration_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles expiration.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the expiration box submits the manual transaction.
            Command1_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Manual mode: a taller form and an audit entry. KeyPreview False lets typing reach the
    ''' account and expiration boxes instead of the swipe buffer.
    ''' </summary>
    Private Sub cmdManualTran_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdManualTran.Click
        Me.Height = 454
        C1DockingTabPage2.Show()
        'Audit Log
        tallebex.dbConnection.Audit(CInt(My.Settings.RegisterSetup_LastUserID), CInt(My.Settings.RegisterSetup_LastUserID), "Manual Transaction Mode", CInt("0"))
        KeyPreview = False
        grpswiped.Visible = False
        grpmanual.Visible = True
        account.Focus()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Canceled = True
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        Me.Close()
    End Sub
End Class
