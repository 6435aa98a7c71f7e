<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtNewCost1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtNewPrice1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQty1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmsaveAppointment = New MetroFramework.Controls.MetroButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.MetroCheckBox1 = New MetroFramework.Controls.MetroCheckBox()
        Me.MetroButton1 = New MetroFramework.Controls.MetroButton()
        Me.MetroRadioButton1 = New MetroFramework.Controls.MetroRadioButton()
        Me.MetroTrackBar1 = New MetroFramework.Controls.MetroTrackBar()
        Me.MetroTile1 = New MetroFramework.Controls.MetroTile()
        Me.MetroScrollBar1 = New MetroFramework.Controls.MetroScrollBar()
        Me.MetroRadioButton2 = New MetroFramework.Controls.MetroRadioButton()
        Me.MetroRadioButton3 = New MetroFramework.Controls.MetroRadioButton()
        Me.MetroRadioButton4 = New MetroFramework.Controls.MetroRadioButton()
        Me.SuspendLayout()
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label19.Location = New System.Drawing.Point(127, 265)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 15)
        Me.Label19.TabIndex = 215
        Me.Label19.Text = "New Cost"
        '
        'txtNewCost1
        '
        Me.txtNewCost1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtNewCost1.Border.BorderBottomWidth = 2
        Me.txtNewCost1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtNewCost1.Border.BorderLeftWidth = 2
        Me.txtNewCost1.Border.BorderRightWidth = 2
        Me.txtNewCost1.Border.BorderTopWidth = 2
        Me.txtNewCost1.Border.Class = "TextBoxBorder"
        Me.txtNewCost1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNewCost1.DisabledBackColor = System.Drawing.Color.White
        Me.txtNewCost1.FocusHighlightEnabled = True
        Me.txtNewCost1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtNewCost1.ForeColor = System.Drawing.Color.Black
        Me.txtNewCost1.Location = New System.Drawing.Point(125, 283)
        Me.txtNewCost1.Name = "txtNewCost1"
        Me.txtNewCost1.Size = New System.Drawing.Size(148, 31)
        Me.txtNewCost1.TabIndex = 214
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label18.Location = New System.Drawing.Point(127, 206)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 15)
        Me.Label18.TabIndex = 213
        Me.Label18.Text = "New Price"
        '
        'txtNewPrice1
        '
        Me.txtNewPrice1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtNewPrice1.Border.BorderBottomWidth = 2
        Me.txtNewPrice1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtNewPrice1.Border.BorderLeftWidth = 2
        Me.txtNewPrice1.Border.BorderRightWidth = 2
        Me.txtNewPrice1.Border.BorderTopWidth = 2
        Me.txtNewPrice1.Border.Class = "TextBoxBorder"
        Me.txtNewPrice1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNewPrice1.DisabledBackColor = System.Drawing.Color.White
        Me.txtNewPrice1.FocusHighlightEnabled = True
        Me.txtNewPrice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtNewPrice1.ForeColor = System.Drawing.Color.Black
        Me.txtNewPrice1.Location = New System.Drawing.Point(125, 224)
        Me.txtNewPrice1.Name = "txtNewPrice1"
        Me.txtNewPrice1.Size = New System.Drawing.Size(148, 31)
        Me.txtNewPrice1.TabIndex = 212
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Location = New System.Drawing.Point(127, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 15)
        Me.Label1.TabIndex = 211
        Me.Label1.Text = "QTY"
        '
        'txtQty1
        '
        Me.txtQty1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtQty1.Border.BorderBottomWidth = 2
        Me.txtQty1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtQty1.Border.BorderLeftWidth = 2
        Me.txtQty1.Border.BorderRightWidth = 2
        Me.txtQty1.Border.BorderTopWidth = 2
        Me.txtQty1.Border.Class = "TextBoxBorder"
        Me.txtQty1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtQty1.DisabledBackColor = System.Drawing.Color.White
        Me.txtQty1.FocusHighlightEnabled = True
        Me.txtQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtQty1.ForeColor = System.Drawing.Color.Black
        Me.txtQty1.Location = New System.Drawing.Point(125, 169)
        Me.txtQty1.Name = "txtQty1"
        Me.txtQty1.Size = New System.Drawing.Size(148, 31)
        Me.txtQty1.TabIndex = 210
        '
        'cmsaveAppointment
        '
        Me.cmsaveAppointment.AutoSize = True
        Me.cmsaveAppointment.Highlight = True
        Me.cmsaveAppointment.Location = New System.Drawing.Point(125, 329)
        Me.cmsaveAppointment.Name = "cmsaveAppointment"
        Me.cmsaveAppointment.Size = New System.Drawing.Size(153, 33)
        Me.cmsaveAppointment.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmsaveAppointment.TabIndex = 206
        Me.cmsaveAppointment.Text = "Save"
        Me.cmsaveAppointment.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label23.Location = New System.Drawing.Point(127, 94)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 15)
        Me.Label23.TabIndex = 209
        Me.Label23.Text = "Description"
        '
        'txtDescription1
        '
        Me.txtDescription1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtDescription1.Border.BorderBottomWidth = 2
        Me.txtDescription1.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtDescription1.Border.BorderLeftWidth = 2
        Me.txtDescription1.Border.BorderRightWidth = 2
        Me.txtDescription1.Border.BorderTopWidth = 2
        Me.txtDescription1.Border.Class = "TextBoxBorder"
        Me.txtDescription1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescription1.DisabledBackColor = System.Drawing.Color.White
        Me.txtDescription1.FocusHighlightEnabled = True
        Me.txtDescription1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDescription1.ForeColor = System.Drawing.Color.Black
        Me.txtDescription1.Location = New System.Drawing.Point(125, 112)
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Size = New System.Drawing.Size(364, 31)
        Me.txtDescription1.TabIndex = 208
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel3.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel3.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel3.Location = New System.Drawing.Point(125, 66)
        Me.MetroLabel3.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(184, 25)
        Me.MetroLabel3.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel3.TabIndex = 207
        Me.MetroLabel3.Text = "Receiving Input Edit"
        Me.MetroLabel3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel3.UseStyleColors = True
        '
        'MetroCheckBox1
        '
        Me.MetroCheckBox1.AutoSize = True
        Me.MetroCheckBox1.Location = New System.Drawing.Point(69, 412)
        Me.MetroCheckBox1.Name = "MetroCheckBox1"
        Me.MetroCheckBox1.Size = New System.Drawing.Size(113, 15)
        Me.MetroCheckBox1.TabIndex = 216
        Me.MetroCheckBox1.Text = "MetroCheckBox1"
        Me.MetroCheckBox1.UseVisualStyleBackColor = True
        '
        'MetroButton1
        '
        Me.MetroButton1.AutoSize = True
        Me.MetroButton1.Highlight = True
        Me.MetroButton1.Location = New System.Drawing.Point(343, 311)
        Me.MetroButton1.Name = "MetroButton1"
        Me.MetroButton1.Size = New System.Drawing.Size(158, 51)
        Me.MetroButton1.TabIndex = 217
        Me.MetroButton1.Text = "MetroButton1"
        Me.MetroButton1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroButton1.UseMnemonic = False
        '
        'MetroRadioButton1
        '
        Me.MetroRadioButton1.AutoSize = True
        Me.MetroRadioButton1.Location = New System.Drawing.Point(38, 477)
        Me.MetroRadioButton1.Name = "MetroRadioButton1"
        Me.MetroRadioButton1.Size = New System.Drawing.Size(127, 15)
        Me.MetroRadioButton1.TabIndex = 218
        Me.MetroRadioButton1.TabStop = True
        Me.MetroRadioButton1.Text = "MetroRadioButton1"
        Me.MetroRadioButton1.UseVisualStyleBackColor = True
        '
        'MetroTrackBar1
        '
        Me.MetroTrackBar1.BackColor = System.Drawing.Color.Transparent
        Me.MetroTrackBar1.Location = New System.Drawing.Point(55, 546)
        Me.MetroTrackBar1.Name = "MetroTrackBar1"
        Me.MetroTrackBar1.Size = New System.Drawing.Size(366, 50)
        Me.MetroTrackBar1.TabIndex = 219
        Me.MetroTrackBar1.Text = "MetroTrackBar1"
        '
        'MetroTile1
        '
        Me.MetroTile1.Location = New System.Drawing.Point(69, 518)
        Me.MetroTile1.Name = "MetroTile1"
        Me.MetroTile1.Size = New System.Drawing.Size(140, 22)
        Me.MetroTile1.Style = MetroFramework.MetroColorStyle.Pink
        Me.MetroTile1.TabIndex = 220
        Me.MetroTile1.Text = "Here"
        Me.MetroTile1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTile1.TileTextFontWeight = MetroFramework.MetroTileTextWeight.Regular
        '
        'MetroScrollBar1
        '
        Me.MetroScrollBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.MetroScrollBar1.Location = New System.Drawing.Point(550, 0)
        Me.MetroScrollBar1.Name = "MetroScrollBar1"
        Me.MetroScrollBar1.Orientation = MetroFramework.Controls.MetroScrollOrientation.Vertical
        Me.MetroScrollBar1.ScrollbarSize = 65
        Me.MetroScrollBar1.Size = New System.Drawing.Size(65, 634)
        Me.MetroScrollBar1.TabIndex = 221
        '
        'MetroRadioButton2
        '
        Me.MetroRadioButton2.AutoSize = True
        Me.MetroRadioButton2.Location = New System.Drawing.Point(182, 477)
        Me.MetroRadioButton2.Name = "MetroRadioButton2"
        Me.MetroRadioButton2.Size = New System.Drawing.Size(127, 15)
        Me.MetroRadioButton2.TabIndex = 222
        Me.MetroRadioButton2.TabStop = True
        Me.MetroRadioButton2.Text = "MetroRadioButton2"
        Me.MetroRadioButton2.UseVisualStyleBackColor = True
        '
        'MetroRadioButton3
        '
        Me.MetroRadioButton3.AutoSize = True
        Me.MetroRadioButton3.Location = New System.Drawing.Point(315, 477)
        Me.MetroRadioButton3.Name = "MetroRadioButton3"
        Me.MetroRadioButton3.Size = New System.Drawing.Size(127, 15)
        Me.MetroRadioButton3.TabIndex = 223
        Me.MetroRadioButton3.TabStop = True
        Me.MetroRadioButton3.Text = "MetroRadioButton3"
        Me.MetroRadioButton3.UseVisualStyleBackColor = True
        '
        'MetroRadioButton4
        '
        Me.MetroRadioButton4.AutoSize = True
        Me.MetroRadioButton4.Location = New System.Drawing.Point(448, 477)
        Me.MetroRadioButton4.Name = "MetroRadioButton4"
        Me.MetroRadioButton4.Size = New System.Drawing.Size(127, 15)
        Me.MetroRadioButton4.TabIndex = 224
        Me.MetroRadioButton4.TabStop = True
        Me.MetroRadioButton4.Text = "MetroRadioButton4"
        Me.MetroRadioButton4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(615, 634)
        Me.Controls.Add(Me.MetroRadioButton4)
        Me.Controls.Add(Me.MetroRadioButton3)
        Me.Controls.Add(Me.MetroRadioButton2)
        Me.Controls.Add(Me.MetroScrollBar1)
        Me.Controls.Add(Me.MetroTile1)
        Me.Controls.Add(Me.MetroTrackBar1)
        Me.Controls.Add(Me.MetroRadioButton1)
        Me.Controls.Add(Me.MetroButton1)
        Me.Controls.Add(Me.MetroCheckBox1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtNewCost1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtNewPrice1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtQty1)
        Me.Controls.Add(Me.cmsaveAppointment)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtDescription1)
        Me.Controls.Add(Me.MetroLabel3)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtNewCost1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtNewPrice1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtQty1 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents cmsaveAppointment As MetroFramework.Controls.MetroButton
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtDescription1 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroCheckBox1 As MetroFramework.Controls.MetroCheckBox
    Friend WithEvents MetroButton1 As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroRadioButton1 As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents MetroTrackBar1 As MetroFramework.Controls.MetroTrackBar
    Friend WithEvents MetroTile1 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroScrollBar1 As MetroFramework.Controls.MetroScrollBar
    Friend WithEvents MetroRadioButton2 As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents MetroRadioButton3 As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents MetroRadioButton4 As MetroFramework.Controls.MetroRadioButton
End Class
