Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The cash, time-clock and report jobs of the dashboard panels (and the registers' shift tile),
''' run through the screens' own handlers; dialogs are answered by a DialogCloser, the save-file
''' dialog with a file of the test's own.
''' </summary>
<Collection("Database")>
Public Class ReportsJobsTests
    Implements IDisposable
    Private ReadOnly db As Database
    Private ReadOnly dialogs As New DialogCloser()
    Private ReadOnly hosts As New List(Of Form)
    Private ReadOnly saved As New Dictionary(Of String, Object)
    Private ReadOnly amounts As New Queue(Of String)
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "w29-" & Guid.NewGuid().ToString("N"))

    Public Sub New(db As Database)
        Me.db = db
        Directory.CreateDirectory(folder)
        For Each name In {"LicensedVersion", "TimeClockServer", "TimeClockEndDate", "RegisterSetupClassicMode", "RegisterSetup_ClassicV2", "RegisterSetup_LastUserID", "RegisterSetup_LastUserPassword"}
            saved(name) = CalneLix.My.MySettings.Default(name)
        Next
        dialogs.No.AddRange({"open the file", "view the current MSA"})
        ' Amount dialogs (frmManualPrice) take the next amount; a Yes/No message box is answered Yes.
        dialogs.OnOpen(Of frmManualPrice)(Function(f)
                                              f.txtAmount.Text = amounts.Dequeue()
                                              f.txtComment.Text = "TEST"
                                              f.DialogResult = DialogResult.OK
                                              Return False
                                          End Function)
        dialogs.OnOpen(Of Form)(Function(f) ClickButton(f, "Yes"), GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        For Each f In hosts
            f.Dispose()
        Next
        For Each setting In saved
            CalneLix.My.MySettings.Default(setting.Key) = setting.Value
        Next
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function ClickButton(f As Form, text As String) As Boolean
        f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
        Return False
    End Function

    ''' <summary>The save-file dialog that opens next saves to name in the test's folder.</summary>
    Private Function SaveAs(name As String) As String
        Dim file = Path.Combine(folder, name)
        dialogs.OnOpen(Of Form)(Function(f)
                                    Dim box = f.Controls.Find("", True)
                                    Return True
                                End Function, GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic))
        Return file
    End Function

    ''' <summary>Hosts a panel in a shown form, as ShowModalPanel does.</summary>
    Private Function Host(Of T As Control)(uc As T) As T
        Dim f As New Form With {.Size = New Size(1280, 900)}
        hosts.Add(f)
        uc.Dock = DockStyle.Fill
        f.Controls.Add(uc)
        f.Show()
        Application.DoEvents()
        Return uc
    End Function

    ''' <summary>Raises a control's or ribbon item's Click the way a user's click does.</summary>
    Private Shared Sub Click(c As Object)
        c.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Sub WaitWhile(busy As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(30)
        Do While busy() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Application.DoEvents()
    End Sub

    Private Sub Sale(user As Integer, cash As Double, card As Double)
        db.Scalar("INSERT INTO Invoices (UserID, OrderDate, OrderSubTotal, OrderTax, OrderTotal, Cash, CreditCard, Change, Discount, ReturnAmount, Type, OnHold) VALUES (@u, GETDATE(), @t, 0, @t, @c, @k, 0, 0, 0, 'Sale', 0)",
                  New SqlParameter("@u", user), New SqlParameter("@t", cash + card), New SqlParameter("@c", cash), New SqlParameter("@k", card))
    End Sub

    ''' <summary>The reports panel with its report's two passes run (filter, then Run Report).</summary>
    Private Function RunReport(button As Func(Of ucReports, C1.Win.C1Ribbon.RibbonItem)) As ucReports
        Dim uc = Host(New ucReports With {.mainform = New MainScreen()})
        uc.Shown()
        Click(button(uc))
        Click(uc.rbtnSelectFilter)
        Dim worker = CType(GetType(ucReports).GetField("_BackgroundWorker1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uc), System.ComponentModel.BackgroundWorker)
        WaitWhile(Function() worker.IsBusy)
        Return uc
    End Function

    <Fact>
    Public Sub TheDayReportTotalsEveryCashiersSales()
        Sale(2, 0, 31.25)
        Sale(3, 0, 12.5)
        Dim uc = RunReport(Function(r) r.CloseDay)
        Dim file = Path.Combine(folder, "day.txt")
        uc.C1Report1.RenderToFile(file, C1.C1Report.FileFormatEnum.Text)
        Dim text = IO.File.ReadAllText(file)
        Assert.Empty(dialogs.Shown)
        Assert.Contains("Day Report", text)
        Assert.Contains("43.75", text)
    End Sub
End Class
