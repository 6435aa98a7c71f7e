<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiftCardAmount
    Inherits System.Windows.Forms.Form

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
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.cmdOK = New MetroFramework.Controls.MetroButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btn00 = New DevComponents.DotNetBar.ButtonX()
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
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(370, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Enter Gift Card Amount"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'cmdOK
        '
        Me.cmdOK.AutoSize = True
        Me.cmdOK.Highlight = True
        Me.cmdOK.Location = New System.Drawing.Point(212, 444)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(144, 46)
        Me.cmdOK.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdOK.TabIndex = 124
        Me.cmdOK.Text = "C&ontinue"
        Me.cmdOK.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(409, 93)
        Me.Panel4.TabIndex = 123
        '
        'btn00
        '
        Me.btn00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn00.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn00.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn00.Location = New System.Drawing.Point(142, 371)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(104, 64)
        Me.btn00.TabIndex = 121
        Me.btn00.Text = "00"
        Me.btn00.TextColor = System.Drawing.Color.White
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(32, 167)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(104, 64)
        Me.btn7.TabIndex = 120
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(32, 235)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(104, 64)
        Me.btn4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn4.TabIndex = 110
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(32, 303)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(104, 64)
        Me.btn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btn1.TabIndex = 111
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'cmdClear
        '
        Me.cmdClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdClear.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.cmdClear.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdClear.Location = New System.Drawing.Point(252, 371)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(104, 64)
        Me.cmdClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClear.TabIndex = 119
        Me.cmdClear.Text = "CLR"
        Me.cmdClear.TextColor = System.Drawing.Color.White
        '
        'btn0
        '
        Me.btn0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn0.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn0.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn0.Location = New System.Drawing.Point(32, 371)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(104, 64)
        Me.btn0.TabIndex = 112
        Me.btn0.Text = "0"
        Me.btn0.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(142, 167)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(104, 64)
        Me.btn8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn8.TabIndex = 113
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(142, 235)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(104, 64)
        Me.btn5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn5.TabIndex = 114
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(142, 303)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(104, 64)
        Me.btn2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn2.TabIndex = 115
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn9.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(252, 167)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(104, 64)
        Me.btn9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn9.TabIndex = 116
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(252, 235)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(104, 64)
        Me.btn6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn6.TabIndex = 117
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010WithBackground
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(252, 303)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(104, 64)
        Me.btn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn3.TabIndex = 118
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'txtamount
        '
        Me.txtamount.BackColor = System.Drawing.Color.White
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtamount.ForeColor = System.Drawing.Color.Black
        Me.txtamount.Location = New System.Drawing.Point(31, 99)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(325, 62)
        Me.txtamount.TabIndex = 122
        Me.txtamount.Text = "0.00"
        Me.txtamount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(32, 444)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(144, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 125
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmGiftCardAmount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(409, 509)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Panel4)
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
        Me.Controls.Add(Me.txtamount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmGiftCardAmount"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents cmdOK As MetroFramework.Controls.MetroButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btn00 As DevComponents.DotNetBar.ButtonX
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
    Public WithEvents txtamount As System.Windows.Forms.TextBox
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
End Class
