' Collects a card either typed or read from a magnetic swipe that arrives as keystrokes in
' txtCard, fills a PSCharge.Charge from the form and from a frmCreditCardConfig instance, sends
' it, and records or shows the outcome. txtCard_KeyPress counts the swipe sentinels and calls
' GetParseData once the swipe ends. GetParseData splits the raw text into card number, name and
' expiry, keeps the track in TrackData and sets Manual to 1. That flag lets KeyPress start
' processing through chkProcess. cmdProcess_Click validates, sends, saves a masked record when the
' result is captured or processed, and resets the swipe state; the public Captured, Processed and
' Canceled flags carry the outcome out of the form.
Imports PSCharge
Imports System.IO
Imports System.IO.Compression
Imports System.Management

Namespace tallebex
Public Class frmCreditCardScan
    ''' <summary>
    ''' Set to 2 when a '%' keystroke arrives, so a swipe that carries the '%' track needs two '?'
    ''' keystrokes before parsing; reset after a successful parse and on a bad swipe.
    ''' </summary>
    Private Tracks As Integer
    ''' <summary>
    ''' Number of '?' keystrokes seen since the last reset; Clear, a successful parse and the NoCard
    ''' handler set it back to 0.
    ''' </summary>
    Private QuestCount As Integer
    ''' <summary>
    ''' Second-track text with ';' and '?' stripped, as built by GetParseData; sent as .Track and
    ''' emptied after each send so a later typed card carries no stale track.
    ''' </summary>
    Private TrackData As String
    ''' <summary>
    ''' Street, Zip, CVV2, Tax and CustCode are only emptied by Clear within this form and are
    ''' otherwise passed unchanged to the charge object.
    ''' </summary>
    Private Street As String
    Private Zip As String
    Private CVV2 As String
    Private Tax As String
    Private CustCode As String
    Public Captured As Boolean
    Public Processed As Boolean
    Public Canceled As Boolean
    Public glbCAmount As String
    ''' <summary>
    ''' Declared as String but assigned 0 and 1, which VB stores as "0" and "1"; "1" marks a parsed
    ''' swipe and is compared as text in txtCard_KeyPress.
    ''' </summary>
    Private Manual As String
    ''' <summary>
    ''' Saved through CInt, so True is stored as -1 and False as 0.
    ''' </summary>
    Public isBilling As Boolean = False
    Private Sub frmCreditCardScan_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        txtCard.Focus()
    End Sub

    ''' <summary>
    ''' Resets the outcome flags on each load; Manual = 0 stores the text "0".
    ''' </summary>
    Private Sub frmCreditCardScan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Captured = False
        Processed = False
        Manual = 0
        txtCard.Focus()
        Timer1.Stop()
        txtCard.Focus()
        Canceled = False


    End Sub
    ''' <summary>
    ''' Scans every running process for an exact, case-sensitive name match and stops at the first
    ''' hit.
    ''' </summary>
    Private Function PCChargeRunning() As Boolean

        For Each clsProcess As Process In Process.GetProcesses
            If clsProcess.ProcessName.Equals("Active-Charge") Then
                Return True
            End If
        Next
        Return False

    End Function
    ''' <summary>
    ''' Runs from the Process button and also from chkProcess_CheckedChanged. Checks run in order
    ''' (host file, card length, card number, transaction type, amount), and any failure returns
    ''' before anything is sent.
    ''' </summary>
    Public Sub cmdProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcess.Click
        Dim pcc As PSCharge.Charge
        Try

            pcc = New PSCharge.Charge


            With pcc
                ' A fresh config form is created on every call, and the comm, processor, merchant,
                ' timeout and SSL values are read from its glb fields.
                Dim Config As New frmCreditCardConfig
                ' A glbComm of 0 selects file transfer; any other value selects TCP/IP with the
                ' configured address, port and SSL flag.
                If Config.glbComm = 0 Then
                    ' File Transfer Mode

                    .CommMethod = PSCharge.CommMethod.File_Transfer
                    .Path = My.Settings.PCChargePath

                    ' When PccSysExists is True the error group is shown and nothing is sent;
                    ' Button1 hides that group again.
                    If .PccSysExists = True Then
                        grpError.Visible = True
                        Exit Sub
                    End If

                Else
                    .CommMethod = CommMethod.TCPIP
                    .IPAddress = Config.glbIP
                    .Port = Config.glbPort

                    .EnableSSL = Config.glbSSL
                End If

                ' Card checks apply only while the card box is visible and enabled and txtTroutD
                ' is empty, so entering a TroutD skips both the length and the number checks.
                If txtCard.Visible = True And txtCard.Enabled = True And txtTroutD.Text = "" Then
                    If pcc.ValidCardLength(txtCard.Text) = False Then
                        MessageBox.Show("Invalid Card, Re-Enter", "Card Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtCard.Focus()
                        Exit Sub
                    End If
                End If

                If txtCard.Visible = True And txtCard.Enabled = True And txtTroutD.Text = "" Then
                    If pcc.VerifyCreditCard(txtCard.Text) = False Then
                        MessageBox.Show("Invalid Card, Re-Enter", "Card Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtCard.Focus()
                        Exit Sub
                    End If
                End If

                If cboTrans.Text = "" Then
                    MessageBox.Show("Please enter a Transaction Type", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    ' The command code is the first two characters of the entry: "3   VOID" gives
                    ' "3 ", "P1 BALANCE INQUIRY" gives "P1" and "13 GRATUITY" gives "13". Text
                    ' shorter than two characters throws, and the Catch below handles it.
                    .Command = cboTrans.Text.Substring(0, 2)
                End If

                If txtAmount.Visible = True And txtAmount.Enabled = True And txtTroutD.Text = "" Then
                    ' Only the exact text "0.00" or an empty box is rejected, so "0" or "0.0"
                    ' passes this check.
                    If txtAmount.Text = "0.00" Or Len(txtAmount.Text) < 1 Then
                        MessageBox.Show("Amount Required", "Amount Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtAmount.Focus()
                        Exit Sub
                    End If
                End If


                Timer1.Start()
                .User = My.Settings.PCChargeUser
                .Processor = Config.glbCProcessor
                .MerchantNumber = Config.glbCMerchantNum
                .LastValidDate = Config.glbLVD
                .Multi = Config.glbMulti
                .TimeOut = Config.glbTimeout
                .Manual = Manual
                .Track = TrackData
                .Amount = txtAmount.Text.Trim
                .Card = txtCard.Text.Trim
                .CustCode = CustCode
                .CVV2 = CVV2
                .ExpDate = txtExpDate.Text.Trim
                .GratuityAmount = txtGrat.Text.Trim
                .member = txtName.Text.Trim
                .Street = Street
                .TaxAmt = Tax
                .Ticket = txtTicket.Text.Trim
                .TroutD = txtTroutD.Text.Trim
                .Zip = Zip
                .PrintReceipts = "2"
                .XMLTrans = True
                .Send(FileType.TTYPE_INP)

                ' A nonzero error code is only reported; the form stays open and the cleanup below
                ' still runs.
                If .GetErrorCode <> 0 Then
                    MessageBox.Show("Error Code: " & .GetErrorCode & vbCrLf & "Error Description: " & .GetErrorDesc, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Else
                    ' The result is compared case-insensitively; both "captured" and "processed"
                    ' set Captured to True and leave Processed False.
                    If .GetResult.ToLower.Equals("captured") Or .GetResult.ToLower.Equals("processed") Then


                        Captured = True
                        Processed = False

                        ' Keeps eight X's plus the last four characters, so "1234567890123456" is
                        ' saved as "XXXXXXXX3456"; Right returns the whole text when it is shorter
                        ' than four characters.
                        Dim cardn As String = "XXXXXXXX" & Microsoft.VisualBasic.Strings.Right(txtCard.Text.Trim, 4)
                        dbConnection.SaveTransactionDetails(txtTicket.Text.Trim, .GetResult, .GetRespCode, .GetTransactionReferenceNumber, .GetTroutD, _
                                               cardn, txtName.Text.Trim, "", "0.00", "0.00", "0.00", CInt(isBilling))

                        ' Close does not leave the method, so the cleanup after the If still runs
                        ' for this charge object.
                        Me.Close()


                    Else
                        ' Any other result is shown with all response fields, and the form then
                        ' closes with Captured still False.
                        MessageBox.Show("Result: " & .GetResult & vbCrLf & _
                       "Auth Code: " & .GetAuth & vbCrLf & _
                       "Response Code: " & .GetRespCode & vbCrLf & _
                       "AVS Response Code: " & .GetAVS & vbCrLf & _
                       "CVV2 Response Code: " & .GetCVV2 & vbCrLf & _
                       "Amount Authorised: " & .GetAuthAmount & vbCrLf & _
                       "Amount Due: " & .GetAmountDue & vbCrLf & _
                       "Balance: " & .GetCCAvailBalance & vbCrLf & _
                       "Trace: " & .GetTraceNumber & vbCrLf & _
                       "Transaction Reference Number: " & .GetTransactionReferenceNumber & vbCrLf & _
                       "TroutD: " & .GetTroutD, "Transaction Results", MessageBoxButtons.OK, MessageBoxIcon.Information)


                        Me.Close()


                    End If

                End If

                ' Cleanup runs after both error and result paths, but not when an earlier check
                ' exits. When an exception is caught, the Catch below removes the files.
                .DeleteUserFiles()
                .Clear()
                ' Resetting Manual and TrackData keeps a later typed card from being sent as a
                ' swiped one.
                TrackData = ""
                Manual = 0

            End With


        Catch ex As Exception
            ' pcc is still Nothing if the constructor threw. Cleanup errors are swallowed so that
            ' the original exception message is the one shown.
            If pcc IsNot Nothing Then
                Try
                    pcc.DeleteUserFiles()
                    pcc.Clear()
                Catch
                End Try
            End If

            MessageBox.Show(ex.Message)

            Exit Sub
        End Try
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Call Clear()

    End Sub
    ''' <summary>
    ''' Resets the card fields, the hidden address and tax values, the swipe counters and the three
    ''' option boxes. The amount, gratuity, ticket and TroutD boxes and the transaction type are
    ''' left as they are.
    ''' </summary>
    Private Sub Clear()
        Manual = 0
        txtCard.Text = ""
        txtExpDate.Text = ""
        txtissuer.Text = ""
        txtName.Text = ""
        Street = ""
        Zip = ""
        CVV2 = ""
        Tax = ""
        CustCode = ""
        chkCommercial.Checked = False
        chkAVS.Checked = False
        ChkRestaurant.Checked = False
        txtCard.Focus()
        TrackData = ""
        QuestCount = 0
        TrackData = ""
    End Sub

    Private Sub txtCard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCard.KeyDown
    End Sub

    ''' <summary>
    ''' Runs before the pressed character is added to the text. Any runtime error here or in
    ''' GetParseData, such as a swipe with no '=', jumps to NoCard.
    ''' </summary>
    Private Sub txtCard_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCard.KeyPress
        Dim Config As New frmCreditCardConfig
        Dim pcc As PSCharge.Charge
        pcc = New PSCharge.Charge
        On Error GoTo NoCard

        Select Case e.KeyChar
            Case "%"
                Tracks = 2
        End Select

        Select Case e.KeyChar
            Case "?"
                QuestCount = QuestCount + 1
        End Select

        ' For "%B1^DOE/J^2512?;1234=2512?" the first '?' only raises the count to 1. The second
        ' '?' is suppressed through e.Handled and parsing starts, so the text has no final '?'.
        If Tracks = 2 And QuestCount = 2 Then
            e.Handled = True
            Call GetParseData()
        End If
        ' Without a '%' the first '?' ends the swipe, so a '?' typed by hand also starts a parse.
        If Tracks <> 2 And QuestCount = 1 Then
            e.Handled = True
            Call GetParseData()
        End If
        ' The issuer is looked up on every keystroke from the text as it was before this key.
        txtissuer.Text = pcc.GetCreditCardIssuer(txtCard.Text)

        If Manual = "1" AndAlso pcc.ValidCardLength(txtCard.Text) = True Then
            ' Checking chkProcess runs cmdProcess_Click through its CheckedChanged handler, so a
            ' parsed swipe of valid length is sent without pressing Process. The event fires only when
            ' the state changes, and Clear does not uncheck it.
            chkProcess.Checked = True
        End If

        Exit Sub

