<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMercurySetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMercurySetup))
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtServer1 = New System.Windows.Forms.TextBox()
        Me.txtServer2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtServer3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtServer4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTimeOut = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMerchantID = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMerchantID2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtcomport = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkUse6550 = New System.Windows.Forms.CheckBox()
        Me.chkuseSig = New System.Windows.Forms.CheckBox()
        Me.chkUseSignonAllInv = New System.Windows.Forms.CheckBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtebtcashback = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtdebitcashback = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ChkPrePaidGiftCard = New System.Windows.Forms.CheckBox()
        Me.chkEBTCash = New System.Windows.Forms.CheckBox()
        Me.chkEBTFood = New System.Windows.Forms.CheckBox()
        Me.chkDebit = New System.Windows.Forms.CheckBox()
        Me.chkCredit = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdSelect = New MetroFramework.Controls.MetroButton()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(-3, 0)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(593, 93)
        Me.Picture1.TabIndex = 13
        Me.Picture1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(20, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 19)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Server 1"
        '
        'txtServer1
        '
        Me.txtServer1.Location = New System.Drawing.Point(143, 106)
        Me.txtServer1.Name = "txtServer1"
        Me.txtServer1.Size = New System.Drawing.Size(423, 20)
        Me.txtServer1.TabIndex = 18
        '
        'txtServer2
        '
        Me.txtServer2.Location = New System.Drawing.Point(143, 132)
        Me.txtServer2.Name = "txtServer2"
        Me.txtServer2.Size = New System.Drawing.Size(423, 20)
        Me.txtServer2.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Location = New System.Drawing.Point(20, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 19)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Server 2"
        '
        'txtServer3
        '
        Me.txtServer3.Location = New System.Drawing.Point(143, 158)
        Me.txtServer3.Name = "txtServer3"
        Me.txtServer3.Size = New System.Drawing.Size(423, 20)
        Me.txtServer3.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(20, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 19)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Server 3"
        '
        'txtServer4
        '
        Me.txtServer4.Location = New System.Drawing.Point(143, 184)
        Me.txtServer4.Name = "txtServer4"
        Me.txtServer4.Size = New System.Drawing.Size(423, 20)
        Me.txtServer4.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(20, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 19)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Server 4"
        '
        'txtTimeOut
        '
        Me.txtTimeOut.Location = New System.Drawing.Point(143, 210)
        Me.txtTimeOut.Name = "txtTimeOut"
        Me.txtTimeOut.Size = New System.Drawing.Size(247, 20)
        Me.txtTimeOut.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(20, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 19)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "TimeOut"
        '
        'txtMerchantID
        '
        Me.txtMerchantID.Location = New System.Drawing.Point(143, 239)
        Me.txtMerchantID.Name = "txtMerchantID"
        Me.txtMerchantID.Size = New System.Drawing.Size(247, 20)
        Me.txtMerchantID.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label6.Location = New System.Drawing.Point(20, 239)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 19)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Merchant ID"
        '
        'txtMerchantID2
        '
        Me.txtMerchantID2.Location = New System.Drawing.Point(143, 265)
        Me.txtMerchantID2.Name = "txtMerchantID2"
        Me.txtMerchantID2.Size = New System.Drawing.Size(247, 20)
        Me.txtMerchantID2.TabIndex = 30
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label7.Location = New System.Drawing.Point(20, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 19)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Merchant ID 2"
        '
        'txtcomport
        '
        Me.txtcomport.Location = New System.Drawing.Point(143, 291)
        Me.txtcomport.Name = "txtcomport"
        Me.txtcomport.Size = New System.Drawing.Size(247, 20)
        Me.txtcomport.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label8.Location = New System.Drawing.Point(20, 291)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 19)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "PinPad ComPort"
        '
        'chkUse6550
        '
        Me.chkUse6550.AutoSize = True
        Me.chkUse6550.Location = New System.Drawing.Point(15, 36)
        Me.chkUse6550.Name = "chkUse6550"
        Me.chkUse6550.Size = New System.Drawing.Size(111, 17)
        Me.chkUse6550.TabIndex = 33
        Me.chkUse6550.Text = "Use i6550 Device"
        Me.chkUse6550.UseVisualStyleBackColor = True
        '
        'chkuseSig
        '
        Me.chkuseSig.AutoSize = True
        Me.chkuseSig.Location = New System.Drawing.Point(15, 59)
        Me.chkuseSig.Name = "chkuseSig"
        Me.chkuseSig.Size = New System.Drawing.Size(252, 17)
        Me.chkuseSig.TabIndex = 34
        Me.chkuseSig.Text = "Use Signature Device on Credit transaction only"
        Me.chkuseSig.UseVisualStyleBackColor = True
        '
        'chkUseSignonAllInv
        '
        Me.chkUseSignonAllInv.AutoSize = True
        Me.chkUseSignonAllInv.Location = New System.Drawing.Point(15, 82)
        Me.chkUseSignonAllInv.Name = "chkUseSignonAllInv"
        Me.chkUseSignonAllInv.Size = New System.Drawing.Size(202, 17)
        Me.chkUseSignonAllInv.TabIndex = 35
        Me.chkUseSignonAllInv.Text = "Use Signature Device on All Invoices"
        Me.chkUseSignonAllInv.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Button1)
        Me.GroupControl1.Controls.Add(Me.txtebtcashback)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.txtdebitcashback)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.ChkPrePaidGiftCard)
        Me.GroupControl1.Controls.Add(Me.chkEBTCash)
        Me.GroupControl1.Controls.Add(Me.chkEBTFood)
        Me.GroupControl1.Controls.Add(Me.chkDebit)
        Me.GroupControl1.Controls.Add(Me.chkCredit)
        Me.GroupControl1.Controls.Add(Me.chkUseSignonAllInv)
        Me.GroupControl1.Controls.Add(Me.chkuseSig)
        Me.GroupControl1.Controls.Add(Me.chkUse6550)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 327)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(556, 162)
        Me.GroupControl1.TabIndex = 36
        Me.GroupControl1.Text = "Igenico i6550 Settings"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(455, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 28)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "init"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtebtcashback
        '
        Me.txtebtcashback.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtebtcashback.Location = New System.Drawing.Point(273, 133)
        Me.txtebtcashback.Name = "txtebtcashback"
        Me.txtebtcashback.Size = New System.Drawing.Size(153, 20)
        Me.txtebtcashback.TabIndex = 44
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(270, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(243, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "EBT Cash Max CashBack Leave Blank to Disable"
        '
        'txtdebitcashback
        '
        Me.txtdebitcashback.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtdebitcashback.Location = New System.Drawing.Point(15, 133)
        Me.txtdebitcashback.Name = "txtdebitcashback"
        Me.txtdebitcashback.Size = New System.Drawing.Size(153, 20)
        Me.txtdebitcashback.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(12, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 13)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Debit Max CashBack Leave Blank to Disable"
        '
        'ChkPrePaidGiftCard
        '
        Me.ChkPrePaidGiftCard.AutoSize = True
        Me.ChkPrePaidGiftCard.Location = New System.Drawing.Point(273, 93)
        Me.ChkPrePaidGiftCard.Name = "ChkPrePaidGiftCard"
        Me.ChkPrePaidGiftCard.Size = New System.Drawing.Size(153, 17)
        Me.ChkPrePaidGiftCard.TabIndex = 40
        Me.ChkPrePaidGiftCard.Text = "Prompt Gift Card / Prepaid "
        Me.ChkPrePaidGiftCard.UseVisualStyleBackColor = True
        '
        'chkEBTCash
        '
        Me.chkEBTCash.AutoSize = True
        Me.chkEBTCash.Location = New System.Drawing.Point(273, 78)
        Me.chkEBTCash.Name = "chkEBTCash"
        Me.chkEBTCash.Size = New System.Drawing.Size(110, 17)
        Me.chkEBTCash.TabIndex = 39
        Me.chkEBTCash.Text = "Prompt EBT Cash"
        Me.chkEBTCash.UseVisualStyleBackColor = True
        '
        'chkEBTFood
        '
        Me.chkEBTFood.AutoSize = True
        Me.chkEBTFood.Location = New System.Drawing.Point(273, 63)
        Me.chkEBTFood.Name = "chkEBTFood"
        Me.chkEBTFood.Size = New System.Drawing.Size(110, 17)
        Me.chkEBTFood.TabIndex = 38
        Me.chkEBTFood.Text = "Prompt EBT Food"
        Me.chkEBTFood.UseVisualStyleBackColor = True
        '
        'chkDebit
        '
        Me.chkDebit.AutoSize = True
        Me.chkDebit.Location = New System.Drawing.Point(273, 47)
        Me.chkDebit.Name = "chkDebit"
        Me.chkDebit.Size = New System.Drawing.Size(87, 17)
        Me.chkDebit.TabIndex = 37
        Me.chkDebit.Text = "Prompt Debit"
        Me.chkDebit.UseVisualStyleBackColor = True
        '
        'chkCredit
        '
        Me.chkCredit.AutoSize = True
        Me.chkCredit.Location = New System.Drawing.Point(273, 32)
        Me.chkCredit.Name = "chkCredit"
        Me.chkCredit.Size = New System.Drawing.Size(89, 17)
        Me.chkCredit.TabIndex = 36
        Me.chkCredit.Text = "Prompt Credit"
        Me.chkCredit.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdCancel)
        Me.Panel3.Controls.Add(Me.cmdSelect)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 495)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(574, 59)
        Me.Panel3.TabIndex = 37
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
        'cmdSelect
        '
        Me.cmdSelect.AutoSize = True
        Me.cmdSelect.Highlight = True
        Me.cmdSelect.Location = New System.Drawing.Point(423, 6)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(143, 46)
        Me.cmdSelect.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSelect.TabIndex = 19
        Me.cmdSelect.Text = "&Select"
        Me.cmdSelect.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmMercurySetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(574, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.txtcomport)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtMerchantID2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMerchantID)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTimeOut)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtServer4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtServer3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtServer2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtServer1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Picture1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmMercurySetup"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtServer1 As System.Windows.Forms.TextBox
    Friend WithEvents txtServer2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtServer3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtServer4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTimeOut As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMerchantID As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMerchantID2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtcomport As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkUse6550 As System.Windows.Forms.CheckBox
    Friend WithEvents chkuseSig As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseSignonAllInv As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChkPrePaidGiftCard As System.Windows.Forms.CheckBox
    Friend WithEvents chkEBTCash As System.Windows.Forms.CheckBox
    Friend WithEvents chkEBTFood As System.Windows.Forms.CheckBox
    Friend WithEvents chkDebit As System.Windows.Forms.CheckBox
    Friend WithEvents chkCredit As System.Windows.Forms.CheckBox
    Friend WithEvents txtebtcashback As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtdebitcashback As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSelect As MetroFramework.Controls.MetroButton
End Class
