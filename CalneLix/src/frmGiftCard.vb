' Runs one gift card or loyalty transaction through PSCharge and reports the outcome to the
' calling code. A swipe typed into txtCard is watched key by key, and GetParseData splits it into
' a card number, an expiration date and track data. Those values are kept in the shared fields
' TrackData, Manual and ExpDate until cmdProcess_Click builds a PSCharge.Gift from them, the form
' fields and frmCreditCardConfig settings, then sends it. A captured add-value or redemption is
' saved through tallebex.dbConnection, after which the form clears and closes. The caller reads
' Captured, Canceled and GiftCardAmount afterwards, and should set InvoiceId before a redemption
' is processed.
Imports PSCharge
Public Class frmGiftCard
    ''' <summary>
    ''' Set to 2 when a '%' is typed, which marks a swipe that carries track 1; reset to 0 after
    ''' each parse or bad swipe.
    ''' </summary>
    Dim Tracks As Integer
    ''' <summary>
    ''' Counts '?' end sentinels typed so far. A swipe with track 1 needs two of them before
    ''' parsing, a track-2-only swipe needs one.
    ''' </summary>
    Dim QuestCount As Integer
    ''' <summary>
    ''' Card data after the ';' with sentinels stripped, set by GetParseData and sent as the
    ''' request's Track.
    ''' </summary>
    Dim TrackData As String
    ''' <summary>
    ''' Set to 1 by GetParseData and to "0" by Clear, then passed to the request as Manual.
    ''' </summary>
    Dim Manual As String
    ''' <summary>
    ''' Expiration in MMYY order, rebuilt from the YYMM digits that follow '=' in the swipe.
    ''' </summary>
    Dim ExpDate As String
    ''' <summary>
    ''' Only glbGProcessor is read from this instance (in GetParseData); cmdProcess_Click makes its
    ''' own config instance.
    ''' </summary>
    Dim cardConfig As frmCreditCardConfig = New frmCreditCardConfig
    Dim Balance As String
    ''' <summary>
    ''' Set from txtAmount only after a captured add-value transaction.
    ''' </summary>
    Public GiftCardAmount As Double = 0.0
    ''' <summary>
    ''' Set to True only by the close button.
    ''' </summary>
    Public Canceled As Boolean
    ''' <summary>
    ''' True only after a captured redemption. Any result other than the two captured cases shown in
    ''' the message box sets it back to False.
    ''' </summary>
    Public Captured As Boolean = False
    ''' <summary>
    ''' Stored with a captured redemption, while add-value saves "0" in its place.
    ''' </summary>
    Public InvoiceId As String = ""
    Private Sub frmGiftCard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stopped on load so the progress bar only moves once a transaction is being sent.
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Walks every running process and returns True as soon as one is named exactly
    ''' "Active-Charge", otherwise False.
    ''' </summary>
    Private Function PCChargeRunning() As Boolean
        Dim p() As System.Diagnostics.Process,
            o As Integer
        p = System.Diagnostics.Process.GetProcesses()
        For o = 0 To p.Length - 1
            If p(o).ProcessName.Equals("Active-Charge") Then
                PCChargeRunning = True
                Exit Function
            End If
        Next o
        PCChargeRunning = False
    End Function
    ''' <summary>
    ''' Validates the form, fills a PSCharge.Gift, sends it and saves the result. Exceptions,
    ''' including a non-numeric amount, are caught at the end and shown, and the form then stays
    ''' open.
    ''' </summary>
    Private Sub cmdProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcess.Click

        Dim Gift As New PSCharge.Gift
        Dim config As New frmCreditCardConfig
        Try
            With Gift
                ' A glbComm of 0 selects file transfer through the folder in PCChargePath; any
                ' other value selects TCP/IP with the configured address, port and SSL flag.
                If config.glbComm = 0 Then
                    .CommMethod = PSCharge.CommMethod.File_Transfer
                    .Path = My.Settings.PCChargePath
                    ' When PccSysExists is True the send is skipped and grpError is shown; Button1
                    ' in that group hides it again.
                    If .PccSysExists = True Then
                        grpError.Visible = True
                        Exit Sub
                    End If
                Else
                    .CommMethod = PSCharge.CommMethod.TCPIP
                    .IPAddress = config.glbIP
                    .Port = config.glbPort
                    .EnableSSL = config.glbSSL
                End If
                ' Started before the checks below, so an early exit for a missing type or card
                ' leaves the bar advancing.
                Timer1.Start()
                .User = My.Settings.PCChargeUser
                .Processor = config.glbGProcessor
                .MerchantNumber = config.glbGMerchantNum
                .LastValidDate = config.glbLVD
                .TimeOut = config.glbTimeout
                ' Action is the first two characters of the combo text, e.g. "25  REDEMPTION/SALE"
                ' gives "25". The results block below compares the full text, so combo item texts
                ' must match those strings exactly.
                If cboTrans.Text = "" Then
                    MessageBox.Show("Please enter a Transaction Type", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    .Action = cboTrans.Text.Substring(0, 2)
                End If
                Dim amt As Double = 0.0
                If txtAmount.Text = "" Then
                Else
                    ' Strips '$', parses, formats to two decimals and parses again: "$12.5"
                    ' becomes 12.5, then "12.50", then 12.5.
                    amt = CDbl(Convert.ToDouble(txtAmount.Text.Trim.Replace("$", "")).ToString("#.#0"))
                End If
                .Amount = amt
                .Card = txtCard.Text.Trim()
                .ExpDate = ExpDate
                .TIP = txttip.Text.Trim
                .CashierID = txtServerID.Text.Trim()
                .TroutD = txtTroutD.Text.Trim
                If chkLoyalty.Checked = True Then
                    .Loyalty = True
                Else
                    .Loyalty = False
                End If
                If chkRefund.Checked = True Then
                    .Refund = 1
                Else
                    .Refund = 0
                End If
                .Track = TrackData
                .Manual = Manual
                .XMLTran = True
                ' Runs after every field has been set but before Send. A transaction needs either
                ' a card number or a TroutD.
                If Len(txtCard.Text) < 1 And txtTroutD.Text = "" Then
                    MessageBox.Show("Card Required", "Card Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtCard.Focus()
                    Exit Sub
                End If
                ' Action "29" goes out with empty processor and merchant number.
                If .Action = "29" Then
                    .Processor = ""
                    .MerchantNumber = ""
                End If
                With Gift
                    ' A nonzero error code shows code and description and saves nothing, but still
                    ' reaches the clear-and-close steps below.
                    .Send(PSCharge.FileType.TTYPE_INP)
                    If .GetErrorCode <> 0 Then
                        MessageBox.Show("Error Code: " & CStr(.GetErrorCode()) & vbCrLf & _
                                        "Error Description: " & .GetErrorDesc(), _
                                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        ' The request's Loyalty flag decides whether the points balance or the
                        ' gift card balance is shown.
                        If .Loyalty = True Then
                            Balance = .GetPointsBalance()
                        Else
                            Balance = .GetGiftCardBalance()
                        End If
                        ' A captured add-value is saved with the returned balance as its amount,
                        ' the typed amount in the TransactionType argument and "0" as invoice. No
                        ' result message is shown on this path.
                        If cboTrans.Text = "27  ADD VALUE/INCREMENT" And .GetResult = "CAPTURED" Then
                            Dim auth As String = .GetAuth
                            Dim amount1 As Double = .GetGiftCardBalance
                            Dim TipAmount1 As Double = "0"
                            Dim transactionid1 = .GetTroutD
                            Dim CardNumber1 = txtCard.Text.Trim
                            Dim TransactionType1 As Double = txtAmount.Text
                            Dim InvoiceId1 = "0"
                            tallebex.dbConnection.SaveGiftCardTransactionDetails(Date.Now, auth, amount1, TipAmount1, transactionid1, CardNumber1, TransactionType1, InvoiceId1)
                            GiftCardAmount = Convert.ToDouble(txtAmount.Text)
                        ElseIf cboTrans.Text = "25  REDEMPTION/SALE" And .GetResult = "CAPTURED" Then
                            Dim auth As String = .GetAuth
                            Dim action As String = .GetResult
                            Dim amount As Double = .GetGiftCardBalance
                            Dim TipAmount As Double = "0"
                            Dim transactionid = .GetTroutD
                            Dim CardNumber = txtCard.Text.Trim
                            Dim TransactionType As Double = txtAmount.Text
                            tallebex.dbConnection.SaveGiftCardTransaction(Date.Now, auth, amount, TipAmount, transactionid, CardNumber, TransactionType, InvoiceId)
                            Captured = True
                        Else
                            MessageBox.Show("Result: " & .GetResult & vbCrLf & _
                                            "Auth Code: " & .GetAuth & vbCrLf & _
                                            "Gift Card Balance: " & Balance & vbCrLf & _
                                            "Amount Due : " & .GetAmountDue & vbCrLf & _
                                            "TroutD: " & .GetTroutD, _
                                            "Transaction Results", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Captured = False
                        End If
                    End If
                    ' Once a send has happened, the form is cleared, PSCharge's user files are
                    ' deleted and the form closes whatever the result was.
                    Clear()
                    .DeleteUserFiles()
                    .Clear()
                    Me.Close()
                End With
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks every text box inside fraTrans and resets the swipe fields. Unchecking ChkRestaurant
    ''' also hides the tip box through its CheckedChanged handler.
    ''' </summary>
    Private Sub Clear()
        Dim x As System.Windows.Forms.Control
        For Each x In fraTrans.Controls
            If TypeOf x Is TextBox Then
                x.Text = ""
            End If
        Next
        txtCard.Focus()
        TrackData = ""
        ExpDate = ""
        ' Manual is a String, so this stores "0".
        Manual = 0
        Balance = ""
        ChkRestaurant.Checked = False
    End Sub

    ''' <summary>
    ''' Detects the end of a card swipe. Chr(37) is '%' and Chr(63) is '?'. KeyPress fires before
    ''' the character reaches the box, and e.Handled drops the final '?', so GetParseData sees the
    ''' swipe without its last sentinel.
    ''' </summary>
    Private Sub txtCard_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCard.KeyPress

        On Error GoTo err_Keypress
       
        If e.KeyChar = Chr(37) Then
            Tracks = 2
        End If
        If e.KeyChar = Chr(63) Then
            QuestCount = QuestCount + 1
        End If

        ' With track 1 present, the second '?' ends the swipe: "%...?;...=...?" is parsed at the
        ' last '?'.
        If Tracks = 2 And QuestCount = 2 Then
            e.Handled = True
            GetParseData()
            Tracks = 0
            QuestCount = 0
        End If

        ' Without a '%', the first '?' ends the swipe; this also fires when a '?' is typed by
        ' hand.
        If Tracks <> 2 And QuestCount = 1 Then
            e.Handled = True
            GetParseData()
            Tracks = 0
            QuestCount = 0
        End If

        Exit Sub

' A parsing error lands here and resets both counters so the next swipe starts clean.
err_Keypress:
        MessageBox.Show("Bad Swipe, Bad Card or Gift Processor Setup incorrectly" & vbLf & "Please Try to Swipe another card", "Error")
        Tracks = 0
        QuestCount = 0

    End Sub
    ''' <summary>
    ''' Splits the text in txtCard into card number, expiration and track data according to
    ''' glbGProcessor, then moves focus to the amount box.
    ''' </summary>
    Public Sub GetParseData()
        Dim strMRData As String, auxStr As String, strData As String
        Dim Mnth As String, yr As String

        If txtCard.Text <> "" Then
            Dim idx As Integer
            Dim idx3 As Integer, idx4 As Integer
            Dim idxSemi As Integer
            Dim TmpStr As String, ExpDateLoc1 As Integer, ExpDateLoc2 As Integer
            Dim TVLength As Integer
            'GET THE DATA
            '===========================================================================================
            TmpStr = ""
            '---------------------------------------------------------------
            strData = txtCard.Text.Trim
            ' The positions are only set when track 1 was seen. Otherwise both stay 0, and TmpStr
            ' becomes an empty string.
            If Tracks = 2 Then
                ExpDateLoc1 = strData.IndexOf("%")
                ExpDateLoc2 = strData.IndexOf("?")
            End If
            idxSemi = strData.IndexOf(";")
            TVLength = strData.Length
            Try
                ' Track 1 up to its first '?'. A failed Substring is ignored and TmpStr stays
                ' empty.
                TmpStr = strData.Substring(0, ExpDateLoc2)
            Catch
            End Try
            ' Everything after the first ';'. With no ';' IndexOf returns -1, so the whole text is
            ' taken.
            Dim CardInfo As String = strData.Substring(idxSemi + 1, TVLength - idxSemi - 1)
            If idxSemi > 0 Then
                Try
                    idx3 = TmpStr.IndexOf("^") + 1
                    idx4 = TmpStr.IndexOf("^", idx3)
                    auxStr = TmpStr.Substring(idx3, idx4 - idx3)
                Catch
                End Try
            End If
            If CardInfo.Length > 0 Then
                CardInfo = CardInfo.Replace(";", "")
                CardInfo = CardInfo.Replace("?", "")
                'if no expiration date is in track data then treat as manually entered
                If InStr(CardInfo, "=") = 0 Then
                    strMRData = CardInfo
                    TrackData = CardInfo
                    txtCard.Text = strMRData
                    txtExpDate.Text = ExpDate
                    Manual = 1
                    txtAmount.Focus()
                    Exit Sub
                End If
                'find just the card number (everything before the equal sign)
                ' = is used to find and parse out exp date and mag-strip data
                If cardConfig.glbGProcessor = "SMTS" Then
                    idx = CardInfo.IndexOf("=")
                    strMRData = CardInfo.Substring(0, idx)
                    TrackData = CardInfo
                    txtCard.Text = strMRData
                    Manual = 1
                    txtAmount.Focus()
                    Exit Sub
                Else
                    ' For any other processor the message is shown and parsing carries on below.
                    MessageBox.Show("Setup Proccessor for SMTS and retry", "Incorrect Processor Setup", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    idx = CardInfo.IndexOf("=")
                    strMRData = CardInfo.Substring(0, idx)
                    ' The four characters after '=' are read as YYMM and swapped, so "2512"
                    ' becomes ExpDate "1225".
                    ExpDate = CardInfo.Substring(idx + 1, 4)
                    Mnth = ExpDate.Substring(2, 2)
                    yr = ExpDate.Substring(0, 2)
                    ExpDate = Mnth & yr
                    txtCard.Text = ""
                    txtCard.Text = strMRData
                    ' VTEC sends no expiration.
                    If cardConfig.glbGProcessor = "VTEC" Then
                        ExpDate = ""
                    End If
                    txtExpDate.Text = ExpDate
                    ' VLNK rebuilds the card number from fixed offsets in track 2, using 1-based
                    ' Mid positions. It takes characters 7 to 15 plus pieces counted from the '='.
                    ' With '=' at position 12, the expiration is Mid 13–16, Cardholder1 is
                    ' position 25, Cardholder2 is 27–28 and Cardholder3 is 29–32, giving 1+2+9+4 =
                    ' 16 characters.
                    If cardConfig.glbGProcessor = "VLNK" Then
                        Dim Cardholder1 As String = ""
                        Dim Cardholder2 As String = ""
                        Dim Cardholder3 As String = ""

                        If idxSemi > 0 Then
                            ' Re-extracts track 2 from the raw text, between the character after
                            ' ';' and the next '?'.
                            ExpDateLoc2 = InStr(idxSemi, strData, "?")
                            idxSemi = idxSemi + 1
                            TVLength = ExpDateLoc2 - idxSemi
                            If TVLength > 0 Then
                                CardInfo = Mid(strData, idxSemi, TVLength)
                            End If
                        End If

                        strMRData = Mid(CardInfo, 7, 9)

                        idxSemi = InStr(CardInfo, "=")
                        If idxSemi > 0 Then
                            ExpDateLoc2 = InStr(CardInfo, CStr(idxSemi))
                            idxSemi = idxSemi + 1
                            ExpDateLoc1 = idxSemi + 4
                            TVLength = ExpDateLoc1 - idxSemi
                            If TVLength > 0 Then
                                ExpDate = Mid(CardInfo, idxSemi, TVLength)
                                Mnth = Mid(ExpDate, 3, 2)
                                yr = Mid(ExpDate, 1, 2)
                                ExpDate = Mnth & yr
                            End If
                        End If

                        idxSemi = InStr(CardInfo, "=")
                        If idxSemi > 0 Then
                            ExpDateLoc2 = InStr(CardInfo, CStr(idxSemi))
                            idxSemi = idxSemi + 13
                            ' Relies on TVLength still holding 4 from the expiration block above.
                            If TVLength > 0 Then
                                Cardholder1 = Mid(CardInfo, idxSemi, 1)
                            End If
                        End If

                        idxSemi = InStr(CardInfo, "=")
                        If idxSemi > 0 Then
                            ExpDateLoc2 = InStr(CardInfo, CStr(idxSemi))
                            idxSemi = idxSemi + 15
                            ExpDateLoc1 = idxSemi + 2
                            TVLength = ExpDateLoc1 - idxSemi
                            If idxSemi > 0 Then
                                Cardholder2 = Mid(CardInfo, idxSemi, 2)
                            End If
                        End If

                        idxSemi = InStr(CardInfo, "=")
                        If idxSemi > 0 Then
                            ExpDateLoc2 = InStr(CardInfo, CStr(idxSemi))
                            idxSemi = idxSemi + 17
                            ExpDateLoc1 = idxSemi + 4
                            TVLength = ExpDateLoc1 - idxSemi
                            If idxSemi > 0 Then
                                Cardholder3 = Mid(CardInfo, idxSemi, TVLength)
                            End If
                        End If

                        ' Order of the pieces: Cardholder1, Cardholder2, the middle nine
                        ' characters, then Cardholder3.
                        strMRData = Cardholder1 & Cardholder2 & strMRData & Cardholder3
                        txtCard.Text = strMRData
                        txtExpDate.Text = ExpDate
                    End If
                    ' Shared tail for non-SMTS processors: the (possibly re-extracted) CardInfo
                    ' becomes TrackData and the swipe counters are reset.
                    txtAmount.Focus()
                    TrackData = CardInfo
                    Manual = 1
                    Tracks = 0
                    TmpStr = ""
                    CardInfo = ""
                    QuestCount = 0
                End If
            End If
        End If
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Clear()
    End Sub

    ''' <summary>
    ''' An empty box becomes "0.00"; otherwise FormatNumber reformats the text with the regional
    ''' number settings. Text that is not numeric raises an error, shows the message and resets the
    ''' box to "0.00".
    ''' </summary>
    Private Sub txtAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.Leave

        On Error GoTo err_Leave1
        If txtAmount.Text = "" Then
            txtAmount.Text = "0.00"
        Else
            txtAmount.Text = FormatNumber(txtAmount.Text)
        End If
        Exit Sub

err_Leave1:
        MessageBox.Show("Incorrect Amount Format: Amount must be ####.##", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        txtAmount.Text = "0.00"
    End Sub

    ''' <summary>
    ''' Same handling as txtAmount_Leave, applied to the tip box.
    ''' </summary>
    Private Sub txttip_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttip.Leave

        On Error GoTo err_Leave1

        If txttip.Text = "" Then
            txttip.Text = "0.00"
        Else
            txttip.Text = FormatNumber(txttip.Text)
        End If
        Exit Sub

err_Leave1:
        MessageBox.Show("Incorrect Tip Format: Amount must be ####.##", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        txttip.Text = "0.00"

    End Sub

    ''' <summary>
    ''' The tip box and its label are only shown while the restaurant option is checked.
    ''' </summary>
    Private Sub ChkRestaurant_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkRestaurant.CheckedChanged
        If ChkRestaurant.Checked = True Then
            txttip.Visible = True
            lbltip.Visible = True
        Else
            txttip.Visible = False
            lbltip.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Switches to the full layout, with every text box and label shown and controls moved to their
    ''' expanded positions. Tip visibility is then re-applied because the loop also made txttip
    ''' visible.
    ''' </summary>
    Private Sub ShowAll()
        Dim ctl As Windows.Forms.Control
        For Each ctl In fraTrans.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Visible = True
            End If
        Next
        For Each ctl In fraTrans.Controls
            If TypeOf ctl Is Label Then
                ctl.Visible = True
            End If
        Next
        txtAmount.Enabled = True
        lbltroutd.Visible = True
        txtTroutD.Visible = True
        Me.Height = 358
        fraTrans.Height = 235
        chkLoyalty.Location = New System.Drawing.Point(16, 205)
        chkRefund.Location = New System.Drawing.Point(165, 205)
        ChkRestaurant.Location = New System.Drawing.Point(402, 205)
        cmdProcess.Location = New System.Drawing.Point(196, 277)
        cmdClear.Location = New System.Drawing.Point(332, 277)
        lblcardnum.Location = New System.Drawing.Point(24, 49)
        txtCard.Location = New System.Drawing.Point(192, 49)
        lbltroutd.Location = New System.Drawing.Point(25, 178)
        txtTroutD.Location = New System.Drawing.Point(192, 178)
        LinkLabel1.Visible = False
        If ChkRestaurant.Checked = True Then
            txttip.Visible = True
            lbltip.Visible = True
        Else
            txttip.Visible = False
            lbltip.Visible = False
        End If
        txtCard.Focus()
    End Sub
    ''' <summary>
    ''' Switches to a compact layout in which, of the text boxes and labels inside fraTrans, only
    ''' the TroutD field and the transaction label stay visible.
    ''' </summary>
    Private Sub HideAll()
        Dim ctl As Windows.Forms.Control
        For Each ctl In fraTrans.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Visible = False
            End If
        Next
        For Each ctl In fraTrans.Controls
            If TypeOf ctl Is Label Then
                ctl.Visible = False
            End If
        Next
        fraTrans.Height = 70
        Me.Height = 250
        chkLoyalty.Location = New System.Drawing.Point(60, 132)
        chkRefund.Location = New System.Drawing.Point(242, 132)
        ChkRestaurant.Location = New System.Drawing.Point(453, 132)
        lbltroutd.Location = New System.Drawing.Point(24, 46)
        txtTroutD.Location = New System.Drawing.Point(192, 46)
        lbltroutd.Visible = True
        txtTroutD.Visible = True
        lbltrans.Visible = True
        cmdProcess.Location = New System.Drawing.Point(161, 150)
        cmdClear.Location = New System.Drawing.Point(304, 150)
    End Sub
    Private Sub cboTrans_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTrans.SelectedValueChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ShowAll()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
    End Sub

    ''' <summary>
    ''' Advances by 25 and stops once the value reaches 1500; from 0 that takes 60 ticks.
    ''' ProgressBar throws if Value exceeds its Maximum, so Maximum must be at least 1500.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If ProgressBar1.Value < 1500 Then
            ProgressBar1.Value += 25
        End If

    End Sub

    ''' <summary>
    ''' Marks the form as canceled before closing, so the caller can tell a cancel apart from a
    ''' completed transaction.
    ''' </summary>
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Try
            Canceled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Close()
    End Sub

    Private Sub cboTrans_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTrans.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Hides the error group and launches Active-Charge from a fixed install path.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        grpError.Visible = False
        Dim P As Process = Process.Start("C:\Program Files\Active-Charge\Active-Charge.Exe")
    End Sub


End Class
