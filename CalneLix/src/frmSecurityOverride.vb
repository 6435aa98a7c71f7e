Imports CalneLix.tallebex

Partial Public Class frmSecurityOverride

    ''' <summary>
    ''' Text shown in Label1 when the form loads; it is also passed to each security check.
    ''' </summary>
    Public SecurityMessage As String
    ''' <summary>
    ''' Identifies the protected operation; every check through dbConnection receives it.
    ''' </summary>
    Public FormId As Integer
    ''' <summary>
    ''' Result read after the form closes. Load resets it to False, and only a successful check or
    ''' StatusUpdate(2) sets it to True.
    ''' </summary>
    Public Authorized As Boolean
    Public LimitAmount As Decimal = 0
    ''' <summary>
    ''' Created by scannerOn only when the scanner setting is on; ScanerClose releases it and sets
    ''' it back to Nothing.
    ''' </summary>
    Dim scanner As OposScanner_CCO.OPOSScannerClass = Nothing

    ''' <summary>
    ''' Buffers keystrokes from a card swipe until Enter arrives; see the KeyPress handler.
    ''' </summary>
    Private swipe As String

    Public Sub New()
        InitializeComponent()
        ' Timer1 is attached here, so Timer1_Tick has no Handles clause.
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
    End Sub

    ''' <summary>
    ''' Runs on each activation, including the one Timer1 forces after load, so the user list is
    ''' refilled and the user box takes focus again.
    ''' </summary>
    Private Sub frmSecurityOverride_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.UsersTableAdapter.Fill(Me.POSDataSet.Users)

        Me.Focus()
        Me.cmboUserId.Focus()
        Me.cmboUserId.EditorBackColor = Color.Khaki
    End Sub

    Private Sub frmSecurityOverride_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UsersTableAdapter.Fill(Me.POSDataSet.Users)
        C1DockingTab1.ShowTabs = False
        C1DockingTabPage1.Show()
        Me.Label1.Text = SecurityMessage
        Me.Authorized = False
        ' The scanner is opened only when the setting is on; every success path checks the same
        ' setting before calling ScanerClose.
        If My.Settings.RegisterSetup_UseScannerScale = True Then
            Call scannerOn()
        End If
        Timer2.Start()

        Me.Focus()
        Me.cmboUserId.Focus()
        Me.cmboUserId.EditorBackColor = Color.Khaki
        ' When Timer1 first ticks, it reactivates the form so it comes to the front after loading.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Lets outside code report a status; the value 2 counts as authorization and closes the form
    ''' as a successful check would.
    ''' </summary>
    Public Sub StatusUpdate(ByVal Value As Integer)
        Label1.Text = Value
        If Value = "2" Then
            Authorized = True
            If My.Settings.RegisterSetup_UseScannerScale = True Then
                Call ScanerClose()
            End If

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs the password path: it verifies the typed password against the stored hash, then asks
    ''' CheckSecurity whether this user may perform FormId. Both failures show page 2 and start
    ''' Timer3, which returns to the login page.
    ''' </summary>
    Private Sub securityOD()
        Try
            Dim clave As String
            ' The user ID comes from the first column of the selected row in cmboUserName.
            Dim userN As String = cmboUserName.Columns(0).Text
            clave = dbConnection.GetHashedPassword(userN)
            ' The password is trimmed before it is compared with the stored "MD5" hash.
            If Not Cryptography.VerifyHash(txtPassword.Text.Trim(), "MD5", clave) Then
                C1DockingTabPage2.Show()
                C1DockingTabPage2.Focus()
                Timer3.Start()
                TxtMessage.Text = "You dont meet the security conditions"
                Authorized = False
                Exit Sub
            End If
            ' The stored hash, not the typed text, is passed on to CheckSecurity.
            If dbConnection.CheckSecurity(FormId, clave, True, SecurityMessage, userN) = True Then
                If My.Settings.RegisterSetup_UseScannerScale = True Then
                    Call ScanerClose()
                End If
                Authorized = True
                Me.Close()
            Else
                C1DockingTabPage2.Show()
                C1DockingTabPage2.Focus()
                Timer3.Start()
                TxtMessage.Text = "You dont meet the security conditions"
                Authorized = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            securityOD()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The scanner is released before closing so the device is not left claimed; Authorized stays
    ''' False.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        If My.Settings.RegisterSetup_UseScannerScale = True Then
            Call ScanerClose()
        End If
        Authorized = False
        Me.Close()
    End Sub


    ''' <summary>
    ''' Treats a scanned label as the password for the currently selected user.
    ''' </summary>
    Sub Scanner_DataEvent(ByVal Status As Integer)
        Dim strKeyData As String

        strKeyData = scanner.ScanDataLabel
        strKeyData = strKeyData.Replace("S08", "")
        ' Only one leading zero is removed. For example, "S0801234" becomes "01234" and then
        ' "1234", while "00123" becomes "0123".
        If strKeyData.IndexOf("0") = 0 Then strKeyData = strKeyData.Substring(1)

        ' Under OPOS, data events are disabled after each delivery, so they must be re-enabled to
        ' receive the next scan.
        scanner.DataEventEnabled = True
        Me.txtPassword.Text = strKeyData

        Call securityOD()

    End Sub

    Private Sub scannerOn()
        Try
            scanner = New OposScanner_CCO.OPOSScannerClass
            AddHandler scanner.DataEvent, AddressOf Scanner_DataEvent
            ' Opens the device under the name stored in settings, then claims it with a 1000 ms
            ' timeout before enabling events. Any failure here is only shown in a message box.
            scanner.Open(My.Settings.RegisterSetup_ScannerScaleCom)
            scanner.ClaimDevice(1000)
            scanner.DeviceEnabled = True
            scanner.DataEventEnabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        Timer1.Stop()
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Errors during release are ignored, and Finally always clears the field, so calling this
    ''' twice or after a failed open is harmless.
    ''' </summary>
    Private Sub ScanerClose()
        Try
            If scanner IsNot Nothing Then
                scanner.DeviceEnabled = False
                scanner.ReleaseDevice()
                scanner.Close()
            End If
        Catch
        Finally
            scanner = Nothing
        End Try
    End Sub

    Private Sub cmboUserId_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmboUserId.Click
        cmboUserId.EditorBackColor = Color.Khaki
    End Sub

    ''' <summary>
    ''' Enter moves from the user box to the password box, and the highlight colour follows the
    ''' focus.
    ''' </summary>
    Private Sub cmboUserId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmboUserId.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True


            cmboUserId.EditorBackColor = Color.White
            txtPassword.Focus()
            txtPassword.BackColor = Color.Khaki
        End If

    End Sub

    ''' <summary>
    ''' Enter in the password box submits the same way as the OK button.
    ''' </summary>
    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmdOK_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' One-shot timer started at load; it puts focus back on the login page and the user box.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        C1DockingTabPage1.Show()
        C1DockingTabPage1.Focus()
        Me.Focus()
        Me.cmboUserId.Focus()
        Me.cmboUserId.EditorBackColor = Color.Khaki
    End Sub


    ''' <summary>
    ''' Receives keys only while KeyPreview is True, which CheckBox1 or CheckBox2 turns on.
    ''' short_KeyAscii is always 0 by the end, so every key is swallowed and the focused control
    ''' never displays it.
    ''' </summary>
    Private Sub frmSecurityOverride_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim short_KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim short_KeyChar As Short
        short_KeyChar = short_KeyAscii 'saves the pressed button
        short_KeyAscii = 0 'clear pressed button
        ' Enter (13) ends a swipe. The buffered text, with the Enter included, is checked and then
        ' the buffer is cleared for the next card.
        If short_KeyChar = 13 Then
            swipe = swipe & Chr(short_KeyChar)
            CheckManagerCard(swipe)
            swipe = String.Empty
        Else
            'save swipe to read trackdata
            swipe = swipe & Chr(short_KeyChar)
        End If
        Me.Cursor = Cursors.Default
        'the display is cleared because the data is only read from the swipe variable
        eventArgs.KeyChar = Chr(short_KeyAscii)
        If short_KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Keeps only the digits and parses them. For example, "A1-2B3" gives "123" and then 123. Input
    ''' with no digits gives an empty string, and Long.Parse throws.
    ''' </summary>
    Public Function GetNumberFromStringUsingSB(ByVal theString As String) As Long
        Dim sb As New System.Text.StringBuilder(theString.Length)
        Dim ch As Char
        For Each ch In theString
            If Char.IsDigit(ch) Then
                sb.Append(ch)
            End If
        Next
        Return Long.Parse(sb.ToString())
    End Function

    ''' <summary>
    ''' Looks up the user whose ManagerCard matches the swiped digits, then asks
    ''' CheckSecurityManagerCard whether that user may perform FormId.
    ''' </summary>
    Private Sub CheckManagerCard(ByVal ManagerNumber As String)
        Dim MangerView As DataView


        Try
            ' The Long is converted back to a String, so leading zeros are lost: "00123" is
            ' filtered as 123.
            Dim dClear As String = GetNumberFromStringUsingSB(ManagerNumber)
            UsersTableAdapter.Fill(POSDataSet.Users)
            MangerView = POSDataSet.Users.DefaultView
            ' The value is placed in the filter without quotes, so ManagerCard is compared as a
            ' number.
            MangerView.RowFilter = "ManagerCard = " & dClear
            If MangerView.Count > 0 Then
                ' When several rows match, only the first user is used.
                Dim userN As String = MangerView(0)("IDNumber")
                If dbConnection.CheckSecurityManagerCard(FormId, dClear, True, SecurityMessage, userN) = True Then
                    If My.Settings.RegisterSetup_UseScannerScale = True Then
                        Call ScanerClose()
                    End If
                    Authorized = True
                    Me.Close()
                Else
                    C1DockingTabPage2.Show()
                    C1DockingTabPage2.Focus()
                    Timer3.Start()
                    TxtMessage.Text = "You dont meet the security conditions"
                    Authorized = False
                End If

            Else
                C1DockingTabPage2.Show()
                C1DockingTabPage2.Focus()
                Timer3.Start()
                TxtMessage.Text = "Manager card not found!"

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box starts swipe mode with an empty buffer and shows page 3. Unchecking it
    ''' stops key capture.
    ''' </summary>
    Private Sub CheckBox1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckStateChanged
        If Me.CheckBox1.Checked = True Then
            Me.KeyPreview = True
            swipe = String.Empty
            C1DockingTabPage3.Show()
        Else
            Me.KeyPreview = False
            swipe = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Returns from the message page to the login page. Unchecking CheckBox1 runs its handler,
    ''' which turns off key capture and clears the buffer.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        C1DockingTabPage1.Show()
        C1DockingTabPage1.Focus()
        Me.cmboUserId.Focus()

        Me.cmboUserId.EditorBackColor = Color.Khaki
        Me.CheckBox1.Checked = False
    End Sub

    ''' <summary>
    ''' Double-clicking the password box opens the swipelock dialog for the selected user and
    ''' compares its XPass with that user's stored ManagerCard.
    ''' </summary>
    Private Sub txtPassword_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.DoubleClick
        Try
            Dim dv As DataTable
            Dim userN As String
            Dim sUserName As String
            userN = cmboUserName.Columns(0).Text
            sUserName = cmboUserName.Text
            Dim managerN As String = Nothing
            Dim swip As swipelock
            ' Nothing is done until a user is selected.
            If userN = Nothing Then Exit Sub
            dv = dbConnection.GetUserInfoClockin(userN)
            managerN = dv.Rows(0)("ManagerCard")
            ' In VB a String compared with Nothing is also True when the string is empty, so an
            ' empty card counts as not enrolled.
            If managerN = Nothing Then
                MessageBox.Show("You are not enrolled.", "Not Enrolled", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            swip = New swipelock
            swip.ShowDialog()
            ' The result is captured before Dispose so the dialog's value is not read afterwards.
            Dim passMatches As Boolean = (swip.XPass = managerN)
            swip.Dispose()

            If passMatches Then
                cmboUserId.Text = userN
                ' On a match, the stored card number, not the dialog text, is passed to the check.
                If dbConnection.CheckSecurityManagerCard(FormId, managerN, True, SecurityMessage, userN) = True Then
                    If My.Settings.RegisterSetup_UseScannerScale = True Then
                        Call ScanerClose()
                    End If
                    Authorized = True
                    Me.Close()
                Else
                    C1DockingTabPage2.Show()
                    C1DockingTabPage2.Focus()
                    Timer3.Start()
                    TxtMessage.Text = "You dont meet the security conditions"
                    Authorized = False
                End If
            Else
                C1DockingTabPage2.Show()
                C1DockingTabPage2.Focus()
                Timer3.Start()
                TxtMessage.Text = "Manager card not found!"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub



    ''' <summary>
    ''' This handler enables key capture and then unchecks CheckBox1. If CheckBox1 was checked, its
    ''' handler runs on that change and sets KeyPreview back to False.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        C1DockingTabPage1.Show()
        Me.KeyPreview = True
        swipe = String.Empty
        Me.CheckBox1.Checked = False
    End Sub
End Class
