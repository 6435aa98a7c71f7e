<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashBack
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
        Me.txtAmount = New System.Windows.Forms.TextBox()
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
        Me.btn00 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.cmdSelect = New MetroFramework.Controls.MetroButton()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.White
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmount.ForeColor = System.Drawing.Color.Black
        Me.txtAmount.Location = New System.Drawing.Point(12, 114)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(325, 62)
        Me.txtAmount.TabIndex = 106
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn7.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(13, 182)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(104, 64)
        Me.btn7.TabIndex = 73
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn4.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(13, 250)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(104, 64)
        Me.btn4.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn4.TabIndex = 63
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn1.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(13, 318)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(104, 64)
        Me.btn1.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn1.TabIndex = 64
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'cmdClear
        '
        Me.cmdClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.cmdClear.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.cmdClear.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdClear.Location = New System.Drawing.Point(233, 386)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(104, 64)
        Me.cmdClear.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.cmdClear.TabIndex = 72
        Me.cmdClear.Text = "CLR"
        Me.cmdClear.TextColor = System.Drawing.Color.White
        '
        'btn0
        '
        Me.btn0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn0.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn0.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn0.Location = New System.Drawing.Point(13, 386)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(104, 64)
        Me.btn0.TabIndex = 65
        Me.btn0.Text = "0"
        Me.btn0.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn8.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(123, 182)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(104, 64)
        Me.btn8.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn8.TabIndex = 66
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn5.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(123, 250)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(104, 64)
        Me.btn5.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn5.TabIndex = 67
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn2.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(123, 318)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(104, 64)
        Me.btn2.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn2.TabIndex = 68
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn9.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(233, 182)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(104, 64)
        Me.btn9.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn9.TabIndex = 69
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn6.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(233, 250)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(104, 64)
        Me.btn6.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn6.TabIndex = 70
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn3.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(233, 318)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(104, 64)
        Me.btn3.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btn3.TabIndex = 71
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'btn00
        '
        Me.btn00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn00.BackColor = System.Drawing.Color.FromArgb(0, 169, 254)
        Me.btn00.ColorTable = CType(8, DevComponents.DotNetBar.eButtonColor)
        Me.btn00.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn00.Location = New System.Drawing.Point(123, 386)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(104, 64)
        Me.btn00.TabIndex = 74
        Me.btn00.Text = "00"
        Me.btn00.TextColor = System.Drawing.Color.White
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(68, 87, 150)
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(351, 93)
        Me.Panel4.TabIndex = 107
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(169, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Cash Back"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'MetroButton1
        '
        Me.MetroButton1.Location = New System.Drawing.Point(100, 20)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(75, 23)
        Me.MetroButton1.TabIndex = 0
        '
        'cmdSelect
        '
        Me.cmdSelect.AutoSize = True
        Me.cmdSelect.Highlight = True
        Me.cmdSelect.Location = New System.Drawing.Point(13, 456)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(324, 46)
        Me.cmdSelect.Style = CType(3, MetroFramework.MetroColorStyle)
        Me.cmdSelect.TabIndex = 108
        Me.cmdSelect.Text = "&Continue"
        Me.cmdSelect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmCashBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(351, 513)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdSelect)
        Me.Controls.Add(Me.btn00)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Panel4)
        Me.Name = "frmCashBack"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents txtAmount As System.Windows.Forms.TextBox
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
    Friend WithEvents btn00 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSelect As MetroFramework.Controls.MetroButton
End Class
