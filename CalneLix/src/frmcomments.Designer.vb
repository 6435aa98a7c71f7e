<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class frmcomments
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
        Dim VirtualKeyboardColorTable2 As DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable = New DevComponents.DotNetBar.Keyboard.VirtualKeyboardColorTable()
        Dim FlatStyleRenderer1 As DevComponents.DotNetBar.Keyboard.FlatStyleRenderer = New DevComponents.DotNetBar.Keyboard.FlatStyleRenderer()
        Me.KeyboardControl1 = New DevComponents.DotNetBar.Keyboard.KeyboardControl()
        Me.txtcomment = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cmdSave = New MetroFramework.Controls.MetroButton()
        Me.SuspendLayout()
        '
        'KeyboardControl1
        '
        VirtualKeyboardColorTable2.BackgroundColor = System.Drawing.Color.Black
        VirtualKeyboardColorTable2.DarkKeysColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(33, Byte), Integer))
        VirtualKeyboardColorTable2.DownKeysColor = System.Drawing.Color.White
        VirtualKeyboardColorTable2.DownTextColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        VirtualKeyboardColorTable2.KeysColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(55, Byte), Integer))
        VirtualKeyboardColorTable2.LightKeysColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(76, Byte), Integer))
        VirtualKeyboardColorTable2.PressedKeysColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(161, Byte), Integer), CType(CType(81, Byte), Integer))
        VirtualKeyboardColorTable2.TextColor = System.Drawing.Color.White
        VirtualKeyboardColorTable2.ToggleTextColor = System.Drawing.Color.Green
        VirtualKeyboardColorTable2.TopBarTextColor = System.Drawing.Color.White
        Me.KeyboardControl1.ColorTable = VirtualKeyboardColorTable2
        Me.KeyboardControl1.IsTopBarVisible = False
        Me.KeyboardControl1.Location = New System.Drawing.Point(7, 110)
        Me.KeyboardControl1.Name = "KeyboardControl1"
        FlatStyleRenderer1.ColorTable = VirtualKeyboardColorTable2
        FlatStyleRenderer1.ForceAntiAlias = False
        Me.KeyboardControl1.Renderer = FlatStyleRenderer1
        Me.KeyboardControl1.Size = New System.Drawing.Size(1048, 370)
        Me.KeyboardControl1.TabIndex = 3
        Me.KeyboardControl1.Text = "KeyboardControl1"
        '
        'txtcomment
        '
        Me.txtcomment.AutoSelectAll = True
        Me.txtcomment.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtcomment.Border.BorderBottomWidth = 2
        Me.txtcomment.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtcomment.Border.BorderLeftWidth = 2
        Me.txtcomment.Border.BorderRightWidth = 2
        Me.txtcomment.Border.BorderTopWidth = 2
        Me.txtcomment.Border.Class = "TextBoxBorder"
        Me.txtcomment.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtcomment.FocusHighlightEnabled = True
        Me.txtcomment.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtcomment.ForeColor = System.Drawing.Color.Black
        Me.txtcomment.Location = New System.Drawing.Point(7, 12)
        Me.txtcomment.Multiline = True
        Me.txtcomment.Name = "txtcomment"
        Me.txtcomment.Size = New System.Drawing.Size(1048, 92)
        Me.txtcomment.TabIndex = 1
        '
        'cmdSave
        '
        Me.cmdSave.Highlight = True
        Me.cmdSave.Location = New System.Drawing.Point(7, 486)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(1048, 46)
        Me.cmdSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSave.TabIndex = 7
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'frmcomments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1067, 543)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.txtcomment)
        Me.Controls.Add(Me.KeyboardControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmcomments"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KeyboardControl1 As DevComponents.DotNetBar.Keyboard.KeyboardControl
    Friend WithEvents txtcomment As DevComponents.DotNetBar.Controls.TextBoxX
    Public WithEvents cmdSave As MetroFramework.Controls.MetroButton
End Class
