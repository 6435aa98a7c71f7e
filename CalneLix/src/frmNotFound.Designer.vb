<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotFound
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
        Me.lblUPC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.TextBox()
        Me.cmdoverride = New C1.Win.C1Input.C1Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblHeaderCustomer = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cmdadditem = New MetroFramework.Controls.MetroButton()
        Me.cmdEcit = New MetroFramework.Controls.MetroButton()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUPC
        '
        Me.lblUPC.AutoSize = True
        Me.lblUPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUPC.Location = New System.Drawing.Point(8, 210)
        Me.lblUPC.Name = "lblUPC"
        Me.lblUPC.Size = New System.Drawing.Size(51, 24)
        Me.lblUPC.TabIndex = 4
        Me.lblUPC.Text = "UPC"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(12, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(644, 73)
        Me.Label1.TabIndex = 5
        Me.Label1.TabStop = False
        Me.Label1.Text = "Item Not Found"
        Me.Label1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdoverride
        '
        Me.cmdoverride.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdoverride.Location = New System.Drawing.Point(454, 213)
        Me.cmdoverride.Name = "cmdoverride"
        Me.cmdoverride.Size = New System.Drawing.Size(202, 35)
        Me.cmdoverride.TabIndex = 3
        Me.cmdoverride.Text = "Add Anyway.."
        Me.cmdoverride.UseVisualStyleBackColor = True
        Me.cmdoverride.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(667, 93)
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
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(229, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Item Message"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.cmdadditem)
        Me.Panel3.Controls.Add(Me.cmdEcit)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 262)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(667, 59)
        Me.Panel3.TabIndex = 23
        '
        'cmdadditem
        '
        Me.cmdadditem.AutoSize = True
        Me.cmdadditem.Highlight = True
        Me.cmdadditem.Location = New System.Drawing.Point(12, 6)
        Me.cmdadditem.Name = "cmdadditem"
        Me.cmdadditem.Size = New System.Drawing.Size(143, 46)
        Me.cmdadditem.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdadditem.TabIndex = 2
        Me.cmdadditem.Text = "&Add Item"
        Me.cmdadditem.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdEcit
        '
        Me.cmdEcit.AutoSize = True
        Me.cmdEcit.Highlight = True
        Me.cmdEcit.Location = New System.Drawing.Point(513, 6)
        Me.cmdEcit.Name = "cmdEcit"
        Me.cmdEcit.Size = New System.Drawing.Size(143, 46)
        Me.cmdEcit.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdEcit.TabIndex = 1
        Me.cmdEcit.Text = "&Close"
        Me.cmdEcit.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmNotFound
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(667, 321)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.cmdoverride)
        Me.Controls.Add(Me.lblUPC)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmNotFound"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblUPC As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.TextBox
    Public WithEvents cmdoverride As C1.Win.C1Input.C1Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmdadditem As MetroFramework.Controls.MetroButton
    Public WithEvents cmdEcit As MetroFramework.Controls.MetroButton
End Class
