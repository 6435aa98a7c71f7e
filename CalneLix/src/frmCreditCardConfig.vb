' Edits the credit-card processing configuration: connection mode (IP or path), SSL, port,
' timeouts, a processor and merchant value per card type, and a service choice. Load_Config reads
' the first row from tallebex.dbConnection.GetCreditCardConfig into the controls, or writes
' defaults when the table is empty. It then calls SetGlobals, which copies control values into the
' public glb fields for other code to read. cmdSave validates port and timeout, stores two values
' in My.Settings, and writes the controls back through UpdateCreditCardConfig. Load_Config runs
' from both the constructor and the Load event, so the controls are filled twice.
Option Strict Off
Option Explicit On

Imports DevComponents.DotNetBar

Public Class frmCreditCardConfig
    ''' <summary>
    ''' The glb fields are set only by SetGlobals, which runs at the end of Load_Config. Saving does
    ''' not refresh them.
    ''' </summary>
    Public glbCProcessor As String
    Public glbCMerchantNum As String
    Public glbUserID As String
    Public glbComm As Integer
    Public glbPath As String
    Public glbIP As String
    Public glbPort As String
    Public glbSSL As Boolean
    Public glbLVD As String
    Public glbTimeout As String
    Public glbMulti As String
    Public glbDProcessor As String
    Public glbDMerchantNum As String
    Public glbEProcessor As String
    Public glbEMerchantNum As String
    Public glbGProcessor As String
    Public glbGMerchantNum As String
    Public glbChProcessor As String
    Public glbChMerchantNum As String
    ''' <summary>
    ''' Shared loop variable for the For Each loops in cmdSave_Click and SetGlobals. After a loop it
    ''' holds the checked radio button, or the last control enumerated if none is checked. Every
    ''' control in fraService must be a RadioButton, or the implicit cast in those loops throws.
    ''' </summary>
    Dim optService As RadioButton
    Public glbService As String
    Public glbSTimeout As String

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        Dim intCheck As Integer
        ' Both fields are checked before anything is written. For example, a timeout of "60.5"
        ' fails here, so neither My.Settings nor the database is changed.
        If Not Integer.TryParse(txtPort.Text.Trim, intCheck) OrElse Not Integer.TryParse(txtTimeout.Text, intCheck) Then
            MessageBox.Show("Port and timeout must be whole numbers.")
            Exit Sub
        End If

        ' These two values go to application user settings rather than the database table.
        My.Settings.PCChargeUser = TxtUserRegistry.Text.Trim
        My.Settings.PCChargePath = txtPathRegistry.Text.Trim
        My.Settings.Save()

        Dim intIP As Integer
        Dim intSSL As Integer
        Dim intMulti As Integer

        ' UpdateCreditCardConfig takes these flags as 1 or 0 integers, not Booleans.
        If optIP.Checked = True Then
            intIP = 1
        Else : intIP = 0
        End If

        If chkSSL.Checked = True Then
            intSSL = 1
        Else : intSSL = 0
        End If

        If chkMulti.Checked = True Then
            intMulti = 1
        Else : intMulti = 0
        End If


        ' Port and timeout were checked as whole numbers above, before anything was saved. optService
        ' is found again here, so its Text is the service that is checked now.
        For Each optService In fraService.Controls
            If optService.Checked = True Then Exit For
        Next
        ' The argument order matches SaveConfigDefault: mode, path, IP, port, SSL, user, five
        ' processor/merchant pairs, LVD, timeout, settlement, Nothing, service.
        tallebex.dbConnection.UpdateCreditCardConfig(intIP, txtPath.Text, txtIP.Text, Convert.ToInt32(txtPort.Text.Trim), intSSL, txtUserID.Text, txtCProc.Text, txtCMerch.Text, txtDProc.Text, txtDMerch.Text, txtEProc.Text, txtEMerch.Text, txtGProc.Text, txtGMerch.Text, txtChProc.Text, txtChMerch.Text, txtLVD.Text, Convert.ToInt32(txtTimeout.Text), txtSettlement.Text, Nothing, optService.Text)

        MessageBox.Show("Configuration Saved")
    End Sub

    Public Sub Load_Config()
        Dim comm As String = ""
        Dim ssl As String = ""
        Dim multi As String = ""
        Dim rsService As String = ""
        TxtUserRegistry.Text = My.Settings.PCChargeUser
        txtPathRegistry.Text = My.Settings.PCChargePath
        Dim dtConfig As DataTable = tallebex.dbConnection.GetCreditCardConfig()
        ' When no row exists, defaults are written to the database but not loaded into the
        ' controls. comm, ssl and multi then match none of the branches below, so those controls
        ' keep their designer state.
        If dtConfig.Rows.Count > 0 Then
            ' Option Strict Off lets the integers 1 and 0 be stored as the strings "1" and "0",
            ' which the comparisons below test.
            If Convert.ToBoolean(dtConfig.Rows(0).Item("optIP")) Then comm = 1 Else comm = 0
            txtPath.Text = dtConfig.Rows(0).Item("Path").ToString
            txtIP.Text = dtConfig.Rows(0).Item("IP").ToString
            txtPort.Text = dtConfig.Rows(0).Item("Port").ToString
            ' ToString is applied first here, so the column value must read as "True" or "False"
            ' text.
            If Convert.ToBoolean(dtConfig.Rows(0).Item("chkSSL").ToString) Then ssl = 1 Else ssl = 0
            txtUserID.Text = dtConfig.Rows(0).Item("UserId").ToString
            txtCProc.Text = dtConfig.Rows(0).Item("CProc").ToString
            txtCMerch.Text = dtConfig.Rows(0).Item("CMerch").ToString
            txtDProc.Text = dtConfig.Rows(0).Item("DProc").ToString
            txtDMerch.Text = dtConfig.Rows(0).Item("DMerch").ToString
            txtEProc.Text = dtConfig.Rows(0).Item("EProc").ToString
            txtEMerch.Text = dtConfig.Rows(0).Item("EMerch").ToString
            txtGProc.Text = dtConfig.Rows(0).Item("GProc").ToString
            txtGMerch.Text = dtConfig.Rows(0).Item("GMerch").ToString
            txtChProc.Text = dtConfig.Rows(0).Item("ChProc").ToString
            txtChMerch.Text = dtConfig.Rows(0).Item("ChMerch").ToString
            txtLVD.Text = dtConfig.Rows(0).Item("LVD").ToString
            txtTimeout.Text = dtConfig.Rows(0).Item("Timeout").ToString
            ' The key must match the column name exactly as spelled in the table.
            txtSettlement.Text = dtConfig.Rows(0).Item("Settelment").ToString
            If Convert.ToBoolean(dtConfig.Rows(0).Item("chkMulti")) Then multi = 1 Else multi = 0
            rsService = dtConfig.Rows(0).Item("optService").ToString
        Else : SaveConfigDefault()
        End If

        If comm = "0" Then
            optFM.Checked = True
        ElseIf comm = "1" Then
            optIP.Checked = True
        End If

        If ssl = "1" Then
            chkSSL.Checked = True
        ElseIf ssl = "0" Then
            chkSSL.Checked = False
        End If

        If multi = "1" Then
            chkMulti.Checked = True
        ElseIf multi = "0" Then
            chkMulti.Checked = False
        End If

        ' Checks the radio button whose caption equals the stored service. If none matches, the
        ' current selection is left unchanged.
        For Each optItem As RadioButton In fraService.Controls
            If optItem.Text = rsService Then
                optItem.Checked = True
                Exit For
            End If
        Next

        ' SetGlobals reads from the controls, so it must run after they are filled.
        SetGlobals()
    End Sub

    Private Sub frmCreditCardConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Config()
    End Sub

    ''' <summary>
    ''' Both mode handlers share this body. It tests which button is checked rather than the sender,
    ''' so either event gives the same result. IP mode enables IP, port and SSL and disables path.
    ''' Path mode does the reverse.
    ''' </summary>
    Private Sub optIP_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optIP.CheckedChanged
        If optIP.Checked Then
            lblPath.Enabled = False
            txtPath.Enabled = False
            lblIP.Enabled = True
            txtIP.Enabled = True
            txtPort.Enabled = True
            lblPort.Enabled = True
            chkSSL.Enabled = True
        ElseIf optFM.Checked Then
            lblPath.Enabled = True
            txtPath.Enabled = True
            lblIP.Enabled = False
            txtIP.Enabled = False
            txtPort.Enabled = False
            lblPort.Enabled = False
            chkSSL.Enabled = False
        End If
    End Sub

    Private Sub optFM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optFM.CheckedChanged
        If optIP.Checked Then
            lblPath.Enabled = False
            txtPath.Enabled = False
            lblIP.Enabled = True
            txtIP.Enabled = True
            txtPort.Enabled = True
            lblPort.Enabled = True
            chkSSL.Enabled = True
        ElseIf optFM.Checked Then
            lblPath.Enabled = True
            txtPath.Enabled = True
            lblIP.Enabled = False
            txtIP.Enabled = False
            txtPort.Enabled = False
            lblPort.Enabled = False
            chkSSL.Enabled = False
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the current control values into the public glb fields.
    ''' </summary>
    Private Sub SetGlobals()
        glbCProcessor = txtCProc.Text
        glbCMerchantNum = txtCMerch.Text

        glbDProcessor = txtDProc.Text
        glbDMerchantNum = txtDMerch.Text

        glbEProcessor = txtEProc.Text
        glbEMerchantNum = txtEMerch.Text

        glbGProcessor = txtGProc.Text
        glbGMerchantNum = txtGMerch.Text

        glbChProcessor = txtChProc.Text
        glbChMerchantNum = txtChMerch.Text

        glbUserID = txtUserID.Text
        ' If neither mode button is checked, glbComm keeps its previous value.
        If optIP.Checked = True Then
            glbComm = 1
        ElseIf optFM.Checked = True Then
            glbComm = 0
        End If

        If chkSSL.Checked = True Then
            glbSSL = True
        ElseIf chkSSL.Checked = False Then
            glbSSL = False
        End If


        If chkMulti.Checked = True Then
            glbMulti = "1"
        ElseIf chkMulti.Checked = False Then
            glbMulti = "0"
        End If

        glbIP = txtIP.Text
        glbPort = txtPort.Text
        glbPath = txtPath.Text
        glbLVD = txtLVD.Text
        glbTimeout = txtTimeout.Text
        glbSTimeout = txtSettlement.Text

        ' glbService is assigned only when a checked button is found. Otherwise it keeps its
        ' earlier value.
        For Each optService In fraService.Controls
            If optService.Checked = True Then
                glbService = optService.Text
                Exit For
            End If
        Next
    End Sub

    Public Sub SaveConfigDefault()
        ' Default row: path mode (0), SSL off (0), port 31419 and timeout 60. It uses the same
        ' argument order as the save call.
        tallebex.dbConnection.UpdateCreditCardConfig(0, "C:\Program Files\Active-Charge\", "127.0.0.1", 31419, 0, "User1", "VISA", "999999999911", "VISA", "999999999911", "VISA", "999999999911", "VTEC", "6333", "SPS", "111111111111", "50", 60, "240", Nothing, "MICR")
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Filling the controls here makes the values available before the form is shown. The Load
        ' event then repeats the load.
        Load_Config()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
