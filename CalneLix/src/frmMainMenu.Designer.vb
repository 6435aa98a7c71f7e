<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMenu))
        Me.Mode = New System.Windows.Forms.Panel()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblVersion2 = New System.Windows.Forms.Label()
        Me.cmdReturn = New C1.Win.C1Input.C1Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.cmdUsers = New C1.Win.C1Input.C1Button()
        Me.cmdMode = New C1.Win.C1Input.C1Button()
        Me.cmdRestart = New C1.Win.C1Input.C1Button()
        Me.cmdInit = New C1.Win.C1Input.C1Button()
        Me.cmdLoadOfflineData = New C1.Win.C1Input.C1Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Mode.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.Color.Lime
        Me.Mode.Controls.Add(Me.ModeLabel)
        Me.Mode.Dock = System.Windows.Forms.DockStyle.Top
        Me.Mode.Location = New System.Drawing.Point(0, 0)
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(677, 61)
        Me.Mode.TabIndex = 2
        '
        'ModeLabel
        '
        Me.ModeLabel.AutoSize = True
        Me.ModeLabel.Font = New System.Drawing.Font("Courier New", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeLabel.Location = New System.Drawing.Point(203, 9)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(248, 40)
        Me.ModeLabel.TabIndex = 0
        Me.ModeLabel.Text = "ONLINE MODE"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel3.Controls.Add(Me.lblVersion2)
        Me.Panel3.Controls.Add(Me.cmdReturn)
        Me.Panel3.Controls.Add(Me.lblVersion)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 515)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(677, 59)
        Me.Panel3.TabIndex = 4
        '
        'lblVersion2
        '
        Me.lblVersion2.AutoSize = True
        Me.lblVersion2.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion2.Location = New System.Drawing.Point(7, 31)
        Me.lblVersion2.Name = "lblVersion2"
        Me.lblVersion2.Size = New System.Drawing.Size(82, 24)
        Me.lblVersion2.TabIndex = 6
        Me.lblVersion2.Text = "Version"
        '
        'cmdReturn
        '
        Me.cmdReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturn.Location = New System.Drawing.Point(492, 13)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(172, 34)
        Me.cmdReturn.TabIndex = 8
        Me.cmdReturn.Text = "Return"
        Me.cmdReturn.UseVisualStyleBackColor = True
        Me.cmdReturn.VisualStyleBaseStyle = CType(7, C1.Win.C1Input.VisualStyle)
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(7, 5)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(82, 24)
        Me.lblVersion.TabIndex = 5
        Me.lblVersion.Text = "Version"
        '
        'cmdUsers
        '
        Me.cmdUsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUsers.Location = New System.Drawing.Point(12, 129)
        Me.cmdUsers.Name = "cmdUsers"
        Me.cmdUsers.Size = New System.Drawing.Size(248, 51)
        Me.cmdUsers.TabIndex = 9
        Me.cmdUsers.Text = "Load User Tables"
        Me.cmdUsers.UseVisualStyleBackColor = True
        Me.cmdUsers.VisualStyleBaseStyle = CType(7, C1.Win.C1Input.VisualStyle)
        '
        'cmdMode
        '
        Me.cmdMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMode.Location = New System.Drawing.Point(12, 205)
        Me.cmdMode.Name = "cmdMode"
        Me.cmdMode.Size = New System.Drawing.Size(248, 51)
        Me.cmdMode.TabIndex = 10
        Me.cmdMode.Text = "Switch Mode"
        Me.cmdMode.UseVisualStyleBackColor = True
        Me.cmdMode.VisualStyleBaseStyle = CType(7, C1.Win.C1Input.VisualStyle)
        '
        'cmdRestart
        '
        Me.cmdRestart.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRestart.Location = New System.Drawing.Point(12, 357)
        Me.cmdRestart.Name = "cmdRestart"
        Me.cmdRestart.Size = New System.Drawing.Size(248, 51)
        Me.cmdRestart.TabIndex = 12
        Me.cmdRestart.Text = "Restart Software"
        Me.cmdRestart.UseVisualStyleBackColor = True
        Me.cmdRestart.VisualStyleBaseStyle = CType(7, C1.Win.C1Input.VisualStyle)
        '
        'cmdInit
        '
        Me.cmdInit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInit.Location = New System.Drawing.Point(12, 433)
        Me.cmdInit.Name = "cmdInit"
        Me.cmdInit.Size = New System.Drawing.Size(248, 51)
        Me.cmdInit.TabIndex = 13
        Me.cmdInit.Text = "Initialize Pinpad"
        Me.cmdInit.UseVisualStyleBackColor = True
        Me.cmdInit.VisualStyleBaseStyle = CType(7, C1.Win.C1Input.VisualStyle)
        '
        'cmdLoadOfflineData
        '
        Me.cmdLoadOfflineData.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLoadOfflineData.Location = New System.Drawing.Point(289, 129)
        Me.cmdLoadOfflineData.Name = "cmdLoadOfflineData"
        Me.cmdLoadOfflineData.Size = New System.Drawing.Size(248, 51)
        Me.cmdLoadOfflineData.TabIndex = 14
        Me.cmdLoadOfflineData.Text = "Update Backup DB"
        Me.cmdLoadOfflineData.UseVisualStyleBackColor = True
        Me.cmdLoadOfflineData.VisualStyleBaseStyle = CType(7, C1.Win.C1Input.VisualStyle)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(677, 61)
        Me.Panel2.TabIndex = 15
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Location = New System.Drawing.Point(35, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(66, 49)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(203, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(288, 39)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Register Utilities"
        '
        'frmMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(677, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmdLoadOfflineData)
        Me.Controls.Add(Me.cmdInit)
        Me.Controls.Add(Me.cmdRestart)
        Me.Controls.Add(Me.cmdMode)
        Me.Controls.Add(Me.cmdUsers)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Mode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMainMenu"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Mode.ResumeLayout(False)
        Me.Mode.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Mode As System.Windows.Forms.Panel
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cmdReturn As C1.Win.C1Input.C1Button
    Friend WithEvents cmdUsers As C1.Win.C1Input.C1Button
    Friend WithEvents cmdMode As C1.Win.C1Input.C1Button
    Friend WithEvents cmdRestart As C1.Win.C1Input.C1Button
    Friend WithEvents cmdInit As C1.Win.C1Input.C1Button
    Friend WithEvents lblVersion2 As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents cmdLoadOfflineData As C1.Win.C1Input.C1Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
