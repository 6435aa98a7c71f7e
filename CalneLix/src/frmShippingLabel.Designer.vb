<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShippingLabel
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
        Me.txtLabel = New System.Windows.Forms.TextBox()
        Me.lblInvoice = New System.Windows.Forms.Label()
        Me.cmdCancel = New MetroFramework.Controls.MetroButton()
        Me.cmdPrint = New MetroFramework.Controls.MetroButton()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(420, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.lblHeader.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Location = New System.Drawing.Point(12, 10)
        Me.lblHeader.Text = "Shipping Label"
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.TabIndex = 1
        '
        'txtLabel
        '
        Me.txtLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtLabel.Location = New System.Drawing.Point(12, 62)
        Me.txtLabel.Multiline = True
        Me.txtLabel.Size = New System.Drawing.Size(396, 140)
        Me.txtLabel.Name = "txtLabel"
        Me.txtLabel.TabIndex = 2
        '
        'lblInvoice
        '
        Me.lblInvoice.Size = New System.Drawing.Size(396, 20)
        Me.lblInvoice.Location = New System.Drawing.Point(12, 212)
        Me.lblInvoice.Text = ""
        Me.lblInvoice.Name = "lblInvoice"
        Me.lblInvoice.TabIndex = 3
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(202, 253)
        Me.cmdCancel.Size = New System.Drawing.Size(100, 35)
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 4
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(308, 253)
        Me.cmdPrint.Size = New System.Drawing.Size(100, 35)
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.TabIndex = 5
        '
        'PrintDocument1
        '
        '
        'frmShippingLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblInvoice)
        Me.Controls.Add(Me.txtLabel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShippingLabel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shipping Label"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents txtLabel As System.Windows.Forms.TextBox
    Friend WithEvents lblInvoice As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Friend WithEvents cmdPrint As MetroFramework.Controls.MetroButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
