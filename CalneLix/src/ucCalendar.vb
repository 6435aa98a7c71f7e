''' <summary>
''' Appointment book: lists the Schedule table and adds appointments to it.
''' </summary>
Public Class ucCalendar
    Public mainform As MainScreen
    Dim dialogs As New ErrorMsg

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens on a one-hour slot starting now, then loads the grid; mainform must be set first.
    ''' </summary>
    Public Sub Shown()
        Try
            dtStart.Value = Now
            dtEnd.Value = Now.AddHours(1)
            UpdateGrid()
            mainform.closeWaitingForm()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub
    Private Sub UpdateGrid()
        Try
            ' Binds a new table on each call, so an appointment added by cmdAdd shows up at once.
            C1TrueDBGrid1.DataSource = tallebex.dbConnection.GetAllSchedule()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub cmdAdd_Click(sender As System.Object, e As System.EventArgs) Handles cmdAdd.Click
        Try
            ' Only the subject is required; the description may be empty, and the end time is not
            ' checked against the start.
            If txtSubject.Text = String.Empty Then
                dialogs.ShowError("Please enter a subject.", "Calendar")
                Exit Sub
            End If
            ' The subject is passed both as the first and the third argument; the empty string and
            ' "Busy" are fixed values.
            tallebex.dbConnection.AddAppointment(txtSubject.Text, txtDescription.Text, txtSubject.Text, dtStart.Value, dtEnd.Value, "", "Busy")
            ' The boxes are cleared only after the insert succeeds; if it fails, the catch shows
            ' the error and the typed text stays.
            txtSubject.Text = String.Empty
            txtDescription.Text = String.Empty
            UpdateGrid()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try
    End Sub

    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()
    End Sub
End Class
