Namespace tallebex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreditCardScan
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
        Me.components = New System.ComponentModel.Container
        Me.ChkRestaurant = New System.Windows.Forms.CheckBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.cmdClear = New System.Windows.Forms.Button
        Me.chkCommercial = New System.Windows.Forms.CheckBox
        Me.fraTrans = New System.Windows.Forms.GroupBox
        Me.chkProcess = New System.Windows.Forms.CheckBox
        Me.txtissuer = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTroutD = New System.Windows.Forms.TextBox
        Me.txtGrat = New System.Windows.Forms.TextBox
        Me.txtTicket = New System.Windows.Forms.TextBox
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.chkAVS = New System.Windows.Forms.CheckBox
        Me.cboTrans = New System.Windows.Forms.ComboBox
        Me.lblTroutD = New System.Windows.Forms.Label
        Me.lblgrat = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblTrans = New System.Windows.Forms.Label
        Me.txtExpDate = New System.Windows.Forms.TextBox
        Me.txtCard = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblcardnum = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdProcess = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdclose = New System.Windows.Forms.Button
        Me.grpError = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.fraTrans.SuspendLayout()
        Me.grpError.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChkRestaurant
        '
        Me.ChkRestaurant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkRestaurant.Location = New System.Drawing.Point(383, 202)
        Me.ChkRestaurant.Name = "ChkRestaurant"
        Me.ChkRestaurant.Size = New System.Drawing.Size(104, 18)
        Me.ChkRestaurant.TabIndex = 23
        Me.ChkRestaurant.Text = "Add Restaurant"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(357, 176)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(54, 13)
        Me.LinkLabel1.TabIndex = 20
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Show All"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.cmdClear.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.White
        Me.cmdClear.Location = New System.Drawing.Point(182, 245)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(126, 55)
        Me.cmdClear.TabIndex = 19
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = False
        '
        'chkCommercial
        '
        Me.chkCommercial.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommercial.Location = New System.Drawing.Point(205, 204)
        Me.chkCommercial.Name = "chkCommercial"
        Me.chkCommercial.Size = New System.Drawing.Size(137, 16)
        Me.chkCommercial.TabIndex = 22
        Me.chkCommercial.Text = "Add Commercial Fields"
        '
        'fraTrans
        '
        Me.fraTrans.Controls.Add(Me.chkProcess)
        Me.fraTrans.Controls.Add(Me.txtissuer)
        Me.fraTrans.Controls.Add(Me.LinkLabel1)
        Me.fraTrans.Controls.Add(Me.ChkRestaurant)
        Me.fraTrans.Controls.Add(Me.Label15)
        Me.fraTrans.Controls.Add(Me.txtTroutD)
        Me.fraTrans.Controls.Add(Me.txtGrat)
        Me.fraTrans.Controls.Add(Me.chkCommercial)
        Me.fraTrans.Controls.Add(Me.txtTicket)
        Me.fraTrans.Controls.Add(Me.txtAmount)
        Me.fraTrans.Controls.Add(Me.txtName)
        Me.fraTrans.Controls.Add(Me.chkAVS)
        Me.fraTrans.Controls.Add(Me.cboTrans)
        Me.fraTrans.Controls.Add(Me.lblTroutD)
        Me.fraTrans.Controls.Add(Me.lblgrat)
        Me.fraTrans.Controls.Add(Me.Label7)
        Me.fraTrans.Controls.Add(Me.Label6)
        Me.fraTrans.Controls.Add(Me.Label5)
        Me.fraTrans.Controls.Add(Me.lblTrans)
        Me.fraTrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraTrans.Location = New System.Drawing.Point(16, 358)
        Me.fraTrans.Name = "fraTrans"
        Me.fraTrans.Size = New System.Drawing.Size(452, 294)
        Me.fraTrans.TabIndex = 17
        Me.fraTrans.TabStop = False
        Me.fraTrans.Text = "Credit Card"
        Me.fraTrans.Visible = False
        '
        'chkProcess
        '
        Me.chkProcess.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProcess.Location = New System.Drawing.Point(10, 241)
        Me.chkProcess.Name = "chkProcess"
        Me.chkProcess.Size = New System.Drawing.Size(176, 16)
        Me.chkProcess.TabIndex = 27
        Me.chkProcess.Text = "Process"
        '
        'txtissuer
        '
        Me.txtissuer.Enabled = False
        Me.txtissuer.Location = New System.Drawing.Point(189, 37)
        Me.txtissuer.Name = "txtissuer"
        Me.txtissuer.Size = New System.Drawing.Size(100, 21)
        Me.txtissuer.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(21, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Issuer"
        '
        'txtTroutD
        '
        Me.txtTroutD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTroutD.Location = New System.Drawing.Point(189, 176)
        Me.txtTroutD.Name = "txtTroutD"
        Me.txtTroutD.Size = New System.Drawing.Size(80, 21)
        Me.txtTroutD.TabIndex = 13
        '
        'txtGrat
        '
        Me.txtGrat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrat.Location = New System.Drawing.Point(189, 146)
        Me.txtGrat.Name = "txtGrat"
        Me.txtGrat.Size = New System.Drawing.Size(120, 21)
        Me.txtGrat.TabIndex = 10
        '
        'txtTicket
        '
        Me.txtTicket.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicket.Location = New System.Drawing.Point(189, 115)
        Me.txtTicket.Name = "txtTicket"
        Me.txtTicket.Size = New System.Drawing.Size(120, 21)
        Me.txtTicket.TabIndex = 6
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(189, 93)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(100, 21)
        Me.txtAmount.TabIndex = 5
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(189, 64)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(184, 21)
        Me.txtName.TabIndex = 4
        '
        'chkAVS
        '
        Me.chkAVS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAVS.Location = New System.Drawing.Point(10, 204)
        Me.chkAVS.Name = "chkAVS"
        Me.chkAVS.Size = New System.Drawing.Size(176, 16)
        Me.chkAVS.TabIndex = 21
        Me.chkAVS.Text = "Add AVS Data"
        '
        'cboTrans
        '
        Me.cboTrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTrans.Items.AddRange(New Object() {"1   SALE", "2   CREDIT", "3   VOID", "4   PRE-AUTH", "5   POST-AUTH", "6   VOID CREDIT", "7   VOID POST-AUTH", "8   P-CARD SALE", "9   P-CARD CREDIT", "10 P-CARD POST-AUTH", "13 GRATUITY", "14 SALE W/GRATUITY", "P1 BALANCE INQUIRY", "P2 PARTIAL AUTH REVERSAL"})
        Me.cboTrans.Location = New System.Drawing.Point(189, 19)
        Me.cboTrans.Name = "cboTrans"
        Me.cboTrans.Size = New System.Drawing.Size(152, 21)
        Me.cboTrans.TabIndex = 0
        Me.cboTrans.Text = "1   SALE"
        '
        'lblTroutD
        '
        Me.lblTroutD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTroutD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTroutD.Location = New System.Drawing.Point(21, 179)
        Me.lblTroutD.Name = "lblTroutD"
        Me.lblTroutD.Size = New System.Drawing.Size(128, 21)
        Me.lblTroutD.TabIndex = 10
        Me.lblTroutD.Text = "TroutD"
        '
        'lblgrat
        '
        Me.lblgrat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgrat.Location = New System.Drawing.Point(21, 149)
        Me.lblgrat.Name = "lblgrat"
        Me.lblgrat.Size = New System.Drawing.Size(144, 23)
        Me.lblgrat.TabIndex = 9
        Me.lblgrat.Text = "Gratuity Amount"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 18)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Ticket Number"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 23)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Amount"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Card Holder Name"
        '
        'lblTrans
        '
        Me.lblTrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrans.Location = New System.Drawing.Point(17, 24)
        Me.lblTrans.Name = "lblTrans"
        Me.lblTrans.Size = New System.Drawing.Size(144, 16)
        Me.lblTrans.TabIndex = 0
        Me.lblTrans.Text = "Transaction Type"
        '
        'txtExpDate
        '
        Me.txtExpDate.BackColor = System.Drawing.Color.Black
        Me.txtExpDate.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpDate.ForeColor = System.Drawing.Color.Yellow
        Me.txtExpDate.Location = New System.Drawing.Point(314, 124)
        Me.txtExpDate.MaxLength = 4
        Me.txtExpDate.Name = "txtExpDate"
        Me.txtExpDate.Size = New System.Drawing.Size(161, 36)
        Me.txtExpDate.TabIndex = 3
        '
        'txtCard
        '
        Me.txtCard.BackColor = System.Drawing.Color.Black
        Me.txtCard.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCard.ForeColor = System.Drawing.Color.Yellow
        Me.txtCard.Location = New System.Drawing.Point(136, 71)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(339, 36)
        Me.txtCard.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(205, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 23)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Exp Date"
        '
        'lblcardnum
        '
        Me.lblcardnum.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcardnum.Location = New System.Drawing.Point(12, 79)
        Me.lblcardnum.Name = "lblcardnum"
        Me.lblcardnum.Size = New System.Drawing.Size(126, 24)
        Me.lblcardnum.TabIndex = 1
        Me.lblcardnum.Text = "Card Number"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(448, 24)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Credit Card Transaction"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdProcess
        '
        Me.cmdProcess.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.cmdProcess.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProcess.ForeColor = System.Drawing.Color.White
        Me.cmdProcess.Location = New System.Drawing.Point(342, 246)
        Me.cmdProcess.Name = "cmdProcess"
        Me.cmdProcess.Size = New System.Drawing.Size(126, 54)
        Me.cmdProcess.TabIndex = 18
        Me.cmdProcess.Text = "Process"
        Me.cmdProcess.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.Location = New System.Drawing.Point(-6, 184)
        Me.ProgressBar1.MarqueeAnimationSpeed = 50
        Me.ProgressBar1.Maximum = 1500
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(492, 55)
        Me.ProgressBar1.TabIndex = 24
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'cmdclose
        '
        Me.cmdclose.BackColor = System.Drawing.Color.Red
        Me.cmdclose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.ForeColor = System.Drawing.Color.White
        Me.cmdclose.Location = New System.Drawing.Point(26, 245)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(126, 55)
        Me.cmdclose.TabIndex = 25
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = False
        '
        'grpError
        '
        Me.grpError.BackColor = System.Drawing.Color.Red
        Me.grpError.Controls.Add(Me.Button1)
        Me.grpError.Controls.Add(Me.Label2)
        Me.grpError.Location = New System.Drawing.Point(2, 0)
        Me.grpError.Name = "grpError"
        Me.grpError.Size = New System.Drawing.Size(483, 39)
        Me.grpError.TabIndex = 26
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
        'frmCreditCardScan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(174, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(486, 307)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpError)
        Me.Controls.Add(Me.txtCard)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.fraTrans)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdProcess)
        Me.Controls.Add(Me.lblcardnum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtExpDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCreditCardScan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCreditCardScan"
        Me.VisualStyleHolder = C1.Win.C1Ribbon.VisualStyle.Office2007Silver
        Me.fraTrans.ResumeLayout(False)
        Me.fraTrans.PerformLayout()
        Me.grpError.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChkRestaurant As System.Windows.Forms.CheckBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents chkCommercial As System.Windows.Forms.CheckBox
    Friend WithEvents fraTrans As System.Windows.Forms.GroupBox
    Friend WithEvents txtissuer As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtTroutD As System.Windows.Forms.TextBox
    Friend WithEvents txtGrat As System.Windows.Forms.TextBox
    Friend WithEvents txtTicket As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtExpDate As System.Windows.Forms.TextBox
    Friend WithEvents cboTrans As System.Windows.Forms.ComboBox
    Friend WithEvents lblTroutD As System.Windows.Forms.Label
    Friend WithEvents lblgrat As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblcardnum As System.Windows.Forms.Label
    Friend WithEvents lblTrans As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkAVS As System.Windows.Forms.CheckBox
    Friend WithEvents cmdProcess As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents chkProcess As System.Windows.Forms.CheckBox
    Friend WithEvents grpError As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents txtCard As System.Windows.Forms.TextBox

End Class
End Namespace
