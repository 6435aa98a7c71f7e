<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLServerConnectionDialog
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SQLServerConnectionDialog))
        Me.lbServidor = New System.Windows.Forms.Label()
        Me.cbServer = New System.Windows.Forms.ComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.rbAuthenticationWin = New System.Windows.Forms.RadioButton()
        Me.rbAuthenticationSql = New System.Windows.Forms.RadioButton()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lbUsuario = New System.Windows.Forms.Label()
        Me.lbClave = New System.Windows.Forms.Label()
        Me.cbDataBase = New System.Windows.Forms.ComboBox()
        Me.lbBase = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnOK = New MetroFramework.Controls.MetroButton()
        Me.btnCancel = New MetroFramework.Controls.MetroButton()
        Me.btnTest = New MetroFramework.Controls.MetroButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.chkUseLocalDB = New MetroFramework.Controls.MetroToggle()
        Me.Panel9.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbServidor
        '
        Me.lbServidor.AutoSize = True
        Me.lbServidor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbServidor.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbServidor.Location = New System.Drawing.Point(18, 101)
        Me.lbServidor.Name = "lbServidor"
        Me.lbServidor.Size = New System.Drawing.Size(88, 16)
        Me.lbServidor.TabIndex = 0
        Me.lbServidor.Text = "Server Name"
        '
        'cbServer
        '
        Me.cbServer.FormattingEnabled = True
        Me.cbServer.Location = New System.Drawing.Point(21, 118)
        Me.cbServer.Name = "cbServer"
        Me.cbServer.Size = New System.Drawing.Size(320, 21)
        Me.cbServer.TabIndex = 1
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(359, 116)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(82, 23)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "Refresh"
        '
        'rbAuthenticationWin
        '
        Me.rbAuthenticationWin.AutoSize = True
        Me.rbAuthenticationWin.Checked = True
        Me.rbAuthenticationWin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAuthenticationWin.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.rbAuthenticationWin.Location = New System.Drawing.Point(28, 32)
        Me.rbAuthenticationWin.Name = "rbAuthenticationWin"
        Me.rbAuthenticationWin.Size = New System.Drawing.Size(195, 20)
        Me.rbAuthenticationWin.TabIndex = 3
        Me.rbAuthenticationWin.TabStop = True
        Me.rbAuthenticationWin.Text = "Use Windows Authentication"
        Me.rbAuthenticationWin.UseVisualStyleBackColor = True
        '
        'rbAuthenticationSql
        '
        Me.rbAuthenticationSql.AutoSize = True
        Me.rbAuthenticationSql.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAuthenticationSql.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.rbAuthenticationSql.Location = New System.Drawing.Point(28, 54)
        Me.rbAuthenticationSql.Name = "rbAuthenticationSql"
        Me.rbAuthenticationSql.Size = New System.Drawing.Size(209, 20)
        Me.rbAuthenticationSql.TabIndex = 4
        Me.rbAuthenticationSql.Text = "Use SQL Server Authentication"
        '
        'txtUser
        '
        Me.txtUser.Enabled = False
        Me.txtUser.Location = New System.Drawing.Point(120, 83)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(281, 20)
        Me.txtUser.TabIndex = 7
        '
        'txtPassword
        '
        Me.txtPassword.Enabled = False
        Me.txtPassword.Location = New System.Drawing.Point(120, 112)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(281, 20)
        Me.txtPassword.TabIndex = 8
        '
        'lbUsuario
        '
        Me.lbUsuario.AutoSize = True
        Me.lbUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUsuario.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbUsuario.Location = New System.Drawing.Point(37, 87)
        Me.lbUsuario.Name = "lbUsuario"
        Me.lbUsuario.Size = New System.Drawing.Size(37, 16)
        Me.lbUsuario.TabIndex = 9
        Me.lbUsuario.Text = "User"
        '
        'lbClave
        '
        Me.lbClave.AutoSize = True
        Me.lbClave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbClave.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbClave.Location = New System.Drawing.Point(37, 113)
        Me.lbClave.Name = "lbClave"
        Me.lbClave.Size = New System.Drawing.Size(68, 16)
        Me.lbClave.TabIndex = 10
        Me.lbClave.Text = "Password"
        '
        'cbDataBase
        '
        Me.cbDataBase.FormattingEnabled = True
        Me.cbDataBase.Location = New System.Drawing.Point(20, 57)
        Me.cbDataBase.Name = "cbDataBase"
        Me.cbDataBase.Size = New System.Drawing.Size(381, 21)
        Me.cbDataBase.TabIndex = 27
        '
        'lbBase
        '
        Me.lbBase.AutoSize = True
        Me.lbBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBase.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lbBase.Location = New System.Drawing.Point(17, 31)
        Me.lbBase.Name = "lbBase"
        Me.lbBase.Size = New System.Drawing.Size(203, 16)
        Me.lbBase.TabIndex = 36
        Me.lbBase.Text = "Select or enter a database name"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(467, 93)
        Me.Panel9.TabIndex = 35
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
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(261, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "SQL Connection"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtPassword)
        Me.GroupControl1.Controls.Add(Me.txtUser)
        Me.GroupControl1.Controls.Add(Me.rbAuthenticationSql)
        Me.GroupControl1.Controls.Add(Me.rbAuthenticationWin)
        Me.GroupControl1.Controls.Add(Me.lbClave)
        Me.GroupControl1.Controls.Add(Me.lbUsuario)
        Me.GroupControl1.Location = New System.Drawing.Point(21, 174)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(420, 145)
        Me.GroupControl1.TabIndex = 36
        Me.GroupControl1.Text = "Log on to the server"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lbBase)
        Me.GroupControl2.Controls.Add(Me.cbDataBase)
        Me.GroupControl2.Location = New System.Drawing.Point(21, 326)
        Me.GroupControl2.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(420, 111)
        Me.GroupControl2.TabIndex = 37
        Me.GroupControl2.Text = "Connect to database"
        '
        'btnOK
        '
        Me.btnOK.AutoSize = True
        Me.btnOK.Highlight = True
        Me.btnOK.Location = New System.Drawing.Point(21, 455)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 36)
        Me.btnOK.Style = MetroFramework.MetroColorStyle.Blue
        Me.btnOK.TabIndex = 42
        Me.btnOK.Text = "Ok"
        Me.btnOK.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = True
        Me.btnCancel.Highlight = True
        Me.btnCancel.Location = New System.Drawing.Point(127, 455)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(84, 36)
        Me.btnCancel.Style = MetroFramework.MetroColorStyle.Red
        Me.btnCancel.TabIndex = 43
        Me.btnCancel.Text = "Cancel"
        '
        'btnTest
        '
        Me.btnTest.AutoSize = True
        Me.btnTest.Highlight = True
        Me.btnTest.Location = New System.Drawing.Point(357, 455)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(84, 36)
        Me.btnTest.Style = MetroFramework.MetroColorStyle.Blue
        Me.btnTest.TabIndex = 44
        Me.btnTest.Text = "Test"
        Me.btnTest.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.MetroLabel2)
        Me.Panel13.Controls.Add(Me.chkUseLocalDB)
        Me.Panel13.Location = New System.Drawing.Point(21, 148)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(420, 20)
        Me.Panel13.TabIndex = 96
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.MetroLabel2.Location = New System.Drawing.Point(0, 0)
        Me.MetroLabel2.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(81, 19)
        Me.MetroLabel2.Style = MetroFramework.MetroColorStyle.Black
        Me.MetroLabel2.TabIndex = 51
        Me.MetroLabel2.Text = "Use LocalDB"
        Me.MetroLabel2.Theme = MetroFramework.MetroThemeStyle.Dark
        '
        'chkUseLocalDB
        '
        Me.chkUseLocalDB.AutoSize = True
        Me.chkUseLocalDB.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkUseLocalDB.Location = New System.Drawing.Point(340, 0)
        Me.chkUseLocalDB.Name = "chkUseLocalDB"
        Me.chkUseLocalDB.Size = New System.Drawing.Size(80, 20)
        Me.chkUseLocalDB.Style = MetroFramework.MetroColorStyle.Blue
        Me.chkUseLocalDB.TabIndex = 46
        Me.chkUseLocalDB.Text = "Off"
        Me.chkUseLocalDB.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.chkUseLocalDB.UseVisualStyleBackColor = True
        '
        'SQLServerConnectionDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(467, 507)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.cbServer)
        Me.Controls.Add(Me.lbServidor)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "SQLServerConnectionDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbServidor As System.Windows.Forms.Label
    Friend WithEvents cbServer As System.Windows.Forms.ComboBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents rbAuthenticationWin As System.Windows.Forms.RadioButton
    Friend WithEvents rbAuthenticationSql As System.Windows.Forms.RadioButton
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lbUsuario As System.Windows.Forms.Label
    Friend WithEvents lbClave As System.Windows.Forms.Label
    Friend WithEvents cbDataBase As System.Windows.Forms.ComboBox
    Friend WithEvents lbBase As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Private WithEvents btnOK As MetroFramework.Controls.MetroButton
    Private WithEvents btnCancel As MetroFramework.Controls.MetroButton
    Private WithEvents btnTest As MetroFramework.Controls.MetroButton
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Private WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents chkUseLocalDB As MetroFramework.Controls.MetroToggle

End Class