' The counters are reset so that the next swipe starts fresh; the text in the card box is left as
' it was.
NoCard:
        QuestCount = 0
        Tracks = 0
        MessageBox.Show("Bad Swipe or Bad Card" & vbLf & "Please Try to Swipe another card", "Error")
    End Sub
    ''' <summary>
    ''' Public, and called from txtCard_KeyPress after the closing sentinel, when the last '?' is
    ''' not in the text.
    ''' </summary>
    Public Sub GetParseData()

        Dim sBeg As Integer
        Dim test As Integer
        Dim sEnd As Integer
        Dim gtrack1 As String
        Dim gtrack2 As String
        Dim DateYear As String
        Dim DateMonth As String
        Dim Name As String
        Dim CreditNum As String
        Dim QuestPos As Integer
        Dim Per As Integer

        If txtCard.Text = "" Then
        Else

            Dim TrimCard As String
            TrimCard = ""
            Dim QuestPost As Integer
            Dim Close As Integer

            CreditNum = txtCard.Text.Trim

            ' Only with a '%' swipe does QuestPos point at the first '?'. Otherwise it stays 0, so
            ' TrimCard becomes an empty string.
            If Tracks = 2 Then
                Per = CreditNum.IndexOf("%")
                QuestPos = CreditNum.IndexOf("?")

            End If
            ' Position of ';', which starts the second track; it is -1 when there is none, and the
            ' Substring below then takes the whole text.
            QuestPost = CreditNum.IndexOf(";")

            Close = CreditNum.Length

            Try
                TrimCard = CreditNum.Substring(0, QuestPos)
            Catch
            End Try
            Dim Track1 As String
            Track1 = CreditNum.Substring(QuestPost + 1, Close - QuestPost - 1)

            ' A name is read only when ';' comes after position 0. "%B1^DOE/J^2512" gives "DOE/J",
            ' the text between the first two '^'. On failure the name box keeps its text.
            If QuestPost > 0 Then
                Try
                    sEnd = TrimCard.IndexOf("^") + 1
                    sBeg = TrimCard.IndexOf("^", sEnd)


                    Name = TrimCard.Substring(sEnd, sBeg - sEnd)
                    txtName.Text = Name
                Catch
                End Try
            End If

            ' Text before '=' becomes the card number, and the four characters after it have their
            ' two pairs swapped into txtExpDate, so "1234=2512..." gives "1234" and "1225". A
            ' missing '=', or fewer than four characters after it, throws to the caller's NoCard
            ' handler.
            If Track1.Length > 0 Then


                Track1 = Track1.Replace(";", "")
                Track1 = Track1.Replace("?", "")

                test = Track1.IndexOf("=")
                gtrack1 = Track1.Substring(0, test)
                gtrack2 = Track1.Substring(test + 1, 4)


                DateYear = gtrack2.Substring(2, 2)
                DateMonth = gtrack2.Substring(0, 2)

                gtrack2 = DateYear + DateMonth

                txtCard.Text = ""
                txtCard.Text = gtrack1
                txtExpDate.Text = gtrack2
                txtAmount.Focus()
                TrackData = Track1
                ' This marks the entry as swiped, both for .Manual and for the automatic
                ' processing check in txtCard_KeyPress.
                Manual = 1
                Tracks = 0

                TrimCard = ""
                Track1 = ""
                QuestCount = 0

            End If
        End If

    End Sub

    ''' <summary>
    ''' Entries are matched by exact text, spacing included. Prepaid entries need the configured
    ''' processor to equal the one checked here; otherwise the selection reverts to "1   SALE".
    ''' </summary>
    Private Sub cboTrans_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTrans.SelectedValueChanged
        Dim Config As New frmCreditCardConfig

        If cboTrans.Text = "P2 PARTIAL AUTH REVERSAL" Then
            If Config.glbCProcessor = "NOVA" Then
                HideAll()
                LinkLabel1.Visible = True
                txtGrat.Visible = False
                lblgrat.Visible = False
                If ChkRestaurant.Checked = True Then
                    MessageBox.Show("NOVA Pre-Paid is not supported thru Restaurant", "NOVA Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtGrat.Visible = False
                    lblgrat.Visible = False
                    ' The Restaurant option is unchecked for prepaid entries whenever it was set.
                    ChkRestaurant.Checked = False
                End If

            Else
                MessageBox.Show("Processor Has to be NOVA for the Pre-Paid Functions to work", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cboTrans.Text = "1   SALE"
            End If

        ElseIf cboTrans.Text = "P1 BALANCE INQUIRY" Then
            If Config.glbCProcessor = "NOVA" Then
                LinkLabel1.Visible = False
                ' Disabling the amount box makes cmdProcess_Click skip its amount check for a
                ' balance inquiry.
                txtAmount.Enabled = False
                txtGrat.Visible = False
                lblgrat.Visible = False
                txtTroutD.Visible = False
                lblTroutD.Visible = False
                If ChkRestaurant.Checked = True Then
                    MessageBox.Show("NOVA Pre-Paid is not supported thru Restaurant", "NOVA Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtGrat.Visible = False
                    lblgrat.Visible = False
                    ChkRestaurant.Checked = False
                End If

            Else
                MessageBox.Show("Processor Has to be NOVA for the Pre-Paid Functions to work", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cboTrans.Text = "1   SALE"
            End If

        ElseIf cboTrans.Text = "3   VOID" Or cboTrans.Text = "5   POST-AUTH" Or cboTrans.Text = "6   VOID CREDIT" Or cboTrans.Text = "7   VOID POST-AUTH" _
            Or cboTrans.Text = "10 P-CARD POST-AUTH" Or cboTrans.Text = "13 GRATUITY" Then
            ' Follow-up entries collapse the frame down to the TroutD box, and focus moves there.
            HideAll()
            LinkLabel1.Visible = True
            txtTroutD.Focus()
        Else
            ' All other entries hide the TroutD box and return focus to the card box.
            txtTroutD.Visible = False
            lblTroutD.Visible = False
            txtCard.Focus()

        End If
    End Sub
    ''' <summary>
    ''' Hides every TextBox and Label inside fraTrans and then shows only the TroutD pair and
    ''' lblTrans. It also shrinks the frame and the form and moves the check boxes and buttons to
    ''' fixed pixel positions, while controls outside fraTrans keep their visibility.
    ''' </summary>
    Private Sub HideAll()
        For Each ctl As Control In fraTrans.Controls
            If TypeOf ctl Is TextBox Then ctl.Visible = False
        Next
        For Each ctl As Control In fraTrans.Controls
            If TypeOf ctl Is Label Then ctl.Visible = False
        Next
        fraTrans.Height = 70
        Me.Height = 250
        chkAVS.Location = New Point(60, 132)
        chkCommercial.Location = New Point(242, 132)
        ChkRestaurant.Location = New Point(453, 132)
        lblTroutD.Location = New Point(24, 46)
        txtTroutD.Location = New Point(192, 46)
        lblTroutD.Visible = True
        txtTroutD.Visible = True
        lblTrans.Visible = True
        cmdProcess.Location = New Point(161, 150)
        cmdClear.Location = New Point(304, 150)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick adds 25 until the value reaches 1500, which takes 60 ticks from zero.
        If ProgressBar1.Value < 1500 Then
            ProgressBar1.Value = ProgressBar1.Value + 25

        End If
    End Sub

    Private Sub txtissuer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtissuer.TextChanged

    End Sub

    Private Sub txtExpDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtExpDate.KeyDown

    End Sub

    ''' <summary>
    ''' Sets Canceled before closing so that the outcome flags show the form was dismissed.
    ''' </summary>
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Try

            Canceled = True

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
        Me.Close()
    End Sub

    Private Sub txtCard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCard.TextChanged

    End Sub

    ''' <summary>
    ''' Fires on unchecking as well as on checking and passes its own sender on.
    ''' </summary>
    Private Sub chkProcess_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProcess.CheckedChanged

        Call cmdProcess_Click(sender, e)

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Hides the error group and starts the external program from a fixed path; the process handle
    ''' is not used afterwards.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        grpError.Visible = False
        Dim myProc As Process = Process.Start("C:\Program Files\Active-Charge\Active-Charge.Exe")

    End Sub

    Private Sub lblcardnum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcardnum.Click

    End Sub
End Class
End Namespace
