' Runs a gift card payment through the shared MPxmlTransaction object t and records approved
' results in the database. Card data arrives as keystrokes from a swipe, or as account details
' typed on a separate tab. A swipe builds up in swipe until Enter arrives, which calls
' process_transaction. Manual entry goes through Command1_Click instead. Both paths fill t in the
' same order (clear, merchant, type, trancode from the transactionType text, amount, card data,
' invoice, any prompted code), send it, and parse t.response with MPxmlParse. Callers read the
' outcome from the public fields Captured, Canceled, GiftCardAmount, GiftCardApprovedAmount and
' AuthorizedNumber after the form closes.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Public Class frmGiftCardMercury
    ''' <summary>
    ''' Raw characters from the card reader, collected one key at a time; reset to empty on load,
    ''' after a swipe error and after each decline.
    ''' </summary>
    Dim swipe As String
    ''' <summary>
    ''' Set true only after an approved Sale or Return has been saved.
    ''' </summary>
    Public Captured As Boolean
    Public Processed As Boolean
    Public Canceled As Boolean
    ''' <summary>
    ''' Shared by both transaction paths; each attempt calls t.clear() before setting its fields,
    ''' and the response is read from t.response after ProcessTransaction.
    ''' </summary>
    Public t As New MPxmlTransaction
    ''' <summary>
    ''' Filled from the response Purchase field on approved transactions, or set to 0.0 after a
    ''' balance inquiry.
    ''' </summary>
    Public GiftCardAmount As Double = 0
    ''' <summary>
    ''' Filled from the Authorize field of an approved swiped response; keeps its old value when
    ''' that field is empty.
    ''' </summary>
    Public GiftCardApprovedAmount As Double = 0
    ''' <summary>
    ''' Passed unchanged to SaveTransactionDetails when a swiped reload is approved.
    ''' </summary>
    Public isbilling As Boolean = False
    Dim dialogs As New ErrorMsg
    Public AuthorizedNumber As String = String.Empty

    ''' <summary>
    ''' Treats the card reader as a keyboard. Enter starts processing, and every other key is
    ''' appended to swipe. KeyAscii is zeroed up front, so EventExitSub marks the event handled and
    ''' no swiped character lands in the focused control.
    ''' </summary>
    Private Sub frmGiftCardMercury_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' KeyPress event procedure 
        Dim pressedKey As Short
        pressedKey = KeyAscii
        KeyAscii = 0
        transactionType.Focus()

        ' Any error outside the processing call asks for a new swipe and throws away the partial
        ' one.
        On Error GoTo ErrHandler

        If pressedKey = 13 Then
            ' The handler is switched before the call, so errors re-raised by process_transaction
            ' show their own description as a transaction error; in that path swipe is kept.
            On Error GoTo ErrHandlerTrans
            Call process_transaction()
        Else
            ' Uses pressedKey because KeyAscii has already been set to 0.
            swipe = swipe & Chr(pressedKey)
        End If

        Me.Cursor = Cursors.Default
        GoTo EventExitSub

ErrHandler:
        dialogs.ShowError("Swipe card again", "Swipe Error")
        swipe = ""
        GoTo EventExitSub

ErrHandlerTrans:

        dialogs.ShowError(Err.Description, "Transaction Error")
        Me.Cursor = Cursors.Default
GoTo EventExitSub
EventExitSub:
        ' KeyAscii is 0 on every path through this handler, so Handled is always set and the
        ' character becomes Chr(0).
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds t from the collected swipe and the form fields, sends it, and on approval stores the
    ''' response fields according to the transaction code. A declined sale or return that reports a
    ''' positive balance is retried through trytransaction for that balance.
    ''' </summary>
    Private Sub process_transaction()
        Dim inputAmount As Double
        Dim invoice As String
        Dim p As MPxmlParse
        Dim wait As Single
        Dim finished As Single
        Dim SwipedCard As MPStripe

