<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLogIn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucLogIn))
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblIdNumber = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.PanelSignIn = New System.Windows.Forms.Panel()
        Me.lblUser = New MetroFramework.Controls.MetroLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.cmdSignInBack = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.cmLogIn = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel64 = New MetroFramework.Controls.MetroLabel()
        Me.TimerSignInForm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSignInFormClose = New System.Windows.Forms.Timer(Me.components)
        Me.touchKeyboard1 = New DevComponents.DotNetBar.Keyboard.TouchKeyboard()
        Me.lblPause = New System.Windows.Forms.Label()
        Me.TimerShown = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MetroTile1 = New MetroFramework.Controls.MetroTile()
        Me.PanelPassword = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PanelSignIn.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelPassword.SuspendLayout()
        Me.SuspendLayout()
        '
        'TileControl1
        '
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TileControl1.AppearanceItem.Selected.BorderColor = System.Drawing.Color.Black
        Me.TileControl1.AppearanceItem.Selected.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.TileControl1.AppearanceText.Font = New System.Drawing.Font("Segoe UI", 25.25!, System.Drawing.FontStyle.Bold)
        Me.TileControl1.AppearanceText.ForeColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceText.Options.UseFont = True
        Me.TileControl1.AppearanceText.Options.UseForeColor = True
        Me.TileControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.MaxId = 4
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.ScrollMode = CType(2, DevExpress.XtraEditors.TileControlScrollMode)
        Me.TileControl1.ShowGroupText = True
        Me.TileControl1.ShowText = True
        Me.TileControl1.Size = New System.Drawing.Size(1151, 695)
        Me.TileControl1.TabIndex = 1
        Me.TileControl1.Text = "DraleVik Login Screen"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Location = New System.Drawing.Point(672, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(450, 71)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblIdNumber)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblVersion)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 695)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 29, 20)
        Me.Panel1.Size = New System.Drawing.Size(1151, 91)
        Me.Panel1.TabIndex = 3
        '
        'lblIdNumber
        '
        Me.lblIdNumber.AutoSize = True
        Me.lblIdNumber.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblIdNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdNumber.Location = New System.Drawing.Point(118, 0)
        Me.lblIdNumber.Name = "lblIdNumber"
        Me.lblIdNumber.Size = New System.Drawing.Size(0, 21)
        Me.lblIdNumber.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 21)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "  "
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(0, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(100, 21)
        Me.lblVersion.TabIndex = 20
        Me.lblVersion.Text = "Version 1.0.0"
        '
        'PanelSignIn
        '
        Me.PanelSignIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSignIn.Controls.Add(Me.PanelPassword)
        Me.PanelSignIn.Controls.Add(Me.lblUser)
        Me.PanelSignIn.Controls.Add(Me.Panel9)
        Me.PanelSignIn.Controls.Add(Me.PanelEx1)
        Me.PanelSignIn.Controls.Add(Me.cmLogIn)
        Me.PanelSignIn.Controls.Add(Me.MetroLabel64)
        Me.PanelSignIn.Location = New System.Drawing.Point(555, 3)
        Me.PanelSignIn.Name = "PanelSignIn"
        Me.PanelSignIn.Size = New System.Drawing.Size(396, 659)
        Me.PanelSignIn.TabIndex = 4
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblUser.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.lblUser.ForeColor = System.Drawing.Color.Transparent
        Me.lblUser.Location = New System.Drawing.Point(20, 99)
        Me.lblUser.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(92, 25)
        Me.lblUser.Style = MetroFramework.MetroColorStyle.Silver
        Me.lblUser.TabIndex = 157
        Me.lblUser.Text = "Password"
        Me.lblUser.UseStyleColors = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.cmdSignInBack)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(394, 93)
        Me.Panel9.TabIndex = 10
        '
        'cmdSignInBack
        '
        Me.cmdSignInBack.BackColor = System.Drawing.Color.Transparent
        Me.cmdSignInBack.BackgroundImage = CType(resources.GetObject("cmdSignInBack.BackgroundImage"), System.Drawing.Image)
        Me.cmdSignInBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSignInBack.Location = New System.Drawing.Point(17, 23)
        Me.cmdSignInBack.Name = "cmdSignInBack"
        Me.cmdSignInBack.Size = New System.Drawing.Size(45, 45)
        Me.cmdSignInBack.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(122, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Sign In"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.Color.WhiteSmoke
        Me.PanelEx1.ColorSchemeStyle = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx1.Controls.Add(Me.txtPassword)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Location = New System.Drawing.Point(17, 202)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(327, 44)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelEx1.Style.BorderWidth = 2
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 156
        '
        'txtPassword
        '
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(3, 7)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtPassword.Size = New System.Drawing.Size(319, 31)
        Me.txtPassword.TabIndex = 0
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'cmLogIn
        '
        Me.cmLogIn.Highlight = True
        Me.cmLogIn.Location = New System.Drawing.Point(17, 252)
        Me.cmLogIn.Name = "cmLogIn"
        Me.cmLogIn.Size = New System.Drawing.Size(153, 54)
        Me.cmLogIn.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmLogIn.TabIndex = 155
        Me.cmLogIn.Text = "Sign in"
        Me.cmLogIn.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'MetroLabel64
        '
        Me.MetroLabel64.AutoSize = True
        Me.MetroLabel64.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel64.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel64.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel64.Location = New System.Drawing.Point(17, 163)
        Me.MetroLabel64.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel64.Name = "MetroLabel64"
        Me.MetroLabel64.Size = New System.Drawing.Size(92, 25)
        Me.MetroLabel64.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel64.TabIndex = 154
        Me.MetroLabel64.Text = "Password"
        Me.MetroLabel64.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel64.UseStyleColors = True
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'touchKeyboard1
        '
        Me.touchKeyboard1.FloatingLocation = New System.Drawing.Point(0, 500)
        Me.touchKeyboard1.FloatingSize = New System.Drawing.Size(740, 250)
        Me.touchKeyboard1.Location = New System.Drawing.Point(100, 400)
        Me.touchKeyboard1.Size = New System.Drawing.Size(0, 0)
        Me.touchKeyboard1.Text = "Keyboard"
        '
        'lblPause
        '
        Me.lblPause.AutoSize = True
        Me.lblPause.BackColor = System.Drawing.Color.Transparent
        Me.lblPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPause.ForeColor = System.Drawing.Color.Silver
        Me.lblPause.Location = New System.Drawing.Point(3, 74)
        Me.lblPause.Name = "lblPause"
        Me.lblPause.Size = New System.Drawing.Size(483, 73)
        Me.lblPause.TabIndex = 18
        Me.lblPause.Text = "Station Paused"
        Me.lblPause.Visible = False
        '
        'TimerShown
        '
        Me.TimerShown.Interval = 500
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(113, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 25)
        Me.Label2.TabIndex = 212
        Me.Label2.Text = "tallebex123"
        '
        'MetroTile1
        '
        Me.MetroTile1.Location = New System.Drawing.Point(10, 11)
        Me.MetroTile1.Name = "MetroTile1"
        Me.MetroTile1.Size = New System.Drawing.Size(309, 22)
        Me.MetroTile1.Style = MetroFramework.MetroColorStyle.Pink
        Me.MetroTile1.TabIndex = 221
        Me.MetroTile1.Text = "Password"
        Me.MetroTile1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTile1.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        '
        'PanelPassword
        '
        Me.PanelPassword.Controls.Add(Me.MetroTile1)
        Me.PanelPassword.Controls.Add(Me.Label2)
        Me.PanelPassword.Location = New System.Drawing.Point(20, 354)
        Me.PanelPassword.Name = "PanelPassword"
        Me.PanelPassword.Size = New System.Drawing.Size(340, 80)
        Me.PanelPassword.TabIndex = 222
        Me.PanelPassword.Visible = False
        '
        'ucLogIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PanelSignIn)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblPause)
        Me.Name = "ucLogIn"
        Me.Size = New System.Drawing.Size(1151, 786)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelSignIn.ResumeLayout(False)
        Me.PanelSignIn.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        Me.PanelPassword.ResumeLayout(False)
        Me.PanelPassword.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelSignIn As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents cmdSignInBack As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TimerSignInForm As System.Windows.Forms.Timer
    Private WithEvents MetroLabel64 As MetroFramework.Controls.MetroLabel
    Private WithEvents cmLogIn As MetroFramework.Controls.MetroButton
    Friend WithEvents TimerSignInFormClose As System.Windows.Forms.Timer
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Private WithEvents touchKeyboard1 As DevComponents.DotNetBar.Keyboard.TouchKeyboard
    Friend WithEvents lblPause As System.Windows.Forms.Label
    Private WithEvents lblUser As MetroFramework.Controls.MetroLabel
    Friend WithEvents lblIdNumber As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TimerShown As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelPassword As System.Windows.Forms.Panel
    Friend WithEvents MetroTile1 As MetroFramework.Controls.MetroTile

End Class
