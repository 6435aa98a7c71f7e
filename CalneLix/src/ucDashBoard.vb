Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports MetroFramework


Public Class ucDashBoard
    Public mainform As MainScreen
    Dim dialogs As ErrorMsg = New ErrorMsg
    Dim reloadWhenDone As Boolean
    Private Sub UserControl11_Click(sender As System.Object, e As System.EventArgs) Handles UserControl11.Click
        mainform.returntomain()

    End Sub

    ''' <summary>
    ''' Year labels count back from today (2024, 2023, 2022), and the worker reads its range from
    ''' them, so they are set before it starts.
    ''' </summary>
    Public Sub Shown()
        Try
            lblYr3.Text = Date.Today.Year
            lblYr2.Text = CStr(Date.Today.Year - 1)
            lblYr1.Text = CStr(Date.Today.Year - 2)

            Me.BackgroundWorker1.RunWorkerAsync()


            ' Hiding the tab headers leaves the Sales page, chosen at design time, as the only one
            ' shown.
            C1DockingTab1.ShowTabs = False

        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub

    Public Sub BindChart()
        chartControl.DataSource = pivotGridControl
    End Sub


    Public Sub InitPivotGrid(ByVal start As String, ByVal endstr As String)

        ' Chart series come from pivot rows (departments), with months as arguments.
        pivotGridControl.OptionsChartDataSource.ProvideDataByColumns = False

        ' Use the BeginUpdate and EndUpdate method to speed up options and field customization. 
        pivotGridControl.BeginUpdate()

        ' Initialize a dataset and bind it to the grid. A load that fails still ends the update,
        ' so the next one is shown.
        Try
            pivotGridControl.DataSource = tallebex.dbConnection.GetDashBoard(start, endstr)
        Finally
            pivotGridControl.EndUpdate()
        End Try

    End Sub
    Public Sub SetSelection()
        pivotGridControl.Cells.SetSelectionByFieldValues(False, "ADAPTERS")
    End Sub

    Private Sub Chkyr1_CheckedChanged(sender As Object, e As System.EventArgs) Handles Chkyr1.CheckedChanged
        ' A toggle made while a load runs is loaded once that load ends.
        If Me.BackgroundWorker1.IsBusy Then reloadWhenDone = True Else Me.BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub Chkyr2_CheckedChanged(sender As Object, e As System.EventArgs) Handles Chkyr2.CheckedChanged
        If Not Me.BackgroundWorker1.IsBusy Then Me.BackgroundWorker1.RunWorkerAsync()
    End Sub
    Private Sub Chkyr3_CheckedChanged(sender As Object, e As System.EventArgs) Handles Chkyr3.CheckedChanged

    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim imin As String = Nothing
        Dim imax As String = Nothing


        ' Later blocks can overwrite this result, and if no toggle is on both years stay Nothing.
        ' With 2024 as the current year, the first two toggles give "2022" to "2023".
        If Chkyr1.Checked = True And Chkyr2.Checked = True And Chkyr3.Checked = False Then
            imin = lblYr1.Text
            imax = lblYr2.Text
        ElseIf Chkyr1.Checked = True And Chkyr2.Checked = False And Chkyr3.Checked = False Then
            imin = lblYr1.Text
            imax = lblYr1.Text
        ElseIf Chkyr1.Checked = True And Chkyr3.Checked = True Then
            imin = lblYr1.Text
            imax = lblYr3.Text
            ' The range from the first to the third year takes in the middle year, so its toggle
            ' is turned on to match, on the screen's thread; the load it asks for is this one.
            Me.Invoke(New MethodInvoker(Sub() Chkyr2.Checked = True))
        End If
        If Chkyr2.Checked = True And Chkyr3.Checked = True And Chkyr1.Checked = False Then
            imin = lblYr2.Text
            imax = lblYr3.Text
        ElseIf Chkyr2.Checked = True And Chkyr3.Checked = False And Chkyr1.Checked = False Then
            imin = lblYr2.Text
            imax = lblYr2.Text
        ElseIf Chkyr2.Checked = True And Chkyr3.Checked = True And Chkyr1.Checked = False Then
            imin = lblYr1.Text
            imax = lblYr3.Text

        End If
        If Chkyr3.Checked = True And Chkyr2.Checked = False And Chkyr1.Checked = False Then
            imin = lblYr3.Text
            imax = lblYr3.Text
        End If

        Me.Invoke(New MethodInvoker(Sub() InitPivotGrid(imin, imax)))

    End Sub

    ''' <summary>
    ''' The chart is bound only after the data has loaded.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        mainform.closeWaitingForm()
        If e.Error IsNot Nothing Then
            dialogs.ShowError(e.Error.Message, "Software Error")
        Else
            SetSelection()
            BindChart()
        End If
        If reloadWhenDone Then
            reloadWhenDone = False
            Me.BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
End Class
