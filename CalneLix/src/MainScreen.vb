' Runs the main menu of a sales program: at startup it shows a login panel, starts a clock and a
' repeating background refresh of the sales figures on the reports tile, and can open a
' customer-facing second screen. Most tile handlers follow one pattern: an optional license-tier
' gate, then a CheckSecurity permission check with a supervisor override dialog, then they build a
' user control, store it in z, disable the shell and slide the control in as a modal panel. The
' panel returns through returntomain, which slides it out, disposes it and re-enables the shell
' and function keys. The register tile is the exception: it opens a modal form instead of a panel.
' Closing the form asks for confirmation unless a restart was requested.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro

''' <summary>
''' Main tile screen. It shows at most one full-size panel at a time, tracked in z, and gives each
''' panel a mainform back-reference so the panel can call returntomain, ShowWaitingForm or
''' closeWaitingForm.
''' </summary>
Public Class MainScreen
    Inherits MetroAppForm
    ''' <summary>
    ''' The panel currently slid in over the shell. Every panel-opening handler and the login path
    ''' set it, and returntomain closes and disposes it and then sets it back to Nothing.
    ''' </summary>
    Public z As UserControl
    ''' <summary>
    ''' Shared error dialog. Every handler with a Try block reports a caught exception's message
    ''' here under the same title instead of letting it escape.
    ''' </summary>
    Dim dialogs As New ErrorMsg


    ''' <summary>
    ''' Hides two built-in caption items of the tab strip after the designer has built the controls,
    ''' so the call must stay after InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' GetItem returns Nothing when no item has that name, so each lookup is tested before it
        ' is hidden.
        Dim captionIcon As DevComponents.DotNetBar.BaseItem = MetroShell1.MetroTabStrip.GetItem("sys_caption_icon")
        If Not captionIcon Is Nothing Then
            captionIcon.Visible = False
        End If

        Dim captionSeparator As DevComponents.DotNetBar.BaseItem = MetroShell1.MetroTabStrip.GetItem("sys_caption_separator")
        If Not captionSeparator Is Nothing Then
            captionSeparator.Visible = False
        End If
        ' Forces the strip to lay out again so the hidden items leave no gap.
        MetroShell1.MetroTabStrip.InvalidateLayout()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Opens the register as a modal window. ShowDialog blocks here until the register closes, so
    ''' the logout check and the Dispose below run only after the user leaves it. The F1 key and F4
    ''' through F9 also call this handler, passing Nothing for both arguments.
    ''' </summary>
    Private Sub TileRegister_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileRegister.ItemClick
        Try
            ' With the second-monitor setting on, the customer display opens before the register,
            ' and the logout path closes it again.
            If My.Settings.RegisterSetupUseDualMonitor Then
                DualScreen.Class1.Open()
            End If
            If My.Settings.RegisterSetupClassicMode = True Then
                ' The classic-mode setting picks between two register forms. Both expose mainform
                ' and logoutok and are handled the same way.
                Dim frmInvoice As New tallebex.frmInvoiceClassic
                ' Gives the register a reference back to this screen.
                frmInvoice.mainform = Me
                frmInvoice.ShowDialog()
                ' The register's Log Out closes it with logoutok set: the login panel comes back.
                If frmInvoice.logoutok = "True" Then TileLogOut_ItemClick(Nothing, Nothing)
                ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is
                ' disposed here explicitly.
                frmInvoice.Dispose()
                frmInvoice = Nothing
            Else
                Dim frmnewforminvoiceTouch As New tallebex.FrmInvoiceTouch
                frmnewforminvoiceTouch.mainform = Me
                frmnewforminvoiceTouch.ShowDialog()
                ' Same logout handling as the classic branch: the text "True" in logoutok brings
                ' the login panel back before the form is disposed.
                If frmnewforminvoiceTouch.logoutok = "True" Then TileLogOut_ItemClick(Nothing, Nothing)
                frmnewforminvoiceTouch.Dispose()
                frmnewforminvoiceTouch = Nothing
            End If
        Catch ex As Exception
            ' Any failure while opening or running the register ends up here, and the menu stays
            ' as it was.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Brings the menu back from whichever panel is open. Panels reach it through their mainform
    ''' reference. Function keys return, the shell is shown and enabled, the panel slides out to the
    ''' left, the control is disposed and any wait form is closed.
    ''' </summary>
    Public Sub returntomain()
        Try
            ' Panels turn KeyPreview off when they open; turning it back on lets the form's
            ' KeyDown handler see F1 to F12 again.
            Me.KeyPreview = True
            ' Visible must be restored as well as Enabled, because the login path hides the shell
            ' instead of disabling it.
            MetroShell1.Visible = True
            MetroShell1.Visible = True
            MetroShell1.Enabled = True
            ' Ambient settings are changed on the outgoing panel before it is closed.
            StyleManagerAmbient1.SetEnableAmbientSettings(Me.z, CType(7, eAmbientSettings))
            ' The panel leaves to the left, the opposite side from the right-hand slide-in used
            ' when opening.
            CloseModalPanel(Me.z, DevComponents.DotNetBar.Controls.eSlideSide.Left)
            ' Disposing and clearing z after closing means a second call finds z empty and
            ' disposes nothing.
            If Not z Is Nothing Then
                z.Dispose()
                z = Nothing
            End If
            ' Closes any wait form a handler opened before showing the panel. closeWaitingForm
            ' ignores errors, so it is also harmless when none is open.
            closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Decides whether the main window may close. On the restart path it exits early and leaves
    ''' e.Cancel at its default, so the close goes ahead without a question.
    ''' </summary>
    Private Sub MDIMain2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Restart Software (the register's menu) sets ExitSoftware: the program closes without the
        ' question, and the updater, given "Restart", starts it again.
        If My.Settings.ExitSoftware Then
            ' The flag is cleared and saved before the updater starts, so the restarted program
            ' asks the exit question normally next time.
            My.Settings.ExitSoftware = False
            My.Settings.Save()
            ' Starts updater.exe from the program's own folder with the argument Restart.
            ' UseShellExecute False runs the file directly as a process.
            Process.Start(New ProcessStartInfo(IO.Path.Combine(My.Application.Info.DirectoryPath, "updater.exe"), "Restart") With {.UseShellExecute = False})
            Exit Sub
        End If
        ' frmError serves here as a yes/no confirmation. Result is preset to True, and its value
        ' after the dialog closes decides the outcome.
        Dim frm As New frmError
        frm.Result = True
        frm.message = "Are you sure you want to close DraleVik"
        frm.Header = "Exit software"
        frm.ShowDialog()
        If frm.Result = True Then
            ' The second screen is shut down only under the same condition that opened it at load:
            ' dual monitor on and not offline.
            If My.Settings.RegisterSetupUseDualMonitor And My.Settings.Offline = False Then
                DualScreen.Class1.exitall()
            End If
            frm.Dispose()
            frm = Nothing
            ' Leaving Cancel False lets the close proceed.
            e.Cancel = False
        Else
            frm.Dispose()
            frm = Nothing
            ' Setting Cancel True keeps the window open when the user declines.
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Startup order: the clock starts first, then the login panel hides the shell so nothing is
    ''' usable before sign-in, then the first sales refresh and its timer start, then the optional
    ''' customer display, and last the version label.
    ''' </summary>
    Private Sub MDIMain2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TimerClock.Start()
        ' Reuses the logout handler, with Nothing for both arguments, to show the login panel at
        ' startup.
        TileLogOut_ItemClick(Nothing, Nothing)
        ' Runs the first sales-tile refresh right away instead of waiting for the first tick.
        BackgroundWorker1.RunWorkerAsync()
        ' DoWork stops this timer and RunWorkerCompleted starts it again, so ticks resume after
        ' each refresh finishes.
        Timer1.Start()
        If My.Settings.RegisterSetupUseDualMonitor And My.Settings.Offline = False Then
            ' Opened only when dual monitor is on and the program is not offline, the same test
            ' used at close.
            OpenDualScreen()
        End If
        lblVersion.Text = "Version:  " & Version()

    End Sub
    Public Function Version() As String
        Dim myFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location)
        Return (myFileVersionInfo.FileMajorPart) & "." & (myFileVersionInfo.FileMinorPart) & "." & (myFileVersionInfo.FileBuildPart)
    End Function
    ''' <summary>
    ''' Runs on a worker thread. Work that touches controls is sent to the UI thread with Invoke,
    ''' which waits for it to finish, so the time-clock step below runs only after the tiles are
    ''' updated.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The Windows Forms timer belongs to the UI thread, so it is stopped through Invoke. That
        ' keeps ticks from firing while this refresh runs.
        Me.Invoke(New MethodInvoker(AddressOf Timer1.Stop))
        ' UpdateTileReports, including its database calls, runs on the UI thread through Invoke,
        ' because it writes tile text.
        Me.Invoke(New MethodInvoker(AddressOf UpdateTileReports))
        ' When this terminal runs as the time-clock server, it rolls the pay period forward once
        ' the stored end date has passed.
        If My.Settings.TimeClockServer = True Then
            Dim dt As Date
            dt = My.Settings.TimeClockEndDate
            ' The test is strict: on the end date itself nothing changes, and the period rolls on
            ' the next day.
            If Date.Today > dt Then
                Dim reply As Integer
                ' A new period starts the day after the old end and runs 15 days inclusive. For
                ' example, if the old end is day 10, the start is day 11 and the end is day 11
                ' plus 14, which is day 25.
                Dim dtStart As Date = My.Settings.TimeClockEndDate.AddDays(1)
                Dim dtend As Date = dtStart.AddDays(14)
                reply = tallebex.dbConnection.NewReportDates(dtStart, dtend)
                ' Only one period is added per run. If several have passed, each later refresh
                ' still finds Today past the end and adds another, until the end date reaches
                ' today or later.
                My.Settings.TimeClockEndDate = dtend
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills the reports tile. Frame 1 shows year-to-date sales and frame 2 shows today's net
    ''' sales. The values are markup text with a size tag.
    ''' </summary>
    Private Sub UpdateTileReports()
        Try
            Dim Message As String = String.Empty
            ' Permission 88 is checked for the last logged-in user. Without it both figures show
            ' $0.00 and no sales queries run. No override dialog is offered here.
            If Not tallebex.dbConnection.CheckSecurity(88, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Me.TileReports.Frames(1).Elements(1).Text = "<size=14>$0.00</size>"
                Me.TileReports.Frames(2).Elements(1).Text = "<size=14>$0.00</size>"
                Exit Sub
            End If
            Dim X As Object
            ' Format with "0.00" gives two decimals and no currency sign. For example, 1234.5
            ' becomes 1234.50.
            X = Format(tallebex.dbConnection.YTDSales, "0.00")
            TileReports.Frames(1).Elements(1).Text = "<size=14>" & X & "</size>"
            Dim Str As String
            ' Builds a filter covering midnight today up to the current moment. Both dates are
            ' turned into text with the current culture's date format before being put in the
            ' string.
            Str = "OrderDate >= '" & Today & " 00:00AM'And OrderDate <= '" & Date.Now & "'"
            ' The filter text goes to CloseDayOPOSMain, which returns the matching orders as a
            ' DataTable.
            Dim dt As DataTable = tallebex.dbConnection.CloseDayOPOSMain(Str)
            Dim SubTotal, Discount, ReturnAmount As Object
            ' When no orders match, the Todays Sales value shows $0.00.
            If dt.Rows.Count > 0 Then
                ' DataTable.Compute with an empty filter adds up the column over every row of the
                ' returned table.
                SubTotal = dt.Compute("Sum(ordersubtotal)", "")
                Discount = dt.Compute("Sum(Discount)", "")
                ReturnAmount = dt.Compute("Sum(ReturnAmount)", "")
                If IsDBNull(Discount) Then Discount = 0
                If IsDBNull(ReturnAmount) Then ReturnAmount = 0
                ' Sum over a column whose values are all null returns DBNull. Discount and
                ' returns count as zero then, and SubTotal is tested before the arithmetic.
                If IsDBNull(SubTotal) = False Then
                    ' Net = subtotal + discount − returns. For example, 500 + 20 + (15 × −1) gives
                    ' 505.00.
                    X = Format(SubTotal + Discount + (ReturnAmount * -1), "0.00")
                    TileReports.Frames(2).Elements(1).Text = "<size=14>" & X & "</size>"
                Else
                    TileReports.Frames(2).Elements(1).Text = "<size=14>$0.00</size>"
                End If
            Else
                TileReports.Frames(2).Elements(1).Text = "<size=14>$0.00</size>"
            End If
        Catch ex As Exception
            ' An error shows the dialog. Because this runs through Invoke from the worker, the
            ' dialog appears on the UI thread during the refresh.
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the system setup panel. This is the first instance of the shared pattern: check
    ''' permission 26 for the last user, offer an override when it fails, show a wait form, then
    ''' build the control, store it in z, disable the shell and slide it in from the right.
    ''' </summary>
    Private Sub TileSettings_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileSettings.ItemClick
        Try
            Dim Message As String = String.Empty
            ' When the logged-in user fails the check, the message filled in by CheckSecurity and
            ' the same id go to frmSecurityOverride. Only an authorized override lets the handler
            ' continue. The id passed to CheckSecurity and the FormId must stay equal.
            If Not tallebex.dbConnection.CheckSecurity(26, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 26
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            ' The wait form stays open while the panel loads. returntomain closes it through
            ' closeWaitingForm.
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucSystemSetup
            ' Incoming panels get ambient settings value 4. returntomain applies value 7 to the
            ' outgoing one.
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            ' Recording the control in z is what lets returntomain close and dispose it later.
            Me.z = frm
            frm.mainform = Me
            ' Disabling the shell stops tiles behind the panel from taking clicks until
            ' returntomain enables it again.
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            ' Shown is the control's own method, called after the panel is on screen.
            frm.Shown()
            ' Turning KeyPreview off keeps the form's function-key shortcuts from opening another
            ' screen over this panel.
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    ''' <summary>
    ''' Closes the wait form and ignores any error, so callers need not know whether one is open.
    ''' </summary>
    Public Sub closeWaitingForm()
        On Error Resume Next
        SplashScreenManager1.CloseWaitForm()
    End Sub
    ''' <summary>
    ''' Each tick starts another background refresh of the sales tile. DoWork then stops the timer
    ''' until that refresh completes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Shows the login panel. Startup, the register's logout and this tile all come here. The shell
    ''' is hidden, not just disabled, so nothing of the menu shows until returntomain makes it
    ''' visible again.
    ''' </summary>
    Private Sub TileLogOut_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileLogOut.ItemClick
        Try
            If My.Settings.RegisterSetupUseDualMonitor Then
                ' The customer display is closed at logout and opened again when the register tile
                ' is used.
                DualScreen.Class1.close()
            End If
            Dim frmLogin As New ucLogIn
            ' Hiding the shell is what returntomain undoes by setting Visible back to True.
            MetroShell1.Visible = False
            StyleManagerAmbient1.SetEnableAmbientSettings(frmLogin, CType(4, eAmbientSettings))
            frmLogin.Dock = DockStyle.Fill
            frmLogin.mainform = Me
            ' z now points at the login control, so returntomain disposes it after a successful
            ' sign-in.
            z = frmLogin
            ShowModalPanel(frmLogin, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            ' The login control's own shown method is called after the panel is placed.
            frmLogin.shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the system info panel with no permission check. Unlike the other panels, it calls no
    ''' Shown method and leaves KeyPreview as it is.
    ''' </summary>
    Private Sub TileSysInfo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileSysInfo.ItemClick
        Try
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucSystemInfo
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Public partner of closeWaitingForm, reachable through a panel's mainform reference.
    ''' </summary>
    Public Sub ShowWaitingForm()
        SplashScreenManager1.ShowWaitForm()
    End Sub
    ''' <summary>
    ''' Opens the electronic journal behind permission 24. Unlike most panel handlers, it shows no
    ''' wait form first.
    ''' </summary>
    Private Sub TileElecJournal_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileElecJournal.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(24, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 24
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            Dim frm As New ucElectronicJournal
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub


    ''' <summary>
    ''' Restarts the refresh timer once the worker finishes, including after UpdateTileReports has
    ''' shown an error, so the periodic refresh goes on.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Opens the reports panel behind permission 19, also reachable with F3. LoadGraphs is set
    ''' before the panel is shown and Shown is called.
    ''' </summary>
    Private Sub TileReports_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileReports.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(19, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 19
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucReports
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            ' Set before ShowModalPanel and Shown, so the control sees it from its first display.
            frm.LoadGraphs = True
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the customers panel behind permission 21, following the shared pattern.
    ''' </summary>
    Private Sub TileCustomer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCustomer.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(21, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 21
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucCustomers
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the dashboard. License tiers 1 and 2 get the restriction dialog, with only V3 set, and
    ''' return before any permission check. Other tiers go on to permission 69.
    ''' </summary>
    Private Sub TileDashBoard_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileDashBoard.ItemClick
        Try
            ' Or evaluates both comparisons. Either tier value ends the handler after the dialog
            ' is disposed.
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(69, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 69
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucDashBoard
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the inventory panel behind permission 10. F2 calls this handler.
    ''' </summary>
    Private Sub TileProducts_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileProducts.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(10, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 10
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucInventory
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Function-key shortcuts. With KeyPreview on, the form sees keys before its child controls.
    ''' Panels turn KeyPreview off and returntomain turns it back on.
    ''' </summary>
    Private Sub MDIMain2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Focus moves input focus to the form and returns whether that worked. Keys are handled
        ' only when it returns True.
        If Me.Focus Then
            ' F1 and F4 through F9 all open the register, F2 products, F3 reports and F11
            ' settings. F10 has no branch.
            If e.KeyCode = Keys.F1 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F2 Then
                TileProducts_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F3 Then
                TileReports_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F4 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F5 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F6 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F7 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F8 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F9 Then
                TileRegister_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F11 Then
                TileSettings_ItemClick(Nothing, Nothing)
            ElseIf e.KeyCode = Keys.F12 Then
                ' F12 closes the customer display and then ends the program at once with End. End
                ' does not raise FormClosing, so the exit question and the updater restart are
                ' skipped.
                If My.Settings.RegisterSetupUseDualMonitor Then
                    DualScreen.Class1.close()
                End If
                End
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gathers the second-screen options from settings and opens the customer display on the
    ''' configured monitor number.
    ''' </summary>
    Private Sub OpenDualScreen()
        Try
            Dim DualScreenComments As String = My.Settings.DualScreenComments
            Dim UseSmallDualScreen As Boolean
            Dim TerminalNumber As String = My.Settings.RegisterSetupTerminalNumber
            Dim Dual_UseImages As Boolean
            Dim Dual_UseSlideShow As Boolean = My.Settings.Dual_UseImageSlideShow
            Dual_UseImages = My.Settings.Dual_UseItemImage
            ' The list-image option is always passed as False.
            Dim UseListImage As Boolean = False
            Dim CustomerZip As String = My.Settings.LocZip
            ' An empty location setting is replaced by a fixed fallback value before it is passed
            ' to the display.
            If CustomerZip = String.Empty Then
                CustomerZip = "93304"
            End If
            ' The connection string is given to the display module before DualScreenOpen is
            ' called.
            DualScreen.Class1.SaveConnection(My.Settings.POSConnectionString)
            UseSmallDualScreen = My.Settings.UseSmallDualScreen
            DualScreen.Class1.DualScreenOpen(DualScreenComments, TerminalNumber, Dual_UseSlideShow, Dual_UseImages, UseListImage, CustomerZip, My.Settings.RegisterSetupDualMonitorNumber, UseSmallDualScreen)
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the price-change panel behind permission 36. There is no Try block here, so an
    ''' exception goes to the caller: the WinForms event loop for a click.
    ''' </summary>
    Private Sub TileChangePrices_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileChangePrices.ItemClick
        Dim Message As String = String.Empty
        If Not tallebex.dbConnection.CheckSecurity(36, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
            Dim Valid As New frmSecurityOverride
            Valid.SecurityMessage = Message
            Valid.FormId = 36
            Valid.ShowDialog()
            If Valid.Authorized = False Then
                Exit Sub
            End If
        End If
        SplashScreenManager1.ShowWaitForm()
        Dim frm As New ucChangePrice
        StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
        frm.Dock = DockStyle.Fill
        frm.mainform = Me
        Me.z = frm
        MetroShell1.Enabled = False
        ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
        frm.Shown()
        Me.KeyPreview = False
    End Sub

    ''' <summary>
    ''' Opens the inventory-count panel. Only tier 1 is restricted, and its dialog gets both V2 and
    ''' V3. Permission 67 follows. There is no Try block.
    ''' </summary>
    Private Sub TileOpenInventory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileOpenInventory.ItemClick
        If My.Settings.LicensedVersion = 1 Then
            Dim frm1 As New frmVersionRestriction
            frm1.V2 = True
            frm1.V3 = True
            frm1.ShowDialog()
            frm1.Dispose()
            frm1 = Nothing
            Exit Sub
        End If
        Dim Message As String = String.Empty
        If Not tallebex.dbConnection.CheckSecurity(67, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
            Dim Valid As New frmSecurityOverride
            Valid.SecurityMessage = Message
            Valid.FormId = 67
            Valid.ShowDialog()
            If Valid.Authorized = False Then
                Exit Sub
            End If
        End If
        SplashScreenManager1.ShowWaitForm()
        Dim frm As New ucTakeInventory
        StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
        frm.Dock = DockStyle.Fill
        frm.mainform = Me
        Me.z = frm
        MetroShell1.Enabled = False
        ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
        frm.Shown()
        Me.KeyPreview = False
    End Sub

    ''' <summary>
    ''' Opens receiving, with the same tier-1 gate, permission 3, and no Try block.
    ''' </summary>
    Private Sub TileReceiving_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileReceiving.ItemClick
        If My.Settings.LicensedVersion = 1 Then
            Dim frm1 As New frmVersionRestriction
            frm1.V2 = True
            frm1.V3 = True
            frm1.ShowDialog()
            frm1.Dispose()
            frm1 = Nothing
            Exit Sub
        End If
        Dim Message As String = String.Empty
        If Not tallebex.dbConnection.CheckSecurity(3, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
            Dim Valid As New frmSecurityOverride
            Valid.SecurityMessage = Message
            Valid.FormId = 3
            Valid.ShowDialog()
            If Valid.Authorized = False Then
                Exit Sub
            End If
        End If
        SplashScreenManager1.ShowWaitForm()
        Dim frm As New ucReceiving
        StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
        frm.Dock = DockStyle.Fill
        frm.mainform = Me
        Me.z = frm
        MetroShell1.Enabled = False
        ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
        frm.Shown()
        Me.KeyPreview = False
    End Sub

    ''' <summary>
    ''' Opens cashier monitoring. Tiers 1 and 2 are blocked and permission 70 is checked after that.
    ''' </summary>
    Private Sub TileCashierMonitoring_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCashierMonitoring.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(70, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 70
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucCashierMonitoring
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the card batch panel behind permission 71. There is no license gate.
    ''' </summary>
    Private Sub TileCreditCards_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCreditCards.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(71, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 71
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucCreditCardBatch
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the check file panel. Tier 1 is blocked with V2 and V3, then permission 72 is checked.
    ''' </summary>
    Private Sub TileCheckFile_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCheckFile.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(72, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 72
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucCheckFile
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens messaging, with the tier-1 gate and permission 73.
    ''' </summary>
    Private Sub TileMessaging_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileMessaging.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(73, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 73
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucMessaging
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens shelf labels, with the tier-1 gate and permission 74.
    ''' </summary>
    Private Sub TileShelfLabels_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileShelfLabels.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(74, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 74
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucShelfLabels
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the totes panel. Tiers 1 and 2 are blocked, then permission 75 is checked.
    ''' </summary>
    Private Sub TileTotes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileTotes.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(75, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 75
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucTotes
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the calendar, with the tier-1 gate and permission 76.
    ''' </summary>
    Private Sub TileCalendar_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCalendar.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(76, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 76
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucCalendar
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the calculator panel behind permission 77. There is no license gate.
    ''' </summary>
    Private Sub TileCalculator_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileCalculator.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(77, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 77
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucCalculator
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens security level setup behind permission 1.
    ''' </summary>
    Private Sub TileSecLevel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileSecLevel.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(1, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 1
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucSecurityLevels
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens user maintenance behind permission 4. The handler is laid out differently: each
    ''' allowed path writes an audit entry before the panel opens, and a failed override just falls
    ''' through with nothing shown. There is no Try block.
    ''' </summary>
    Private Sub TileUsers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileUsers.ItemClick
        Dim Message As String = String.Empty
        If Not tallebex.dbConnection.CheckSecurity(4, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
            Dim Valid As New frmSecurityOverride
            Valid.SecurityMessage = Message
            Valid.FormId = 4
            Valid.ShowDialog()
            If Valid.Authorized = True Then
                ' The audit entry passes the logged-in user's id in both id arguments, even when a
                ' different user authorized the override.
                tallebex.dbConnection.Audit(My.Settings.RegisterSetup_LastUserID, My.Settings.RegisterSetup_LastUserID, "Access To Users Granted", "0")
                ' Only the override path shows a wait form. The direct path below opens the panel
                ' without one.
                SplashScreenManager1.ShowWaitForm()
                Dim frm As New ucUsers
                StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
                frm.Dock = DockStyle.Fill
                frm.mainform = Me
                Me.z = frm
                MetroShell1.Enabled = False
                ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
                frm.Shown()
                Me.KeyPreview = False
            End If
        Else
            ' A direct pass writes the same audit text as an override.
            tallebex.dbConnection.Audit(My.Settings.RegisterSetup_LastUserID, My.Settings.RegisterSetup_LastUserID, "Access To Users Granted", "0")
            Dim frm As New ucUsers
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        End If
    End Sub


    ''' <summary>
    ''' Opens reason codes, with the tier-1 gate and permission 78.
    ''' </summary>
    Private Sub TileReasonCode_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileReasonCode.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(78, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 78
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucReasonCode
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens discount codes, with the tier-1 gate and permission 79.
    ''' </summary>
    Private Sub TileDiscCode_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileDiscCode.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(79, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 79
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucDiscountCodes
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens billing. Tiers 1 and 2 are blocked, then permission 80 is checked.
    ''' </summary>
    Private Sub TileBilling_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBilling.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(80, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 80
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucBilling
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            ' FirstTimeLoad is set before the panel is shown.
            frm.FirstTimeLoad = True
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the WIC panel. Tier 1 is blocked, but its restriction dialog gets only V3. Permission
    ''' 81 follows.
    ''' </summary>
    Private Sub TileWIC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileWIC.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(81, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 81
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucWICMain
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the D and H panel. Tiers 1 and 2 are blocked, then permission 82 is checked.
    ''' </summary>
    Private Sub TileItemDandH_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItemDandH.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(82, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 82
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucDandH_Main
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the bank panel. Tiers 1 and 2 are blocked, then permission 83 is checked.
    ''' </summary>
    Private Sub TileItemBank_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItemBank.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(83, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 83
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucBank
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the service department panel. Tiers 1 and 2 are blocked, then permission 6 is checked.
    ''' </summary>
    Private Sub TileService_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileService.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Or My.Settings.LicensedVersion = 2 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(6, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 6
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucServiceDept
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            ' Visual Basic names are not case-sensitive, so MainForm here is the same member the
            ' other panels set as mainform.
            frm.MainForm = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens vendors, with the tier-1 gate and permission 25.
    ''' </summary>
    Private Sub TileVendor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileVendor.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(25, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 25
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucVendor
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens work orders, with the tier-1 gate and permission 85.
    ''' </summary>
    Private Sub TileWorkOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileWorkOrder.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(85, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 85
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucWorkOrder
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens purchase orders, with the tier-1 gate and permission 86.
    ''' </summary>
    Private Sub TilePurchaseOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TilePurchaseOrder.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(86, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 86
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucPurchaseOrder
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Opens touch menu setup behind permission 5. There is no license gate.
    ''' </summary>
    Private Sub TileTouchSetup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileTouchSetup.ItemClick
        Try
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(5, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 5
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucMenuSetup
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    ''' <summary>
    ''' Redraws the date and time labels on each tick. TimeOfDay is a Date, and assigning it to Text
    ''' turns it into a time string in the current culture.
    ''' </summary>
    Private Sub TimerClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClock.Tick
        lblDate.Text = Today.ToShortDateString
        lblTime.Text = TimeOfDay
    End Sub
    ''' <summary>
    ''' Opens the time card panel, with the tier-1 gate and permission 87.
    ''' </summary>
    Private Sub TileTimeClock_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileTimeClock.ItemClick
        Try
            If My.Settings.LicensedVersion = 1 Then
                Dim frm1 As New frmVersionRestriction
                frm1.V2 = True
                frm1.V3 = True
                frm1.ShowDialog()
                frm1.Dispose()
                frm1 = Nothing
                Exit Sub
            End If
            Dim Message As String = String.Empty
            If Not tallebex.dbConnection.CheckSecurity(87, My.Settings.RegisterSetup_LastUserPassword, True, Message, My.Settings.RegisterSetup_LastUserID) Then
                Dim Valid As New frmSecurityOverride
                Valid.SecurityMessage = Message
                Valid.FormId = 87
                Valid.ShowDialog()
                If Valid.Authorized = False Then
                    Exit Sub
                End If
            End If
            SplashScreenManager1.ShowWaitForm()
            Dim frm As New ucTimeCardMain
            StyleManagerAmbient1.SetEnableAmbientSettings(frm, CType(4, eAmbientSettings))
            frm.Dock = DockStyle.Fill
            frm.mainform = Me
            Me.z = frm
            MetroShell1.Enabled = False
            ShowModalPanel(frm, DevComponents.DotNetBar.Controls.eSlideSide.Right)
            frm.Shown()
            Me.KeyPreview = False
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

End Class
