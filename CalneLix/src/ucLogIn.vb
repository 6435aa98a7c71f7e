Imports MetroFramework
Imports Microsoft.Win32
''' <summary>
''' Sign-in screen hosted as a user control. A user is picked either by clicking a name tile or by
''' typing a number on the keypad. Either way UserName and UserNumber are filled and the password
''' panel slides in from the right. A correct password then leaves the screen in one of two ways,
''' chosen by ReturnToMain: it either calls back into mainform or disposes itself and closes the
''' Owner form.
''' </summary>
Public Class ucLogIn

    ''' <summary>
    ''' Receives the returntomain call after a successful sign-in, and when the close animation
    ''' finishes, but only while ReturnToMain is True.
    ''' </summary>
    Public mainform As MainScreen
    ''' <summary>
    ''' Form hosting this control when ReturnToMain is False; it is closed right after the control
    ''' disposes itself, so the host does not stay open empty.
    ''' </summary>
    Public Owner As Form
    ''' <summary>
    ''' Chooses how every successful exit path leaves this screen: True hands control back to
    ''' mainform, False disposes the control and closes Owner.
    ''' </summary>
    Public ReturnToMain As Boolean = True

    ''' <summary>
    ''' Set either from a tile's Tag or from the IDNumber column of a typed-ID lookup; cmLogIn_Click
    ''' uses it to fetch the stored password hash.
    ''' </summary>
    Public UserNumber As String
    Public UserName As String

    Dim dialogs As ErrorMsg = New ErrorMsg
    Public Event MyKeyDownEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    ''' <summary>
    ''' Keypad buffer for a typed ID. It never grows past two characters, because reaching two
    ''' always triggers a lookup that clears it on both match and no match.
    ''' </summary>
    Dim StrUser As String

    Private Const SWP_HIDEWINDOW As Integer = 128
    Private Const SWP_SHOWWINDOW As Integer = 64
    ''' <summary>
    ''' Filled in shown with the taskbar window handle when HideTaskBar is set.
    ''' </summary>
    Dim TaskBarHwnd As Integer

    Private Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer

    Public Function Version() As String
        Dim vi As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Return vi.FileMajorPart & "." & vi.FileMinorPart & "." & vi.FileBuildPart
    End Function
    Private Sub ucLogIn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.M Then
            MessageBox.Show("m pressed")
        End If
    End Sub
    ''' <summary>
    ''' Relays keys pressed while the tiles have focus into MyKeyDownEvent, which this same control
    ''' handles to build the typed ID.
    ''' </summary>
    Private Sub TileControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TileControl1.KeyDown
        RaiseEvent MyKeyDownEvent(sender, e)
    End Sub
    ''' <summary>
    ''' Parks the sign-in panel at full height just past the right edge, 50 pixels out of view, so
    ''' the slide-in timer has a fixed start point.
    ''' </summary>
    Private Sub ucLogIn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PanelSignIn.Height = Me.Height
        PanelSignIn.Left = Me.Width + 50

        ' The first-time password panel stays visible until a sign-in attempt clears this flag in
        ' cmLogIn_Click.
        If My.Settings.FirstTimePassword = True Then
            PanelPassword.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Turns digit keys into the typed ID. Errors from non-digit keys or a failed lookup are
    ''' skipped by On Error Resume Next.
    ''' </summary>
    Private Sub ucLogIn_MyKeyDownEvent(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.MyKeyDownEvent
        On Error Resume Next
        Dim txt As String
        Dim chrkey As Char
        ' Numpad codes sit 48 above the digit characters: NumPad7 is key code 103, minus 48 gives
        ' 55, which is the character "7".
        If e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9 Then
            chrkey = Convert.ToChar(e.KeyCode - 48)
            txt = chrkey
            If checkNumber(txt) = True Then
                StrUser += chrkey.ToString

            End If
        Else
            ' The top-row digit keys already have key codes 48 to 57, equal to "0" to "9". Any
            ' other key becomes a non-numeric character, which checkNumber rejects.
            chrkey = Convert.ToChar(e.KeyCode)
            txt = chrkey
            If checkNumber(txt) = True Then
                StrUser += chrkey.ToString

            End If
        End If
        lblIdNumber.Text = StrUser
        ' After two digits the buffer is looked up. For example, "4" then "2" queries "42"; a
        ' matching row starts the sign-in slide, and either way the buffer is emptied for the next
        ' entry.
        If StrUser.ToString.Count >= 2 Then
            Dim dt As DataTable = tallebex.dbConnection.GetUserInfoClockin(StrUser)
            If dt.Rows.Count > 0 Then
                UserName = Trim(dt.Rows(0)("Name").ToString)
                UserNumber = Trim(dt.Rows(0)("IDNumber").ToString)
                lblUser.Text = UserName
               
                ' Starts the slide-in only after UserNumber is set, because the password check
                ' reads it.
                TimerSignInForm.Start()
                StrUser = String.Empty
            Else
                StrUser = String.Empty
            End If
        End If
        lblIdNumber.Text = StrUser

    End Sub

    ''' <summary>
    ''' Tests one character with IsNumeric, so only the digits 0 to 9 pass for the single characters
    ''' built above.
    ''' </summary>
    Private Function checkNumber(ByVal txt1 As String) As Boolean
        If IsNumeric(txt1) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Call once the control is placed. It starts loading the tile groups in the background, then
    ''' sets the version label and focuses the tiles so keypad input goes to TileControl1_KeyDown.
    ''' </summary>
    Public Sub shown()
        Try
            ' The worker hands its tiles to this screen's thread, so the screen needs its handle first.
            If Not IsHandleCreated Then CreateHandle()
            BackgroundWorker1.RunWorkerAsync()
            If My.Settings.HideTaskBar = True Then
                ' Looks up the taskbar window by its class name and stores the handle in
                ' TaskBarHwnd.
                TaskBarHwnd = FindWindow("Shell_traywnd", "")
            End If
            Me.Refresh()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
        ' A separate Try keeps the version label and tile focus working even if starting the
        ' worker or the taskbar lookup fails.
        Try
            Me.Refresh()
            lblVersion.Text = "Version " & Version()
            TileControl1.BringToFront()
            TileControl1.Focus()
            TileControl1.Focus()

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    ''' <summary>
    ''' Overwrites the image file at dir with an 80 by 80 bicubic copy. The whole source is
    ''' stretched to fit, so a 160 by 80 picture loses its aspect ratio.
    ''' </summary>
    Public Sub ResizeImage(ByVal dir As String)
        Dim bmp As New Bitmap(dir)
        Dim g As Graphics
        Dim imgWidth As Integer = 80
        Dim imgHeight As Integer = 80
        Dim imgFinal As New Bitmap(imgWidth, imgHeight)
        g = Graphics.FromImage(imgFinal)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        g.DrawImage(bmp, New Rectangle(0, 0, imgWidth, imgHeight), New Rectangle(0, 0, bmp.Width, bmp.Height), GraphicsUnit.Pixel)
        g.Dispose()
        ' The source bitmap keeps its file locked until it is disposed, so it has to be released
        ' before imgFinal.Save writes to the same path.
        bmp.Dispose()
        imgFinal.Save(dir)
        imgFinal.Dispose()
    End Sub
    ''' <summary>
    ''' Shared click handler for every tile. It dispatches on Tag: "Exit" and "ClockIN" are set on
    ''' the settings tiles in DoWork, and any other Tag is a user's IDNumber.
    ''' </summary>
    Private Sub TileitemClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs)
        If e.Item.Tag.ToString = "Exit" Then
            If dialogs.Confirm("Are you sure you want to exit the software?", "Exit software") Then
                If My.Settings.RegisterSetupUseDualMonitor = True Then
                    DualScreen.Class1.close()
                End If
                End
            Else
                Exit Sub
            End If
        ElseIf e.Item.Tag.ToString = "ClockIN" Then
            Dim clkin As ucTimeCardPunch

            ' Hosts the time-card control full screen in a borderless modal form. ReturntoMain
            ' False and Owner point the punch control at this form instead of the main screen.
            Dim my_form As New Form
            my_form.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            my_form.WindowState = FormWindowState.Maximized
            my_form.ControlBox = False

            clkin = New ucTimeCardPunch

            clkin.ReturntoMain = False
            clkin.Dock = DockStyle.Fill
            my_form.Dock = DockStyle.Fill
            my_form.Controls.Add(clkin)

            clkin.Owner = my_form
            clkin.Shown()
            my_form.ShowDialog()

            ' ShowDialog blocks until the host form closes, so both can be disposed here.
            clkin.Dispose()
            my_form.Dispose()
        Else

            ' Removes exactly the markup that DoWork wraps around each name, so "<size=12>
            ' <b>X</size>" becomes "X". If the wrapper in DoWork changes, this Replace must change
            ' with it.
            UserName = e.Item.Text.Replace("<size=12> <b>", "").Replace("</size>", "")
            ' The tile's Tag holds the row's IDNumber, which becomes UserNumber for the password
            ' check.
            UserNumber = e.Item.Tag.ToString
            lblUser.Text = UserName
            TimerSignInForm.Start()
        End If
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It builds three tile groups, recent users, all users and the Exit
    ''' and Clock in/out actions, and adds each to TileControl1 through Invoke in that order, which
    ''' is also their display order.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim dt As DataTable = tallebex.dbConnection.GetTopFiveUsers
        Dim intRow As Integer

        Dim g1 As New DevExpress.XtraEditors.TileGroup()
        intRow = 0
        For Each dr As DataRow In dt.Rows
            Dim item As New DevExpress.XtraEditors.TileItem
            Dim tile1 As New DevExpress.XtraEditors.TileItemElement()
            Dim desc As String
            desc = dr("Name").ToString
            ' This wrapper is what TileitemClick strips to recover the plain name.
            item.Text = "<size=12> <b>" & desc.ToString & "</size>"
            item.TextAlignment = CType(7, DevExpress.XtraEditors.TileItemContentAlignment)
            tile1.TextAlignment = CType(3, DevExpress.XtraEditors.TileItemContentAlignment)
            item.Image = My.Resources.user_blank
            item.ImageAlignment = CType(2, DevExpress.XtraEditors.TileItemContentAlignment)
            item.ImageScaleMode = CType(1, DevExpress.XtraEditors.TileItemImageScaleMode)
            ' The Tag carries the user's IDNumber to TileitemClick, and the second element shows
            ' the same number under the name.
            item.Tag = dr("IDNumber")
            tile1.Text = "<size=12> <b>" & dr("IDNumber").ToString & "</size>"
            AddHandler item.ItemClick, AddressOf Me.TileitemClick
            item.ItemSize = CType(3, DevExpress.XtraEditors.TileItemSize)
            g1.Items.Add(item)
            item.Elements.Add(tile1)
        Next
        g1.Text = "Last Users to login"
        ' The tiles are built on the worker's thread and handed to the screen's thread to show.
        Me.Invoke(New MethodInvoker(Sub() TileControl1.Groups.Add(g1)))

        Dim g2 As New DevExpress.XtraEditors.TileGroup()
        dt = tallebex.dbConnection.GetAllUsersLogin

        intRow = 0
        For Each dr As DataRow In dt.Rows
            Dim item As New DevExpress.XtraEditors.TileItem
            Dim tile2 As New DevExpress.XtraEditors.TileItemElement
            Dim desc As String
            desc = dr("Name").ToString
            item.Text = "<size=12> <b>" & desc.ToString & "</size>"
            item.TextAlignment = CType(7, DevExpress.XtraEditors.TileItemContentAlignment)
            item.Image = My.Resources.user_blank
            item.ImageAlignment = CType(2, DevExpress.XtraEditors.TileItemContentAlignment)
            item.ImageScaleMode = CType(1, DevExpress.XtraEditors.TileItemImageScaleMode)
            tile2.Text = "<size=12> <b>" & dr("IDNumber").ToString & "</size>"

            item.Tag = dr("IDNumber")
            AddHandler item.ItemClick, AddressOf Me.TileitemClick
            item.ItemSize = CType(3, DevExpress.XtraEditors.TileItemSize)


            g2.Items.Add(item)
            item.Elements.Add(tile2)

        Next

        g2.Text = "All Users"

        Me.Invoke(New MethodInvoker(Sub() TileControl1.Groups.Add(g2)))

        Dim g3 As New DevExpress.XtraEditors.TileGroup()


        Dim itm1 As New DevExpress.XtraEditors.TileItem()
        itm1.Text = "<size=12> <b>Exit Software</size>"
        itm1.AppearanceItem.Hovered.BackColor = Color.FromArgb(95, 59, 186)
        itm1.AppearanceItem.Normal.BackColor = Color.FromArgb(95, 59, 186)
        itm1.TextAlignment = CType(5, DevExpress.XtraEditors.TileItemContentAlignment)

        ' This Tag string must match the "Exit" test in TileitemClick; the same holds for
        ' "ClockIN" below.
        itm1.Tag = "Exit"


        AddHandler itm1.ItemClick, AddressOf Me.TileitemClick
        itm1.ItemSize = CType(3, DevExpress.XtraEditors.TileItemSize)


        g3.Items.Add(itm1)


        Dim itm3 As New DevExpress.XtraEditors.TileItem()
        itm3.Text = "<size=12> <b>Clock in/out</size>"
        itm3.TextAlignment = CType(5, DevExpress.XtraEditors.TileItemContentAlignment)
        itm3.Tag = "ClockIN"

        AddHandler itm3.ItemClick, AddressOf Me.TileitemClick
        itm3.ItemSize = CType(3, DevExpress.XtraEditors.TileItemSize)
        itm3.AppearanceItem.Hovered.BackColor = Color.FromArgb(10, 88, 193)
        itm3.AppearanceItem.Normal.BackColor = Color.FromArgb(10, 88, 193)


        g3.Text = "Settings"
        g3.Items.Add(itm3)

        ' Adding the last group also repaints the control, so all three groups appear once loading
        ' finishes.
        Me.Invoke(New MethodInvoker(Sub()
        TileControl1.Groups.Add(g3)
        Application.DoEvents()

        Application.DoEvents()
        Application.DoEvents()
        Me.Refresh()
        Me.Refresh()
        Me.Refresh()
        Me.Refresh()
                                    End Sub))
    End Sub
    ''' <summary>
    ''' Each tick moves the panel one step left through showLoginPanel and clears any earlier
    ''' password, so the field is empty when the panel arrives.
    ''' </summary>
    Private Sub TimerSignInForm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInForm.Tick
        PanelSignIn.BringToFront()
        showLoginPanel()
        txtPassword.Focus()
        txtPassword.Focus()
        txtPassword.Text = ""
    End Sub
    ''' <summary>
    ''' Slides PanelSignIn left 40 pixels per tick until its right edge meets the control's right
    ''' edge, then snaps it there and stops the timer. With width 1000 and panel 400 it starts at
    ''' 1050, targets 600, reaches 570 after 12 ticks and snaps to 600 on the 13th.
    ''' </summary>
    Private Sub showLoginPanel()
        Try
            Dim p1 As Integer = Me.Width - PanelSignIn.Width
            If PanelSignIn.Left <= p1 Then
                PanelSignIn.Left = p1
                TimerSignInForm.Stop()
            End If

            If PanelSignIn.Left > p1 Then
                PanelSignIn.Left -= 40
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of showLoginPanel: moves the panel right 40 pixels per tick until it is off screen,
    ''' then parks it at Width + 50 so the next slide-in starts from the same place as after Load.
    ''' </summary>
    Private Sub CloseLoginPanel()
        Try
            Dim p1 As Integer = Me.Width
            If PanelSignIn.Left >= p1 Then
                PanelSignIn.Left = p1 + 50
                TimerSignInFormClose.Stop()
                ' Leaving the screen here happens only when PassedLogin is True.
                If PassedLogin = True Then
                    If ReturnToMain = True Then

                        mainform.returntomain()
                    Else

                        Me.Dispose()
                    End If
                End If
            End If

            If PanelSignIn.Left < p1 Then
                PanelSignIn.Left += 40
            End If
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Escape in the password box also comes here. It starts the slide-out and returns focus to the
    ''' tiles so keypad input works again.
    ''' </summary>
    Private Sub cmdSignInBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSignInBack.Click
        TimerSignInFormClose.Start()
        TileControl1.BringToFront()
        TileControl1.Focus()

    End Sub

    Private Sub TimerSignInFormClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSignInFormClose.Tick
        CloseLoginPanel()
        TileControl1.BringToFront()
        TileControl1.Focus()

    End Sub

    ''' <summary>
    ''' Read by CloseLoginPanel to decide whether the slide-out also leaves the screen.
    ''' </summary>
    Dim PassedLogin As Boolean = False

    Dim str As String = ""

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Checks the typed password against the stored hash for UserNumber. The path taken depends on
    ''' Offline mode and on whether the station is paused. Every success ends with the same exit
    ''' step chosen by ReturnToMain; every failure that falls through is audited and reported.
    ''' </summary>
    Private Sub cmLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmLogIn.Click
        Try
            ' Clearing this flag keeps the first-time password panel hidden on the next Load.
            My.Settings.FirstTimePassword = False
            My.Settings.Save()
            My.Settings.ExitSoftware = False
            My.Settings.Save()

            Dim userid As String = UserNumber
            Dim userhash As String = tallebex.dbConnection.GetHashedPassword(userid)
            ' In Offline mode this block decides everything. A wrong password shows a toast, and a
            ' right one saves the last-user settings and leaves, never touching the database
            ' register status. Online, both outcomes fall through to the check below.
            If Not tallebex.Cryptography.VerifyHash(txtPassword.Text.Trim, "MD5", userhash) Then
                If My.Settings.Offline Then
                    dialogs.ShowToast("Invalid Password Please Try Again.....", Me, CType(4, DevComponents.DotNetBar.eToastPosition))

                    txtPassword.Text = ""
                    Exit Sub
                End If
            Else
                'fail servers over into offline
                If My.Settings.Offline Then
                    My.Settings.RegisterSetup_LastUserID = userid
                    My.Settings.RegisterSetup_LastUserName = UserName
                    My.Settings.CurrentUser = UserName
                    My.Settings.RegisterSetup_LastUserPassword = userhash
                    My.Settings.RegisterSetupLastUserIndex = UserNumber
                    My.Settings.Save()


                    ' Dispose comes before Owner.Close, but Owner is a field, so the host form is
                    ' still reachable after this control is disposed.
                    If ReturnToMain = False Then
                        Me.Dispose()
                        If Not IsNothing(Owner) Then
                            Owner.Close()
                        End If

                    Else
                        mainform.returntomain()
                    End If
                    Exit Sub
                End If
            End If
            If tallebex.Cryptography.VerifyHash(txtPassword.Text.Trim, "MD5", userhash) Then
                ' The paused state is recognised by the tile control's exact title text, so
                ' changing that title changes which branch runs.
                If TileControl1.Text <> "DraleVik Login Screen -  Station Paused" Then
                    If My.Settings.RegisterSetupUseSounds = True Then
                        Dim Sound As New System.Media.SoundPlayer
                        Sound.SoundLocation = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Sounds\intro.wav"
                        Sound.Load()
                        Sound.Play()
                    End If
                    Dim w As String = My.Settings.RegisterSetupTerminalNumber

                    If My.Settings.Offline = False Then
                        ' Status 1 is written on a normal sign-in, while every sign-in from the
                        ' paused branch writes 0.
                        tallebex.dbConnection.UpdateRegisterStatus(1, w)
                        ' A message left for this terminal (ucMessaging) is shown at sign-in.
                        If tallebex.dbConnection.GetTerminalMessage(w) <> String.Empty Then
                            Dim msg As New frmMessage
                            msg.ShowDialog()
                            msg.Dispose()
                        End If
                    End If
                    ' These settings record the signed-in user for the rest of the program.
                    My.Settings.RegisterSetup_LastUserID = userid
                    My.Settings.RegisterSetup_LastUserName = UserName
                    My.Settings.CurrentUser = UserName
                    My.Settings.RegisterSetup_LastUserPassword = userhash
                    My.Settings.RegisterSetupLastUserIndex = UserNumber
                    My.Settings.Save()

                    ' Writes the user to LastUser under the HKLM software key, which needs write
                    ' access there; without it the call throws and the Catch below reports it. The
                    ' value read back is what SetDrawer assigns.
                    If My.Settings.OPOSDualCD = True Then
                        Dim RegInsert As Microsoft.Win32.RegistryKey
                        RegInsert = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
                        RegInsert.CreateSubKey("DraleVik")
                        RegInsert = Registry.LocalMachine.OpenSubKey("Software\DraleVik", True)
                        RegInsert.SetValue("LastUser", userid)
                        Dim Userlast As String = RegInsert.GetValue("LastUser")
                        RegInsert.Close()
                        SetDrawer(Userlast)
                    End If

                    If ReturnToMain = False Then
                        Me.Dispose()
                        If Not IsNothing(Owner) Then
                            Owner.Close()
                        End If

                    Else
                        mainform.returntomain()
                    End If
                    Exit Sub
                Else
                    'Unpause
                    If My.Settings.RegisterSetup_AllowManageronPause = True Then
                        Dim strResponse As String = String.Empty
                        If Not tallebex.dbConnection.CheckSecurity(50, txtPassword.Text, True, strResponse, userid) Then
                            Dim frm As New frmSecurityOverride
                            frm.SecurityMessage = strResponse
                            frm.FormId = 50
                            frm.ShowDialog()
                            If frm.Authorized Then
                                If My.Settings.RegisterSetupUseSounds = True Then
                                    Dim Sound As New System.Media.SoundPlayer
                                    Sound.SoundLocation = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Sounds\intro.wav"
                                    Sound.Load()
                                    Sound.Play()
                                End If
                                Dim w As String = My.Settings.RegisterSetupTerminalNumber
                                tallebex.dbConnection.UpdateRegisterStatus(0, w)


                                If ReturnToMain = False Then
                                    Me.Dispose()
                                    If Not IsNothing(Owner) Then
                                        Owner.Close()
                                    End If

                                Else
                                    mainform.returntomain()
                                End If
                                Exit Sub
                            End If
                        Else
                            If My.Settings.RegisterSetupUseSounds = True Then
                                Dim Sound As New System.Media.SoundPlayer
                                Sound.SoundLocation = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Sounds\intro.wav"
                                Sound.Load()
                                Sound.Play()
                            End If
                            Dim w As String = My.Settings.RegisterSetupTerminalNumber
                            tallebex.dbConnection.UpdateRegisterStatus(0, w)


                            If ReturnToMain = False Then
                                Me.Dispose()
                                If Not IsNothing(Owner) Then
                                    Owner.Close()
                                End If

                            Else
                                mainform.returntomain()
                            End If
                            Exit Sub
                        End If

                    Else
                        If My.Settings.RegisterSetupUseSounds = True Then
                            Dim Sound As New System.Media.SoundPlayer
                            Sound.SoundLocation = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\DraleVik Corp\Sounds\intro.wav"
                            Sound.Load()
                            Sound.Play()
                        End If
                        My.Settings.RegisterSetup_LastUserID = userid
                        My.Settings.RegisterSetup_LastUserName = UserName
                        My.Settings.CurrentUser = UserName
                        My.Settings.RegisterSetup_LastUserPassword = userhash
                        My.Settings.Save()
                        Dim w As String = My.Settings.RegisterSetupTerminalNumber
                        tallebex.dbConnection.UpdateRegisterStatus(0, w)


                        If ReturnToMain = False Then
                            Me.Dispose()
                            If Not IsNothing(Owner) Then
                                Owner.Close()
                            End If

                        Else
                            mainform.returntomain()
                        End If
                        Exit Sub
                    End If

                End If
            End If

            'green set because of start up needing an id
            Dim id As Integer = 1
            If My.Settings.RegisterSetup_LastUserID <> String.Empty Then
                id = CType(My.Settings.RegisterSetup_LastUserID, Integer)
            End If
            tallebex.dbConnection.Audit(id, id, "Logged In Failed", CInt("0"))

            dialogs.ShowToast("Invalid Password Please Try Again.....", Me, CType(4, DevComponents.DotNetBar.eToastPosition))
            txtPassword.Text = ""


        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try


    End Sub

    ''' <summary>
    ''' Keeps two cash-drawer slots, DrawerA and DrawerB, in sync between the registry and settings.
    ''' A user already in a slot keeps it. Otherwise the first empty slot is filled; if both are
    ''' taken, the user picks A, B or none.
    ''' </summary>
    Private Sub SetDrawer(ByVal UserID As String)
        Try
            Dim OPOSDual As Microsoft.Win32.RegistryKey
            OPOSDual = Registry.LocalMachine.OpenSubKey("Software\DraleVik", True)

            OPOSDual.SetValue("LastUser", UserID)
            ' GetValue returns Nothing for a missing value, and VB's string comparison treats
            ' Nothing as equal to "", so a missing value counts as an empty slot below.
            My.Settings.DrawerA = OPOSDual.GetValue("DrawerA")
            My.Settings.DrawerB = OPOSDual.GetValue("DrawerB")
            My.Settings.Save()
            If My.Settings.DrawerA = UserID Then
                Exit Sub
            End If
            If My.Settings.DrawerB = UserID Then
                Exit Sub
            End If
            ' Called from cmLogIn_Click right after RegisterSetup_LastUserID is set to this user,
            ' so the free slot gets the current user. For example, DrawerA "7", DrawerB missing
            ' and user "9" gives DrawerB "9" with no prompt.
            If My.Settings.DrawerA = "" Then
                My.Settings.DrawerA = My.Settings.RegisterSetup_LastUserID
            ElseIf My.Settings.DrawerB = "" Then
                My.Settings.DrawerB = My.Settings.RegisterSetup_LastUserID
            End If
            ' Only when both slots hold other users. Cancel closes the key without writing
            ' anything back.
            If Not (My.Settings.DrawerA = UserID Or My.Settings.DrawerB = UserID) Then
                Dim result = MessageBox.Show("Cash drawers have been assigned. Would you like to be assigned to cash drawer A?" & vbCrLf &
"YES=DRAWER A, NO=DRAWER B , CANCEL=NO DRAWER", "Cash Drawer", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

                If result = DialogResult.Yes Then
                    My.Settings.DrawerA = UserID
                ElseIf result = DialogResult.No Then
                    My.Settings.DrawerB = UserID
                ElseIf result = DialogResult.Cancel Then
                    OPOSDual.Close()
                    Exit Sub
                End If
            End If
            ' Empty slots are not written, so a registry value that was missing stays missing.
            If Not My.Settings.DrawerA = Nothing Then
                OPOSDual.SetValue("DrawerA", My.Settings.DrawerA)
            End If

            If Not My.Settings.DrawerB = Nothing Then
                OPOSDual.SetValue("DrawerB", My.Settings.DrawerB)
            End If
            OPOSDual.Close()
            My.Settings.Save()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Enter submits and Escape goes back. SuppressKeyPress keeps the key from reaching the text
    ''' box.
    ''' </summary>
    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            cmLogIn_Click(sender, e)
        End If
        If e.KeyCode = Keys.Escape Then
            e.SuppressKeyPress = True
            cmdSignInBack_Click(sender, e)
        End If
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Me.Refresh()
        Me.Refresh()
        Me.Refresh()
        Me.Refresh()


    End Sub

    Private Sub txtPassword_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.DoubleClick
        On Error Resume Next
        ' Mid$ keeps the first three characters of the system folder, the drive root such as
        ' "C:\", and starts the touch keyboard from under Program Files on that drive. Launch
        ' errors are ignored.
        Process.Start(Mid$(Environment.GetFolderPath(Environment.SpecialFolder.System), 1, 3) & "Program Files\Common Files\Microsoft Shared\ink\TabTip.exe")
    End Sub

    Private Sub TileControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileControl1.DoubleClick
    End Sub

    ''' <summary>
    ''' Sends focus back to the tiles so keypad input keeps reaching TileControl1_KeyDown.
    ''' </summary>
    Private Sub Panel1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Enter
        TileControl1.Focus()
    End Sub
End Class
