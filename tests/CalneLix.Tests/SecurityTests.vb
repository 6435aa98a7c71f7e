Imports System.Data.SqlClient
Imports System.Reflection
Imports CalneLix.tallebex
Imports Xunit

<Collection("Database")>
Public Class SecurityTests
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    <Fact>
    Public Sub TheManagerTheOverrideShowsLetsAClerkInWithHisPassword()
        Dim clerk = CInt(db.Scalar("INSERT INTO Users (Name, Password, Level, Terminated, Locked, AttemptLogin) VALUES ('Override clerk', @p, '2', 0, 0, 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@p", Cryptography.ComputeHash("clerk123", "MD5", Nothing))))
        db.Scalar("UPDATE SecurityLevels SET SecurityLevelTwo = 0 WHERE IDForm = 81")
        Dim settings = CalneLix.My.MySettings.Default
        Dim before = {settings.LicensedVersion, settings.RegisterSetup_LastUserID, settings.RegisterSetup_LastUserPassword}
        settings.LicensedVersion = 3
        settings.RegisterSetup_LastUserID = clerk.ToString
        settings.RegisterSetup_LastUserPassword = "clerk123"
        Dim shown As String = Nothing
        Try
            Using dialogs As New DialogCloser(), main As New MainScreen
                ' The manager's password typed under the user the override shows.
                dialogs.OnOpen(Of frmSecurityOverride)(Function(f)
                                                           shown = f.cmboUserName.Text
                                                           f.txtPassword.Text = "1234"
                                                           f.cmdOK.PerformClick()
                                                           If Not f.Authorized Then f.Close()
                                                           Return False
                                                       End Function)
                GetType(MainScreen).GetMethod("TileWIC_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, {Nothing, Nothing})
                Assert.Equal("Manager", shown)
                Assert.IsType(Of ucWICMain)(main.z)
            End Using
        Finally
            settings.LicensedVersion = CInt(before(0))
            settings.RegisterSetup_LastUserID = CStr(before(1))
            settings.RegisterSetup_LastUserPassword = CStr(before(2))
            db.Scalar("UPDATE SecurityLevels SET SecurityLevelTwo = 1 WHERE IDForm = 81")
            db.Scalar("DELETE FROM Users WHERE IDNumber = @id", New SqlParameter("@id", clerk))
        End Try
    End Sub

    ''' <summary>The override for receiving asks for the receiving permission, which the manager lacks here; his customers permission doesn't open it.</summary>
    <Fact>
    Public Sub TheReceivingOverrideRefusesAManagerWithoutReceivingRights()
        Dim clerk = CInt(db.Scalar("INSERT INTO Users (Name, Password, Level, Terminated, Locked, AttemptLogin) VALUES ('Receiving clerk', @p, '2', 0, 0, 0); SELECT SCOPE_IDENTITY()", New SqlParameter("@p", Cryptography.ComputeHash("clerk123", "MD5", Nothing))))
        db.Scalar("UPDATE SecurityLevels SET SecurityLevelOne = 0, SecurityLevelTwo = 0 WHERE IDForm = 3")
        Dim settings = CalneLix.My.MySettings.Default
        Dim before = {settings.LicensedVersion, settings.RegisterSetup_LastUserID, settings.RegisterSetup_LastUserPassword}
        settings.LicensedVersion = 3
        settings.RegisterSetup_LastUserID = clerk.ToString
        settings.RegisterSetup_LastUserPassword = "clerk123"
        Dim authorized As Boolean = True
        Try
            Using dialogs As New DialogCloser(), main As New MainScreen
                dialogs.OnOpen(Of frmSecurityOverride)(Function(f)
                                                           f.txtPassword.Text = "1234"
                                                           f.cmdOK.PerformClick()
                                                           authorized = f.Authorized
                                                           If Not f.Authorized Then f.Close()
                                                           Return False
                                                       End Function)
                GetType(MainScreen).GetMethod("TileReceiving_ItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, {Nothing, Nothing})
                Assert.False(authorized)
                Assert.Null(main.z)
            End Using
        Finally
            settings.LicensedVersion = CInt(before(0))
            settings.RegisterSetup_LastUserID = CStr(before(1))
            settings.RegisterSetup_LastUserPassword = CStr(before(2))
            db.Scalar("UPDATE SecurityLevels SET SecurityLevelOne = 1, SecurityLevelTwo = 1 WHERE IDForm = 3")
            db.Scalar("DELETE FROM Users WHERE IDNumber = @id", New SqlParameter("@id", clerk))
        End Try
    End Sub
End Class
