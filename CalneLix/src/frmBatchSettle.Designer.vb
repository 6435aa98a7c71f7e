<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchSettle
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
        Me.components = New System.ComponentModel.Container()
        Me.fraResults = New System.Windows.Forms.GroupBox()
        Me.txtResult = New System.Windows.Forms.TextBox()
        Me.Result = New System.Windows.Forms.Label()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtItemCount = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtBatchNum = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fraPara = New System.Windows.Forms.GroupBox()
        Me.txtMerchant = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtProc = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboTrans = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer_Progress = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.cmdOK = New MetroFramework.Controls.MetroButton()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.fraResults.SuspendLayout()
        Me.fraPara.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraResults
        '
        Me.fraResults.Controls.Add(Me.txtResult)
        Me.fraResults.Controls.Add(Me.Result)
        Me.fraResults.Controls.Add(Me.txtStatus)
        Me.fraResults.Controls.Add(Me.Label8)
        Me.fraResults.Controls.Add(Me.txtBalance)
        Me.fraResults.Controls.Add(Me.Label7)
        Me.fraResults.Controls.Add(Me.txtItemCount)
        Me.fraResults.Controls.Add(Me.Label6)
        Me.fraResults.Controls.Add(Me.txtBatchNum)
        Me.fraResults.Controls.Add(Me.Label5)
        Me.fraResults.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraResults.Location = New System.Drawing.Point(1, 300)
        Me.fraResults.Name = "fraResults"
        Me.fraResults.Size = New System.Drawing.Size(427, 160)
        Me.fraResults.TabIndex = 8
        Me.fraResults.TabStop = False
        Me.fraResults.Text = "Settlement Results"
        '
        'txtResult
        '
        Me.txtResult.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.Location = New System.Drawing.Point(192, 44)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Size = New System.Drawing.Size(160, 21)
        Me.txtResult.TabIndex = 13
        '
        'Result
        '
        Me.Result.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Result.Location = New System.Drawing.Point(24, 48)
        Me.Result.Name = "Result"
        Me.Result.Size = New System.Drawing.Size(136, 16)
        Me.Result.TabIndex = 12
        Me.Result.Text = "Result"
        '
        'txtStatus
        '
        Me.txtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Location = New System.Drawing.Point(192, 20)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(160, 21)
        Me.txtStatus.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Batch Status"
        '
        'txtBalance
        '
        Me.txtBalance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalance.Location = New System.Drawing.Point(192, 116)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(72, 21)
        Me.txtBalance.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Balance"
        '
        'txtItemCount
        '
        Me.txtItemCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemCount.Location = New System.Drawing.Point(192, 92)
        Me.txtItemCount.Name = "txtItemCount"
        Me.txtItemCount.Size = New System.Drawing.Size(56, 21)
        Me.txtItemCount.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Item Count"
        '
        'txtBatchNum
        '
        Me.txtBatchNum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchNum.Location = New System.Drawing.Point(192, 68)
        Me.txtBatchNum.Name = "txtBatchNum"
        Me.txtBatchNum.Size = New System.Drawing.Size(56, 21)
        Me.txtBatchNum.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(24, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Batch Number"
        '
        'fraPara
        '
        Me.fraPara.Controls.Add(Me.txtMerchant)
        Me.fraPara.Controls.Add(Me.Label4)
        Me.fraPara.Controls.Add(Me.txtProc)
        Me.fraPara.Controls.Add(Me.Label3)
        Me.fraPara.Controls.Add(Me.cboTrans)
        Me.fraPara.Controls.Add(Me.Label2)
        Me.fraPara.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPara.Location = New System.Drawing.Point(432, 304)
        Me.fraPara.Name = "fraPara"
        Me.fraPara.Size = New System.Drawing.Size(382, 136)
        Me.fraPara.TabIndex = 7
        Me.fraPara.TabStop = False
        Me.fraPara.Text = "Settlement"
        '
        'txtMerchant
        '
        Me.txtMerchant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMerchant.Location = New System.Drawing.Point(192, 68)
        Me.txtMerchant.Name = "txtMerchant"
        Me.txtMerchant.Size = New System.Drawing.Size(176, 21)
        Me.txtMerchant.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Merchant Number"
        '
        'txtProc
        '
        Me.txtProc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProc.Location = New System.Drawing.Point(192, 44)
        Me.txtProc.MaxLength = 4
        Me.txtProc.Name = "txtProc"
        Me.txtProc.Size = New System.Drawing.Size(40, 21)
        Me.txtProc.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(24, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Processor"
        '
        'cboTrans
        '
        Me.cboTrans.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTrans.Items.AddRange(New Object() {"30   BATCH INQUIRY", "31   BATCH SETTLEMENT"})
        Me.cboTrans.Location = New System.Drawing.Point(192, 20)
        Me.cboTrans.Name = "cboTrans"
        Me.cboTrans.Size = New System.Drawing.Size(176, 21)
        Me.cboTrans.TabIndex = 1
        Me.cboTrans.Text = "31   BATCH SETTLEMENT"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Transaction Type"
        '
        'Timer_Progress
        '
        Me.Timer_Progress.Enabled = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(827, 93)
        Me.Panel4.TabIndex = 28
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(167, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Close Day"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'cmdOK
        '
        Me.cmdOK.Highlight = True
        Me.cmdOK.Location = New System.Drawing.Point(6, 219)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(143, 46)
        Me.cmdOK.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdOK.AutoSize = True
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "&Start CloseDay Process"
        Me.cmdOK.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdCancel
        '
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(678, 219)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(-2, 112)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.ProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ProgressBarControl1.Properties.LookAndFeel.SkinName = "Metropolis"
        Me.ProgressBarControl1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ProgressBarControl1.Size = New System.Drawing.Size(839, 92)
        Me.ProgressBarControl1.TabIndex = 32
        '
        'frmBatchSettle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(827, 282)
        Me.ControlBox = False
        Me.Controls.Add(Me.ProgressBarControl1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.fraResults)
        Me.Controls.Add(Me.fraPara)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmBatchSettle"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.fraResults.ResumeLayout(False)
        Me.fraResults.PerformLayout()
        Me.fraPara.ResumeLayout(False)
        Me.fraPara.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fraResults As System.Windows.Forms.GroupBox
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents Result As System.Windows.Forms.Label
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtItemCount As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBatchNum As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents fraPara As System.Windows.Forms.GroupBox
    Friend WithEvents txtMerchant As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtProc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboTrans As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer_Progress As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents cmdOK As MetroFramework.Controls.MetroButton
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
End Class
