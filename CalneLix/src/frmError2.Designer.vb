<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmError2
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
        Me.cmdNo = New MetroFramework.Controls.MetroButton()
        Me.cmdyes = New MetroFramework.Controls.MetroButton()
        Me.cmdClose = New MetroFramework.Controls.MetroButton()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblMainError = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdNo)
        Me.Panel1.Controls.Add(Me.cmdyes)
        Me.Panel1.Controls.Add(Me.cmdClose)
        Me.Panel1.Controls.Add(Me.lblMessage)
        Me.Panel1.Controls.Add(Me.lblMainError)
        Me.Panel1.Location = New System.Drawing.Point(1, 228)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1013, 209)
        Me.Panel1.TabIndex = 3
        '
        'cmdNo
        '
        Me.cmdNo.Highlight = True
        Me.cmdNo.Location = New System.Drawing.Point(796, 91)
        Me.cmdNo.Name = "cmdNo"
        Me.cmdNo.Size = New System.Drawing.Size(143, 46)
        Me.cmdNo.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdNo.AutoSize = True
        Me.cmdNo.TabIndex = 4
        Me.cmdNo.Text = "&No - F2"
        Me.cmdNo.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdNo.Visible = False
        '
        'cmdyes
        '
        Me.cmdyes.Highlight = True
        Me.cmdyes.Location = New System.Drawing.Point(647, 91)
        Me.cmdyes.Name = "cmdyes"
        Me.cmdyes.Size = New System.Drawing.Size(143, 46)
        Me.cmdyes.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdyes.AutoSize = True
        Me.cmdyes.TabIndex = 3
        Me.cmdyes.Text = "&Yes - F1"
        Me.cmdyes.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdyes.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.Highlight = True
        Me.cmdClose.Location = New System.Drawing.Point(796, 143)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(143, 46)
        Me.cmdClose.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdClose.AutoSize = True
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "&Close - F12"
        Me.cmdClose.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdClose.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMessage.Location = New System.Drawing.Point(125, 105)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(109, 32)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "Message"
        '
        'lblMainError
        '
        Me.lblMainError.AutoSize = True
        Me.lblMainError.Font = New System.Drawing.Font("Segoe UI Semilight", 35.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainError.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMainError.Location = New System.Drawing.Point(120, 41)
        Me.lblMainError.Name = "lblMainError"
        Me.lblMainError.Size = New System.Drawing.Size(125, 62)
        Me.lblMainError.TabIndex = 0
        Me.lblMainError.Text = "Error"
        '
        'frmError2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(976, 716)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmError2"
        Me.Text = "frmError2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents lblMessage As System.Windows.Forms.Label
    Public WithEvents lblMainError As System.Windows.Forms.Label
    Public WithEvents cmdClose As MetroFramework.Controls.MetroButton
    Public WithEvents cmdyes As MetroFramework.Controls.MetroButton
    Public WithEvents cmdNo As MetroFramework.Controls.MetroButton
End Class
