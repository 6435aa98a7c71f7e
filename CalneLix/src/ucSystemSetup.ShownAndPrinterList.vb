' Prepares the system setup control's data and device choices. Shown loads the setup tables into
' the shared POSDataSet through their table adapters, then starts Timer1. LoadDual fills the
' monitor list from the attached screens and restores the saved dual-monitor choice from
' My.Settings. PopulateListControlWithPrinters gives all nineteen printer lists the same installed
' printer names.
Imports QualaTia.MiscFunc
Partial Public Class ucSystemSetup
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Buttons and the check box are declared WithEvents so Handles clauses elsewhere in the
    ''' partial class can bind to their events.
    ''' </summary>
    Private WithEvents cmdSaveTxt As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel78 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel77 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel76 As MetroFramework.Controls.MetroLabel
    Private WithEvents cmdSndTxt As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel82 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel81 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel80 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel79 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel83 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel84 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel85 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel86 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel87 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel89 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel555 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel88 As MetroFramework.Controls.MetroLabel
    Private WithEvents chkPrinterDrawer As MetroFramework.Controls.MetroCheckBox
    Private WithEvents MetroLabel90 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel91 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel92 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel93 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel94 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel95 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel97 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel102 As MetroFramework.Controls.MetroLabel
    Private WithEvents MetroLabel96 As MetroFramework.Controls.MetroLabel
    Private WithEvents cmdSaveOnlineOrder As MetroFramework.Controls.MetroButton
    Private WithEvents MetroLabel98 As MetroFramework.Controls.MetroLabel

    Sub Shown()
        Try

            ' All fills share one Try, so an exception from any adapter skips the later fills and
            ' Timer1.Start, and shows only the exception message.
            Me.TaxInfoTableAdapter.Fill(Me.POSDataSet.TaxInfo)
            Me.TerminalTableAdapter.Fill(Me.POSDataSet.Terminal)
            Me.ReceiptSetupTableAdapter.Fill(Me.POSDataSet.ReceiptSetup)

            Me.ReceiptSetupTableAdapter.Fill(Me.POSDataSet.ReceiptSetup)
            Me.DepartmentNameTableAdapter.Fill(Me.POSDataSet.DepartmentName)
            Me.LocationInfoTableAdapter.Fill(Me.POSDataSet.LocationInfo)

            CheckForIllegalCrossThreadCalls = False
            ' Timer1 starts only after every fill above has completed without an exception.
            Timer1.Start()
        Catch ex As Exception
            dialogs.ShowError(ex.Message, "Software Error")
        End Try

    End Sub
    Private Sub LoadDual()
        ' Errors are skipped line by line, so a failure on one setting still lets the following
        ' lines run.
        On Error Resume Next
        Dim sc As Screen() = Screen.AllScreens

        ' Binding the Screen array lists one entry per attached display, shown by its DeviceName,
        ' in Screen.AllScreens order.
        cmboMonitors.DataSource = sc
        cmboMonitors.DisplayMember = "DeviceName"
        ' The saved number is used as a zero-based index; with two screens a saved 2 is out of
        ' range, the error is skipped, and the combo keeps the selection it got from binding.
        cmboMonitors.SelectedIndex = My.Settings.RegisterSetupDualMonitorNumber
        chkDualMonitor.Checked = My.Settings.RegisterSetupUseDualMonitor
    End Sub

    Function PopulateListControlWithPrinters() As Object

        Dim item As String
        ' InstalledPrinters yields printer names as strings; the lists are never cleared here, so
        ' a second call appends every name again.
        For Each item In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            'for each printer installed on the system, add it to the list control
            Printer1.Items.Add(item)
            ' Every list receives each name in the same order, so with three printers each of the
            ' nineteen lists holds the same three entries.
            Printer2.Items.Add(item)
            Printer3.Items.Add(item)
            Printer4.Items.Add(item)
            Printer5.Items.Add(item)
            Printer6.Items.Add(item)
            Printer7.Items.Add(item)
            Printer8.Items.Add(item)
            Printer9.Items.Add(item)
            Printer10.Items.Add(item)
            Printer11.Items.Add(item)
            Printer12.Items.Add(item)
            Printer13.Items.Add(item)
            Printer14.Items.Add(item)
            Printer15.Items.Add(item)
            Printer16.Items.Add(item)
            Printer17.Items.Add(item)
            Printer18.Items.Add(item)
            Printer19.Items.Add(item)

        Next

    End Function

End Class
