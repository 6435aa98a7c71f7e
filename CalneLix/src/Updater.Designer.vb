Partial Class Updater
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Updater))
        Me.Timer_FirstTime = New System.Windows.Forms.Timer(Me.components)
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab
        Me.TabFirst = New C1.Win.C1Command.C1DockingTabPage
        Me.UcLogoCenter = New MetroButtonsMoe.ucLogo
        Me.txtError = New System.Windows.Forms.TextBox
        Me.TabTerminal = New C1.Win.C1Command.C1DockingTabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblAllowUpgrades = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblMachineName = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblCustomername = New System.Windows.Forms.Label
        Me.TabUpdates = New C1.Win.C1Command.C1DockingTabPage
        Me.ProgressDevcomp = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgSQL = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgressReferences = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgReports = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgC1 = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgDevexpress = New DevExpress.XtraEditors.ProgressBarControl
        Me.ProgTALLEBEX = New DevExpress.XtraEditors.ProgressBarControl
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblDevexpress = New System.Windows.Forms.Label
        Me.lblC1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblSQL = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblTALLEBEX = New System.Windows.Forms.Label
        Me.lblReports = New System.Windows.Forms.Label
        Me.lblReferences = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabAttach = New C1.Win.C1Command.C1DockingTabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ProgressBarDatabase = New System.Windows.Forms.ProgressBar
        Me.TabUpdater = New C1.Win.C1Command.C1DockingTabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.ProgUpdater = New System.Windows.Forms.ProgressBar
        Me.tabMainTrial = New C1.Win.C1Command.C1DockingTabPage
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab
        Me.tabEdition = New C1.Win.C1Command.C1DockingTabPage
        Me.cmdStandard = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnterprise = New DevExpress.XtraEditors.SimpleButton
        Me.cmdProfessional = New DevExpress.XtraEditors.SimpleButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.tabRegisterSettings = New C1.Win.C1Command.C1DockingTabPage
        Me.cmdStartTrial = New DevExpress.XtraEditors.SimpleButton
        Me.cmdEnterSerial = New DevExpress.XtraEditors.SimpleButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.tabTrial = New C1.Win.C1Command.C1DockingTabPage
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.cmdWebService = New MetroFramework.Controls.MetroButton
        Me.txtSerial = New System.Windows.Forms.TextBox
        Me.cmdContinueTrial = New MetroFramework.Controls.MetroButton
        Me.lblPhone = New System.Windows.Forms.Label
        Me.cmdPhoneActivation = New MetroFramework.Controls.MetroButton
        Me.cmdRegister = New MetroFramework.Controls.MetroButton
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.ProgTrial = New DevExpress.XtraEditors.ProgressBarControl
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtMachineCode = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.tabWebService = New C1.Win.C1Command.C1DockingTabPage
        Me.cmdCanceWeb = New MetroFramework.Controls.MetroButton
        Me.cmdGetSerial = New MetroFramework.Controls.MetroButton
        Me.Label45 = New System.Windows.Forms.Label
        Me.cmboEdition = New MetroFramework.Controls.MetroComboBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtUserPassword3 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.tabRegister = New C1.Win.C1Command.C1DockingTabPage
        Me.cmdCancelRegistration = New MetroFramework.Controls.MetroButton
        Me.cmdRegisterUpdates = New MetroFramework.Controls.MetroButton
        Me.txtUserPassword = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.checkUpdates = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtComputerDescription = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.tabDownloads = New C1.Win.C1Command.C1DockingTabPage
        Me.C1DockingTab3 = New C1.Win.C1Command.C1DockingTab
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cmdCancelDownloads = New MetroFramework.Controls.MetroButton
        Me.cmdDownloads = New MetroFramework.Controls.MetroButton
        Me.txtUserPassword2 = New System.Windows.Forms.TextBox
        Me.chkQualaTiaPOS = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.chksql = New System.Windows.Forms.CheckBox
        Me.chkDevexpress = New System.Windows.Forms.CheckBox
        Me.chkref = New System.Windows.Forms.CheckBox
        Me.chkC1 = New System.Windows.Forms.CheckBox
        Me.chkreports = New System.Windows.Forms.CheckBox
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.Button1 = New System.Windows.Forms.Button
        Me.C1DockingTabPage3 = New C1.Win.C1Command.C1DockingTabPage
        Me.HyperLinkEdit6 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.HyperLinkEdit5 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.HyperLinkEdit4 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.HyperLinkEdit3 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.HyperLinkEdit2 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit
        Me.Timer_StartChecks = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAttachDBandSQL = New System.Windows.Forms.Timer(Me.components)
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblReference = New System.Windows.Forms.Label
        Me.lblMAC = New System.Windows.Forms.Label
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.UcLogoTop = New MetroButtonsMoe.ucLogo
        Me.PanelBasic = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblEdition = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelContinue = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabRegisterSoftware = New C1.Win.C1Command.C1DockingTabPage
        Me.cmdRegisterSoftware = New DevExpress.XtraEditors.SimpleButton
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.TabFirst.SuspendLayout()
        Me.TabTerminal.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabUpdates.SuspendLayout()
        CType(Me.ProgressDevcomp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgSQL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressReferences.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgReports.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgDevexpress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgTALLEBEX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAttach.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabUpdater.SuspendLayout()
        Me.tabMainTrial.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.tabEdition.SuspendLayout()
        Me.tabRegisterSettings.SuspendLayout()
        Me.tabTrial.SuspendLayout()
        CType(Me.ProgTrial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWebService.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.tabRegister.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabDownloads.SuspendLayout()
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab3.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.C1DockingTabPage3.SuspendLayout()
        CType(Me.HyperLinkEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBasic.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelContinue.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabRegisterSoftware.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_FirstTime
        '
        Me.Timer_FirstTime.Interval = 4000
        Me.Timer_FirstTime.Tag = "First Time Inall Timer"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.C1DockingTab1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.C1DockingTab1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab1.Controls.Add(Me.TabFirst)
        Me.C1DockingTab1.Controls.Add(Me.TabTerminal)
        Me.C1DockingTab1.Controls.Add(Me.TabUpdates)
        Me.C1DockingTab1.Controls.Add(Me.TabAttach)
        Me.C1DockingTab1.Controls.Add(Me.TabUpdater)
        Me.C1DockingTab1.Controls.Add(Me.tabMainTrial)
        Me.C1DockingTab1.Controls.Add(Me.tabRegister)
        Me.C1DockingTab1.Controls.Add(Me.tabDownloads)
        Me.C1DockingTab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.771258!)
        Me.C1DockingTab1.Location = New System.Drawing.Point(160, 232)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 7
        Me.C1DockingTab1.Size = New System.Drawing.Size(893, 398)
        Me.C1DockingTab1.SplitterWidth = 1
        Me.C1DockingTab1.TabAreaSpacing = 0
        Me.C1DockingTab1.TabIndex = 0
        Me.C1DockingTab1.TabsSpacing = 5
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.VisualStudio
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Blue
        '
        'TabFirst
        '
        Me.TabFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabFirst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabFirst.Controls.Add(Me.UcLogoCenter)
        Me.TabFirst.Controls.Add(Me.txtError)
        Me.TabFirst.Location = New System.Drawing.Point(0, 21)
        Me.TabFirst.Name = "TabFirst"
        Me.TabFirst.Padding = New System.Windows.Forms.Padding(0, 100, 0, 0)
        Me.TabFirst.Size = New System.Drawing.Size(893, 377)
        Me.TabFirst.TabIndex = 5
        Me.TabFirst.Text = "FirstScreen"
        '
        'UcLogoCenter
        '
        Me.UcLogoCenter.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.UcLogoCenter.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcLogoCenter.Location = New System.Drawing.Point(0, 100)
        Me.UcLogoCenter.Name = "UcLogoCenter"
        Me.UcLogoCenter.Size = New System.Drawing.Size(893, 132)
        Me.UcLogoCenter.TabIndex = 0
        '
        'txtError
        '
        Me.txtError.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.txtError.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtError.Location = New System.Drawing.Point(3, 55)
        Me.txtError.Multiline = True
        Me.txtError.Name = "txtError"
        Me.txtError.Size = New System.Drawing.Size(873, 78)
        Me.txtError.TabIndex = 42
        '
        'TabTerminal
        '
        Me.TabTerminal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabTerminal.Controls.Add(Me.Panel7)
        Me.TabTerminal.Controls.Add(Me.Label24)
        Me.TabTerminal.Controls.Add(Me.lblAllowUpgrades)
        Me.TabTerminal.Controls.Add(Me.Label21)
        Me.TabTerminal.Controls.Add(Me.lblMachineName)
        Me.TabTerminal.Controls.Add(Me.Label20)
        Me.TabTerminal.Controls.Add(Me.lblCustomername)
        Me.TabTerminal.Location = New System.Drawing.Point(0, 21)
        Me.TabTerminal.Name = "TabTerminal"
        Me.TabTerminal.Size = New System.Drawing.Size(893, 377)
        Me.TabTerminal.TabIndex = 1
        Me.TabTerminal.Text = "Terminal Info"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label46)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(893, 61)
        Me.Panel7.TabIndex = 31
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(300, 4)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(291, 47)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Terminal Updates"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(319, 155)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(114, 25)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "Licensed To:"
        '
        'lblAllowUpgrades
        '
        Me.lblAllowUpgrades.AutoSize = True
        Me.lblAllowUpgrades.BackColor = System.Drawing.Color.Transparent
        Me.lblAllowUpgrades.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblAllowUpgrades.ForeColor = System.Drawing.Color.White
        Me.lblAllowUpgrades.Location = New System.Drawing.Point(438, 193)
        Me.lblAllowUpgrades.Name = "lblAllowUpgrades"
        Me.lblAllowUpgrades.Size = New System.Drawing.Size(172, 25)
        Me.lblAllowUpgrades.TabIndex = 20
        Me.lblAllowUpgrades.Text = "Upgrades Allowed:"
        Me.lblAllowUpgrades.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(240, 117)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(193, 25)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Terminal Description:"
        '
        'lblMachineName
        '
        Me.lblMachineName.AutoSize = True
        Me.lblMachineName.BackColor = System.Drawing.Color.Transparent
        Me.lblMachineName.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblMachineName.ForeColor = System.Drawing.Color.White
        Me.lblMachineName.Location = New System.Drawing.Point(439, 117)
        Me.lblMachineName.Name = "lblMachineName"
        Me.lblMachineName.Size = New System.Drawing.Size(193, 25)
        Me.lblMachineName.TabIndex = 18
        Me.lblMachineName.Text = "Terminal Description:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(272, 193)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(161, 25)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Updates Allowed:"
        Me.Label20.Visible = False
        '
        'lblCustomername
        '
        Me.lblCustomername.AutoSize = True
        Me.lblCustomername.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomername.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblCustomername.ForeColor = System.Drawing.Color.White
        Me.lblCustomername.Location = New System.Drawing.Point(439, 155)
        Me.lblCustomername.Name = "lblCustomername"
        Me.lblCustomername.Size = New System.Drawing.Size(114, 25)
        Me.lblCustomername.TabIndex = 19
        Me.lblCustomername.Text = "Licensed To:"
        '
        'TabUpdates
        '
        Me.TabUpdates.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabUpdates.Controls.Add(Me.ProgressDevcomp)
        Me.TabUpdates.Controls.Add(Me.ProgSQL)
        Me.TabUpdates.Controls.Add(Me.ProgressReferences)
        Me.TabUpdates.Controls.Add(Me.ProgReports)
        Me.TabUpdates.Controls.Add(Me.ProgC1)
        Me.TabUpdates.Controls.Add(Me.ProgDevexpress)
        Me.TabUpdates.Controls.Add(Me.ProgTALLEBEX)
        Me.TabUpdates.Controls.Add(Me.Label13)
        Me.TabUpdates.Controls.Add(Me.Label14)
        Me.TabUpdates.Controls.Add(Me.Label1)
        Me.TabUpdates.Controls.Add(Me.Label8)
        Me.TabUpdates.Controls.Add(Me.lblDevexpress)
        Me.TabUpdates.Controls.Add(Me.lblC1)
        Me.TabUpdates.Controls.Add(Me.Label7)
        Me.TabUpdates.Controls.Add(Me.lblSQL)
        Me.TabUpdates.Controls.Add(Me.lbl11)
        Me.TabUpdates.Controls.Add(Me.Label10)
        Me.TabUpdates.Controls.Add(Me.lblTALLEBEX)
        Me.TabUpdates.Controls.Add(Me.lblReports)
        Me.TabUpdates.Controls.Add(Me.lblReferences)
        Me.TabUpdates.Controls.Add(Me.Label4)
        Me.TabUpdates.Controls.Add(Me.Label2)
        Me.TabUpdates.Controls.Add(Me.Label3)
        Me.TabUpdates.Controls.Add(Me.Label12)
        Me.TabUpdates.Location = New System.Drawing.Point(0, 21)
        Me.TabUpdates.Name = "TabUpdates"
        Me.TabUpdates.Size = New System.Drawing.Size(893, 377)
        Me.TabUpdates.TabIndex = 2
        Me.TabUpdates.Text = "Updates"
        '
        'ProgressDevcomp
        '
        Me.ProgressDevcomp.Location = New System.Drawing.Point(337, 302)
        Me.ProgressDevcomp.Name = "ProgressDevcomp"
        Me.ProgressDevcomp.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgressDevcomp.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgressDevcomp.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgressDevcomp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressDevcomp.Properties.ShowTitle = True
        Me.ProgressDevcomp.ShowProgressInTaskBar = True
        Me.ProgressDevcomp.Size = New System.Drawing.Size(514, 30)
        Me.ProgressDevcomp.TabIndex = 47
        '
        'ProgSQL
        '
        Me.ProgSQL.Location = New System.Drawing.Point(337, 266)
        Me.ProgSQL.Name = "ProgSQL"
        Me.ProgSQL.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgSQL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgSQL.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgSQL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgSQL.Properties.ShowTitle = True
        Me.ProgSQL.ShowProgressInTaskBar = True
        Me.ProgSQL.Size = New System.Drawing.Size(514, 30)
        Me.ProgSQL.TabIndex = 46
        '
        'ProgressReferences
        '
        Me.ProgressReferences.Location = New System.Drawing.Point(337, 230)
        Me.ProgressReferences.Name = "ProgressReferences"
        Me.ProgressReferences.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgressReferences.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgressReferences.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgressReferences.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressReferences.Properties.ShowTitle = True
        Me.ProgressReferences.ShowProgressInTaskBar = True
        Me.ProgressReferences.Size = New System.Drawing.Size(514, 30)
        Me.ProgressReferences.TabIndex = 45
        '
        'ProgReports
        '
        Me.ProgReports.Location = New System.Drawing.Point(337, 194)
        Me.ProgReports.Name = "ProgReports"
        Me.ProgReports.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgReports.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgReports.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgReports.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgReports.Properties.ShowTitle = True
        Me.ProgReports.ShowProgressInTaskBar = True
        Me.ProgReports.Size = New System.Drawing.Size(514, 30)
        Me.ProgReports.TabIndex = 44
        '
        'ProgC1
        '
        Me.ProgC1.Location = New System.Drawing.Point(337, 158)
        Me.ProgC1.Name = "ProgC1"
        Me.ProgC1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgC1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgC1.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgC1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgC1.Properties.ShowTitle = True
        Me.ProgC1.ShowProgressInTaskBar = True
        Me.ProgC1.Size = New System.Drawing.Size(514, 30)
        Me.ProgC1.TabIndex = 43
        '
        'ProgDevexpress
        '
        Me.ProgDevexpress.Location = New System.Drawing.Point(337, 122)
        Me.ProgDevexpress.Name = "ProgDevexpress"
        Me.ProgDevexpress.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgDevexpress.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgDevexpress.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgDevexpress.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgDevexpress.Properties.ShowTitle = True
        Me.ProgDevexpress.ShowProgressInTaskBar = True
        Me.ProgDevexpress.Size = New System.Drawing.Size(514, 30)
        Me.ProgDevexpress.TabIndex = 42
        '
        'ProgTALLEBEX
        '
        Me.ProgTALLEBEX.Location = New System.Drawing.Point(337, 86)
        Me.ProgTALLEBEX.Name = "ProgTALLEBEX"
        Me.ProgTALLEBEX.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgTALLEBEX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgTALLEBEX.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgTALLEBEX.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgTALLEBEX.Properties.ShowTitle = True
        Me.ProgTALLEBEX.ShowProgressInTaskBar = True
        Me.ProgTALLEBEX.Size = New System.Drawing.Size(514, 30)
        Me.ProgTALLEBEX.TabIndex = 41
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(211, 314)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 17)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "No"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(3, 315)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 17)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "DevComponent"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "QualaTiaPOS"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 17)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "ComponentOne"
        '
        'lblDevexpress
        '
        Me.lblDevexpress.AutoSize = True
        Me.lblDevexpress.BackColor = System.Drawing.Color.Transparent
        Me.lblDevexpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lblDevexpress.ForeColor = System.Drawing.Color.White
        Me.lblDevexpress.Location = New System.Drawing.Point(211, 135)
        Me.lblDevexpress.Name = "lblDevexpress"
        Me.lblDevexpress.Size = New System.Drawing.Size(28, 17)
        Me.lblDevexpress.TabIndex = 8
        Me.lblDevexpress.Text = "No"
        Me.lblDevexpress.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblC1
        '
        Me.lblC1.AutoSize = True
        Me.lblC1.BackColor = System.Drawing.Color.Transparent
        Me.lblC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lblC1.ForeColor = System.Drawing.Color.White
        Me.lblC1.Location = New System.Drawing.Point(211, 171)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(28, 17)
        Me.lblC1.TabIndex = 11
        Me.lblC1.Text = "No"
        Me.lblC1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(3, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 17)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "DevExpress"
        '
        'lblSQL
        '
        Me.lblSQL.AutoSize = True
        Me.lblSQL.BackColor = System.Drawing.Color.Transparent
        Me.lblSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lblSQL.ForeColor = System.Drawing.Color.White
        Me.lblSQL.Location = New System.Drawing.Point(211, 278)
        Me.lblSQL.Name = "lblSQL"
        Me.lblSQL.Size = New System.Drawing.Size(28, 17)
        Me.lblSQL.TabIndex = 20
        Me.lblSQL.Text = "No"
        Me.lblSQL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.BackColor = System.Drawing.Color.Transparent
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lbl11.ForeColor = System.Drawing.Color.White
        Me.lbl11.Location = New System.Drawing.Point(3, 207)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(65, 17)
        Me.lbl11.TabIndex = 13
        Me.lbl11.Text = "Reports"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(3, 243)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 17)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "References"
        '
        'lblTALLEBEX
        '
        Me.lblTALLEBEX.AutoSize = True
        Me.lblTALLEBEX.BackColor = System.Drawing.Color.Transparent
        Me.lblTALLEBEX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lblTALLEBEX.ForeColor = System.Drawing.Color.White
        Me.lblTALLEBEX.Location = New System.Drawing.Point(211, 99)
        Me.lblTALLEBEX.Name = "lblTALLEBEX"
        Me.lblTALLEBEX.Size = New System.Drawing.Size(28, 17)
        Me.lblTALLEBEX.TabIndex = 5
        Me.lblTALLEBEX.Text = "No"
        Me.lblTALLEBEX.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblReports
        '
        Me.lblReports.AutoSize = True
        Me.lblReports.BackColor = System.Drawing.Color.Transparent
        Me.lblReports.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lblReports.ForeColor = System.Drawing.Color.White
        Me.lblReports.Location = New System.Drawing.Point(211, 207)
        Me.lblReports.Name = "lblReports"
        Me.lblReports.Size = New System.Drawing.Size(28, 17)
        Me.lblReports.TabIndex = 14
        Me.lblReports.Text = "No"
        Me.lblReports.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblReferences
        '
        Me.lblReferences.AutoSize = True
        Me.lblReferences.BackColor = System.Drawing.Color.Transparent
        Me.lblReferences.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.lblReferences.ForeColor = System.Drawing.Color.White
        Me.lblReferences.Location = New System.Drawing.Point(211, 242)
        Me.lblReferences.Name = "lblReferences"
        Me.lblReferences.Size = New System.Drawing.Size(28, 17)
        Me.lblReferences.TabIndex = 17
        Me.lblReferences.Text = "No"
        Me.lblReferences.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(334, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Progress"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(156, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Updates Available"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(3, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Item"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(3, 279)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 17)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "SQL Updates"
        '
        'TabAttach
        '
        Me.TabAttach.BackgroundImage = CType(resources.GetObject("TabAttach.BackgroundImage"), System.Drawing.Image)
        Me.TabAttach.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabAttach.Controls.Add(Me.PictureBox2)
        Me.TabAttach.Controls.Add(Me.Label9)
        Me.TabAttach.Controls.Add(Me.ProgressBarDatabase)
        Me.TabAttach.Location = New System.Drawing.Point(0, 21)
        Me.TabAttach.Name = "TabAttach"
        Me.TabAttach.Size = New System.Drawing.Size(893, 377)
        Me.TabAttach.TabIndex = 6
        Me.TabAttach.Text = "AttachDb"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.332914!)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(28, 51)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(214, 221)
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(265, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(329, 17)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Downloading the QualaTiaPOS Database....."
        '
        'ProgressBarDatabase
        '
        Me.ProgressBarDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.332914!)
        Me.ProgressBarDatabase.Location = New System.Drawing.Point(269, 212)
        Me.ProgressBarDatabase.Name = "ProgressBarDatabase"
        Me.ProgressBarDatabase.Size = New System.Drawing.Size(572, 52)
        Me.ProgressBarDatabase.TabIndex = 24
        '
        'TabUpdater
        '
        Me.TabUpdater.Controls.Add(Me.Label22)
        Me.TabUpdater.Controls.Add(Me.ProgUpdater)
        Me.TabUpdater.Location = New System.Drawing.Point(0, 21)
        Me.TabUpdater.Name = "TabUpdater"
        Me.TabUpdater.Size = New System.Drawing.Size(893, 377)
        Me.TabUpdater.TabIndex = 7
        Me.TabUpdater.Text = "Updater"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.84799!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(267, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(354, 17)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "New QualaTiaPOS Updater being downloaded..."
        '
        'ProgUpdater
        '
        Me.ProgUpdater.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.332914!)
        Me.ProgUpdater.Location = New System.Drawing.Point(57, 220)
        Me.ProgUpdater.Name = "ProgUpdater"
        Me.ProgUpdater.Size = New System.Drawing.Size(793, 52)
        Me.ProgUpdater.TabIndex = 27
        '
        'tabMainTrial
        '
        Me.tabMainTrial.Controls.Add(Me.C1DockingTab2)
        Me.tabMainTrial.Location = New System.Drawing.Point(0, 21)
        Me.tabMainTrial.Name = "tabMainTrial"
        Me.tabMainTrial.Size = New System.Drawing.Size(893, 377)
        Me.tabMainTrial.TabIndex = 8
        Me.tabMainTrial.Text = "Trial"
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1DockingTab2.Controls.Add(Me.tabEdition)
        Me.C1DockingTab2.Controls.Add(Me.tabRegisterSettings)
        Me.C1DockingTab2.Controls.Add(Me.tabTrial)
        Me.C1DockingTab2.Controls.Add(Me.tabWebService)
        Me.C1DockingTab2.Controls.Add(Me.TabRegisterSoftware)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedIndex = 4
        Me.C1DockingTab2.Size = New System.Drawing.Size(893, 377)
        Me.C1DockingTab2.TabIndex = 15
        Me.C1DockingTab2.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'tabEdition
        '
        Me.tabEdition.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.tabEdition.Controls.Add(Me.cmdStandard)
        Me.tabEdition.Controls.Add(Me.cmdEnterprise)
        Me.tabEdition.Controls.Add(Me.cmdProfessional)
        Me.tabEdition.Controls.Add(Me.Label27)
        Me.tabEdition.Location = New System.Drawing.Point(0, 23)
        Me.tabEdition.Name = "tabEdition"
        Me.tabEdition.Size = New System.Drawing.Size(893, 354)
        Me.tabEdition.TabIndex = 0
        Me.tabEdition.Text = "Choose Version"
        '
        'cmdStandard
        '
        Me.cmdStandard.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStandard.Appearance.Options.UseFont = True
        Me.cmdStandard.Location = New System.Drawing.Point(15, 175)
        Me.cmdStandard.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdStandard.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdStandard.Name = "cmdStandard"
        Me.cmdStandard.Size = New System.Drawing.Size(284, 105)
        Me.cmdStandard.TabIndex = 8
        Me.cmdStandard.Text = "Standard - Free Edition"
        '
        'cmdEnterprise
        '
        Me.cmdEnterprise.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnterprise.Appearance.Options.UseFont = True
        Me.cmdEnterprise.Location = New System.Drawing.Point(595, 175)
        Me.cmdEnterprise.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdEnterprise.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdEnterprise.Name = "cmdEnterprise"
        Me.cmdEnterprise.Size = New System.Drawing.Size(284, 105)
        Me.cmdEnterprise.TabIndex = 7
        Me.cmdEnterprise.Text = "Enterprise 30 Day trial"
        '
        'cmdProfessional
        '
        Me.cmdProfessional.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProfessional.Appearance.Options.UseFont = True
        Me.cmdProfessional.Location = New System.Drawing.Point(305, 175)
        Me.cmdProfessional.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdProfessional.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdProfessional.Name = "cmdProfessional"
        Me.cmdProfessional.Size = New System.Drawing.Size(284, 105)
        Me.cmdProfessional.TabIndex = 6
        Me.cmdProfessional.Text = "Professional 30 Day trial"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(339, 54)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(178, 37)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Select Edition"
        '
        'tabRegisterSettings
        '
        Me.tabRegisterSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.tabRegisterSettings.Controls.Add(Me.cmdStartTrial)
        Me.tabRegisterSettings.Controls.Add(Me.cmdEnterSerial)
        Me.tabRegisterSettings.Controls.Add(Me.Label28)
        Me.tabRegisterSettings.Location = New System.Drawing.Point(0, 23)
        Me.tabRegisterSettings.Name = "tabRegisterSettings"
        Me.tabRegisterSettings.Size = New System.Drawing.Size(893, 354)
        Me.tabRegisterSettings.TabIndex = 1
        Me.tabRegisterSettings.Text = "Serial Or Start Trial"
        '
        'cmdStartTrial
        '
        Me.cmdStartTrial.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStartTrial.Appearance.Options.UseFont = True
        Me.cmdStartTrial.Location = New System.Drawing.Point(159, 125)
        Me.cmdStartTrial.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdStartTrial.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdStartTrial.Name = "cmdStartTrial"
        Me.cmdStartTrial.Size = New System.Drawing.Size(284, 105)
        Me.cmdStartTrial.TabIndex = 10
        Me.cmdStartTrial.Text = "Start 30 Day Trial"
        '
        'cmdEnterSerial
        '
        Me.cmdEnterSerial.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEnterSerial.Appearance.Options.UseFont = True
        Me.cmdEnterSerial.Location = New System.Drawing.Point(449, 125)
        Me.cmdEnterSerial.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdEnterSerial.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdEnterSerial.Name = "cmdEnterSerial"
        Me.cmdEnterSerial.Size = New System.Drawing.Size(284, 105)
        Me.cmdEnterSerial.TabIndex = 9
        Me.cmdEnterSerial.Text = "Enter Serial Code"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(339, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(177, 37)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Select Option"
        '
        'tabTrial
        '
        Me.tabTrial.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.tabTrial.Controls.Add(Me.cmdRegisterSoftware)
        Me.tabTrial.Controls.Add(Me.SimpleButton1)
        Me.tabTrial.Controls.Add(Me.cmdContinueTrial)
        Me.tabTrial.Controls.Add(Me.LinkLabel2)
        Me.tabTrial.Controls.Add(Me.ProgTrial)
        Me.tabTrial.Controls.Add(Me.LinkLabel1)
        Me.tabTrial.Controls.Add(Me.Label17)
        Me.tabTrial.Controls.Add(Me.Label18)
        Me.tabTrial.Controls.Add(Me.Label19)
        Me.tabTrial.Controls.Add(Me.Label23)
        Me.tabTrial.Location = New System.Drawing.Point(0, 23)
        Me.tabTrial.Name = "tabTrial"
        Me.tabTrial.Size = New System.Drawing.Size(893, 354)
        Me.tabTrial.TabIndex = 2
        Me.tabTrial.Text = "Trial"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(25, 162)
        Me.SimpleButton1.LookAndFeel.SkinName = "Metropolis Dark"
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(239, 71)
        Me.SimpleButton1.TabIndex = 49
        Me.SimpleButton1.Text = "Switch to  - Free Edition"
        '
        'cmdWebService
        '
        Me.cmdWebService.Highlight = True
        Me.cmdWebService.Location = New System.Drawing.Point(747, 101)
        Me.cmdWebService.Name = "cmdWebService"
        Me.cmdWebService.Size = New System.Drawing.Size(115, 31)
        Me.cmdWebService.Style = MetroFramework.MetroColorStyle.White
        Me.cmdWebService.TabIndex = 48
        Me.cmdWebService.Text = "&Web Service"
        Me.cmdWebService.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtSerial
        '
        Me.txtSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtSerial.Location = New System.Drawing.Point(3, 161)
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.Size = New System.Drawing.Size(601, 31)
        Me.txtSerial.TabIndex = 47
        '
        'cmdContinueTrial
        '
        Me.cmdContinueTrial.Highlight = True
        Me.cmdContinueTrial.Location = New System.Drawing.Point(640, 162)
        Me.cmdContinueTrial.Name = "cmdContinueTrial"
        Me.cmdContinueTrial.Size = New System.Drawing.Size(239, 68)
        Me.cmdContinueTrial.Style = MetroFramework.MetroColorStyle.Brown
        Me.cmdContinueTrial.TabIndex = 46
        Me.cmdContinueTrial.Text = "&Continue Trial"
        Me.cmdContinueTrial.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.ForeColor = System.Drawing.Color.White
        Me.lblPhone.Location = New System.Drawing.Point(5, 36)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(324, 16)
        Me.lblPhone.TabIndex = 45
        Me.lblPhone.Text = "Please Call 800-555-0100 for Phone Activation"
        Me.lblPhone.Visible = False
        '
        'cmdPhoneActivation
        '
        Me.cmdPhoneActivation.Highlight = True
        Me.cmdPhoneActivation.Location = New System.Drawing.Point(623, 101)
        Me.cmdPhoneActivation.Name = "cmdPhoneActivation"
        Me.cmdPhoneActivation.Size = New System.Drawing.Size(115, 31)
        Me.cmdPhoneActivation.Style = MetroFramework.MetroColorStyle.White
        Me.cmdPhoneActivation.TabIndex = 44
        Me.cmdPhoneActivation.Text = "&Phone Activation"
        Me.cmdPhoneActivation.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdRegister
        '
        Me.cmdRegister.Highlight = True
        Me.cmdRegister.Location = New System.Drawing.Point(623, 161)
        Me.cmdRegister.Name = "cmdRegister"
        Me.cmdRegister.Size = New System.Drawing.Size(115, 31)
        Me.cmdRegister.Style = MetroFramework.MetroColorStyle.White
        Me.cmdRegister.TabIndex = 43
        Me.cmdRegister.Text = "&Register"
        Me.cmdRegister.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel2.Location = New System.Drawing.Point(758, 341)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(135, 13)
        Me.LinkLabel2.TabIndex = 13
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "EULA (License Agreement)"
        '
        'ProgTrial
        '
        Me.ProgTrial.Location = New System.Drawing.Point(22, 73)
        Me.ProgTrial.Name = "ProgTrial"
        Me.ProgTrial.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgTrial.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ProgTrial.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgTrial.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgTrial.Size = New System.Drawing.Size(857, 30)
        Me.ProgTrial.TabIndex = 42
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.Location = New System.Drawing.Point(17, 330)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(146, 13)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Purchase software key online"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(22, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "0 Days Left"
        '
        'txtMachineCode
        '
        Me.txtMachineCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachineCode.ForeColor = System.Drawing.Color.Black
        Me.txtMachineCode.Location = New System.Drawing.Point(5, 101)
        Me.txtMachineCode.Name = "txtMachineCode"
        Me.txtMachineCode.Size = New System.Drawing.Size(599, 31)
        Me.txtMachineCode.TabIndex = 8
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(5, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Serial key:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(780, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "30 Days Remaining"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(5, 75)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Machine Id#"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(870, 57)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(9, 13)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "|"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(22, 57)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(9, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "|"
        '
        'tabWebService
        '
        Me.tabWebService.BackColor = System.Drawing.Color.White
        Me.tabWebService.Controls.Add(Me.cmdCanceWeb)
        Me.tabWebService.Controls.Add(Me.cmdGetSerial)
        Me.tabWebService.Controls.Add(Me.Label45)
        Me.tabWebService.Controls.Add(Me.cmboEdition)
        Me.tabWebService.Controls.Add(Me.Panel6)
        Me.tabWebService.Controls.Add(Me.txtUserPassword3)
        Me.tabWebService.Controls.Add(Me.Label43)
        Me.tabWebService.Location = New System.Drawing.Point(0, 23)
        Me.tabWebService.Name = "tabWebService"
        Me.tabWebService.Size = New System.Drawing.Size(893, 354)
        Me.tabWebService.TabIndex = 3
        Me.tabWebService.Text = "Web Serivce"
        '
        'cmdCanceWeb
        '
        Me.cmdCanceWeb.Highlight = True
        Me.cmdCanceWeb.Location = New System.Drawing.Point(290, 210)
        Me.cmdCanceWeb.Name = "cmdCanceWeb"
        Me.cmdCanceWeb.Size = New System.Drawing.Size(115, 31)
        Me.cmdCanceWeb.Style = MetroFramework.MetroColorStyle.Black
        Me.cmdCanceWeb.TabIndex = 75
        Me.cmdCanceWeb.Text = "&Cancel"
        Me.cmdCanceWeb.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'cmdGetSerial
        '
        Me.cmdGetSerial.Highlight = True
        Me.cmdGetSerial.Location = New System.Drawing.Point(575, 210)
        Me.cmdGetSerial.Name = "cmdGetSerial"
        Me.cmdGetSerial.Size = New System.Drawing.Size(115, 31)
        Me.cmdGetSerial.Style = MetroFramework.MetroColorStyle.Black
        Me.cmdGetSerial.TabIndex = 74
        Me.cmdGetSerial.Text = "&Get Serial"
        Me.cmdGetSerial.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(136, 171)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 17)
        Me.Label45.TabIndex = 73
        Me.Label45.Text = "Edition:"
        '
        'cmboEdition
        '
        Me.cmboEdition.FormattingEnabled = True
        Me.cmboEdition.ItemHeight = 23
        Me.cmboEdition.Items.AddRange(New Object() {"Basic", "Professional", "Enterprise"})
        Me.cmboEdition.Location = New System.Drawing.Point(290, 166)
        Me.cmboEdition.Name = "cmboEdition"
        Me.cmboEdition.Size = New System.Drawing.Size(400, 29)
        Me.cmboEdition.TabIndex = 72
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(893, 61)
        Me.Panel6.TabIndex = 70
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(272, 18)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(331, 25)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Get License from Web Service"
        '
        'txtUserPassword3
        '
        Me.txtUserPassword3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtUserPassword3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUserPassword3.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPassword3.ForeColor = System.Drawing.Color.Black
        Me.txtUserPassword3.Location = New System.Drawing.Point(290, 117)
        Me.txtUserPassword3.Name = "txtUserPassword3"
        Me.txtUserPassword3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(37)
        Me.txtUserPassword3.Size = New System.Drawing.Size(400, 29)
        Me.txtUserPassword3.TabIndex = 68
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(136, 123)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(140, 17)
        Me.Label43.TabIndex = 69
        Me.Label43.Text = "Authorized Password:"
        '
        'tabRegister
        '
        Me.tabRegister.BackColor = System.Drawing.Color.White
        Me.tabRegister.Controls.Add(Me.cmdCancelRegistration)
        Me.tabRegister.Controls.Add(Me.cmdRegisterUpdates)
        Me.tabRegister.Controls.Add(Me.txtUserPassword)
        Me.tabRegister.Controls.Add(Me.Label37)
        Me.tabRegister.Controls.Add(Me.checkUpdates)
        Me.tabRegister.Controls.Add(Me.Label36)
        Me.tabRegister.Controls.Add(Me.txtPhone)
        Me.tabRegister.Controls.Add(Me.Label35)
        Me.tabRegister.Controls.Add(Me.txtZip)
        Me.tabRegister.Controls.Add(Me.Label31)
        Me.tabRegister.Controls.Add(Me.txtState)
        Me.tabRegister.Controls.Add(Me.Label32)
        Me.tabRegister.Controls.Add(Me.Label33)
        Me.tabRegister.Controls.Add(Me.txtCity)
        Me.tabRegister.Controls.Add(Me.txtAddress)
        Me.tabRegister.Controls.Add(Me.Label34)
        Me.tabRegister.Controls.Add(Me.Label29)
        Me.tabRegister.Controls.Add(Me.txtComputerDescription)
        Me.tabRegister.Controls.Add(Me.Label30)
        Me.tabRegister.Controls.Add(Me.txtCompanyName)
        Me.tabRegister.Controls.Add(Me.Panel5)
        Me.tabRegister.Location = New System.Drawing.Point(0, 21)
        Me.tabRegister.Name = "tabRegister"
        Me.tabRegister.Size = New System.Drawing.Size(893, 377)
        Me.tabRegister.TabIndex = 9
        Me.tabRegister.Text = "Register Updates"
        '
        'cmdCancelRegistration
        '
        Me.cmdCancelRegistration.Highlight = True
        Me.cmdCancelRegistration.Location = New System.Drawing.Point(293, 340)
        Me.cmdCancelRegistration.Name = "cmdCancelRegistration"
        Me.cmdCancelRegistration.Size = New System.Drawing.Size(115, 31)
        Me.cmdCancelRegistration.Style = MetroFramework.MetroColorStyle.Black
        Me.cmdCancelRegistration.TabIndex = 67
        Me.cmdCancelRegistration.Text = "&Cancel"
        Me.cmdCancelRegistration.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'cmdRegisterUpdates
        '
        Me.cmdRegisterUpdates.Highlight = True
        Me.cmdRegisterUpdates.Location = New System.Drawing.Point(578, 340)
        Me.cmdRegisterUpdates.Name = "cmdRegisterUpdates"
        Me.cmdRegisterUpdates.Size = New System.Drawing.Size(115, 31)
        Me.cmdRegisterUpdates.Style = MetroFramework.MetroColorStyle.Black
        Me.cmdRegisterUpdates.TabIndex = 66
        Me.cmdRegisterUpdates.Text = "&Register"
        Me.cmdRegisterUpdates.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'txtUserPassword
        '
        Me.txtUserPassword.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtUserPassword.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUserPassword.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPassword.ForeColor = System.Drawing.Color.Black
        Me.txtUserPassword.Location = New System.Drawing.Point(293, 289)
        Me.txtUserPassword.Name = "txtUserPassword"
        Me.txtUserPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(37)
        Me.txtUserPassword.Size = New System.Drawing.Size(400, 29)
        Me.txtUserPassword.TabIndex = 64
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(139, 295)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(140, 17)
        Me.Label37.TabIndex = 65
        Me.Label37.Text = "Authorized Password:"
        '
        'checkUpdates
        '
        Me.checkUpdates.AutoSize = True
        Me.checkUpdates.ForeColor = System.Drawing.Color.Black
        Me.checkUpdates.Location = New System.Drawing.Point(678, 262)
        Me.checkUpdates.Name = "checkUpdates"
        Me.checkUpdates.Size = New System.Drawing.Size(15, 14)
        Me.checkUpdates.TabIndex = 62
        Me.checkUpdates.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(496, 262)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 17)
        Me.Label36.TabIndex = 63
        Me.Label36.Text = "Allow Updates:"
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPhone.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone.ForeColor = System.Drawing.Color.Black
        Me.txtPhone.Location = New System.Drawing.Point(293, 254)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(197, 29)
        Me.txtPhone.TabIndex = 60
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(139, 259)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 17)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "Phone:"
        '
        'txtZip
        '
        Me.txtZip.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtZip.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtZip.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZip.ForeColor = System.Drawing.Color.Black
        Me.txtZip.Location = New System.Drawing.Point(491, 216)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(202, 29)
        Me.txtZip.TabIndex = 55
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(420, 222)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 17)
        Me.Label31.TabIndex = 59
        Me.Label31.Text = "Zip Code:"
        '
        'txtState
        '
        Me.txtState.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtState.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtState.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.ForeColor = System.Drawing.Color.Black
        Me.txtState.Location = New System.Drawing.Point(293, 216)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(103, 29)
        Me.txtState.TabIndex = 54
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(139, 187)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 17)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "City:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(139, 222)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 17)
        Me.Label33.TabIndex = 58
        Me.Label33.Text = "State:"
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtCity.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCity.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.ForeColor = System.Drawing.Color.Black
        Me.txtCity.Location = New System.Drawing.Point(293, 181)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(400, 29)
        Me.txtCity.TabIndex = 53
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtAddress.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAddress.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.ForeColor = System.Drawing.Color.Black
        Me.txtAddress.Location = New System.Drawing.Point(293, 146)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(400, 29)
        Me.txtAddress.TabIndex = 52
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(139, 152)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 17)
        Me.Label34.TabIndex = 56
        Me.Label34.Text = "Address:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(139, 117)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(144, 17)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "Computer Description:"
        '
        'txtComputerDescription
        '
        Me.txtComputerDescription.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtComputerDescription.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComputerDescription.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComputerDescription.ForeColor = System.Drawing.Color.Black
        Me.txtComputerDescription.Location = New System.Drawing.Point(293, 111)
        Me.txtComputerDescription.Name = "txtComputerDescription"
        Me.txtComputerDescription.Size = New System.Drawing.Size(400, 29)
        Me.txtComputerDescription.TabIndex = 49
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(139, 82)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 17)
        Me.Label30.TabIndex = 50
        Me.Label30.Text = "Company Name:"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtCompanyName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCompanyName.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyName.Location = New System.Drawing.Point(293, 76)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(400, 29)
        Me.txtCompanyName.TabIndex = 48
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(893, 61)
        Me.Panel5.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(272, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(378, 25)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Customer Registration and Unlock "
        '
        'tabDownloads
        '
        Me.tabDownloads.BackColor = System.Drawing.Color.White
        Me.tabDownloads.Controls.Add(Me.C1DockingTab3)
        Me.tabDownloads.Location = New System.Drawing.Point(0, 21)
        Me.tabDownloads.Name = "tabDownloads"
        Me.tabDownloads.Size = New System.Drawing.Size(893, 377)
        Me.tabDownloads.TabIndex = 10
        Me.tabDownloads.Text = "Downloads"
        '
        'C1DockingTab3
        '
        Me.C1DockingTab3.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab3.Controls.Add(Me.C1DockingTabPage3)
        Me.C1DockingTab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab3.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab3.Name = "C1DockingTab3"
        Me.C1DockingTab3.Size = New System.Drawing.Size(893, 377)
        Me.C1DockingTab3.TabIndex = 11
        Me.C1DockingTab3.TabsSpacing = 5
        Me.C1DockingTab3.TabStyle = C1.Win.C1Command.TabStyleEnum.VisualStudio
        Me.C1DockingTab3.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        Me.C1DockingTab3.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2007Blue
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPage2.Controls.Add(Me.GroupControl3)
        Me.C1DockingTabPage2.Controls.Add(Me.GroupControl1)
        Me.C1DockingTabPage2.Controls.Add(Me.GroupControl2)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(891, 353)
        Me.C1DockingTabPage2.TabIndex = 0
        Me.C1DockingTabPage2.Text = "Main Page"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Button2)
        Me.GroupControl3.Location = New System.Drawing.Point(502, 3)
        Me.GroupControl3.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(338, 157)
        Me.GroupControl3.TabIndex = 9
        Me.GroupControl3.Text = "Download Blank DB"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(24, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(293, 62)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Download DB"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmdCancelDownloads)
        Me.GroupControl1.Controls.Add(Me.cmdDownloads)
        Me.GroupControl1.Controls.Add(Me.txtUserPassword2)
        Me.GroupControl1.Controls.Add(Me.chkQualaTiaPOS)
        Me.GroupControl1.Controls.Add(Me.Label42)
        Me.GroupControl1.Controls.Add(Me.chksql)
        Me.GroupControl1.Controls.Add(Me.chkDevexpress)
        Me.GroupControl1.Controls.Add(Me.chkref)
        Me.GroupControl1.Controls.Add(Me.chkC1)
        Me.GroupControl1.Controls.Add(Me.chkreports)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(490, 298)
        Me.GroupControl1.TabIndex = 7
        Me.GroupControl1.Text = "Download Updates"
        '
        'cmdCancelDownloads
        '
        Me.cmdCancelDownloads.Highlight = True
        Me.cmdCancelDownloads.Location = New System.Drawing.Point(370, 225)
        Me.cmdCancelDownloads.Name = "cmdCancelDownloads"
        Me.cmdCancelDownloads.Size = New System.Drawing.Size(115, 31)
        Me.cmdCancelDownloads.Style = MetroFramework.MetroColorStyle.Black
        Me.cmdCancelDownloads.TabIndex = 69
        Me.cmdCancelDownloads.Text = "&Cancel"
        Me.cmdCancelDownloads.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'cmdDownloads
        '
        Me.cmdDownloads.Highlight = True
        Me.cmdDownloads.Location = New System.Drawing.Point(370, 262)
        Me.cmdDownloads.Name = "cmdDownloads"
        Me.cmdDownloads.Size = New System.Drawing.Size(115, 31)
        Me.cmdDownloads.Style = MetroFramework.MetroColorStyle.Black
        Me.cmdDownloads.TabIndex = 68
        Me.cmdDownloads.Text = "&Download"
        Me.cmdDownloads.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'txtUserPassword2
        '
        Me.txtUserPassword2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtUserPassword2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUserPassword2.Font = New System.Drawing.Font("Sylfaen", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserPassword2.ForeColor = System.Drawing.Color.Black
        Me.txtUserPassword2.Location = New System.Drawing.Point(17, 258)
        Me.txtUserPassword2.Name = "txtUserPassword2"
        Me.txtUserPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(37)
        Me.txtUserPassword2.Size = New System.Drawing.Size(247, 29)
        Me.txtUserPassword2.TabIndex = 66
        '
        'chkQualaTiaPOS
        '
        Me.chkQualaTiaPOS.AutoSize = True
        Me.chkQualaTiaPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQualaTiaPOS.Location = New System.Drawing.Point(17, 27)
        Me.chkQualaTiaPOS.Name = "chkQualaTiaPOS"
        Me.chkQualaTiaPOS.Size = New System.Drawing.Size(153, 28)
        Me.chkQualaTiaPOS.TabIndex = 0
        Me.chkQualaTiaPOS.Text = "QualaTiaPOS"
        Me.chkQualaTiaPOS.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(14, 238)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(140, 17)
        Me.Label42.TabIndex = 67
        Me.Label42.Text = "Authorized Password:"
        '
        'chksql
        '
        Me.chksql.AutoSize = True
        Me.chksql.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksql.Location = New System.Drawing.Point(17, 163)
        Me.chksql.Name = "chksql"
        Me.chksql.Size = New System.Drawing.Size(151, 28)
        Me.chksql.TabIndex = 5
        Me.chksql.Text = "SQL Updates"
        Me.chksql.UseVisualStyleBackColor = True
        '
        'chkDevexpress
        '
        Me.chkDevexpress.AutoSize = True
        Me.chkDevexpress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDevexpress.Location = New System.Drawing.Point(17, 61)
        Me.chkDevexpress.Name = "chkDevexpress"
        Me.chkDevexpress.Size = New System.Drawing.Size(141, 28)
        Me.chkDevexpress.TabIndex = 1
        Me.chkDevexpress.Text = "DevExpress"
        Me.chkDevexpress.UseVisualStyleBackColor = True
        '
        'chkref
        '
        Me.chkref.AutoSize = True
        Me.chkref.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkref.Location = New System.Drawing.Point(17, 197)
        Me.chkref.Name = "chkref"
        Me.chkref.Size = New System.Drawing.Size(136, 28)
        Me.chkref.TabIndex = 4
        Me.chkref.Text = "References"
        Me.chkref.UseVisualStyleBackColor = True
        '
        'chkC1
        '
        Me.chkC1.AutoSize = True
        Me.chkC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC1.Location = New System.Drawing.Point(17, 95)
        Me.chkC1.Name = "chkC1"
        Me.chkC1.Size = New System.Drawing.Size(177, 28)
        Me.chkC1.TabIndex = 2
        Me.chkC1.Text = "ComponentOne"
        Me.chkC1.UseVisualStyleBackColor = True
        '
        'chkreports
        '
        Me.chkreports.AutoSize = True
        Me.chkreports.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkreports.Location = New System.Drawing.Point(17, 129)
        Me.chkreports.Name = "chkreports"
        Me.chkreports.Size = New System.Drawing.Size(101, 28)
        Me.chkreports.TabIndex = 3
        Me.chkreports.Text = "Reports"
        Me.chkreports.UseVisualStyleBackColor = True
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Button1)
        Me.GroupControl2.Location = New System.Drawing.Point(502, 166)
        Me.GroupControl2.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(338, 135)
        Me.GroupControl2.TabIndex = 8
        Me.GroupControl2.Text = "Set Key"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(24, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(293, 62)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Set Key"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'C1DockingTabPage3
        '
        Me.C1DockingTabPage3.Controls.Add(Me.HyperLinkEdit6)
        Me.C1DockingTabPage3.Controls.Add(Me.Label38)
        Me.C1DockingTabPage3.Controls.Add(Me.HyperLinkEdit5)
        Me.C1DockingTabPage3.Controls.Add(Me.Label39)
        Me.C1DockingTabPage3.Controls.Add(Me.HyperLinkEdit4)
        Me.C1DockingTabPage3.Controls.Add(Me.Label40)
        Me.C1DockingTabPage3.Controls.Add(Me.Label41)
        Me.C1DockingTabPage3.Controls.Add(Me.HyperLinkEdit3)
        Me.C1DockingTabPage3.Controls.Add(Me.HyperLinkEdit2)
        Me.C1DockingTabPage3.Controls.Add(Me.HyperLinkEdit1)
        Me.C1DockingTabPage3.Location = New System.Drawing.Point(1, 23)
        Me.C1DockingTabPage3.Name = "C1DockingTabPage3"
        Me.C1DockingTabPage3.Size = New System.Drawing.Size(891, 353)
        Me.C1DockingTabPage3.TabIndex = 1
        Me.C1DockingTabPage3.Text = "Extras"
        '
        'HyperLinkEdit6
        '
        Me.HyperLinkEdit6.EditValue = "http://www.downloads.example/SQLEXPRWT_x64_ENU.exe"
        Me.HyperLinkEdit6.Location = New System.Drawing.Point(6, 193)
        Me.HyperLinkEdit6.Name = "HyperLinkEdit6"
        Me.HyperLinkEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit6.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit6.Size = New System.Drawing.Size(553, 20)
        Me.HyperLinkEdit6.TabIndex = 9
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 151)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(151, 13)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "SQL SERVER WITH STUDIO"
        '
        'HyperLinkEdit5
        '
        Me.HyperLinkEdit5.EditValue = "http://www.downloads.example/SQLEXPRWT_x86_ENU.exe"
        Me.HyperLinkEdit5.Location = New System.Drawing.Point(6, 167)
        Me.HyperLinkEdit5.Name = "HyperLinkEdit5"
        Me.HyperLinkEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit5.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit5.Size = New System.Drawing.Size(553, 20)
        Me.HyperLinkEdit5.TabIndex = 7
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 109)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(95, 13)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "EPSON PRINTER"
        '
        'HyperLinkEdit4
        '
        Me.HyperLinkEdit4.EditValue = "http://www.downloads.example/Epson.exe"
        Me.HyperLinkEdit4.Location = New System.Drawing.Point(6, 125)
        Me.HyperLinkEdit4.Name = "HyperLinkEdit4"
        Me.HyperLinkEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit4.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit4.Size = New System.Drawing.Size(553, 20)
        Me.HyperLinkEdit4.TabIndex = 5
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(6, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(127, 13)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "C1 REPORT DESIGNER"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 13)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "SQL COMPACT"
        '
        'HyperLinkEdit3
        '
        Me.HyperLinkEdit3.EditValue = "http://www.downloads.example/SSCERuntime_x86-ENU.msi"
        Me.HyperLinkEdit3.Location = New System.Drawing.Point(6, 85)
        Me.HyperLinkEdit3.Name = "HyperLinkEdit3"
        Me.HyperLinkEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit3.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit3.Size = New System.Drawing.Size(386, 20)
        Me.HyperLinkEdit3.TabIndex = 2
        '
        'HyperLinkEdit2
        '
        Me.HyperLinkEdit2.EditValue = "http://www.downloads.example/SSCERuntime_x64-ENU.msi"
        Me.HyperLinkEdit2.Location = New System.Drawing.Point(6, 64)
        Me.HyperLinkEdit2.Name = "HyperLinkEdit2"
        Me.HyperLinkEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit2.Size = New System.Drawing.Size(386, 20)
        Me.HyperLinkEdit2.TabIndex = 1
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "http://www.downloads.example/C1ReportDesigner.zip"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(6, 20)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(553, 20)
        Me.HyperLinkEdit1.TabIndex = 0
        '
        'Timer_StartChecks
        '
        Me.Timer_StartChecks.Interval = 1500
        Me.Timer_StartChecks.Tag = "Start Check"
        '
        'TimerAttachDBandSQL
        '
        Me.TimerAttachDBandSQL.Interval = 4000
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(15, 40)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(177, 21)
        Me.lblStatus.TabIndex = 35
        Me.lblStatus.Text = "Status / Current Process"
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(123, 40)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(72, 21)
        Me.lblVersion.TabIndex = 37
        Me.lblVersion.Text = "Version#"
        '
        'lblReference
        '
        Me.lblReference.AutoSize = True
        Me.lblReference.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReference.Location = New System.Drawing.Point(16, 40)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(92, 21)
        Me.lblReference.TabIndex = 38
        Me.lblReference.Text = "Reference #"
        '
        'lblMAC
        '
        Me.lblMAC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMAC.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMAC.Location = New System.Drawing.Point(0, 0)
        Me.lblMAC.Name = "lblMAC"
        Me.lblMAC.Padding = New System.Windows.Forms.Padding(0, 0, 0, 15)
        Me.lblMAC.Size = New System.Drawing.Size(242, 78)
        Me.lblMAC.TabIndex = 39
        Me.lblMAC.Text = "MAC ID"
        Me.lblMAC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'UcLogoTop
        '
        Me.UcLogoTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.UcLogoTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcLogoTop.Location = New System.Drawing.Point(0, 90)
        Me.UcLogoTop.Name = "UcLogoTop"
        Me.UcLogoTop.Size = New System.Drawing.Size(1207, 132)
        Me.UcLogoTop.TabIndex = 41
        '
        'PanelBasic
        '
        Me.PanelBasic.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelBasic.Controls.Add(Me.Label5)
        Me.PanelBasic.Controls.Add(Me.lblStatus)
        Me.PanelBasic.Location = New System.Drawing.Point(0, 2)
        Me.PanelBasic.Name = "PanelBasic"
        Me.PanelBasic.Size = New System.Drawing.Size(242, 78)
        Me.PanelBasic.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 21)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Status"
        '
        'lblEdition
        '
        Me.lblEdition.BackColor = System.Drawing.Color.Transparent
        Me.lblEdition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEdition.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.lblEdition.ForeColor = System.Drawing.Color.White
        Me.lblEdition.Location = New System.Drawing.Point(0, 0)
        Me.lblEdition.Name = "lblEdition"
        Me.lblEdition.Size = New System.Drawing.Size(242, 78)
        Me.lblEdition.TabIndex = 3
        Me.lblEdition.Text = "Edition"
        Me.lblEdition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PanelContinue)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PanelBasic)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 692)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1207, 76)
        Me.Panel1.TabIndex = 43
        '
        'PanelContinue
        '
        Me.PanelContinue.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.PanelContinue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelContinue.Controls.Add(Me.Label16)
        Me.PanelContinue.Location = New System.Drawing.Point(965, 2)
        Me.PanelContinue.Name = "PanelContinue"
        Me.PanelContinue.Size = New System.Drawing.Size(242, 78)
        Me.PanelContinue.TabIndex = 5
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(242, 78)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Continue"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblEdition)
        Me.Panel4.Location = New System.Drawing.Point(724, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(242, 78)
        Me.Panel4.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.lblMAC)
        Me.Panel3.Location = New System.Drawing.Point(483, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(242, 78)
        Me.Panel3.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(19, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 21)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "Machine Id"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblReference)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.lblVersion)
        Me.Panel2.Location = New System.Drawing.Point(242, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(242, 78)
        Me.Panel2.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 21)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Software Version"
        '
        'TabRegisterSoftware
        '
        Me.TabRegisterSoftware.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TabRegisterSoftware.Controls.Add(Me.MetroButton1)
        Me.TabRegisterSoftware.Controls.Add(Me.cmdWebService)
        Me.TabRegisterSoftware.Controls.Add(Me.txtMachineCode)
        Me.TabRegisterSoftware.Controls.Add(Me.lblPhone)
        Me.TabRegisterSoftware.Controls.Add(Me.Label25)
        Me.TabRegisterSoftware.Controls.Add(Me.txtSerial)
        Me.TabRegisterSoftware.Controls.Add(Me.Label26)
        Me.TabRegisterSoftware.Controls.Add(Me.cmdRegister)
        Me.TabRegisterSoftware.Controls.Add(Me.cmdPhoneActivation)
        Me.TabRegisterSoftware.Location = New System.Drawing.Point(0, 23)
        Me.TabRegisterSoftware.Name = "TabRegisterSoftware"
        Me.TabRegisterSoftware.Size = New System.Drawing.Size(893, 354)
        Me.TabRegisterSoftware.TabIndex = 4
        Me.TabRegisterSoftware.Text = "Page1"
        '
        'cmdRegisterSoftware
        '
        Me.cmdRegisterSoftware.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegisterSoftware.Appearance.Options.UseFont = True
        Me.cmdRegisterSoftware.Location = New System.Drawing.Point(336, 162)
        Me.cmdRegisterSoftware.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdRegisterSoftware.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdRegisterSoftware.Name = "cmdRegisterSoftware"
        Me.cmdRegisterSoftware.Size = New System.Drawing.Size(239, 71)
        Me.cmdRegisterSoftware.TabIndex = 50
        Me.cmdRegisterSoftware.Text = "Register Software"
        '
        'MetroButton1
        '
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(747, 161)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(115, 31)
        Me.MetroButton1.Style = MetroFramework.MetroColorStyle.Black
        Me.MetroButton1.TabIndex = 75
        Me.MetroButton1.Text = "&Return"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'Updater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1207, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UcLogoTop)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "Updater"
        Me.Padding = New System.Windows.Forms.Padding(0, 90, 0, 0)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Referecne"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.TabFirst.ResumeLayout(False)
        Me.TabFirst.PerformLayout()
        Me.TabTerminal.ResumeLayout(False)
        Me.TabTerminal.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabUpdates.ResumeLayout(False)
        Me.TabUpdates.PerformLayout()
        CType(Me.ProgressDevcomp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgSQL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressReferences.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgReports.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgDevexpress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgTALLEBEX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAttach.ResumeLayout(False)
        Me.TabAttach.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabUpdater.ResumeLayout(False)
        Me.TabUpdater.PerformLayout()
        Me.tabMainTrial.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.tabEdition.ResumeLayout(False)
        Me.tabEdition.PerformLayout()
        Me.tabRegisterSettings.ResumeLayout(False)
        Me.tabRegisterSettings.PerformLayout()
        Me.tabTrial.ResumeLayout(False)
        Me.tabTrial.PerformLayout()
        CType(Me.ProgTrial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWebService.ResumeLayout(False)
        Me.tabWebService.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.tabRegister.ResumeLayout(False)
        Me.tabRegister.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.tabDownloads.ResumeLayout(False)
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab3.ResumeLayout(False)
        Me.C1DockingTabPage2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.C1DockingTabPage3.ResumeLayout(False)
        Me.C1DockingTabPage3.PerformLayout()
        CType(Me.HyperLinkEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBasic.ResumeLayout(False)
        Me.PanelBasic.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.PanelContinue.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabRegisterSoftware.ResumeLayout(False)
        Me.TabRegisterSoftware.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
