<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTimeCardPunch
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTimeCardPunch))
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.lblPeriodDates = New System.Windows.Forms.Label()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.txtEmpName = New System.Windows.Forms.Label()
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab()
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btn7 = New DevComponents.DotNetBar.ButtonX()
        Me.btn4 = New DevComponents.DotNetBar.ButtonX()
        Me.btn1 = New DevComponents.DotNetBar.ButtonX()
        Me.cmdClear = New DevComponents.DotNetBar.ButtonX()
        Me.btn0 = New DevComponents.DotNetBar.ButtonX()
        Me.btn8 = New DevComponents.DotNetBar.ButtonX()
        Me.btn5 = New DevComponents.DotNetBar.ButtonX()
        Me.btn2 = New DevComponents.DotNetBar.ButtonX()
        Me.btn9 = New DevComponents.DotNetBar.ButtonX()
        Me.btn6 = New DevComponents.DotNetBar.ButtonX()
        Me.btn3 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lbltime2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtpass = New System.Windows.Forms.TextBox()
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtOT1 = New System.Windows.Forms.TextBox()
        Me.txtTotalHours = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CmdLunch = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClock = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtClockOut = New System.Windows.Forms.TextBox()
        Me.txtClockIn = New System.Windows.Forms.TextBox()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ClockInBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.POSDataSet = New CalneLix.POSDataSet()
        Me.Clock = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ClockInTableAdapter = New CalneLix.POSDataSetTableAdapters.ClockInTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel9.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.C1DockingTabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClockInBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.Panel4)
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.txtEmpName)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1129, 93)
        Me.Panel9.TabIndex = 12
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lbltime)
        Me.Panel4.Controls.Add(Me.lblPeriodDates)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(668, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(461, 93)
        Me.Panel4.TabIndex = 4
        '
        'lbltime
        '
        Me.lbltime.AutoSize = True
        Me.lbltime.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime.ForeColor = System.Drawing.Color.White
        Me.lbltime.Location = New System.Drawing.Point(22, 49)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(310, 24)
        Me.lbltime.TabIndex = 1
        Me.lbltime.Text = "Monday Dec 13 2010 - 12:50 PM"
        '
        'lblPeriodDates
        '
        Me.lblPeriodDates.AutoSize = True
        Me.lblPeriodDates.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriodDates.ForeColor = System.Drawing.Color.White
        Me.lblPeriodDates.Location = New System.Drawing.Point(22, 9)
        Me.lblPeriodDates.Name = "lblPeriodDates"
        Me.lblPeriodDates.Size = New System.Drawing.Size(310, 24)
        Me.lblPeriodDates.TabIndex = 2
        Me.lblPeriodDates.Text = "Monday Dec 13 2010 - 12:50 PM"
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 41)
        Me.UserControl11.TabIndex = 3
        '
        'txtEmpName
        '
        Me.txtEmpName.AutoSize = True
        Me.txtEmpName.BackColor = System.Drawing.Color.Transparent
        Me.txtEmpName.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.txtEmpName.ForeColor = System.Drawing.Color.White
        Me.txtEmpName.Location = New System.Drawing.Point(68, 23)
        Me.txtEmpName.Name = "txtEmpName"
        Me.txtEmpName.Size = New System.Drawing.Size(186, 46)
        Me.txtEmpName.TabIndex = 2
        Me.txtEmpName.Text = "Time Cards"
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.BackColor = System.Drawing.Color.White
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 93)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.SelectedIndex = 1
        Me.C1DockingTab1.Size = New System.Drawing.Size(1129, 636)
        Me.C1DockingTab1.TabIndex = 13
        Me.C1DockingTab1.VisualStyle = C1.Win.C1Command.VisualStyle.Custom
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.Controls.Add(Me.C1Sizer2)
        Me.C1DockingTabPage1.Controls.Add(Me.Panel1)
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1127, 611)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.Text = "Password"
        '
        'C1Sizer2
        '
        Me.C1Sizer2.Controls.Add(Me.Panel6)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = "1.46627565982405:False:False;83.8709677419355:False:False;9.97067448680352:Fals" & _
            "e:False;" & vbTab & "34.4276841171251:False:False;30.3460514640639:False:False;33.8065661047" & _
            "028:False:False;"
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 270)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(1127, 341)
        Me.C1Sizer2.TabIndex = 87
        Me.C1Sizer2.Text = "C1Sizer2"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.btn7)
        Me.Panel6.Controls.Add(Me.btn4)
        Me.Panel6.Controls.Add(Me.btn1)
        Me.Panel6.Controls.Add(Me.cmdClear)
        Me.Panel6.Controls.Add(Me.btn0)
        Me.Panel6.Controls.Add(Me.btn8)
        Me.Panel6.Controls.Add(Me.btn5)
        Me.Panel6.Controls.Add(Me.btn2)
        Me.Panel6.Controls.Add(Me.btn9)
        Me.Panel6.Controls.Add(Me.btn6)
        Me.Panel6.Controls.Add(Me.btn3)
        Me.Panel6.Location = New System.Drawing.Point(396, 13)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(342, 286)
        Me.Panel6.TabIndex = 86
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn7.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(8, 8)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(104, 64)
        Me.btn7.TabIndex = 85
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn4.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(8, 76)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(104, 64)
        Me.btn4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn4.TabIndex = 75
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn1.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(8, 144)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(104, 64)
        Me.btn1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn1.TabIndex = 76
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'cmdClear
        '
        Me.cmdClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdClear.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.cmdClear.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdClear.Location = New System.Drawing.Point(118, 212)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(214, 64)
        Me.cmdClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClear.TabIndex = 84
        Me.cmdClear.Text = "CLEAR"
        Me.cmdClear.TextColor = System.Drawing.Color.White
        '
        'btn0
        '
        Me.btn0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn0.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn0.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn0.Location = New System.Drawing.Point(8, 212)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(104, 64)
        Me.btn0.TabIndex = 77
        Me.btn0.Text = "0"
        Me.btn0.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn8.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(118, 8)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(104, 64)
        Me.btn8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn8.TabIndex = 78
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn5.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(118, 76)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(104, 64)
        Me.btn5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn5.TabIndex = 79
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn2.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(118, 144)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(104, 64)
        Me.btn2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn2.TabIndex = 80
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn9.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(228, 8)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(104, 64)
        Me.btn9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn9.TabIndex = 81
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn6.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(228, 76)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(104, 64)
        Me.btn6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn6.TabIndex = 82
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn3.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(228, 144)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(104, 64)
        Me.btn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn3.TabIndex = 83
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.C1Sizer1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1127, 270)
        Me.Panel1.TabIndex = 0
        '
        'C1Sizer1
        '
        Me.C1Sizer1.Controls.Add(Me.Panel7)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "11.1111111111111:False:False;82.2222222222222:False:False;0.740740740740741:Fals" & _
            "e:False;" & vbTab & "34.4276841171251:False:False;30.3460514640639:False:False;33.8065661047" & _
            "028:False:False;"
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1127, 270)
        Me.C1Sizer1.TabIndex = 19
        Me.C1Sizer1.Text = "C1Sizer1"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.lbltime2)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Controls.Add(Me.txtpass)
        Me.Panel7.Location = New System.Drawing.Point(396, 38)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(342, 222)
        Me.Panel7.TabIndex = 19
        '
        'lbltime2
        '
        Me.lbltime2.AutoSize = True
        Me.lbltime2.BackColor = System.Drawing.Color.Transparent
        Me.lbltime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltime2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.lbltime2.Location = New System.Drawing.Point(15, 25)
        Me.lbltime2.Name = "lbltime2"
        Me.lbltime2.Size = New System.Drawing.Size(310, 24)
        Me.lbltime2.TabIndex = 18
        Me.lbltime2.Text = "Monday Dec 13 2010 - 12:50 PM"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(74, 161)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Type in your 4 digit PIN"
        '
        'txtpass
        '
        Me.txtpass.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpass.Location = New System.Drawing.Point(15, 80)
        Me.txtpass.Name = "txtpass"
        Me.txtpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtpass.Size = New System.Drawing.Size(310, 47)
        Me.txtpass.TabIndex = 16
        Me.txtpass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.C1TrueDBGrid1)
        Me.C1DockingTabPage2.Controls.Add(Me.Panel2)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1127, 611)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.Text = "Clock In"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupControl1)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 370)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1127, 241)
        Me.Panel2.TabIndex = 20
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtOT1)
        Me.GroupControl1.Controls.Add(Me.txtTotalHours)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(741, 241)
        Me.GroupControl1.TabIndex = 20
        Me.GroupControl1.Text = "Summary"
        '
        'txtOT1
        '
        Me.txtOT1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.25!, System.Drawing.FontStyle.Bold)
        Me.txtOT1.Location = New System.Drawing.Point(449, 127)
        Me.txtOT1.Name = "txtOT1"
        Me.txtOT1.Size = New System.Drawing.Size(258, 48)
        Me.txtOT1.TabIndex = 3
        '
        'txtTotalHours
        '
        Me.txtTotalHours.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 31.25!, System.Drawing.FontStyle.Bold)
        Me.txtTotalHours.Location = New System.Drawing.Point(449, 43)
        Me.txtTotalHours.Name = "txtTotalHours"
        Me.txtTotalHours.Size = New System.Drawing.Size(258, 48)
        Me.txtTotalHours.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(360, 46)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Total Hours Pay Period"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label3.Location = New System.Drawing.Point(8, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(421, 46)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Total Hours Worked Today"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.CmdLunch)
        Me.Panel5.Controls.Add(Me.cmdClock)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(741, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(386, 241)
        Me.Panel5.TabIndex = 22
        '
        'CmdLunch
        '
        Me.CmdLunch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.CmdLunch.Appearance.Options.UseFont = True
        Me.CmdLunch.Location = New System.Drawing.Point(16, 123)
        Me.CmdLunch.LookAndFeel.SkinName = "Metropolis Dark"
        Me.CmdLunch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CmdLunch.Name = "CmdLunch"
        Me.CmdLunch.Size = New System.Drawing.Size(350, 106)
        Me.CmdLunch.TabIndex = 19
        Me.CmdLunch.Text = "Lunch Out"
        '
        'cmdClock
        '
        Me.cmdClock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold)
        Me.cmdClock.Appearance.Options.UseFont = True
        Me.cmdClock.Location = New System.Drawing.Point(16, 11)
        Me.cmdClock.LookAndFeel.SkinName = "Metropolis Dark"
        Me.cmdClock.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdClock.Name = "cmdClock"
        Me.cmdClock.Size = New System.Drawing.Size(350, 106)
        Me.cmdClock.TabIndex = 18
        Me.cmdClock.Text = "Clock In"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtClockOut)
        Me.Panel3.Controls.Add(Me.txtClockIn)
        Me.Panel3.Location = New System.Drawing.Point(54, 9)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(251, 61)
        Me.Panel3.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 24)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Monday Dec 13 2010 - 12:50 PM"
        Me.Label2.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(9, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Time Out:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(209, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Time In:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Visible = False
        '
        'txtClockOut
        '
        Me.txtClockOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClockOut.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClockOut.Location = New System.Drawing.Point(95, 3)
        Me.txtClockOut.Name = "txtClockOut"
        Me.txtClockOut.ReadOnly = True
        Me.txtClockOut.Size = New System.Drawing.Size(112, 20)
        Me.txtClockOut.TabIndex = 15
        Me.txtClockOut.TabStop = False
        Me.txtClockOut.Visible = False
        '
        'txtClockIn
        '
        Me.txtClockIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClockIn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClockIn.Location = New System.Drawing.Point(295, 3)
        Me.txtClockIn.Name = "txtClockIn"
        Me.txtClockIn.ReadOnly = True
        Me.txtClockIn.Size = New System.Drawing.Size(112, 20)
        Me.txtClockIn.TabIndex = 14
        Me.txtClockIn.TabStop = False
        Me.txtClockIn.Visible = False
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AllowUpdate = False
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.DataSource = Me.ClockInBindingSource
        Me.C1TrueDBGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.RowHeight = 20
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1127, 611)
        Me.C1TrueDBGrid1.TabIndex = 13
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'ClockInBindingSource
        '
        Me.ClockInBindingSource.DataMember = "ClockIn"
        Me.ClockInBindingSource.DataSource = Me.POSDataSet
        '
        'POSDataSet
        '
        Me.POSDataSet.DataSetName = "POSDataSet"
        Me.POSDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timer2
        '
        Me.Timer2.Interval = 90000
        '
        'ClockInTableAdapter
        '
        Me.ClockInTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'ucTimeCardPunch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucTimeCardPunch"
        Me.Size = New System.Drawing.Size(1129, 729)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClockInBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lbltime As System.Windows.Forms.Label
    Friend WithEvents lblPeriodDates As System.Windows.Forms.Label
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents txtEmpName As System.Windows.Forms.Label
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbltime2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtpass As System.Windows.Forms.TextBox
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents btn7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents cmdClear As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn0 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btn3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Clock As System.Windows.Forms.Timer
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CmdLunch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtOT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTotalHours As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ClockInBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POSDataSet As CalneLix.POSDataSet
    Friend WithEvents ClockInTableAdapter As CalneLix.POSDataSetTableAdapters.ClockInTableAdapter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtClockOut As System.Windows.Forms.TextBox
    Friend WithEvents txtClockIn As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents C1Sizer1 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents Panel7 As System.Windows.Forms.Panel

End Class
