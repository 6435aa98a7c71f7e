<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreditCardConfig
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraOther = New System.Windows.Forms.GroupBox()
        Me.txtSettlement = New System.Windows.Forms.TextBox()
        Me.chkMulti = New System.Windows.Forms.CheckBox()
        Me.txtTimeout = New System.Windows.Forms.TextBox()
        Me.txtLVD = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.fraMerchant = New System.Windows.Forms.GroupBox()
        Me.fraService = New System.Windows.Forms.GroupBox()
        Me.optSPS = New System.Windows.Forms.RadioButton()
        Me.optCOD = New System.Windows.Forms.RadioButton()
        Me.optDID = New System.Windows.Forms.RadioButton()
        Me.optDL = New System.Windows.Forms.RadioButton()
        Me.optMICR = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtChMerch = New System.Windows.Forms.TextBox()
        Me.txtChProc = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtGMerch = New System.Windows.Forms.TextBox()
        Me.txtGProc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEMerch = New System.Windows.Forms.TextBox()
        Me.txtEProc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDProc = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCMerch = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.txtCProc = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDMerch = New System.Windows.Forms.TextBox()
        Me.fraComm = New System.Windows.Forms.GroupBox()
        Me.TxtUserRegistry = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPathRegistry = New System.Windows.Forms.TextBox()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.chkSSL = New System.Windows.Forms.CheckBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.optFM = New System.Windows.Forms.RadioButton()
        Me.optIP = New System.Windows.Forms.RadioButton()
        Me.fraOther.SuspendLayout()
        Me.fraMerchant.SuspendLayout()
        Me.fraService.SuspendLayout()
        Me.fraComm.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraOther
        '
        Me.fraOther.Controls.Add(Me.txtSettlement)
        Me.fraOther.Controls.Add(Me.chkMulti)
        Me.fraOther.Controls.Add(Me.txtTimeout)
        Me.fraOther.Controls.Add(Me.txtLVD)
        Me.fraOther.Controls.Add(Me.Label6)
        Me.fraOther.Controls.Add(Me.Label5)
        Me.fraOther.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOther.Location = New System.Drawing.Point(23, 490)
        Me.fraOther.Name = "fraOther"
        Me.fraOther.Size = New System.Drawing.Size(512, 72)
        Me.fraOther.TabIndex = 11
        Me.fraOther.TabStop = False
        Me.fraOther.Text = "Other Settings"
        '
        'txtSettlement
        '
        Me.txtSettlement.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSettlement.Location = New System.Drawing.Point(232, 44)
        Me.txtSettlement.Name = "txtSettlement"
        Me.txtSettlement.Size = New System.Drawing.Size(40, 21)
        Me.txtSettlement.TabIndex = 5
        Me.txtSettlement.Text = "240"
        '
        'chkMulti
        '
        Me.chkMulti.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMulti.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkMulti.Location = New System.Drawing.Point(352, 24)
        Me.chkMulti.Name = "chkMulti"
        Me.chkMulti.Size = New System.Drawing.Size(144, 16)
        Me.chkMulti.TabIndex = 4
        Me.chkMulti.Text = "Leave modem line open"
        '
        'txtTimeout
        '
        Me.txtTimeout.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimeout.Location = New System.Drawing.Point(192, 44)
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.Size = New System.Drawing.Size(40, 21)
        Me.txtTimeout.TabIndex = 3
        Me.txtTimeout.Text = "60"
        '
        'txtLVD
        '
        Me.txtLVD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLVD.Location = New System.Drawing.Point(192, 20)
        Me.txtLVD.MaxLength = 2
        Me.txtLVD.Name = "txtLVD"
        Me.txtLVD.Size = New System.Drawing.Size(40, 21)
        Me.txtLVD.TabIndex = 2
        Me.txtLVD.Text = "50"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 16)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Timeout(Auth,Settlement)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Last Valid Date"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(55, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(448, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "System Configuration"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.White
        Me.cmdClose.Location = New System.Drawing.Point(439, 568)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(96, 23)
        Me.cmdClose.TabIndex = 12
        Me.cmdClose.Text = "&Cancel"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.cmdSave.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.ForeColor = System.Drawing.Color.White
        Me.cmdSave.Location = New System.Drawing.Point(23, 568)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(96, 23)
        Me.cmdSave.TabIndex = 10
        Me.cmdSave.Text = "Save/Close"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'fraMerchant
        '
        Me.fraMerchant.Controls.Add(Me.fraService)
        Me.fraMerchant.Controls.Add(Me.Label12)
        Me.fraMerchant.Controls.Add(Me.txtChMerch)
        Me.fraMerchant.Controls.Add(Me.txtChProc)
        Me.fraMerchant.Controls.Add(Me.Label11)
        Me.fraMerchant.Controls.Add(Me.txtGMerch)
        Me.fraMerchant.Controls.Add(Me.txtGProc)
        Me.fraMerchant.Controls.Add(Me.Label10)
        Me.fraMerchant.Controls.Add(Me.txtEMerch)
        Me.fraMerchant.Controls.Add(Me.txtEProc)
        Me.fraMerchant.Controls.Add(Me.Label9)
        Me.fraMerchant.Controls.Add(Me.txtDProc)
        Me.fraMerchant.Controls.Add(Me.Label8)
        Me.fraMerchant.Controls.Add(Me.Label7)
        Me.fraMerchant.Controls.Add(Me.txtCMerch)
        Me.fraMerchant.Controls.Add(Me.label3)
        Me.fraMerchant.Controls.Add(Me.txtCProc)
        Me.fraMerchant.Controls.Add(Me.Label2)
        Me.fraMerchant.Controls.Add(Me.txtUserID)
        Me.fraMerchant.Controls.Add(Me.Label1)
        Me.fraMerchant.Controls.Add(Me.txtDMerch)
        Me.fraMerchant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraMerchant.Location = New System.Drawing.Point(23, 258)
        Me.fraMerchant.Name = "fraMerchant"
        Me.fraMerchant.Size = New System.Drawing.Size(512, 226)
        Me.fraMerchant.TabIndex = 8
        Me.fraMerchant.TabStop = False
        Me.fraMerchant.Text = "Merchant Setup "
        '
        'fraService
        '
        Me.fraService.Controls.Add(Me.optSPS)
        Me.fraService.Controls.Add(Me.optCOD)
        Me.fraService.Controls.Add(Me.optDID)
        Me.fraService.Controls.Add(Me.optDL)
        Me.fraService.Controls.Add(Me.optMICR)
        Me.fraService.Location = New System.Drawing.Point(192, 184)
        Me.fraService.Name = "fraService"
        Me.fraService.Size = New System.Drawing.Size(312, 32)
        Me.fraService.TabIndex = 19
        Me.fraService.TabStop = False
        '
        'optSPS
        '
        Me.optSPS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSPS.Location = New System.Drawing.Point(256, 12)
        Me.optSPS.Name = "optSPS"
        Me.optSPS.Size = New System.Drawing.Size(48, 16)
        Me.optSPS.TabIndex = 4
        Me.optSPS.Text = "SPS"
        '
        'optCOD
        '
        Me.optCOD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCOD.Location = New System.Drawing.Point(192, 12)
        Me.optCOD.Name = "optCOD"
        Me.optCOD.Size = New System.Drawing.Size(56, 16)
        Me.optCOD.TabIndex = 3
        Me.optCOD.Text = "COD"
        '
        'optDID
        '
        Me.optDID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDID.Location = New System.Drawing.Point(136, 12)
        Me.optDID.Name = "optDID"
        Me.optDID.Size = New System.Drawing.Size(56, 16)
        Me.optDID.TabIndex = 2
        Me.optDID.Text = "DID"
        '
        'optDL
        '
        Me.optDL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDL.Location = New System.Drawing.Point(80, 12)
        Me.optDL.Name = "optDL"
        Me.optDL.Size = New System.Drawing.Size(56, 16)
        Me.optDL.TabIndex = 1
        Me.optDL.Text = "DL"
        '
        'optMICR
        '
        Me.optMICR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMICR.Location = New System.Drawing.Point(16, 12)
        Me.optMICR.Name = "optMICR"
        Me.optMICR.Size = New System.Drawing.Size(56, 16)
        Me.optMICR.TabIndex = 0
        Me.optMICR.Text = "MICR"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(56, 195)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Check Service"
        '
        'txtChMerch
        '
        Me.txtChMerch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChMerch.Location = New System.Drawing.Point(320, 160)
        Me.txtChMerch.Name = "txtChMerch"
        Me.txtChMerch.Size = New System.Drawing.Size(184, 21)
        Me.txtChMerch.TabIndex = 17
        '
        'txtChProc
        '
        Me.txtChProc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChProc.Location = New System.Drawing.Point(192, 160)
        Me.txtChProc.Name = "txtChProc"
        Me.txtChProc.Size = New System.Drawing.Size(48, 21)
        Me.txtChProc.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Check Account"
        '
        'txtGMerch
        '
        Me.txtGMerch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGMerch.Location = New System.Drawing.Point(320, 136)
        Me.txtGMerch.Name = "txtGMerch"
        Me.txtGMerch.Size = New System.Drawing.Size(184, 21)
        Me.txtGMerch.TabIndex = 14
        '
        'txtGProc
        '
        Me.txtGProc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGProc.Location = New System.Drawing.Point(192, 136)
        Me.txtGProc.Name = "txtGProc"
        Me.txtGProc.Size = New System.Drawing.Size(48, 21)
        Me.txtGProc.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 140)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Gift Card Account"
        '
        'txtEMerch
        '
        Me.txtEMerch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMerch.Location = New System.Drawing.Point(320, 112)
        Me.txtEMerch.Name = "txtEMerch"
        Me.txtEMerch.Size = New System.Drawing.Size(184, 21)
        Me.txtEMerch.TabIndex = 11
        '
        'txtEProc
        '
        Me.txtEProc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEProc.Location = New System.Drawing.Point(192, 112)
        Me.txtEProc.Name = "txtEProc"
        Me.txtEProc.Size = New System.Drawing.Size(48, 21)
        Me.txtEProc.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "EBT Account"
        '
        'txtDProc
        '
        Me.txtDProc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDProc.Location = New System.Drawing.Point(192, 88)
        Me.txtDProc.Name = "txtDProc"
        Me.txtDProc.Size = New System.Drawing.Size(48, 21)
        Me.txtDProc.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Debit Card Account"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Credit Card Account"
        '
        'txtCMerch
        '
        Me.txtCMerch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCMerch.Location = New System.Drawing.Point(320, 64)
        Me.txtCMerch.Name = "txtCMerch"
        Me.txtCMerch.Size = New System.Drawing.Size(184, 21)
        Me.txtCMerch.TabIndex = 5
        Me.txtCMerch.Text = "999999999911"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(320, 48)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(120, 16)
        Me.label3.TabIndex = 4
        Me.label3.Text = "Merchant Number"
        '
        'txtCProc
        '
        Me.txtCProc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCProc.Location = New System.Drawing.Point(192, 64)
        Me.txtCProc.Name = "txtCProc"
        Me.txtCProc.Size = New System.Drawing.Size(48, 21)
        Me.txtCProc.TabIndex = 3
        Me.txtCProc.Text = "VISA"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(192, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Processor ID"
        '
        'txtUserID
        '
        Me.txtUserID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.Location = New System.Drawing.Point(192, 20)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(100, 21)
        Me.txtUserID.TabIndex = 1
        Me.txtUserID.Text = "User1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Name"
        '
        'txtDMerch
        '
        Me.txtDMerch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDMerch.Location = New System.Drawing.Point(320, 88)
        Me.txtDMerch.Name = "txtDMerch"
        Me.txtDMerch.Size = New System.Drawing.Size(184, 21)
        Me.txtDMerch.TabIndex = 8
        '
        'fraComm
        '
        Me.fraComm.Controls.Add(Me.TxtUserRegistry)
        Me.fraComm.Controls.Add(Me.Label13)
        Me.fraComm.Controls.Add(Me.txtPathRegistry)
        Me.fraComm.Controls.Add(Me.txtPath)
        Me.fraComm.Controls.Add(Me.lblPath)
        Me.fraComm.Controls.Add(Me.chkSSL)
        Me.fraComm.Controls.Add(Me.txtPort)
        Me.fraComm.Controls.Add(Me.txtIP)
        Me.fraComm.Controls.Add(Me.lblPort)
        Me.fraComm.Controls.Add(Me.lblIP)
        Me.fraComm.Controls.Add(Me.optFM)
        Me.fraComm.Controls.Add(Me.optIP)
        Me.fraComm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraComm.Location = New System.Drawing.Point(23, 39)
        Me.fraComm.Name = "fraComm"
        Me.fraComm.Size = New System.Drawing.Size(512, 213)
        Me.fraComm.TabIndex = 7
        Me.fraComm.TabStop = False
        Me.fraComm.Text = "Communications"
        '
        'TxtUserRegistry
        '
        Me.TxtUserRegistry.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUserRegistry.Location = New System.Drawing.Point(102, 179)
        Me.TxtUserRegistry.Name = "TxtUserRegistry"
        Me.TxtUserRegistry.Size = New System.Drawing.Size(100, 21)
        Me.TxtUserRegistry.TabIndex = 11
        Me.TxtUserRegistry.Text = "User1"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 179)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "User Name"
        '
        'txtPathRegistry
        '
        Me.txtPathRegistry.BackColor = System.Drawing.Color.White
        Me.txtPathRegistry.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPathRegistry.Location = New System.Drawing.Point(208, 179)
        Me.txtPathRegistry.Name = "txtPathRegistry"
        Me.txtPathRegistry.Size = New System.Drawing.Size(208, 21)
        Me.txtPathRegistry.TabIndex = 9
        Me.txtPathRegistry.Text = "C:\Program Files\Active-Charge\"
        '
        'txtPath
        '
        Me.txtPath.BackColor = System.Drawing.Color.White
        Me.txtPath.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPath.Location = New System.Drawing.Point(192, 132)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(208, 21)
        Me.txtPath.TabIndex = 8
        Me.txtPath.Text = "C:\Program Files\Active-Charge\"
        '
        'lblPath
        '
        Me.lblPath.BackColor = System.Drawing.Color.White
        Me.lblPath.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath.Location = New System.Drawing.Point(72, 136)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.Size = New System.Drawing.Size(104, 16)
        Me.lblPath.TabIndex = 7
        Me.lblPath.Text = "Path to PCCharge"
        '
        'chkSSL
        '
        Me.chkSSL.BackColor = System.Drawing.Color.White
        Me.chkSSL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSSL.Location = New System.Drawing.Point(352, 53)
        Me.chkSSL.Name = "chkSSL"
        Me.chkSSL.Size = New System.Drawing.Size(144, 16)
        Me.chkSSL.TabIndex = 6
        Me.chkSSL.Text = "Enable SSL"
        Me.chkSSL.UseVisualStyleBackColor = False
        '
        'txtPort
        '
        Me.txtPort.BackColor = System.Drawing.Color.White
        Me.txtPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPort.Location = New System.Drawing.Point(192, 76)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(80, 21)
        Me.txtPort.TabIndex = 5
        Me.txtPort.Text = "31419"
        '
        'txtIP
        '
        Me.txtIP.BackColor = System.Drawing.Color.White
        Me.txtIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIP.Location = New System.Drawing.Point(192, 52)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(136, 21)
        Me.txtIP.TabIndex = 4
        Me.txtIP.Text = "127.0.0.1"
        '
        'lblPort
        '
        Me.lblPort.BackColor = System.Drawing.Color.White
        Me.lblPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort.Location = New System.Drawing.Point(72, 80)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(96, 16)
        Me.lblPort.TabIndex = 3
        Me.lblPort.Text = "Port"
        '
        'lblIP
        '
        Me.lblIP.BackColor = System.Drawing.Color.White
        Me.lblIP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.Location = New System.Drawing.Point(72, 56)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(96, 16)
        Me.lblIP.TabIndex = 2
        Me.lblIP.Text = "IP Address"
        '
        'optFM
        '
        Me.optFM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optFM.Location = New System.Drawing.Point(24, 112)
        Me.optFM.Name = "optFM"
        Me.optFM.Size = New System.Drawing.Size(144, 16)
        Me.optFM.TabIndex = 1
        Me.optFM.Text = "File Transfer"
        '
        'optIP
        '
        Me.optIP.Checked = True
        Me.optIP.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIP.Location = New System.Drawing.Point(24, 32)
        Me.optIP.Name = "optIP"
        Me.optIP.Size = New System.Drawing.Size(144, 16)
        Me.optIP.TabIndex = 0
        Me.optIP.TabStop = True
        Me.optIP.Text = "IP"
        '
        'frmCreditCardConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 599)
        Me.Controls.Add(Me.fraOther)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.fraMerchant)
        Me.Controls.Add(Me.fraComm)
        Me.Name = "frmCreditCardConfig"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.fraOther.ResumeLayout(False)
        Me.fraOther.PerformLayout()
        Me.fraMerchant.ResumeLayout(False)
        Me.fraMerchant.PerformLayout()
        Me.fraService.ResumeLayout(False)
        Me.fraComm.ResumeLayout(False)
        Me.fraComm.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraOther As System.Windows.Forms.GroupBox
    Friend WithEvents txtSettlement As System.Windows.Forms.TextBox
    Friend WithEvents chkMulti As System.Windows.Forms.CheckBox
    Friend WithEvents txtTimeout As System.Windows.Forms.TextBox
    Friend WithEvents txtLVD As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents fraMerchant As System.Windows.Forms.GroupBox
    Friend WithEvents fraService As System.Windows.Forms.GroupBox
    Friend WithEvents optSPS As System.Windows.Forms.RadioButton
    Friend WithEvents optCOD As System.Windows.Forms.RadioButton
    Friend WithEvents optDID As System.Windows.Forms.RadioButton
    Friend WithEvents optDL As System.Windows.Forms.RadioButton
    Friend WithEvents optMICR As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtChMerch As System.Windows.Forms.TextBox
    Friend WithEvents txtChProc As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtGMerch As System.Windows.Forms.TextBox
    Friend WithEvents txtGProc As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtEMerch As System.Windows.Forms.TextBox
    Friend WithEvents txtEProc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDProc As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCMerch As System.Windows.Forms.TextBox
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents txtCProc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDMerch As System.Windows.Forms.TextBox
    Friend WithEvents fraComm As System.Windows.Forms.GroupBox
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents chkSSL As System.Windows.Forms.CheckBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents optFM As System.Windows.Forms.RadioButton
    Friend WithEvents optIP As System.Windows.Forms.RadioButton
    Friend WithEvents TxtUserRegistry As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPathRegistry As System.Windows.Forms.TextBox
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
End Class
