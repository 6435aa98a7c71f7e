<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGiftCard
    Inherits C1.Win.C1Ribbon.C1RibbonForm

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
        Me.components = New System.ComponentModel.Container()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.cmdProcess = New System.Windows.Forms.Button()
        Me.fraTrans = New System.Windows.Forms.GroupBox()
        Me.ChkRestaurant = New System.Windows.Forms.CheckBox()
        Me.txtTroutD = New System.Windows.Forms.TextBox()
        Me.lbltroutd = New System.Windows.Forms.Label()
        Me.cboTrans = New System.Windows.Forms.ComboBox()
        Me.lbltrans = New System.Windows.Forms.Label()
        Me.chkRefund = New System.Windows.Forms.CheckBox()
        Me.chkLoyalty = New System.Windows.Forms.CheckBox()
        Me.txttip = New System.Windows.Forms.TextBox()
        Me.txtServerID = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.lbltip = New System.Windows.Forms.Label()
        Me.lblserverid = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpError = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblcardnum = New System.Windows.Forms.Label()
        Me.txtCard = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtExpDate = New System.Windows.Forms.TextBox()
        Me.fraTrans.SuspendLayout()
        Me.grpError.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(126, 617)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(84, 13)
        Me.LinkLabel2.TabIndex = 22
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Batch Functions"
        Me.LinkLabel2.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(425, 328)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(48, 13)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Show All"
        Me.LinkLabel1.Visible = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.cmdClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.White
        Me.cmdClear.Location = New System.Drawing.Point(178, 234)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(126, 55)
        Me.cmdClear.TabIndex = 20
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'cmdProcess
        '
        Me.cmdProcess.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.cmdProcess.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProcess.ForeColor = System.Drawing.Color.White
        Me.cmdProcess.Location = New System.Drawing.Point(340, 234)
        Me.cmdProcess.Name = "cmdProcess"
        Me.cmdProcess.Size = New System.Drawing.Size(126, 55)
        Me.cmdProcess.TabIndex = 19
        Me.cmdProcess.Text = "Process"
        Me.cmdProcess.UseVisualStyleBackColor = False
        '
        'fraTrans
        '
        Me.fraTrans.Controls.Add(Me.ChkRestaurant)
        Me.fraTrans.Controls.Add(Me.txtTroutD)
        Me.fraTrans.Controls.Add(Me.lbltroutd)
        Me.fraTrans.Controls.Add(Me.cboTrans)
        Me.fraTrans.Controls.Add(Me.lbltrans)
        Me.fraTrans.Controls.Add(Me.chkRefund)
        Me.fraTrans.Controls.Add(Me.chkLoyalty)
        Me.fraTrans.Controls.Add(Me.txttip)
        Me.fraTrans.Controls.Add(Me.txtServerID)
        Me.fraTrans.Controls.Add(Me.txtAmount)
        Me.fraTrans.Controls.Add(Me.lbltip)
        Me.fraTrans.Controls.Add(Me.lblserverid)
        Me.fraTrans.Controls.Add(Me.Label3)
        Me.fraTrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTrans.Location = New System.Drawing.Point(32, 355)
        Me.fraTrans.Name = "fraTrans"
        Me.fraTrans.Size = New System.Drawing.Size(458, 235)
        Me.fraTrans.TabIndex = 18
        Me.fraTrans.TabStop = False
        Me.fraTrans.Text = "Gift Card"
        '
        'ChkRestaurant
        '
        Me.ChkRestaurant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkRestaurant.Location = New System.Drawing.Point(402, 205)
        Me.ChkRestaurant.Name = "ChkRestaurant"
        Me.ChkRestaurant.Size = New System.Drawing.Size(104, 18)
        Me.ChkRestaurant.TabIndex = 16
        Me.ChkRestaurant.Text = "Add Restaurant"
        '
        'txtTroutD
        '
        Me.txtTroutD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTroutD.Location = New System.Drawing.Point(192, 178)
        Me.txtTroutD.Name = "txtTroutD"
        Me.txtTroutD.Size = New System.Drawing.Size(80, 21)
        Me.txtTroutD.TabIndex = 72
        Me.txtTroutD.Visible = False
        '
        'lbltroutd
        '
        Me.lbltroutd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltroutd.ForeColor = System.Drawing.Color.Red
        Me.lbltroutd.Location = New System.Drawing.Point(25, 178)
        Me.lbltroutd.Name = "lbltroutd"
        Me.lbltroutd.Size = New System.Drawing.Size(128, 16)
        Me.lbltroutd.TabIndex = 71
        Me.lbltroutd.Text = "TroutD"
        Me.lbltroutd.Visible = False
        '
        'cboTrans
        '
        Me.cboTrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTrans.Items.AddRange(New Object() {"18  BALANCE INQUIRY", "25  REDEMPTION/SALE", "27  ADD VALUE/INCREMENT", "28  ACTIVATE", "29  VOID", "0A  DEACTIVATE", "0V  PREAUTH", "0I  POSTAUTH", "0B  REFUND", "0T CASHOUT"})
        Me.cboTrans.Location = New System.Drawing.Point(192, 20)
        Me.cboTrans.Name = "cboTrans"
        Me.cboTrans.Size = New System.Drawing.Size(192, 21)
        Me.cboTrans.TabIndex = 1
        Me.cboTrans.Text = "18   BALANCE INQUIRY"
        '
        'lbltrans
        '
        Me.lbltrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltrans.Location = New System.Drawing.Point(24, 24)
        Me.lbltrans.Name = "lbltrans"
        Me.lbltrans.Size = New System.Drawing.Size(120, 16)
        Me.lbltrans.TabIndex = 14
        Me.lbltrans.Text = "Transaction Type"
        '
        'chkRefund
        '
        Me.chkRefund.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRefund.Location = New System.Drawing.Point(165, 205)
        Me.chkRefund.Name = "chkRefund"
        Me.chkRefund.Size = New System.Drawing.Size(176, 24)
        Me.chkRefund.TabIndex = 12
        Me.chkRefund.Text = "Refund Flag (Deactivate Only)"
        '
        'chkLoyalty
        '
        Me.chkLoyalty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoyalty.Location = New System.Drawing.Point(16, 205)
        Me.chkLoyalty.Name = "chkLoyalty"
        Me.chkLoyalty.Size = New System.Drawing.Size(176, 16)
        Me.chkLoyalty.TabIndex = 11
        Me.chkLoyalty.Text = "Loyalty Card"
        '
        'txttip
        '
        Me.txttip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttip.Location = New System.Drawing.Point(192, 153)
        Me.txttip.Name = "txttip"
        Me.txttip.Size = New System.Drawing.Size(80, 21)
        Me.txttip.TabIndex = 5
        Me.txttip.Visible = False
        Me.txttip.WordWrap = False
        '
        'txtServerID
        '
        Me.txtServerID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServerID.Location = New System.Drawing.Point(192, 127)
        Me.txtServerID.Name = "txtServerID"
        Me.txtServerID.Size = New System.Drawing.Size(80, 21)
        Me.txtServerID.TabIndex = 4
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(192, 101)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(80, 21)
        Me.txtAmount.TabIndex = 3
        '
        'lbltip
        '
        Me.lbltip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltip.Location = New System.Drawing.Point(24, 157)
        Me.lbltip.Name = "lbltip"
        Me.lbltip.Size = New System.Drawing.Size(112, 16)
        Me.lbltip.TabIndex = 3
        Me.lbltip.Text = "Tip Amount"
        Me.lbltip.Visible = False
        '
        'lblserverid
        '
        Me.lblserverid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblserverid.Location = New System.Drawing.Point(24, 130)
        Me.lblserverid.Name = "lblserverid"
        Me.lblserverid.Size = New System.Drawing.Size(128, 16)
        Me.lblserverid.TabIndex = 2
        Me.lblserverid.Text = "Server ID/ Clerk ID"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Amount"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(378, 24)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Gift Card Transaction"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpError
        '
        Me.grpError.BackColor = System.Drawing.Color.Red
        Me.grpError.Controls.Add(Me.Button1)
        Me.grpError.Controls.Add(Me.Label2)
        Me.grpError.Location = New System.Drawing.Point(0, 2)
        Me.grpError.Name = "grpError"
        Me.grpError.Size = New System.Drawing.Size(483, 39)
        Me.grpError.TabIndex = 28
        Me.grpError.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(393, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 36)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Start  PCCharge"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(448, 24)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "PCCharge Not Running ....."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdclose
        '
        Me.cmdclose.BackColor = System.Drawing.Color.Red
        Me.cmdclose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.ForeColor = System.Drawing.Color.White
        Me.cmdclose.Location = New System.Drawing.Point(24, 234)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(126, 55)
        Me.cmdclose.TabIndex = 29
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.Location = New System.Drawing.Point(-2, 164)
        Me.ProgressBar1.MarqueeAnimationSpeed = 50
        Me.ProgressBar1.Maximum = 1500
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(492, 55)
        Me.ProgressBar1.TabIndex = 30
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'lblcardnum
        '
        Me.lblcardnum.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblcardnum.Location = New System.Drawing.Point(6, 65)
        Me.lblcardnum.Name = "lblcardnum"
        Me.lblcardnum.Size = New System.Drawing.Size(179, 28)
        Me.lblcardnum.TabIndex = 0
        Me.lblcardnum.Text = "Gift Card Number"
        '
        'txtCard
        '
        Me.txtCard.BackColor = System.Drawing.Color.Black
        Me.txtCard.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtCard.ForeColor = System.Drawing.Color.Yellow
        Me.txtCard.Location = New System.Drawing.Point(174, 62)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(299, 36)
        Me.txtCard.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.Label9.Location = New System.Drawing.Point(213, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 26)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Exp Date"
        '
        'txtExpDate
        '
        Me.txtExpDate.BackColor = System.Drawing.Color.Black
        Me.txtExpDate.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.txtExpDate.ForeColor = System.Drawing.Color.Yellow
        Me.txtExpDate.Location = New System.Drawing.Point(327, 104)
        Me.txtExpDate.MaxLength = 4
        Me.txtExpDate.Name = "txtExpDate"
        Me.txtExpDate.Size = New System.Drawing.Size(146, 36)
        Me.txtExpDate.TabIndex = 16
        '
        'frmGiftCard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(480, 291)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.grpError)
        Me.Controls.Add(Me.txtExpDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdProcess)
        Me.Controls.Add(Me.fraTrans)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCard)
        Me.Controls.Add(Me.lblcardnum)
        Me.Name = "frmGiftCard"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gift Card"
        Me.fraTrans.ResumeLayout(False)
        Me.fraTrans.PerformLayout()
        Me.grpError.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdProcess As System.Windows.Forms.Button
    Friend WithEvents fraTrans As System.Windows.Forms.GroupBox
    Friend WithEvents ChkRestaurant As System.Windows.Forms.CheckBox
    Friend WithEvents txtTroutD As System.Windows.Forms.TextBox
    Friend WithEvents lbltroutd As System.Windows.Forms.Label
    Friend WithEvents lbltrans As System.Windows.Forms.Label
    Friend WithEvents chkRefund As System.Windows.Forms.CheckBox
    Friend WithEvents chkLoyalty As System.Windows.Forms.CheckBox
    Friend WithEvents txttip As System.Windows.Forms.TextBox
    Friend WithEvents txtServerID As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lbltip As System.Windows.Forms.Label
    Friend WithEvents lblserverid As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpError As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblcardnum As System.Windows.Forms.Label
    Friend WithEvents txtCard As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtExpDate As System.Windows.Forms.TextBox
    Public WithEvents cboTrans As System.Windows.Forms.ComboBox
End Class
