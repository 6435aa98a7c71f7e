' Collects a food voucher's last-use date, food item id and check serial number, then sets the
' maximum amount and the split-tender flag from the item's price group. The serial comes from one
' of two check-reader paths chosen by settings: a POS for .NET Micr device opened in Load and
' reporting through OnDataEvent, or the Epson status API, where ReadMICR waits on isFinish until
' MICRCallback or StatusMonitoringCallback sets it. Focus moves from the date to the food item to
' the serial, and Enter on the serial runs cmdselect_Click. cmdselect_Click and the cancel button
' both release the Micr device before closing.
Imports System.Drawing.Imaging
Imports System.Management
Imports DevComponents.DotNetBar.Keyboard

Partial Public Class frmWic
    Const PRINTER_NAME_ENDORSE As String = "EPSON TM-H6000III Slip"
    ''' <summary>
    ''' Only this constant is passed to OpenMonPrinter; PRINTER_NAME_ENDORSE is not read in this
    ''' form.
    ''' </summary>
    Const PRINTER_NAME_SLIP As String = "EPSON TM-H6000III Slip"
    'epson
    Private m_objAPI As New com.epson.pos.driver.StatusAPI
    Const BITMASK_GRAYCAPA As Integer = &H2
    ''' <summary>
    ''' Set by cmdselect_Click just before the form closes; it stays 0.0 when the form is cancelled.
    ''' </summary>
    Public MaximumAmount As Double = 0.0
    ''' <summary>
    ''' Filled from the AllowSplitTender column by cmdselect_Click.
    ''' </summary>
    Public AllowoverTender As Boolean = False

    ''' <summary>
    ''' Set to True only by the cancel button, so a caller can tell a cancel apart from a completed
    ''' selection.
    ''' </summary>
    Public cancel As Boolean = False
    Dim m_Micr As Microsoft.PointOfService.Micr = Nothing
    Dim m_strStep As String = "MicrSample_Step3"
    Dim dialogs As New ErrorMsg
    ''' <summary>
    ''' Cleared before a read starts and set by either callback; ReadMICR polls it to know when to
    ''' stop waiting.
    ''' </summary>
    Private isFinish As Boolean

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        If My.Settings.UseOPOS = True And My.Settings.OPOSEpson = True Then
            ' m_Micr is Nothing when the device lookup failed in Load; the serial is then typed.
            If m_Micr Is Nothing Then
                dialogs.ShowError("The check reader was not found.", "Software Error")
                Exit Sub
            End If
            ' Shows the reader panel, and TimerOPOS hides it again on its first tick.
            panelopos.Visible = True
            panelopos.Visible = True
            panelopos.Visible = True
            panelopos.Visible = True
            panelopos.Visible = True
            TimerOPOS.Start()

            ' A timeout ends insertion, starts removal and leaves the Sub. Any other
            ' PosControlException is shown and leaves the Sub. Success falls through to
            ' EndInsertion.
            Do While True
                Try
                    m_Micr.BeginInsertion(8000)
                Catch ex As Microsoft.PointOfService.PosControlException
                    If ex.ErrorCode = Microsoft.PointOfService.ErrorCode.Timeout Then
                        Try
                            m_Micr.EndInsertion()
                            m_Micr.BeginRemoval(5000)

                            Exit Try
                        Catch retryEx As Microsoft.PointOfService.PosControlException
                        End Try
                        Exit Sub
                    Else
                        dialogs.ShowError(ex.Message, "Software Error")
                        Exit Sub
                    End If
                End Try
                Exit Do
            Loop
            ' The account number arrives later through OnDataEvent. If EndInsertion fails, the Sub
            ' ends without any message.
            Try
                m_Micr.EndInsertion()

            Catch ex As Microsoft.PointOfService.PosControlException

                Exit Sub
            End Try

        Else
            ' The Epson path opens a status monitor on the slip printer and runs the read only if
            ' the open succeeds.
            Dim hPrinter As com.epson.pos.driver.ErrorCode = m_objAPI.OpenMonPrinter(com.epson.pos.driver.OpenType.PRINTER, PRINTER_NAME_SLIP) 'Open the printer.
            If hPrinter = com.epson.pos.driver.ErrorCode.SUCCESS Then

                Dim printStatus As Byte() = New Byte(2) {} 'Get the status of the printer.
                Dim grayScaleCapability As com.epson.pos.driver.ColorDepth = Nothing

                Dim bCheck As Boolean = True
                If bCheck = True Then
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    panelopos.Visible = True
                    TimerOPOS.Start()

                    'Check whether the printer is capable or not by using AND operator for printer status.
                    If (printStatus(1) And BITMASK_GRAYCAPA) = BITMASK_GRAYCAPA Then
                        grayScaleCapability = com.epson.pos.driver.ColorDepth.DEPTH1
                    Else
                        grayScaleCapability = com.epson.pos.driver.ColorDepth.DEPTH8
                    End If
                End If
                If Not bCheck Then
                    Me.dialogs.ShowError("Error occurred during initialization.", "Program05") 'Error occured in initialization.
                Else

                    ' Both flags are reset here so that a finished or failed earlier read cannot
                    ' end the next wait at once.
                    AddHandler m_objAPI.StatusCallback, AddressOf Me.StatusMonitoringCallback 'Set the callback function for the problem/clogging check.
                    Me.isFinish = False
                    Me.cancelErr = False

                    Dim ret As com.epson.pos.driver.ErrorCode = m_objAPI.SetStatusBack() 'Set the printer status monitoring.
                    ' The read runs with the status monitoring on, so a jam or open cover ends its wait.
                    ReadMICR()
                    ' ReadMICR has already run whatever SetStatusBack returned; this result only
                    ' decides between closing the monitor and reporting that it could not be
                    ' opened.
                    If ret = com.epson.pos.driver.ErrorCode.SUCCESS Then
                        ret = m_objAPI.CloseMonPrinter() 'Close the printer.
                        If ret <> com.epson.pos.driver.ErrorCode.SUCCESS Then
                            Me.dialogs.ShowError("Failed to close printer status monitor", "Program05") 'Failed to close the printer status monitor.
                        End If
                    Else
                        Me.dialogs.ShowError("Failed to open printer status monitor.", "Program05") 'Failed to open the printer status monitor.
                    End If
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' MICRdata, MICRstatus and MICRdetail hold the last values passed to MICRCallback; ReadMICR
    ''' reads MICRdata after its wait ends.
    ''' </summary>
    Private MICRdata As String
    Private MICRstatus As com.epson.pos.driver.MICRStatus
    Private MICRdetail As com.epson.pos.driver.MICRDetail
    ''' <summary>
    ''' Marks the read finished when the status text contains any of five names: success or one of
    ''' four read errors. Because it matches on text, a status whose ToString joins several names
    ''' also counts. Any other status keeps ReadMICR waiting.
    ''' </summary>
    Public Sub MICRCallback(ByVal data As String, ByVal status As com.epson.pos.driver.MICRStatus, ByVal detail As com.epson.pos.driver.MICRDetail)

        Me.MICRdata = data
        Me.MICRstatus = status
        Me.MICRdetail = detail

        If MICRstatus.ToString.Contains(com.epson.pos.driver.MICRStatus.SUCCESS.ToString) Or MICRstatus.ToString.Contains(com.epson.pos.driver.MICRStatus.ERR_END_FAILED.ToString) Or MICRstatus.ToString.Contains(com.epson.pos.driver.MICRStatus.ERR_STARTREAD_FAILED.ToString) Or _
         MICRstatus.ToString.Contains(com.epson.pos.driver.MICRStatus.ERR_READ_TIMEOUT.ToString) Or MICRstatus.ToString.Contains(com.epson.pos.driver.MICRStatus.ERR_MICR_FAILED.ToString) Then
            Me.isFinish = True
        End If

    End Sub
    Private cancelErr As Boolean

    Private printStatus As com.epson.pos.driver.ASB
    ''' <summary>
    ''' Ends the MICR wait when the status word has certain bits set. Bit &amp;H2 only finishes the
    ''' wait. Any of &amp;H1, &amp;H20, &amp;H800 or &amp;H40000 also sets cancelErr. Other status
    ''' words change nothing.
    ''' </summary>
    Public Sub StatusMonitoringCallback(ByVal dwStatus As com.epson.pos.driver.ASB)

        If (dwStatus And &H2) = &H2 Then

            printStatus = dwStatus

            Me.isFinish = True

        ElseIf ((dwStatus And &H1) = &H1) Or ((dwStatus And &H20) = &H20) Or ((dwStatus And (&H800)) = (&H800)) Or ((dwStatus And &H40000) = &H40000) Then
            printStatus = dwStatus

            Me.isFinish = True

            cancelErr = True
        End If

    End Sub

    ''' <summary>
    ''' Reads one check and puts the text after its last "T" into txtserial. result starts at -1 and
    ''' becomes -2 once the callback is set, so the Finally block cancels the callback only when it
    ''' was set. It shows the MICR error whenever the final result is not 0.
    ''' </summary>
    Private Sub ReadMICR()

        Dim result As Integer = -1 ' The result.

        AddHandler m_objAPI.MICRReadCallback, AddressOf MICRCallback 'Set the callback function for the MICR read.
        isFinish = False 'Set the flag to use.

        Try

            ' If this fails, result stays -1. The cancel call is then skipped, but the Finally
            ' block still shows the MICR error after the callback message.
            Dim ret As com.epson.pos.driver.ErrorCode = m_objAPI.MICRSetReadBack() 'Set callback.
            If ret = com.epson.pos.driver.ErrorCode.SUCCESS Then
                result = -2
                ret = m_objAPI.MICRSelectDataHandling(com.epson.pos.driver.CharSelect.AllChar, com.epson.pos.driver.DetailSelect.ALLDATA, com.epson.pos.driver.ErrorSelect.ALLERROR) 'Set the read range as all character, read data as all, and error handling as all.
                If ret <> com.epson.pos.driver.ErrorCode.SUCCESS Then
                    Exit Sub
                End If

                ret = m_objAPI.MICRReadCheck(com.epson.pos.driver.MicrFont.CMC7, 1) 'Read a check.
                If ret = com.epson.pos.driver.ErrorCode.SUCCESS Then
                    'Wait until the read is completed.
                    Do While Not isFinish
                        System.Threading.Thread.Sleep(500)
                    Loop
                    result = m_objAPI.MICREjectCheck()
                    Me.txtData.Text = Me.MICRdata
                    ' For example, "A1T23 45B" gives "23 45B" after the last T, then "23 45" once
                    ' the last character is dropped and the text is trimmed. With no T,
                    ' LastIndexOf returns -1 and the whole text is used. An empty remainder makes
                    ' Substring throw; the empty Catch swallows it, and the Finally block still
                    ' runs.
                    Dim oneX As String = txtData.Text.Substring(txtData.Text.LastIndexOf("T") + 1)
                    oneX = oneX.Substring(0, oneX.Length - 1).Trim
                    txtserial.Text = oneX
                    DateLastDay.Focus()
                End If

            Else
                dialogs.ShowError("Failed to set callback function.", "Program05") 'Failed to set the callback.
            End If
        Catch ex As Exception

        Finally

            ' At this point result holds the eject result, or -2 if an earlier step stopped. It is
            ' replaced by the cancel result, so only a cancel that returns 0 avoids the error
            ' message.
            If result <> -1 Then
                result = m_objAPI.MICRCancelReadBack()
            End If
            If result <> 0 Then
                Me.dialogs.ShowError("Error occurred during MICR reading.", "Program05") 'Error occured in MICR reading.
            End If
        End Try


    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Try
            ' The device is released whenever OPOS is enabled, even if the Epson setting is off;
            ' closeOPOS returns at once if no device was created.
            If My.Settings.UseOPOS = True Then
                closeOPOS()
            End If

            cancel = True
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cmdselect_Click(sender As Object, e As EventArgs) Handles cmdselect.Click
        Try
            ' The masked date box shows "  /  /" when nothing has been typed, so that text counts
            ' as empty.
            If DateLastDay.Text = "  /  /" Or txtFooditemId.Text = String.Empty Or txtserial.Text = String.Empty Then
                dialogs.ShowError("Fill all fields before continuing", "Voucher") ' Fill all fields before continuing.
                Exit Sub
            End If
            Dim FoodId As String = txtFooditemId.Text
            ' Only the first row of the price group is used.
            Dim ta As DataTable = tallebex.dbConnection.GetWICPriceGroup(FoodId)
            Dim idCur, idFut As Date
            Dim CurPrice, FutPrice As Double
            Dim x As String = "False"
            If ta.Rows.Count > 0 Then
                idCur = ta.Rows(0)("CurMARDate")
                idFut = ta.Rows(0)("futMARDate")
                CurPrice = ta.Rows(0)("CurMAR")
                FutPrice = ta.Rows(0)("futMAR")
                Dim pg As String = ta.Rows(0)("PeerGroup")
                x = ta.Rows(0)("AllowSplitTender")
            End If
            ' The text is converted to Boolean. When no row is found it stays "False".
            Me.AllowoverTender = x

            ' The sentinel date means no future price is set. With no row, idFut stays at the Date
            ' default, which is neither the sentinel nor later than today, so MaximumAmount
            ' becomes FutPrice, which is 0. Example: CurPrice 4.5 and FutPrice 5.0 give 4.5 before
            ' the future date and 5.0 on or after it.
            If idFut = "1/1/1900" Then
                Me.MaximumAmount = CurPrice
            Else
                If DateTime.Today < idFut Then
                    Me.MaximumAmount = CurPrice
                Else
                    Me.MaximumAmount = FutPrice
                End If
            End If

            If My.Settings.UseOPOS = True And My.Settings.OPOSEpson = True Then
                closeOPOS()
            End If
            Me.Close()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the event named DataEvent on the object's runtime type and does nothing if there is
    ''' none. Removal works because a new delegate to the same method on the same form is equal to
    ''' the one AddDataEvent added.
    ''' </summary>
    Protected Sub RemoveDataEvent(ByVal eventSource As Object)

        Dim reflectedInfo As System.Reflection.EventInfo = Nothing

        reflectedInfo = eventSource.GetType().GetEvent("DataEvent")
        If Not reflectedInfo Is Nothing Then
            reflectedInfo.RemoveEventHandler(eventSource, New Microsoft.PointOfService.DataEventHandler(AddressOf Me.OnDataEvent))
        End If

    End Sub

    ''' <summary>
    ''' Errors from disabling or releasing the device are ignored, and the Finally block always
    ''' closes it.
    ''' </summary>
    Private Sub closeOPOS()
        If m_Micr Is Nothing Then
            Exit Sub
        End If

        Try
            RemoveDataEvent(m_Micr)
            m_Micr.DeviceEnabled = False
            m_Micr.Release()
        Catch ex As Exception
        Finally
            m_Micr.Close()
        End Try
    End Sub

    Protected Sub AddDataEvent(ByVal eventSource As Object)

        Dim reflectedInfo As System.Reflection.EventInfo = Nothing

        reflectedInfo = eventSource.GetType().GetEvent("DataEvent")
        If Not reflectedInfo Is Nothing Then
            reflectedInfo.AddEventHandler(eventSource, New Microsoft.PointOfService.DataEventHandler(AddressOf Me.OnDataEvent))
        End If

    End Sub

    ''' <summary>
    ''' Device events can arrive on another thread, so the handler re-enters itself on the UI thread
    ''' through Invoke before touching controls.
    ''' </summary>
    Protected Sub OnDataEvent(ByVal source As Object, ByVal e As Microsoft.PointOfService.DataEventArgs)

        If Me.InvokeRequired Then
            Me.Invoke(New Microsoft.PointOfService.DataEventHandler(AddressOf Me.OnDataEvent), source, e)
        Else

            txtserial.Text = m_Micr.AccountNumber 'Insert Serial Number

            ' POS for .NET turns DataEventEnabled off after it delivers a data event, so it is
            ' turned on again for the next check.
            Me.m_Micr.DataEventEnabled = True
            Try
                Me.m_Micr.BeginRemoval(3000)

            Catch ex As Microsoft.PointOfService.PosControlException
                ' A removal timeout only prompts the user; any other error code is ignored.
                If ex.ErrorCode = Microsoft.PointOfService.ErrorCode.Timeout Then
                    dialogs.ShowError("Please remove a check.", "Check")
                End If
                Exit Try
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds a keyboard with two layouts. The first, added at index 0, is the digit pad and the
    ''' second is the navigation pad. Width and height values of 21 make a key span two columns or
    ''' rows of 10-unit keys.
    ''' </summary>
    Private Function CreateNumericKeyboard() _
     As Keyboard

        Dim numericKeyboard As Keyboard = New Keyboard()
        'loading the layouts
        Dim leftLayout As LinearKeyboardLayout =
         New LinearKeyboardLayout()

        'defining the keys of the directly accessible layout
        'by the first row
        leftLayout.AddLine()
        leftLayout.AddKey("7", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("8", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("9", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("<", "{BackSpace}", "", 10, 21,
         KeyStyle.Normal, -1, -1)

        'defining the keys of the directly accessible layout
        'by the second row
        leftLayout.AddLine()
        leftLayout.AddKey("4", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("5", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("6", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)

        'defining the keys of the directly accessible layout
        'by the third row
        leftLayout.AddLine()
        leftLayout.AddKey("1", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("2", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("3", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey("Enter", "{ENTER}", "", 10, 21,
         KeyStyle.Normal, -1, -1)

        'defining the keys of the directly accessible layout
        'by the fourth row
        leftLayout.AddLine()
        leftLayout.AddKey("0", Nothing, "", 21, 10,
         KeyStyle.Normal, -1, -1)
        leftLayout.AddKey(".", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)

        'loading the layout
        'by the first row
        Dim rightLayout As LinearKeyboardLayout =
         New LinearKeyboardLayout()
        ' The 0 passed as the layout argument makes NumLock switch back to layout 0, the digit
        ' pad.
        rightLayout.AddKey("NumLock", Nothing, "", 10,
         10, KeyStyle.Normal, 0, -1)
        rightLayout.AddLine()
        rightLayout.AddKey("Home", "{HOME}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("Up", "{UP}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("PgUp", "{PGUP}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("+", "{ADD}", "", 10, 21,
         KeyStyle.Normal, -1, -1)

        'by the second row
        rightLayout.AddLine()
        rightLayout.AddKey("Left", "{LEFT}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        ' A blank key fills the centre of the arrow cluster.
        rightLayout.AddKey("", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("Right", "{RIGHT}", "", 10, 10,
         KeyStyle.Normal, -1, -1)

        'by the third row
        rightLayout.AddLine()
        rightLayout.AddKey("End", "{END}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("Down", "{DOWN}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("PgDn", "{PGDN}", "", 10, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey("Enter", "{ENTER}", "", 10,
         21, KeyStyle.Normal, -1, -1)

        'by the fourth row
        rightLayout.AddLine()
        rightLayout.AddKey("Ins", "{INSERT}", "", 21, 10,
         KeyStyle.Normal, -1, -1)
        rightLayout.AddKey(".", Nothing, "", 10, 10,
         KeyStyle.Normal, -1, -1)

        'adding both layouts to the keyboard
        numericKeyboard.Layouts.Add(leftLayout)
        numericKeyboard.Layouts.Add(rightLayout)

        'returning the keyboard that we designed
        Return numericKeyboard

    End Function

    ''' <summary>
    ''' Builds the on-screen keyboard and, when OPOS Epson is set, creates the Micr device. It
    ''' opens, claims and enables the device in that order, because the device must be claimed
    ''' before it can be enabled.
    ''' </summary>
    Private Sub frmWic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        virtualKeyboard1.Keyboard = CreateNumericKeyboard()

        virtualKeyboard1.Invalidate()
        If My.Settings.UseOPOS = True And My.Settings.OPOSEpson = True Then

            Dim oPosExplorer As Microsoft.PointOfService.PosExplorer
            Dim oDeviceInfo As Microsoft.PointOfService.DeviceInfo

            Dim logicalName As String = "Micr"
            oPosExplorer = New Microsoft.PointOfService.PosExplorer
            Try
                ' Looks up a Micr-type device whose logical name is "Micr".
                oDeviceInfo = oPosExplorer.GetDevice("Micr", logicalName)
                m_Micr = CType(oPosExplorer.CreateInstance(oDeviceInfo), Microsoft.PointOfService.Micr)
            Catch ex As Exception
                ' Leaving here skips the on-screen keyboard panel step below as well, and m_Micr
                ' stays Nothing.
                Exit Sub
            End Try

            Const timeout As Integer = 1000
            Try
                ' The handler is attached before Open so that no data event is missed once events
                ' are enabled.
                AddDataEvent(m_Micr)

                m_Micr.Open()

                m_Micr.Claim(timeout)

                m_Micr.DeviceEnabled = True
                m_Micr.DataEventEnabled = True
            Catch ex As Microsoft.PointOfService.PosControlException
                ' A failure here leaves m_Micr created but possibly not claimed or enabled. The
                ' form still loads, and cmdStart_Click will still try to use the device.
                MessageBox.Show(ex.Message)
            End Try
        End If

        If My.Settings.RegisterSetupOnScreenKeyboard = True Then
            Me.Panel5.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' If the date has any nonzero digits, focus goes to the serial when a food item is present and
    ''' to the food item otherwise. Otherwise it goes to the serial only when the food item is
    ''' empty.
    ''' </summary>
    Private Sub cmdEnter_Click(sender As Object, e As EventArgs)
        Try
            If DateLastDay.Text.ToString.Replace("/", "") <> 0 Then 'check expire

                If txtFooditemId.Text <> String.Empty Then

                    txtserial.Focus()

                Else

                    txtFooditemId.Focus()

                End If
            Else

                If txtFooditemId.Text = String.Empty Then

                    txtserial.Focus()

                End If
            End If

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub txtserial_KeyDown(sender As Object, e As KeyEventArgs) Handles txtserial.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdselect_Click(sender, e)
        End If
    End Sub
    Private Sub txtFooditemId_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFooditemId.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtserial.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Checks the date when the box loses focus. Converting a date-only value gives midnight, so
    ''' ts.Days is a whole number of days from today. For example, 31 days ahead is rejected as too
    ''' early, exactly 30 and 10 are accepted, and yesterday gives -1, which fails the expiry test.
    ''' Rejecting a date clears the box and returns focus to it.
    ''' </summary>
    Private Sub DateLastDay_Leave(sender As Object, e As EventArgs) Handles DateLastDay.Leave
        Try
            If (Me.DateLastDay.Text = String.Empty) Or (Me.DateLastDay.Text = "  /  /") Then
                Exit Sub
            End If

            Dim ts = Convert.ToDateTime(DateLastDay.Text).Subtract(Date.Today)

            Dim date_diference As String = ts.Days

            ' date_diference is a String, so it is converted back to a number for these
            ' comparisons.
            If date_diference > 30 Then
                dialogs.ShowError("First day to use Date Error. Return to Customer", "Voucher")
                Me.DateLastDay.Text = ""
                Me.DateLastDay.Focus()
                Return
            ElseIf date_diference = 30 Then

            Else

                If Convert.ToDateTime(Me.DateLastDay.Text) < DateTime.Today Then
                    dialogs.ShowError("Voucher has Expired. Return to Customer", "Voucher")
                    Me.DateLastDay.Text = ""
                    Me.DateLastDay.Focus()
                    Return
                End If
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
            Return
        End Try
    End Sub

    Private Sub DateLastDay_KeyDown(sender As Object, e As KeyEventArgs) Handles DateLastDay.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtFooditemId.Focus()
        End If
    End Sub

    Private Sub TimerOPOS_Tick(sender As Object, e As EventArgs) Handles TimerOPOS.Tick
        ' Stopping the timer at once makes the panel a one-shot notice for each start.
        TimerOPOS.Stop()
        Me.panelopos.Visible = False
    End Sub

    Private Sub frmWic_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set here rather than in Load because the controls are only focusable once the
        ' form is shown.
        DateLastDay.Focus()
    End Sub
End Class
