Imports System.Reflection
Imports System.Windows.Forms

<Assembly: HostsClosed>

''' <summary>What the test classes share to drive the program's forms.</summary>
Module TestUi
    ''' <summary>The test card as the reader types a swipe.</summary>
    Public Const Swipe As String = "%B4111111111111111^TESTER/PAT^2512101000000000?;4111111111111111=25121010000000000000?"

    ''' <summary>The forms Host made; disposed once each test is over (HostsClosed).</summary>
    Friend ReadOnly Hosts As New List(Of Form)

    ''' <summary>Hosts a panel in a shown form, as ShowModalPanel does.</summary>
    Function Host(Of T As Control)(uc As T) As T
        Dim f As New Form With {.Size = New Size(1280, 900)}
        Hosts.Add(f)
        uc.Dock = DockStyle.Fill
        f.Controls.Add(uc)
        f.Show()
        Application.DoEvents()
        Return uc
    End Function

    ''' <summary>Raises a control's or ribbon item's Click the way a user's click does, also on a page not in front.</summary>
    Sub Click(c As Object)
        c.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Presses a button of a record navigator by its name.</summary>
    Sub Click(nav As Control, name As String)
        CType(nav.Controls.Find(name, True)(0), Button).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Lets the panel's worker (and what else is pending) finish, at most 30 s.</summary>
    Sub WaitFor(uc As Control, Optional pending As Func(Of Boolean) = Nothing)
        Dim worker = CType(uc.GetType().GetField("_BackgroundWorker1", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(uc), System.ComponentModel.BackgroundWorker)
        Dim until = Date.Now.AddSeconds(30)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop While ((worker IsNot Nothing AndAlso worker.IsBusy) OrElse (pending IsNot Nothing AndAlso pending())) AndAlso Date.Now < until
        Application.DoEvents()
    End Sub

    ''' <summary>Types into a field and leaves it, so its binding takes the value.</summary>
    Sub Enter(box As Control, text As String)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Runs a screen's key handler for a key pressed in box.</summary>
    Sub Key(target As Object, handler As String, box As Control, k As Keys)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {box, New KeyEventArgs(k)})
    End Sub

    ''' <summary>Lets the forms' events run while busy() holds (at most 30 s), then what a worker posted to this thread (a grid's rows).</summary>
    Sub WaitWhile(busy As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(30)
        Do While busy() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>The text (pdftotext) of the first printout that the PDF printer (build.sh) writes from <paramref name="since"/> on,
    ''' into PDF in the home folder of the user's passwd entry; "" if none comes within 30 s.</summary>
    Function PrintedText(since As Date) As String
        Dim pdfs = IO.Path.Combine(IO.File.ReadLines("/etc/passwd").Select(Function(l) l.Split(":"c)).First(Function(p) p(0) = Environment.UserName)(5), "PDF")
        Dim pdf = Function() If(IO.Directory.Exists(pdfs), IO.Directory.GetFiles(pdfs, "*.pdf").FirstOrDefault(Function(p) IO.File.GetLastWriteTime(p) >= since), Nothing)
        WaitWhile(Function() pdf() Is Nothing)
        If pdf() Is Nothing Then Return ""
        Threading.Thread.Sleep(500)
        Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf() & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>Answers the customer list (a timer, as Answer) by picking the customer of that name, as the cashier does.</summary>
    Function PickCustomer(name As String) As Timer
        Return Answer(Of CalneLix.frmCustomerList)(Function(c)
                                                       c.txtWildCard.Text = name
                                                       If c.C1TrueDBGrid1.RowCount = 0 Then Return False
                                                       c.C1TrueDBGrid1.Row = 0
                                                       c.cmdselect.PerformClick()
                                                       Return True
                                                   End Function)
    End Function

    ''' <summary>The Food Stamp Total the tender shows when the key opens it; the tender is closed unpaid.</summary>
    Function FoodStampTotal(tender As Button) As Double
        Dim total As String = Nothing
        Using Answer(Of CalneLix.tallebex.frmTender)(Function(t)
                                                         total = t.txtFoodStampTotal.Text
                                                         t.cmdclose.PerformClick()
                                                         Return True
                                                     End Function)
            tender.PerformClick()
        End Using
        Return Val(total)
    End Function

    ''' <summary>Runs act on a shown form of type T from a timer (returned) until act returns True, as a user answers a dialog.</summary>
    Function Answer(Of T As Form)(act As Func(Of T, Boolean)) As Timer
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                For Each frm In Application.OpenForms.OfType(Of T)().ToList()
                                    If frm.Visible AndAlso act(frm) Then
                                        tm.Stop()
                                        tm.Dispose()
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function
End Module

''' <summary>Turns the named settings on until disposed, then puts back what they held.</summary>
Public Class SettingsOn
    Implements IDisposable
    Private ReadOnly names As String()
    Private ReadOnly saved As Object()

    Public Sub New(ParamArray names As String())
        Me.names = names
        saved = names.Select(Function(n) CalneLix.My.MySettings.Default(n)).ToArray()
        For Each n As String In names
            CalneLix.My.MySettings.Default(n) = True
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For i As Integer = 0 To names.Length - 1
            CalneLix.My.MySettings.Default(names(i)) = saved(i)
        Next
    End Sub
End Class

''' <summary>Disposes the forms TestUi.Host made once each test is over.</summary>
Public Class HostsClosed
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub After(methodUnderTest As MethodInfo)
        For Each f In Hosts
            f.Dispose()
        Next
        Hosts.Clear()
    End Sub
End Class
