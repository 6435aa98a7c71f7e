Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

<Collection("Database")>
Public Class StartupTests
    ''' <summary>
    ''' The shared fixture; Scalar reads and changes the same database that MainScreen signs in
    ''' against.
    ''' </summary>
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    ''' <summary>MainScreen opens the sign-in panel when it loads; the manager's tile is chosen and the password typed.</summary>
    Private Function SignIn(main As MainScreen, password As String) As ucLogIn
        ' Showing MainScreen opens the sign-in panel as main.z; DoEvents lets it load before the
        ' cast.
        main.Show()
        Application.DoEvents()
        Dim login = CType(main.z, ucLogIn)
        ' The user number and name are set directly, as picking user 1's tile would set them, so
        ' the tiles never need to load.
        login.UserNumber = "1"
        login.UserName = "Manager"
        login.txtPassword.Text = password
        ' PerformClick raises Click on this thread, so the sign-in's outcome can be checked as
        ' soon as the call returns.
        CType(login.Controls.Find("cmLogIn", True)(0), Button).PerformClick()
        Return login
    End Function

    <Fact>
    Public Sub TheManagerSignsInAndTheDashboardShows()
        ' Every terminal is set offline first, so the final assert shows that this sign-in put
        ' terminal 1 online.
        db.Scalar("UPDATE Terminal SET Online = 0")
        Using main As New MainScreen
            SignIn(main, "1234")
            Assert.Null(main.z)
            Assert.Equal("1", CalneLix.My.MySettings.Default.RegisterSetup_LastUserID)
            Assert.True(CBool(db.Scalar("SELECT Online FROM Terminal WHERE ID = 1")))
        End Using
    End Sub

    <Fact>
    Public Sub AWrongPasswordKeepsTheSignInPanelAndIsAudited()
        ' Failed-sign-in audit rows are counted first, because other tests may already have added
        ' some; this test must add exactly one.
        Dim before = CInt(db.Scalar("SELECT COUNT(*) FROM Audit WHERE Description = 'Logged In Failed'"))
        Using main As New MainScreen
            Dim login = SignIn(main, "4321")
            ' The same panel is still in z, and its password box has been cleared for another try.
            Assert.Same(login, main.z)
            Assert.Equal("", login.txtPassword.Text)
        End Using
        Assert.Equal(before + 1, CInt(db.Scalar("SELECT COUNT(*) FROM Audit WHERE Description = 'Logged In Failed'")))
    End Sub

    ''' <summary>The sign-in of each sale (ucServiceDept) starts the panel's worker before its form is shown; the user tiles still come.</summary>
    <Fact>
    Public Sub TheSignInPanelStartedBeforeItsFormIsShownStillGetsItsUserTiles()
        Using frm As New Form
            Dim login As New ucLogIn With {.ReturnToMain = False}
            frm.Controls.Add(login)
            ' shown starts the worker while the form is not yet shown; the 2 s sleep lets the
            ' worker run ahead of the form.
            login.shown()
            Threading.Thread.Sleep(2000)
            frm.Show()
            ' Waits up to 30 s for three tile groups, then requires exactly three.
            WaitWhile(Function() login.TileControl1.Groups.Count < 3)
            Assert.Equal(3, login.TileControl1.Groups.Count)
        End Using
    End Sub

    ''' <summary>
    ''' After sign-in the focus is back on the dashboard, so F1 reaches it there (its KeyPreview) and
    ''' opens the register.
    ''' </summary>
    <Fact>
    Public Sub F1OnTheDashboardOpensTheRegister()
        Dim opened As Form = Nothing
        Using main As New MainScreen, closer As New DialogCloser()
            ' Either register form counts; the handler only records which one opened.
            closer.OnOpen(Of FrmInvoiceTouch)(Function(f)
                                                  opened = f
                                                  Return True
                                              End Function)
            closer.OnOpen(Of frmInvoiceClassic)(Function(f)
                                                    opened = f
                                                    Return True
                                                End Function)
            SignIn(main, "1234")
            Dim focused = main.ActiveControl
            Assert.True(focused IsNot Nothing AndAlso focused.Focused)
            ' The key goes where the keyboard sends it: to the focused control, previewed by the form.
            Dim key = Message.Create(focused.Handle, &H100, New IntPtr(Keys.F1), IntPtr.Zero)
            GetType(Control).GetMethod("ProcessKeyMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(focused, {key})
        End Using
        ' opened is checked after the Using block ends; the reference captured by the handler
        ' still shows which form opened.
        Assert.NotNull(opened)
    End Sub

    ''' <summary>The Settings tile's "Please Wait" is closed by the panel's worker once the settings are loaded.</summary>
    <Fact>
    Public Sub TheWaitFormOfTheSettingsTileClosesOnceTheSettingsAreLoaded()
        Using main As New MainScreen
            SignIn(main, "1234")
            ' The tile handler is private, so it is invoked with Nothing for both the sender and
            ' the args.
            main.GetType().GetMethod("TileSettings_ItemClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {Nothing, Nothing})
            Dim setup = CType(main.z, ucSystemSetup)
            ' The wait form must be open right after the click, and gone once the panel's timer
            ' has stopped and its worker has finished.
            Assert.NotEmpty(Application.OpenForms.OfType(Of WaitForm1)())
            WaitWhile(Function() setup.Timer1.Enabled OrElse setup.BackgroundWorker1.IsBusy)
            Assert.Empty(Application.OpenForms.OfType(Of WaitForm1)())
            ' Closes the setup panel before MainScreen is disposed.
            main.returntomain()
        End Using
    End Sub

    ''' <summary>Opens the override as a tile does, picks the manager and presses OK.</summary>
    Private Function Override(password As String) As frmSecurityOverride
        Dim frm As New frmSecurityOverride
        frm.SecurityMessage = ""
        frm.FormId = 26
        frm.Show()
        Application.DoEvents()
        frm.txtPassword.Text = password
        frm.cmdOK.PerformClick()
        Return frm
    End Function

    <Fact>
    Public Sub SecurityOverrideAcceptsTheManagerAndRefusesAWrongPassword()
        Dim ok = Override("1234")
        Assert.True(ok.Authorized)
        ' An accepted override hides the form with Authorized set; a refused one keeps Authorized
        ' false and shows its message.
        Assert.False(ok.Visible)
        ok.Dispose()

        Dim refused = Override("4321")
        Assert.False(refused.Authorized)
        Assert.Equal("You dont meet the security conditions", refused.TxtMessage.Text)
        refused.Dispose()
    End Sub

    <Fact>
    Public Sub ItemIsFoundOfflineAfterTheBackupDatabaseIsUpdated()
        ' Points the AppDomain's DataDirectory at the fixture's folder, so the backup database
        ' file is looked for there.
        AppDomain.CurrentDomain.SetData("DataDirectory", db.Folder)
        db.Scalar("INSERT INTO Inventory (UPCCode, ItemDescription, DepartmentID, Price, Taxed) VALUES (@upc, 'Offline soda', 'General', 1.25, 1)", New SqlParameter("@upc", "0700"))
        Dim import As New frmOfflineImport
        import.Show()
        ' The import runs on the form's timer; the loop pumps messages until that timer stops, or
        ' for 20 s at most.
        Dim until = Date.Now.AddSeconds(20)
        Do While import.Timer1.Enabled AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        import.Dispose()

        ' With Offline on, GetInvoiceItem reads the backup database; Finally turns Offline back
        ' off even when an assert fails.
        CalneLix.My.MySettings.Default.Offline = True
        Try
            Dim item = dbConnection.GetInvoiceItem("0700", "Price")
            Assert.NotNull(item)
            Assert.Equal("Offline soda", item.description)
            Assert.Equal(1.25, item.price)
            ' A UPC that is not in the backup gives Nothing.
            Assert.Null(dbConnection.GetInvoiceItem("0701", "Price"))
        Finally
            CalneLix.My.MySettings.Default.Offline = False
        End Try
    End Sub
End Class
