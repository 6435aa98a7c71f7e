<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiscount))
        Me.btnPercent = New System.Windows.Forms.RadioButton()
        Me.btnFixedAmount = New System.Windows.Forms.RadioButton()
        Me.txtDiscount = New C1.Win.C1Input.C1TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.cmdContinue = New MetroFramework.Controls.MetroButton()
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
        CType(Me.txtDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPercent
        '
        Me.btnPercent.AutoSize = True
        Me.btnPercent.Checked = True
        Me.btnPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPercent.ForeColor = System.Drawing.Color.Black
        Me.btnPercent.Location = New System.Drawing.Point(6, 19)
        Me.btnPercent.Name = "btnPercent"
        Me.btnPercent.Size = New System.Drawing.Size(111, 29)
        Me.btnPercent.TabIndex = 50
        Me.btnPercent.TabStop = True
        Me.btnPercent.Text = "Percent"
        Me.btnPercent.UseVisualStyleBackColor = True
        '
        'btnFixedAmount
        '
        Me.btnFixedAmount.AutoSize = True
        Me.btnFixedAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFixedAmount.ForeColor = System.Drawing.Color.Black
        Me.btnFixedAmount.Location = New System.Drawing.Point(130, 19)
        Me.btnFixedAmount.Name = "btnFixedAmount"
        Me.btnFixedAmount.Size = New System.Drawing.Size(174, 29)
        Me.btnFixedAmount.TabIndex = 51
        Me.btnFixedAmount.Text = "Fixed Amount"
        Me.btnFixedAmount.UseVisualStyleBackColor = True
        '
        'txtDiscount
        '
        Me.txtDiscount.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtDiscount.Location = New System.Drawing.Point(12, 99)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(326, 60)
        Me.txtDiscount.TabIndex = 1
        Me.txtDiscount.Tag = Nothing
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDiscount.TextDetached = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnPercent)
        Me.GroupBox1.Controls.Add(Me.btnFixedAmount)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 164)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(323, 62)
        Me.GroupBox1.TabIndex = 69
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Type of Discount"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.UserControl11)
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(350, 93)
        Me.Panel4.TabIndex = 108
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(13, 25)
        Me.UserControl11.Margin = New System.Windows.Forms.Padding(4)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 41)
        Me.UserControl11.TabIndex = 4
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(74, 25)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(152, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Discount"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'cmdContinue
        '
        Me.cmdContinue.AutoSize = True
        Me.cmdContinue.Highlight = True
        Me.cmdContinue.Location = New System.Drawing.Point(12, 510)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(324, 46)
        Me.cmdContinue.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdContinue.TabIndex = 121
        Me.cmdContinue.Text = "&Continue"
        Me.cmdContinue.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'btn00
        '
        Me.btn00.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn00.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn00.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn00.Location = New System.Drawing.Point(122, 440)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(104, 64)
        Me.btn00.TabIndex = 120
        Me.btn00.Text = "00"
        Me.btn00.TextColor = System.Drawing.Color.White
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn7.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(12, 236)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(104, 64)
        Me.btn7.TabIndex = 119
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn4.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(12, 304)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(104, 64)
        Me.btn4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn4.TabIndex = 109
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(12, 372)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(104, 64)
        Me.btn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.btn1.TabIndex = 110
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'cmdClear
        '
        Me.cmdClear.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.cmdClear.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.cmdClear.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdClear.Location = New System.Drawing.Point(232, 440)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(104, 64)
        Me.cmdClear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdClear.TabIndex = 118
        Me.cmdClear.Text = "CLR"
        Me.cmdClear.TextColor = System.Drawing.Color.White
        '
        'btn0
        '
        Me.btn0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn0.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn0.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn0.Location = New System.Drawing.Point(12, 440)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(104, 64)
        Me.btn0.TabIndex = 111
        Me.btn0.Text = "0"
        Me.btn0.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn8.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(122, 236)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(104, 64)
        Me.btn8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn8.TabIndex = 112
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn5.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(122, 304)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(104, 64)
        Me.btn5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn5.TabIndex = 113
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(122, 372)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(104, 64)
        Me.btn2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn2.TabIndex = 114
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn9.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(232, 236)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(104, 64)
        Me.btn9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn9.TabIndex = 115
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn6.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(232, 304)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(104, 64)
        Me.btn6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn6.TabIndex = 116
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn3.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(232, 372)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(104, 64)
        Me.btn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn3.TabIndex = 117
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'frmDiscount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(350, 565)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdContinue)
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
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtDiscount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmDiscount"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.txtDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPercent As System.Windows.Forms.RadioButton
    Friend WithEvents btnFixedAmount As System.Windows.Forms.RadioButton
    Friend WithEvents txtDiscount As C1.Win.C1Input.C1TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents cmdContinue As MetroFramework.Controls.MetroButton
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
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
End Class
