<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class swipelock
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(swipelock))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.textpass = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.P9 = New System.Windows.Forms.Panel()
        Me.P6 = New System.Windows.Forms.Panel()
        Me.P8 = New System.Windows.Forms.Panel()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.P7 = New System.Windows.Forms.Panel()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.P1 = New System.Windows.Forms.Panel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(30, 546)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(305, 20)
        Me.TextBox1.TabIndex = 8
        '
        'textpass
        '
        Me.textpass.Location = New System.Drawing.Point(30, 572)
        Me.textpass.Name = "textpass"
        Me.textpass.Size = New System.Drawing.Size(305, 20)
        Me.textpass.TabIndex = 9
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(30, 598)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(305, 20)
        Me.TextBox3.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe Marker", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(65, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 22)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Release finger when done."
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.Transparent
        Me.P9.BackgroundImage = CType(resources.GetObject("P9.BackgroundImage"), System.Drawing.Image)
        Me.P9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P9.Location = New System.Drawing.Point(246, 308)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(89, 86)
        Me.P9.TabIndex = 6
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.Transparent
        Me.P6.BackgroundImage = CType(resources.GetObject("P6.BackgroundImage"), System.Drawing.Image)
        Me.P6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P6.Location = New System.Drawing.Point(246, 205)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(89, 86)
        Me.P6.TabIndex = 3
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.Transparent
        Me.P8.BackgroundImage = CType(resources.GetObject("P8.BackgroundImage"), System.Drawing.Image)
        Me.P8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P8.Location = New System.Drawing.Point(138, 308)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(89, 86)
        Me.P8.TabIndex = 7
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.Transparent
        Me.P3.BackgroundImage = CType(resources.GetObject("P3.BackgroundImage"), System.Drawing.Image)
        Me.P3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P3.Location = New System.Drawing.Point(246, 101)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(89, 86)
        Me.P3.TabIndex = 1
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.Transparent
        Me.P7.BackgroundImage = CType(resources.GetObject("P7.BackgroundImage"), System.Drawing.Image)
        Me.P7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P7.Location = New System.Drawing.Point(30, 308)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(89, 86)
        Me.P7.TabIndex = 5
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.Transparent
        Me.P5.BackgroundImage = CType(resources.GetObject("P5.BackgroundImage"), System.Drawing.Image)
        Me.P5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P5.Location = New System.Drawing.Point(138, 205)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(89, 86)
        Me.P5.TabIndex = 4
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.Transparent
        Me.P4.BackgroundImage = CType(resources.GetObject("P4.BackgroundImage"), System.Drawing.Image)
        Me.P4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P4.Location = New System.Drawing.Point(30, 205)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(89, 86)
        Me.P4.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(324, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.Transparent
        Me.P2.BackgroundImage = CType(resources.GetObject("P2.BackgroundImage"), System.Drawing.Image)
        Me.P2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P2.Location = New System.Drawing.Point(138, 101)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(89, 86)
        Me.P2.TabIndex = 2
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.BackgroundImage = CType(resources.GetObject("P1.BackgroundImage"), System.Drawing.Image)
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1.Location = New System.Drawing.Point(30, 101)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(89, 86)
        Me.P1.TabIndex = 2
        '
        'swipelock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(364, 448)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.textpass)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.P9)
        Me.Controls.Add(Me.P6)
        Me.Controls.Add(Me.P8)
        Me.Controls.Add(Me.P3)
        Me.Controls.Add(Me.P7)
        Me.Controls.Add(Me.P5)
        Me.Controls.Add(Me.P4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "swipelock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents P5 As System.Windows.Forms.Panel
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents P9 As System.Windows.Forms.Panel
    Friend WithEvents P8 As System.Windows.Forms.Panel
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents textpass As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents P1 As System.Windows.Forms.Panel

End Class
