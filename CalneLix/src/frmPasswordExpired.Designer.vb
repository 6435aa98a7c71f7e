<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPasswordExpired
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblHeaderCustomer = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdCancel = New MetroFramework.Controls.MetroButton
        Me.cmdSave = New MetroFramework.Controls.MetroButton
        Me.txtold = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.txtnew = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(27, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Old Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(27, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "New Password"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(463, 93)
        Me.Panel4.TabIndex = 22
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(281, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Password Expired"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdCancel)
        Me.Panel1.Controls.Add(Me.cmdSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 272)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 59)
        Me.Panel1.TabIndex = 23
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(12, 6)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "&Close"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSave
        '
        Me.cmdSave.AutoSize = True
        Me.cmdSave.Highlight = True
        Me.cmdSave.Location = New System.Drawing.Point(308, 6)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(143, 46)
        Me.cmdSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSave.TabIndex = 19
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'txtold
        '
        Me.txtold.AutoSelectAll = True
        Me.txtold.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtold.Border.BorderBottomWidth = 2
        Me.txtold.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtold.Border.BorderLeftWidth = 2
        Me.txtold.Border.BorderRightWidth = 2
        Me.txtold.Border.BorderTopWidth = 2
        Me.txtold.Border.Class = "TextBoxBorder"
        Me.txtold.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.txtold.FocusHighlightEnabled = True
        Me.txtold.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtold.ForeColor = System.Drawing.Color.Black
        Me.txtold.Location = New System.Drawing.Point(31, 141)
        Me.txtold.Name = "txtold"
        Me.txtold.Size = New System.Drawing.Size(394, 31)
        Me.txtold.TabIndex = 24
        '
        'txtnew
        '
        Me.txtnew.AutoSelectAll = True
        Me.txtnew.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtnew.Border.BorderBottomWidth = 2
        Me.txtnew.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtnew.Border.BorderLeftWidth = 2
        Me.txtnew.Border.BorderRightWidth = 2
        Me.txtnew.Border.BorderTopWidth = 2
        Me.txtnew.Border.Class = "TextBoxBorder"
        Me.txtnew.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.txtnew.FocusHighlightEnabled = True
        Me.txtnew.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtnew.ForeColor = System.Drawing.Color.Black
        Me.txtnew.Location = New System.Drawing.Point(31, 200)
        Me.txtnew.Name = "txtnew"
        Me.txtnew.Size = New System.Drawing.Size(394, 31)
        Me.txtnew.TabIndex = 25
        '
        'frmPasswordExpired
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(463, 331)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtnew)
        Me.Controls.Add(Me.txtold)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Name = "frmPasswordExpired"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSave As MetroFramework.Controls.MetroButton
    Friend WithEvents txtold As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtnew As DevComponents.DotNetBar.Controls.TextBoxX
End Class
