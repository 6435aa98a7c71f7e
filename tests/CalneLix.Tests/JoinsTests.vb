Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CalneLix.tallebex
Imports Xunit

''' <summary>
''' Sharing the "Database" collection gives this class the Database fixture through its constructor
''' and keeps it from running in parallel with the other classes in that collection.
''' </summary>
<Collection("Database")>
Public Class JoinsTests
    Private ReadOnly db As Database

    Public Sub New(db As Database)
        Me.db = db
    End Sub

    ''' <summary>
    ''' A message left for this terminal shows when someone signs in there, and is gone once
    ''' Continue is pressed.
    ''' </summary>
    <Fact>
    Public Sub AMessageForTheTerminalShowsAtSignInAndIsThenRemoved()
        ' The row is written for the terminal number the program reads from its own settings, with
        ' Shown at 0.
        Dim terminal = CalneLix.My.MySettings.Default.RegisterSetupTerminalNumber
        db.Scalar("INSERT INTO TerminalMessage (Terminal, Message, Shown) VALUES (@t, 'Count the drawer', 0)", New SqlParameter("@t", terminal))
        Dim seen As String = Nothing
        ' The timer starts before the main screen is made so that it can answer frmMessage while
        ' the sign-in click has not yet returned; it polls every 100 ms and stops itself at the
        ' first visible one.
        Dim watch As New Timer With {.Interval = 100}
        AddHandler watch.Tick, Sub()
                                   Dim msg = Application.OpenForms.OfType(Of frmMessage)().FirstOrDefault()
                                   If msg Is Nothing OrElse Not msg.Visible Then Exit Sub
                                   watch.Stop()
                                   seen = msg.txtMessage.Text
                                   msg.cmdOK.PerformClick()
                               End Sub
        watch.Start()
        Using main As New MainScreen
            main.Show()
            Application.DoEvents()
            Dim login = CType(main.z, ucLogIn)
            login.UserNumber = "1"
            login.UserName = "Manager"
            login.txtPassword.Text = "1234"
            CType(login.Controls.Find("cmLogIn", True)(0), Button).PerformClick()
            Assert.Null(main.z)
        End Using
        ' The timer is disposed only after the Using block, since it must keep polling through the
        ' whole sign-in.
        watch.Dispose()
        Assert.Equal("Count the drawer", seen)
        ' A count of zero for the terminal shows the row was deleted, not just marked as shown.
        Assert.Equal(0, CInt(db.Scalar("SELECT COUNT(*) FROM TerminalMessage WHERE Terminal = @t", New SqlParameter("@t", terminal))))
    End Sub
End Class