' On the first pass inputAmount is 0. On a retry it holds the Balance from the declined response,
' so the second attempt charges what is left on the card. Example: a 50.00 sale declined with
' Balance 30 is retried with amount "30.00".
trytransaction:

        On Error GoTo errhandler

        t.clear()
        t.merchant = Gmerchantnumber2
        t.trantype = MPxmlTransaction.trantypeenum.tprepaid
        t.tipPort = "9100"
        'verify base amount for transaction
        t.trancode = utility.StringToTrancode(transactionType.Text)

        ' Preauth sends its amount as authorize through CDec, so non-numeric text raises an error
        ' that goes to errhandler. Other codes send amount as text.
        If t.trancode = MPxmlTransaction.trancodeenum.tpreauth Then

            t.authorize = CDec(txtAmount.Text)

        Else

            If inputAmount > 0 Then
                t.amount = Format(inputAmount, "0.00")
            Else
                t.amount = txtAmount.Text.Trim()
            End If

        End If

        t.swipetype = MPxmlTransaction.swipetypeenum.swiped
        SwipedCard = New MPStripe
        SwipedCard.stripe = swipe
        ' Track 2 data and the cardholder name come from MPStripe parsing the whole collected
        ' swipe.
        t.track2 = SwipedCard.track2
        t.name = SwipedCard.name

        ' CBool of CheckState is true for both Checked and Indeterminate, because either is
        ' non-zero.
        t.duplicate = CBool(override.CheckState)

        Randomize()
        ' Defaults to "1". Issue, balance and reload replace it with a new gift card ID from the
        ' database, and that ID is the first argument later given to
        ' UpdateGiftCardTransactionDetails.
        invoice = "1"

        If t.trancode = MPxmlTransaction.trancodeenum.tissue Or t.trancode = MPxmlTransaction.trancodeenum.tbalance Or t.trancode = MPxmlTransaction.trancodeenum.TReload Then
            invoice = tallebex.dbConnection.GetGiftCardID()
            t.Invoice = invoice
        Else
            t.Invoice = txtTicket.Text.Trim()
        End If

        ' Cash out always sends invoice "1", even when a ticket number was entered.
        If t.trancode = MPxmlTransaction.trancodeenum.tCashOut Then
            t.Invoice = "1"
        End If

        t.Operator_Renamed = My.Settings.RegisterSetup_LastUserID.Trim()


        ' If the transaction requires some data that is not swiped,
        ' the following transaction codes prompt the user for data.
        ' If a transaction code is not present the default value for
        ' the member variable is used.

        Select Case t.trancode


            ' Void and adjust need exactly four characters. Cancelling the InputBox returns an
            ' empty string, which fails the length check and stops before anything is sent.
            Case MPxmlTransaction.trancodeenum.tvoid, MPxmlTransaction.trancodeenum.tadjust

                invoice = InputBox("Please enter original four digit reference number for this transaction")
                If Len(invoice) = 4 Then
                    t.refno = invoice
                Else
                    MsgBox("You must supply a 4 digit reference number to complete this transaction. ")
                    Exit Sub
                End If


            ' Any non-empty auth code is accepted; an empty one stops before sending.
            Case MPxmlTransaction.trancodeenum.tvoiceauth, MPxmlTransaction.trancodeenum.tpreauthcapture

                invoice = InputBox("Please enter the original authorization code for this transaction")
                If Len(invoice) > 0 Then
                    t.authcode = invoice
                Else
                    dialogs.ShowError("no auth code provided. no transaction performed", "Swipe Error")
                    Exit Sub
                End If

            Case Else

        End Select
        Status.Text = "Processing Card..."
        Me.Cursor = Cursors.WaitCursor
        ' DateAndTime.Timer counts seconds since midnight, and the difference is shown with
        ' "#.00". Example: 1.234 seconds shows as "1.23", and 0.5 as ".50".
        wait = DateAndTime.Timer
        t.ProcessTransaction()
        finished = DateAndTime.Timer
        Me.Cursor = Cursors.Default
        p = New MPxmlParse
        p.xml = t.response

        ' Only the exact text "Approved" counts; any other CmdStatus falls through to the decline
        ' branch.
        If p("CmdStatus") = "Approved" Then
            Status.Text = "Approved " & vbCrLf & "Elapsed: " & Convert.ToDouble(finished - wait).ToString("#.00")

            ' The empty check comes first because, with Option Strict Off, converting an empty
            ' string to Double raises an error.
            If p("Authorize").ToString <> "" Then
                GiftCardApprovedAmount = p("Authorize")
            End If

            Dim AuthCode As String
            Dim Balance As Double
            Dim Purchase As Double
            Dim TranCodeName As String
            Dim CardMasked As String
            Dim Amount As Double
            Dim TicketNumber As String

            ' Issue writes the card details against the gift card ID held in invoice, and keeps
            ' the auth code for the caller.
            If t.trancode = MPxmlTransaction.trancodeenum.tissue Then

                AuthCode = p("AuthCode")
                AuthorizedNumber = p("AuthCode")
                Balance = p("Balance")
                Purchase = p("Purchase")
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = p("Authorize")
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.UpdateGiftCardTransactionDetails(invoice, Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = Purchase
                GiftCardAmount = GiftCardAmount
                Me.Close()
            End If

            ' Reload updates the gift card row and also records a payment on the ticket. That
            ' payment uses the CaptureStatus and TranCode fields, RefNo as both reference and auth
            ' number, tender "Gift Card" and a zero tip.
            If t.trancode = MPxmlTransaction.trancodeenum.TReload Then

                AuthCode = p("AuthCode")
                AuthorizedNumber = p("AuthCode")
                Balance = p("Balance")
                Purchase = p("Purchase")
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = p("Authorize")
                TicketNumber = p("InvoiceNo")

                ' Under Option Strict Off the string "0.00" converts to the Double 0.
                Dim Tip As Double = "0.00"

                tallebex.dbConnection.UpdateGiftCardTransactionDetails(invoice, Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = Purchase

                ' This local Status string hides the Status label inside this block only.
                Dim Status As String = p("CaptureStatus")
                Dim PaymentType As String = p("TranCode")
                Dim RefNo As String = p("RefNo")
                Dim AuthNumber As String = p("RefNo")

                'Update Transactions with the Captured Payment
                tallebex.dbConnection.SaveTransactionDetails(TicketNumber, Status, PaymentType, RefNo, AuthNumber, CardMasked, "Gift Card", "", Tip, 0.0, 0.0, isbilling)
                Me.Close()
            End If

            ' A balance result is recorded with zero purchase and amount. The balance is shown in
            ' the label, and the form stays open.
            If t.trancode = MPxmlTransaction.trancodeenum.tissue Or t.trancode = MPxmlTransaction.trancodeenum.tbalance Then

                AuthCode = p("AuthCode")
                Balance = p("Balance")
                Purchase = "0.00"
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = "0.00"
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.UpdateGiftCardTransactionDetails(invoice, Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = 0.0
                Status.Text = "Balance: " & p("Balance") & vbCrLf
            End If
            ' Sale and return insert a new row with SaveGiftCardTransactionDetails, which takes no
            ' invoice ID, then flag Captured and close.
            If t.trancode = MPxmlTransaction.trancodeenum.TSale Or t.trancode = MPxmlTransaction.trancodeenum.Treturn Then

                AuthCode = p("AuthCode")
                Balance = p("Balance")
                Purchase = p("Purchase")
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = p("Authorize")
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.SaveGiftCardTransactionDetails(Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)

                GiftCardAmount = Purchase
                Captured = True
                Me.Close()

            End If

        Else

            If t.trancode = MPxmlTransaction.trancodeenum.TSale Or t.trancode = MPxmlTransaction.trancodeenum.Treturn Then
                ' A positive Balance restarts the attempt for that amount. Zero or less shows the
                ' decline with the balance appended.
                inputAmount = p("Balance")
                If inputAmount > 0 Then

                    GoTo trytransaction
                Else

                    Status.Text = "Declined: " & p("TextResponse") & p("Balance") & vbCrLf & _
                                          "You May Try Again"
                End If
            Else

                Status.Text = "Declined: " & p("TextResponse") & vbCrLf & _
                                    "You May Try Again"
            End If

            ' Cleared so the next swipe starts from an empty buffer.
            swipe = ""

        End If

        Exit Sub

' Restores the cursor and re-raises the same error number, source and description, which the
' KeyPress handler reports under ErrHandlerTrans.
errhandler:
        Me.Cursor = Cursors.Default
        Err.Raise(Err.Number, Err.Source, Err.Description)

    End Sub

    ''' <summary>
    ''' Hides the docking tab headers, clears the swipe buffer, and asks t how many processing
    ''' servers in Loyaltyserverlist it can use. A count of 0 warns the user.
    ''' </summary>
    Private Sub frmGiftCardMercury_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim i As Short

        Me.C1DockingTab1.ShowTabs = False

        swipe = ""
        Status.Text = "Connecting to Payment Servers...."
        On Error GoTo Err_Renamed
        Me.Cursor = Cursors.WaitCursor
        i = t.Item(Loyaltyserverlist)
        If i = 0 Then
            MsgBox("No Processing Servers found. Check your Internet Connection")
        Else
            Status.Text = "Found " & i & " good servers "
        End If
        Me.Cursor = Cursors.Default
        Exit Sub

Err_Renamed:
        dialogs.ShowError(Err.Description, "Error configuring payment servers")
    End Sub

    ''' <summary>
    ''' Manual counterpart of process_transaction. It uses typed account and expiration data with
    ''' notswiped, Gmerchantnumber, and CDec for the amount with every code. Only issue and balance
    ''' get a new gift card ID. Declines are never retried, and errors are re-raised to the caller
    ''' after the cursor is restored.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Command1.Click
        Dim invoice As String
        Dim p As MPxmlParse
        Dim wait As Single
        Dim finished As Single

        On Error GoTo Err_Renamed

        t.clear()
        t.merchant = Gmerchantnumber
        t.trantype = MPxmlTransaction.trantypeenum.tprepaid
        t.tipPort = "9100"

        t.trancode = utility.StringToTrancode(transactionType.Text)
        ' CDec raises an error for non-numeric amount text, which is then re-raised from
        ' Err_Renamed.
        t.amount = CDec(txtAmount.Text)
        t.swipetype = MPxmlTransaction.swipetypeenum.notswiped
        t.account = account.Text
        t.expiration = expiration.Text
        t.duplicate = CBool(override.CheckState)

        invoice = "1"

        ' Unlike the swiped path, reload here sends the ticket number as its invoice.
        If t.trancode = MPxmlTransaction.trancodeenum.tissue Or t.trancode = MPxmlTransaction.trancodeenum.tbalance Then
            invoice = tallebex.dbConnection.GetGiftCardID()
            t.Invoice = invoice
        Else
            t.Invoice = txtTicket.Text.Trim()
        End If

        t.Operator_Renamed = My.Settings.RegisterSetup_LastUserID.Trim()

        Select Case t.trancode

            ' Same prompts and stop conditions as the swiped path. A missing auth code is reported
            ' with a plain MsgBox.
            Case MPxmlTransaction.trancodeenum.tvoid, MPxmlTransaction.trancodeenum.tadjust

                invoice = InputBox("Please enter original four digit reference number for this transaction")
                If Len(invoice) = 4 Then
                    t.refno = invoice
                Else
                    MsgBox("You must supply a 4 digit reference number to complete this transaction. ")
                    Exit Sub
                End If

            Case MPxmlTransaction.trancodeenum.tvoiceauth, MPxmlTransaction.trancodeenum.tpreauthcapture

                invoice = InputBox("Please enter the original authorization code for this transaction")
                If Len(invoice) > 0 Then
                    t.authcode = invoice
                Else
                    MsgBox("no auth code provided. no transaction performed")
                    Exit Sub
                End If

        End Select


        Status.Text = "Processing Card..."
        Me.Cursor = Cursors.WaitCursor
        wait = DateAndTime.Timer
        t.ProcessTransaction()
        finished = DateAndTime.Timer
        Me.Cursor = Cursors.Default
        p = New MPxmlParse
        p.xml = t.response

        ' Approved results are stored per code as in the swiped path, but GiftCardApprovedAmount
        ' and AuthorizedNumber are not set here.
        If p("CmdStatus") = "Approved" Then

            Status.Text = "Approved " & vbCrLf & "Elapsed: " & Convert.ToDouble(finished - wait).ToString("#.00")


            Dim AuthCode As String
            Dim Balance As Double
            Dim Purchase As Double
            Dim TranCodeName As String
            Dim CardMasked As String
            Dim Amount As Double
            Dim TicketNumber As String

            If t.trancode = MPxmlTransaction.trancodeenum.tissue Then

                AuthCode = p("AuthCode")
                Balance = p("Balance")
                Purchase = p("Purchase")
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = p("Authorize")
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.UpdateGiftCardTransactionDetails(invoice, Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = Purchase
                Me.Close()
            End If

            ' Manual reload updates only the gift card row and records no ticket payment.
            If t.trancode = MPxmlTransaction.trancodeenum.TReload Then

                AuthCode = p("AuthCode")
                Balance = p("Balance")
                Purchase = p("Purchase")
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = p("Authorize")
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.UpdateGiftCardTransactionDetails(invoice, Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = Purchase

                Me.Close()
            End If

            If t.trancode = MPxmlTransaction.trancodeenum.tissue Or t.trancode = MPxmlTransaction.trancodeenum.tbalance Then

                AuthCode = p("AuthCode")
                Balance = p("Balance")
                Purchase = "0.00"
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = "0.00"
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.UpdateGiftCardTransactionDetails(invoice, Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = 0.0
                Status.Text = "Balance: " & p("Balance") & vbCrLf
            End If

            ' Sale and return are inserted as new gift card rows and set Captured before closing.
            If t.trancode = MPxmlTransaction.trancodeenum.TSale Or t.trancode = MPxmlTransaction.trancodeenum.Treturn Then
                AuthCode = p("AuthCode")
                Balance = p("Balance")
                Purchase = p("Purchase")
                TranCodeName = p("TranCode")
                CardMasked = p("AcctNo")
                Amount = p("Authorize")
                TicketNumber = p("InvoiceNo")

                tallebex.dbConnection.SaveGiftCardTransactionDetails(Date.Now, AuthCode, Balance, Purchase, TranCodeName, CardMasked, Amount, TicketNumber)
                GiftCardAmount = Purchase

                Captured = True

                Me.Close()


            End If


        Else
            ' Sale and return declines append the reported balance to the message; nothing is
            ' retried.
            If t.trancode = MPxmlTransaction.trancodeenum.TSale Or t.trancode = MPxmlTransaction.trancodeenum.Treturn Then
                Status.Text = "Declined: " & p("TextResponse") & p("Balance") & vbCrLf & _
                   "You May Try Again"
            Else
                Status.Text = "Declined: " & p("TextResponse") & vbCrLf & _
                   "You May Try Again"
            End If

            swipe = ""

        End If
        Exit Sub

Err_Renamed:
        Me.Cursor = Cursors.Default
        Err.Raise(Err.Number, Err.Source, Err.Description)
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form's KeyPress handler see keystrokes before any control does, which
    ''' swipe capture depends on.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.KeyPreview = True
        Me.C1DockingTabPage1.Show()
    End Sub


    ''' <summary>
    ''' Asks for confirmation; only a Yes sets Canceled and closes the form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If MessageBox.Show("Are you sure you want to cancel this process?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Canceled = True
                Me.Close()
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the account box submits the manual transaction, as clicking Command1 does.
    ''' </summary>
    Private Sub account_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles account.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Call Command1_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Sets the text that StringToTrancode later turns into the transaction code.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            transactionType.Text = "Reload"
        Else
            transactionType.Text = "Issue"
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview is turned off so typed account digits go into the text box instead of the swipe
    ''' buffer.
    ''' </summary>
    Private Sub cmdManualTran_Click(sender As System.Object, e As System.EventArgs) Handles cmdManualTran.Click
        KeyPreview = False
        Me.C1DockingTabPage2.Show()
        account.Focus()
        account.Focus()
        account.Focus()
    End Sub

    ''' <summary>
    ''' Serves both Button3 and cmdCancel; Canceled is set only when the confirmation returns true.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click, cmdCancel.Click
        Try
            If dialogs.Confirm("Are you sure you want to cancel this process?", "Warning") Then
                Canceled = True
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
