<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashCheck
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblRouting = New System.Windows.Forms.Label()
        Me.txtRouting = New MetroFramework.Controls.MetroTextBox()
        Me.lblAccount = New System.Windows.Forms.Label()
        Me.txtAccount = New MetroFramework.Controls.MetroTextBox()
        Me.lblCheckNumber = New System.Windows.Forms.Label()
        Me.txtCheckNumber = New MetroFramework.Controls.MetroTextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New MetroFramework.Controls.MetroTextBox()
        Me.cmdLookup = New MetroFramework.Controls.MetroButton()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.cmdDecline = New MetroFramework.Controls.MetroButton()
        Me.cmdAccept = New MetroFramework.Controls.MetroButton()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(560, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(12, 10)
        Me.lblHeader.Text = "Check Verification"
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.TabIndex = 1
        '
        'lblAmount
        '
        Me.lblAmount.Size = New System.Drawing.Size(530, 20)
        Me.lblAmount.Location = New System.Drawing.Point(12, 60)
        Me.lblAmount.Text = ""
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.TabIndex = 2
        '
        'lblRouting
        '
        Me.lblRouting.AutoSize = True
        Me.lblRouting.Location = New System.Drawing.Point(12, 92)
        Me.lblRouting.Text = "Routing #"
        Me.lblRouting.Name = "lblRouting"
        Me.lblRouting.TabIndex = 3
        '
        'txtRouting
        '
        Me.txtRouting.Location = New System.Drawing.Point(100, 88)
        Me.txtRouting.Size = New System.Drawing.Size(150, 23)
        Me.txtRouting.Name = "txtRouting"
        Me.txtRouting.TabIndex = 4
        '
        'lblAccount
        '
        Me.lblAccount.AutoSize = True
        Me.lblAccount.Location = New System.Drawing.Point(270, 92)
        Me.lblAccount.Text = "Account #"
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.TabIndex = 5
        '
        'txtAccount
        '
        Me.txtAccount.Location = New System.Drawing.Point(360, 88)
        Me.txtAccount.Size = New System.Drawing.Size(180, 23)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.TabIndex = 6
        '
        'lblCheckNumber
        '
        Me.lblCheckNumber.AutoSize = True
        Me.lblCheckNumber.Location = New System.Drawing.Point(12, 124)
        Me.lblCheckNumber.Text = "Check #"
        Me.lblCheckNumber.Name = "lblCheckNumber"
        Me.lblCheckNumber.TabIndex = 7
        '
        'txtCheckNumber
        '
        Me.txtCheckNumber.Location = New System.Drawing.Point(100, 120)
        Me.txtCheckNumber.Size = New System.Drawing.Size(150, 23)
        Me.txtCheckNumber.Name = "txtCheckNumber"
        Me.txtCheckNumber.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(270, 124)
        Me.lblName.Text = "Name"
        Me.lblName.Name = "lblName"
        Me.lblName.TabIndex = 9
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(360, 120)
        Me.txtName.Size = New System.Drawing.Size(180, 23)
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 10
        '
        'cmdLookup
        '
        Me.cmdLookup.Location = New System.Drawing.Point(440, 152)
        Me.cmdLookup.Size = New System.Drawing.Size(100, 35)
        Me.cmdLookup.Text = "Look Up"
        Me.cmdLookup.Name = "cmdLookup"
        Me.cmdLookup.TabIndex = 11
        '
        'lblResult
        '
        Me.lblResult.Size = New System.Drawing.Size(420, 20)
        Me.lblResult.Location = New System.Drawing.Point(12, 162)
        Me.lblResult.Text = ""
        Me.lblResult.Name = "lblResult"
        Me.lblResult.TabIndex = 12
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.AlternatingRows = True
        Me.C1TrueDBGrid1.ExtendRightColumn = True
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(12, 195)
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(528, 190)
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.TabIndex = 13
        '
        'cmdDecline
        '
        Me.cmdDecline.Location = New System.Drawing.Point(334, 400)
        Me.cmdDecline.Size = New System.Drawing.Size(100, 35)
        Me.cmdDecline.Text = "Decline"
        Me.cmdDecline.Name = "cmdDecline"
        Me.cmdDecline.TabIndex = 14
        '
        'cmdAccept
        '
        Me.cmdAccept.Enabled = False
        Me.cmdAccept.Location = New System.Drawing.Point(440, 400)
        Me.cmdAccept.Size = New System.Drawing.Size(100, 35)
        Me.cmdAccept.Text = "Accept"
        Me.cmdAccept.Name = "cmdAccept"
        Me.cmdAccept.TabIndex = 15
        '
        'frmCashCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdDecline
        Me.ClientSize = New System.Drawing.Size(560, 450)
        Me.Controls.Add(Me.cmdAccept)
        Me.Controls.Add(Me.cmdDecline)
        Me.Controls.Add(Me.C1TrueDBGrid1)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.cmdLookup)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.txtCheckNumber)
        Me.Controls.Add(Me.lblCheckNumber)
        Me.Controls.Add(Me.txtAccount)
        Me.Controls.Add(Me.lblAccount)
        Me.Controls.Add(Me.txtRouting)
        Me.Controls.Add(Me.lblRouting)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCashCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Verification"
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblRouting As System.Windows.Forms.Label
    Friend WithEvents txtRouting As MetroFramework.Controls.MetroTextBox
    Friend WithEvents lblAccount As System.Windows.Forms.Label
    Friend WithEvents txtAccount As MetroFramework.Controls.MetroTextBox
    Friend WithEvents lblCheckNumber As System.Windows.Forms.Label
    Friend WithEvents txtCheckNumber As MetroFramework.Controls.MetroTextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents cmdLookup As MetroFramework.Controls.MetroButton
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents cmdDecline As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdAccept As MetroFramework.Controls.MetroButton
End Class
