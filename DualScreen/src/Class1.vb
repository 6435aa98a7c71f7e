''' <summary>
''' What CalneLix calls to drive the customer display: one display form, opened on the
''' configured monitor and switched between its closed, sale and change screens.
''' </summary>
Public Class Class1
    ''' <summary>
    ''' The one display form shared by every call. It is Nothing until DualScreenOpen runs and again
    ''' after exitall, and each other method does nothing while it is Nothing.
    ''' </summary>
    Private Shared frm As frmDualScreen

    Public Shared Sub SaveConnection(ByVal conn As String)
        My.Settings.RunTimeConnectionString = conn
    End Sub

    Public Shared Sub DualScreenOpen(ByVal comments As String, ByVal terminalNumber As String, ByVal useSlideShow As Boolean, ByVal useImages As Boolean, ByVal useListImage As Boolean, ByVal zip As String, ByVal monitorNumber As Integer, ByVal useSmall As Boolean)
        ' Any earlier form is closed first, so opening again replaces the display rather than
        ' leaving two forms on screen.
        exitall()
        frm = New frmDualScreen
        frm.message = comments
        frm.TerminalNumber = terminalNumber
        frm.UseImageSlideShow = useSlideShow
        frm.UseImage = useImages
        frm.ZipCode = zip
        frm.SmallForm = useSmall
        ' A monitor number outside the attached screens keeps the form's default start position.
        If monitorNumber >= 0 And monitorNumber < Screen.AllScreens.Length Then
            frm.StartPosition = FormStartPosition.Manual
            frm.Location = Screen.AllScreens(monitorNumber).Bounds.Location
        End If
        frm.Show()
    End Sub

    Public Shared Sub Open()
        If frm IsNot Nothing Then frm.OpenDual()
    End Sub

    Public Shared Sub close()
        If frm IsNot Nothing Then frm.closedimage()
    End Sub

    Public Shared Sub changescreen(ByVal tendered As String, ByVal change As String)
        ' Both strings are parsed with the current culture's currency rules, so in en-US "$12.50"
        ' gives 12.5. Text that is not a number throws FormatException here.
        If frm IsNot Nothing Then frm.Change(Double.Parse(tendered, Globalization.NumberStyles.Currency), Double.Parse(change, Globalization.NumberStyles.Currency))
    End Sub

    Public Shared Sub UpdateGrid(ByVal invoiceId As Integer, ByVal total As Double)
        If frm IsNot Nothing Then frm.UpdateGrid(invoiceId.ToString, total)
    End Sub

    Public Shared Sub resetaftertender()
        If frm IsNot Nothing Then frm.resetafterchange()
    End Sub

    Public Shared Sub exitall()
        If frm IsNot Nothing Then frm.Close()
        frm = Nothing
    End Sub
End Class
