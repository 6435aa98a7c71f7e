''' <summary>
''' Drives a customer-facing second screen for a sale. It shows a closed view until OpenDual
''' switches to the sale view. UpdateGrid loads an invoice's lines and total, Change shows the
''' tendered and change amounts, and resetafterchange clears the screen back to zero totals. Each of
''' these methods branches on SmallForm between two parallel sets of tabs and fields. Load fills the
''' location data, queues the slide fill and starts the clock timer, while a one-shot timer returns
''' to the slide page after a tender.
''' </summary>
Friend Class frmDualScreen
    Public message As String
    Public TerminalNumber As String
    Public UseImageSlideShow As Boolean = False
    Public UseWeather As Boolean = False
    Public UseImage As Boolean = False
    Public ZipCode As String = "93304"
    Public SmallForm As Boolean = False
    ''' <summary>
    ''' Start of the current one-minute window for TimerSlideShow_Tick, which resets it each time a
    ''' minute has passed.
    ''' </summary>
    Dim startDate As Date = Now
    Delegate Sub LoadImages()

    Public Sub New()
        InitializeComponent()
        ' A store, slide or item with no picture shows an empty one: Mono's binding makes no Image of DBNull.
        For Each b As Binding In {PicLogo.DataBindings("Image"), ImageBox.DataBindings("Image"), ImageShow.DataBindings("Image")}
            b.NullValue = New Bitmap(1, 1)
        Next
    End Sub

    Private Sub ImageAdapter()
        ' Runs through the BeginInvoke in Load, so the slide table fills on the UI thread after
        ' the Load handler returns.
        Me.SlideShowTableAdapter.Fill(Me.DataSet1.SlideShow)
    End Sub

    Private Sub frmDualScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LocationInfoTableAdapter.Fill(Me.DataSet1.LocationInfo)

        Me.txtMessage.Text = ""
        ' Queued rather than called, so the rest of Load and the first paint are not held up by
        ' the slide query.
        Me.BeginInvoke(New LoadImages(AddressOf ImageAdapter))
        Try
            C1DockingTab3.ShowTabs = False
            C1DockingTab1.ShowTabs = False
            C1DockingTab2.ShowTabs = False
            Call closedimage()
            Me.txtMessage.Text = message
            Me.Refresh()
            Me.txtMessage.Refresh()
            TimerClock.Enabled = True
            TimerClock.Interval = 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' On the small form the closed picture is read from a fixed file under My Documents, so a
    ''' missing or unreadable file ends up in the message box and no picture is set.
    ''' </summary>
    Sub closedimage()
        Try
            If SmallForm = True Then
                Me.tabSmallFormClosed.Visible = True
                Me.PicClosed_Small.BackgroundImage = Image.FromFile(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DraleVik Corp\ssposnet\Closed.jpg")
                Me.PicClosed_Small.BackgroundImageLayout = ImageLayout.Stretch
            Else
                Me.C1DockingTabPage2.Visible = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The slide timer is started only on the large form when UseImageSlideShow is set, so the
    ''' small form never cycles slides.
    ''' </summary>
    Sub OpenDual()
        Try
            If SmallForm = True Then
                Me.TabSmallDual.Show()
                Me.TabSmallDual.Visible = True
            Else
                Me.C1DockingTabPage7.Show()
                Me.C1DockingTabPage1.Visible = True
                If UseImageSlideShow = True Then
                    TimerSlideShow.Start()
                    Me.C1DockingTabPage4.Show()
                End If
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Refills the grid with the fixed key "999999" in place of an invoice number, which replaces
    ''' the previous sale's lines, and zeroes the displayed amounts.
    ''' </summary>
    Sub resetafterchange()
        Try
            If SmallForm = True Then

                Me.DualMonitorTableAdapter.Fill(Me.DataSet1.DualMonitor, "999999")
                Me.lblTotalSmall.Text = "$0.00"
                Me.TextBox1.Text = "$0.00"

                Me.TextBox1.Text = "$0.00"
                Me.TabSmall.Show()
                Me.TabSmall.Visible = True

            Else
                Me.DualMonitorTableAdapter.Fill(Me.DataSet1.DualMonitor, "999999")
                Me.txtTotal.Text = "$0.00"
                Me.txtTendered.Text = "$0.00"
                Me.txtChange.Text = "$0.00"
                Me.C1DockingTabPage4.Show()
                If UseWeather = True Or UseImageSlideShow = True Then
                    Me.C1DockingTabPage4.Show()
                End If
                If UseWeather = True And UseImageSlideShow = True Then
                    Me.C1DockingTabPage4.Show()
                End If
            End If 'small
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Has no Try block, so an exception here reaches the caller, unlike the other display methods.
    ''' </summary>
    Sub Change(ByVal Tendered As Double, ByVal change As Double)
        If SmallForm = True Then
            Me.TabTendSmall.Show()

            ' "0.00" keeps a zero integer part. For example, 0.5 shows as "$ 0.50" and 0 shows as
            ' "$ 0.00".
            Me.TextBox2.Text = "$ " & Format(Tendered, "0.00")
            Me.TextBox1.Text = "$ " & Format(change, "0.00")
            ' Starts the one-shot timer whose tick leaves the tender view for the slide page.
            Timerstartaftertender.Start()
        Else
            Me.C1DockingTabPage6.Show()
            Me.txtTendered.Text = "$ " & Format(Tendered, "0.00")
            Me.txtChange.Text = "$ " & Format(change, "0.00")
            Timerstartaftertender.Start()
        End If
    End Sub
    ''' <summary>
    ''' Replaces the grid rows with those of InvoiceID before moving to the last row, so the most
    ''' recently loaded line is current.
    ''' </summary>
    Sub UpdateGrid(ByVal InvoiceID As String, ByVal OrderTotal As Double)
        Try
            Me.DualMonitorTableAdapter.Fill(Me.DataSet1.DualMonitor, InvoiceID)
            If SmallForm = True Then
                Me.C1TrueDBGrid2.MoveLast()
                Me.lblTotalSmall.Text = "$" & Format(OrderTotal, "0.00")
            Else
                Me.C1TrueDBGrid1.MoveLast()
                Me.txtTotal.Text = "$" & Format(OrderTotal, "0.00")
                If UseImage = True Then
                    Me.C1DockingTabPage5.Show()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub TimerClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerClock.Tick
        Try
            Time1.Text = Date.Now.ToShortDateString & "  " & Now.ToShortTimeString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TimerSlideShow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSlideShow.Tick

        ' For example, a tick 61 seconds after startDate gives totalmins of about 1.02, so that
        ' tick only starts a new window and shows no new slide.
        Dim totalmins As Double = System.DateTime.Now.Subtract(startDate).TotalMinutes

        If totalmins >= 1 Then
            startDate = Now
        ElseIf SlideShowBindingSource.Count - 1 = Me.SlideShowBindingSource.Position Then
            C1DockingTabPage4.Show()
            Me.SlideShowBindingSource.MoveFirst()
        Else
            C1DockingTabPage4.Show()
            Me.SlideShowBindingSource.MoveNext()
        End If
    End Sub

    Private Sub Timerstartaftertender_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerstartaftertender.Tick
        ' Stopped at once, so the timer fires a single time per Start from Change.
        Timerstartaftertender.Stop()
        'restart slideshow
        If UseWeather = True Or UseImageSlideShow = True Then
            Me.C1DockingTabPage4.Show()
        End If
    End Sub

    Private Sub frmDualScreen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Done on Shown rather than Load, so the form is maximized once it is first displayed.
        Me.WindowState = FormWindowState.Maximized
    End Sub
End Class
