<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeyboardSetup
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
        Me.components = New System.ComponentModel.Container
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txtDescription = New C1.Win.C1Input.C1TextBox
        Me.cmdItemLookup = New C1.Win.C1Input.C1Button
        Me.txtUPC = New C1.Win.C1Input.C1TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdCancel = New MetroFramework.Controls.MetroButton
        Me.cmdSave = New MetroFramework.Controls.MetroButton
        Me.chkHide = New DevExpress.XtraEditors.CheckEdit
        Me.cmdtxtSize = New System.Windows.Forms.Button
        Me.btntxtColor = New System.Windows.Forms.Button
        Me.btnColor = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnSample = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmdEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer
        Me.cmdTouch_19 = New System.Windows.Forms.Button
        Me.cmdTouch_13 = New System.Windows.Forms.Button
        Me.cmdTouch_20 = New System.Windows.Forms.Button
        Me.cmdTouch_14 = New System.Windows.Forms.Button
        Me.cmdTouch_18 = New System.Windows.Forms.Button
        Me.cmdTouch_21 = New System.Windows.Forms.Button
        Me.cmdTouch_17 = New System.Windows.Forms.Button
        Me.cmdTouch_16 = New System.Windows.Forms.Button
        Me.cmdTouch_15 = New System.Windows.Forms.Button
        Me.cmdTouch_22 = New System.Windows.Forms.Button
        Me.cmdTouch_23 = New System.Windows.Forms.Button
        Me.cmdTouch_24 = New System.Windows.Forms.Button
        Me.cmdTouch_7 = New System.Windows.Forms.Button
        Me.cmdTouch_1 = New System.Windows.Forms.Button
        Me.cmdTouch_8 = New System.Windows.Forms.Button
        Me.cmdTouch_2 = New System.Windows.Forms.Button
        Me.cmdTouch_6 = New System.Windows.Forms.Button
        Me.cmdTouch_9 = New System.Windows.Forms.Button
        Me.cmdTouch_5 = New System.Windows.Forms.Button
        Me.cmdTouch_4 = New System.Windows.Forms.Button
        Me.cmdTouch_3 = New System.Windows.Forms.Button
        Me.cmdTouch_10 = New System.Windows.Forms.Button
        Me.cmdTouch_11 = New System.Windows.Forms.Button
        Me.cmdTouch_12 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblHeaderCustomer = New System.Windows.Forms.Label
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chkHide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtDescription)
        Me.GroupControl1.Controls.Add(Me.cmdItemLookup)
        Me.GroupControl1.Controls.Add(Me.txtUPC)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.Panel1)
        Me.GroupControl1.Controls.Add(Me.chkHide)
        Me.GroupControl1.Controls.Add(Me.cmdtxtSize)
        Me.GroupControl1.Controls.Add(Me.btntxtColor)
        Me.GroupControl1.Controls.Add(Me.btnColor)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.btnSample)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(525, 93)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(565, 356)
        Me.GroupControl1.TabIndex = 32
        Me.GroupControl1.Text = "Button Setup"
        Me.GroupControl1.Visible = False
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(9, 80)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(228, 24)
        Me.txtDescription.TabIndex = 152
        Me.txtDescription.Tag = Nothing
        '
        'cmdItemLookup
        '
        Me.cmdItemLookup.Location = New System.Drawing.Point(286, 39)
        Me.cmdItemLookup.Name = "cmdItemLookup"
        Me.cmdItemLookup.Size = New System.Drawing.Size(123, 24)
        Me.cmdItemLookup.TabIndex = 151
        Me.cmdItemLookup.Text = "Item Lookup"
        Me.cmdItemLookup.UseVisualStyleBackColor = True
        '
        'txtUPC
        '
        Me.txtUPC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUPC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUPC.Location = New System.Drawing.Point(8, 39)
        Me.txtUPC.Name = "txtUPC"
        Me.txtUPC.Size = New System.Drawing.Size(272, 24)
        Me.txtUPC.TabIndex = 150
        Me.txtUPC.Tag = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(5, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 149
        Me.Label2.Text = "Button Description"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(5, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "UPC/PLU"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.cmdCancel)
        Me.Panel1.Controls.Add(Me.cmdSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 299)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(561, 55)
        Me.Panel1.TabIndex = 147
        '
        'cmdCancel
        '
        Me.cmdCancel.AutoSize = True
        Me.cmdCancel.Highlight = True
        Me.cmdCancel.Location = New System.Drawing.Point(21, 4)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(143, 46)
        Me.cmdCancel.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdCancel.TabIndex = 22
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'cmdSave
        '
        Me.cmdSave.AutoSize = True
        Me.cmdSave.Highlight = True
        Me.cmdSave.Location = New System.Drawing.Point(397, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(143, 46)
        Me.cmdSave.Style = MetroFramework.MetroColorStyle.Silver
        Me.cmdSave.TabIndex = 21
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.Theme = MetroFramework.MetroThemeStyle.Light
        '
        'chkHide
        '
        Me.chkHide.Location = New System.Drawing.Point(316, 185)
        Me.chkHide.Name = "chkHide"
        Me.chkHide.Properties.Caption = "Hide Button"
        Me.chkHide.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHide.Size = New System.Drawing.Size(93, 19)
        Me.chkHide.TabIndex = 143
        '
        'cmdtxtSize
        '
        Me.cmdtxtSize.Location = New System.Drawing.Point(374, 154)
        Me.cmdtxtSize.Name = "cmdtxtSize"
        Me.cmdtxtSize.Size = New System.Drawing.Size(35, 25)
        Me.cmdtxtSize.TabIndex = 142
        Me.cmdtxtSize.UseVisualStyleBackColor = True
        '
        'btntxtColor
        '
        Me.btntxtColor.Location = New System.Drawing.Point(374, 125)
        Me.btntxtColor.Name = "btntxtColor"
        Me.btntxtColor.Size = New System.Drawing.Size(35, 25)
        Me.btntxtColor.TabIndex = 141
        Me.btntxtColor.UseVisualStyleBackColor = True
        '
        'btnColor
        '
        Me.btnColor.Location = New System.Drawing.Point(374, 96)
        Me.btnColor.Name = "btnColor"
        Me.btnColor.Size = New System.Drawing.Size(35, 25)
        Me.btnColor.TabIndex = 140
        Me.btnColor.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(317, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 138
        Me.Label5.Text = "Text Size"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label4.Location = New System.Drawing.Point(313, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 137
        Me.Label4.Text = "Text Color"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label3.Location = New System.Drawing.Point(274, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "BackGround Color"
        '
        'btnSample
        '
        Me.btnSample.Location = New System.Drawing.Point(8, 116)
        Me.btnSample.Name = "btnSample"
        Me.btnSample.Size = New System.Drawing.Size(190, 57)
        Me.btnSample.TabIndex = 135
        Me.btnSample.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdEdit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(122, 26)
        '
        'cmdEdit
        '
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(121, 22)
        Me.cmdEdit.Text = "Edit item"
        '
        'C1Sizer2
        '
        Me.C1Sizer2.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_19)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_13)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_20)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_14)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_18)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_21)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_17)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_16)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_15)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_22)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_23)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_24)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_7)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_1)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_8)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_2)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_6)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_9)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_5)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_4)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_3)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_10)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_11)
        Me.C1Sizer2.Controls.Add(Me.cmdTouch_12)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1Sizer2.ForeColor = System.Drawing.Color.Black
        Me.C1Sizer2.GridDefinition = "97.752808988764:False:False;" & vbTab & "98.4761904761905:False:False;"
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 93)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(525, 356)
        Me.C1Sizer2.TabIndex = 32
        Me.C1Sizer2.Text = "C1Sizer2"
        '
        'cmdTouch_19
        '
        Me.cmdTouch_19.BackColor = System.Drawing.Color.White
        Me.cmdTouch_19.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_19.Location = New System.Drawing.Point(426, 292)
        Me.cmdTouch_19.Name = "cmdTouch_19"
        Me.cmdTouch_19.Size = New System.Drawing.Size(95, 60)
        Me.cmdTouch_19.TabIndex = 176
        Me.cmdTouch_19.TabStop = False
        Me.cmdTouch_19.UseVisualStyleBackColor = False
        '
        'cmdTouch_13
        '
        Me.cmdTouch_13.BackColor = System.Drawing.Color.White
        Me.cmdTouch_13.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_13.Location = New System.Drawing.Point(262, 292)
        Me.cmdTouch_13.Name = "cmdTouch_13"
        Me.cmdTouch_13.Size = New System.Drawing.Size(160, 60)
        Me.cmdTouch_13.TabIndex = 175
        Me.cmdTouch_13.TabStop = False
        Me.cmdTouch_13.UseVisualStyleBackColor = False
        '
        'cmdTouch_20
        '
        Me.cmdTouch_20.BackColor = System.Drawing.Color.White
        Me.cmdTouch_20.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_20.Location = New System.Drawing.Point(426, 234)
        Me.cmdTouch_20.Name = "cmdTouch_20"
        Me.cmdTouch_20.Size = New System.Drawing.Size(95, 54)
        Me.cmdTouch_20.TabIndex = 174
        Me.cmdTouch_20.TabStop = False
        Me.cmdTouch_20.UseVisualStyleBackColor = False
        '
        'cmdTouch_14
        '
        Me.cmdTouch_14.BackColor = System.Drawing.Color.White
        Me.cmdTouch_14.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_14.Location = New System.Drawing.Point(262, 234)
        Me.cmdTouch_14.Name = "cmdTouch_14"
        Me.cmdTouch_14.Size = New System.Drawing.Size(160, 54)
        Me.cmdTouch_14.TabIndex = 173
        Me.cmdTouch_14.TabStop = False
        Me.cmdTouch_14.UseVisualStyleBackColor = False
        '
        'cmdTouch_18
        '
        Me.cmdTouch_18.BackColor = System.Drawing.Color.White
        Me.cmdTouch_18.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_18.Location = New System.Drawing.Point(262, 4)
        Me.cmdTouch_18.Name = "cmdTouch_18"
        Me.cmdTouch_18.Size = New System.Drawing.Size(160, 53)
        Me.cmdTouch_18.TabIndex = 165
        Me.cmdTouch_18.TabStop = False
        Me.cmdTouch_18.UseVisualStyleBackColor = False
        '
        'cmdTouch_21
        '
        Me.cmdTouch_21.BackColor = System.Drawing.Color.White
        Me.cmdTouch_21.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_21.Location = New System.Drawing.Point(426, 177)
        Me.cmdTouch_21.Name = "cmdTouch_21"
        Me.cmdTouch_21.Size = New System.Drawing.Size(95, 53)
        Me.cmdTouch_21.TabIndex = 172
        Me.cmdTouch_21.TabStop = False
        Me.cmdTouch_21.UseVisualStyleBackColor = False
        '
        'cmdTouch_17
        '
        Me.cmdTouch_17.BackColor = System.Drawing.Color.White
        Me.cmdTouch_17.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_17.Location = New System.Drawing.Point(262, 61)
        Me.cmdTouch_17.Name = "cmdTouch_17"
        Me.cmdTouch_17.Size = New System.Drawing.Size(160, 54)
        Me.cmdTouch_17.TabIndex = 166
        Me.cmdTouch_17.TabStop = False
        Me.cmdTouch_17.UseVisualStyleBackColor = False
        '
        'cmdTouch_16
        '
        Me.cmdTouch_16.BackColor = System.Drawing.Color.White
        Me.cmdTouch_16.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_16.Location = New System.Drawing.Point(262, 119)
        Me.cmdTouch_16.Name = "cmdTouch_16"
        Me.cmdTouch_16.Size = New System.Drawing.Size(160, 54)
        Me.cmdTouch_16.TabIndex = 167
        Me.cmdTouch_16.TabStop = False
        Me.cmdTouch_16.UseVisualStyleBackColor = False
        '
        'cmdTouch_15
        '
        Me.cmdTouch_15.BackColor = System.Drawing.Color.White
        Me.cmdTouch_15.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_15.Location = New System.Drawing.Point(262, 177)
        Me.cmdTouch_15.Name = "cmdTouch_15"
        Me.cmdTouch_15.Size = New System.Drawing.Size(160, 53)
        Me.cmdTouch_15.TabIndex = 168
        Me.cmdTouch_15.TabStop = False
        Me.cmdTouch_15.UseVisualStyleBackColor = False
        '
        'cmdTouch_22
        '
        Me.cmdTouch_22.BackColor = System.Drawing.Color.White
        Me.cmdTouch_22.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_22.Location = New System.Drawing.Point(426, 119)
        Me.cmdTouch_22.Name = "cmdTouch_22"
        Me.cmdTouch_22.Size = New System.Drawing.Size(95, 54)
        Me.cmdTouch_22.TabIndex = 171
        Me.cmdTouch_22.TabStop = False
        Me.cmdTouch_22.UseVisualStyleBackColor = False
        '
        'cmdTouch_23
        '
        Me.cmdTouch_23.BackColor = System.Drawing.Color.White
        Me.cmdTouch_23.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_23.Location = New System.Drawing.Point(426, 61)
        Me.cmdTouch_23.Name = "cmdTouch_23"
        Me.cmdTouch_23.Size = New System.Drawing.Size(95, 54)
        Me.cmdTouch_23.TabIndex = 170
        Me.cmdTouch_23.TabStop = False
        Me.cmdTouch_23.UseVisualStyleBackColor = False
        '
        'cmdTouch_24
        '
        Me.cmdTouch_24.BackColor = System.Drawing.Color.White
        Me.cmdTouch_24.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_24.Location = New System.Drawing.Point(426, 4)
        Me.cmdTouch_24.Name = "cmdTouch_24"
        Me.cmdTouch_24.Size = New System.Drawing.Size(95, 53)
        Me.cmdTouch_24.TabIndex = 169
        Me.cmdTouch_24.TabStop = False
        Me.cmdTouch_24.UseVisualStyleBackColor = False
        '
        'cmdTouch_7
        '
        Me.cmdTouch_7.BackColor = System.Drawing.Color.White
        Me.cmdTouch_7.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_7.Location = New System.Drawing.Point(173, 292)
        Me.cmdTouch_7.Name = "cmdTouch_7"
        Me.cmdTouch_7.Size = New System.Drawing.Size(85, 60)
        Me.cmdTouch_7.TabIndex = 164
        Me.cmdTouch_7.TabStop = False
        Me.cmdTouch_7.UseVisualStyleBackColor = False
        '
        'cmdTouch_1
        '
        Me.cmdTouch_1.BackColor = System.Drawing.Color.White
        Me.cmdTouch_1.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_1.Location = New System.Drawing.Point(4, 292)
        Me.cmdTouch_1.Name = "cmdTouch_1"
        Me.cmdTouch_1.Size = New System.Drawing.Size(165, 60)
        Me.cmdTouch_1.TabIndex = 163
        Me.cmdTouch_1.TabStop = False
        Me.cmdTouch_1.UseVisualStyleBackColor = False
        '
        'cmdTouch_8
        '
        Me.cmdTouch_8.BackColor = System.Drawing.Color.White
        Me.cmdTouch_8.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_8.Location = New System.Drawing.Point(173, 234)
        Me.cmdTouch_8.Name = "cmdTouch_8"
        Me.cmdTouch_8.Size = New System.Drawing.Size(85, 54)
        Me.cmdTouch_8.TabIndex = 161
        Me.cmdTouch_8.TabStop = False
        Me.cmdTouch_8.UseVisualStyleBackColor = False
        '
        'cmdTouch_2
        '
        Me.cmdTouch_2.BackColor = System.Drawing.Color.White
        Me.cmdTouch_2.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_2.Location = New System.Drawing.Point(4, 234)
        Me.cmdTouch_2.Name = "cmdTouch_2"
        Me.cmdTouch_2.Size = New System.Drawing.Size(165, 54)
        Me.cmdTouch_2.TabIndex = 159
        Me.cmdTouch_2.TabStop = False
        Me.cmdTouch_2.UseVisualStyleBackColor = False
        '
        'cmdTouch_6
        '
        Me.cmdTouch_6.BackColor = System.Drawing.Color.White
        Me.cmdTouch_6.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_6.Location = New System.Drawing.Point(4, 4)
        Me.cmdTouch_6.Name = "cmdTouch_6"
        Me.cmdTouch_6.Size = New System.Drawing.Size(165, 53)
        Me.cmdTouch_6.TabIndex = 123
        Me.cmdTouch_6.TabStop = False
        Me.cmdTouch_6.UseVisualStyleBackColor = False
        '
        'cmdTouch_9
        '
        Me.cmdTouch_9.BackColor = System.Drawing.Color.White
        Me.cmdTouch_9.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_9.Location = New System.Drawing.Point(173, 177)
        Me.cmdTouch_9.Name = "cmdTouch_9"
        Me.cmdTouch_9.Size = New System.Drawing.Size(85, 53)
        Me.cmdTouch_9.TabIndex = 140
        Me.cmdTouch_9.TabStop = False
        Me.cmdTouch_9.UseVisualStyleBackColor = False
        '
        'cmdTouch_5
        '
        Me.cmdTouch_5.BackColor = System.Drawing.Color.White
        Me.cmdTouch_5.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_5.Location = New System.Drawing.Point(4, 61)
        Me.cmdTouch_5.Name = "cmdTouch_5"
        Me.cmdTouch_5.Size = New System.Drawing.Size(165, 54)
        Me.cmdTouch_5.TabIndex = 124
        Me.cmdTouch_5.TabStop = False
        Me.cmdTouch_5.UseVisualStyleBackColor = False
        '
        'cmdTouch_4
        '
        Me.cmdTouch_4.BackColor = System.Drawing.Color.White
        Me.cmdTouch_4.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_4.Location = New System.Drawing.Point(4, 119)
        Me.cmdTouch_4.Name = "cmdTouch_4"
        Me.cmdTouch_4.Size = New System.Drawing.Size(165, 54)
        Me.cmdTouch_4.TabIndex = 125
        Me.cmdTouch_4.TabStop = False
        Me.cmdTouch_4.UseVisualStyleBackColor = False
        '
        'cmdTouch_3
        '
        Me.cmdTouch_3.BackColor = System.Drawing.Color.White
        Me.cmdTouch_3.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_3.Location = New System.Drawing.Point(4, 177)
        Me.cmdTouch_3.Name = "cmdTouch_3"
        Me.cmdTouch_3.Size = New System.Drawing.Size(165, 53)
        Me.cmdTouch_3.TabIndex = 126
        Me.cmdTouch_3.TabStop = False
        Me.cmdTouch_3.UseVisualStyleBackColor = False
        '
        'cmdTouch_10
        '
        Me.cmdTouch_10.BackColor = System.Drawing.Color.White
        Me.cmdTouch_10.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_10.Location = New System.Drawing.Point(173, 119)
        Me.cmdTouch_10.Name = "cmdTouch_10"
        Me.cmdTouch_10.Size = New System.Drawing.Size(85, 54)
        Me.cmdTouch_10.TabIndex = 137
        Me.cmdTouch_10.TabStop = False
        Me.cmdTouch_10.UseVisualStyleBackColor = False
        '
        'cmdTouch_11
        '
        Me.cmdTouch_11.BackColor = System.Drawing.Color.White
        Me.cmdTouch_11.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_11.Location = New System.Drawing.Point(173, 61)
        Me.cmdTouch_11.Name = "cmdTouch_11"
        Me.cmdTouch_11.Size = New System.Drawing.Size(85, 54)
        Me.cmdTouch_11.TabIndex = 134
        Me.cmdTouch_11.TabStop = False
        Me.cmdTouch_11.UseVisualStyleBackColor = False
        '
        'cmdTouch_12
        '
        Me.cmdTouch_12.BackColor = System.Drawing.Color.White
        Me.cmdTouch_12.ForeColor = System.Drawing.Color.Black
        Me.cmdTouch_12.Location = New System.Drawing.Point(173, 4)
        Me.cmdTouch_12.Name = "cmdTouch_12"
        Me.cmdTouch_12.Size = New System.Drawing.Size(85, 53)
        Me.cmdTouch_12.TabIndex = 131
        Me.cmdTouch_12.TabStop = False
        Me.cmdTouch_12.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Panel4.Controls.Add(Me.lblHeaderCustomer)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1090, 93)
        Me.Panel4.TabIndex = 33
        '
        'lblHeaderCustomer
        '
        Me.lblHeaderCustomer.AutoSize = True
        Me.lblHeaderCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaderCustomer.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.lblHeaderCustomer.ForeColor = System.Drawing.Color.White
        Me.lblHeaderCustomer.Location = New System.Drawing.Point(23, 24)
        Me.lblHeaderCustomer.Name = "lblHeaderCustomer"
        Me.lblHeaderCustomer.Size = New System.Drawing.Size(368, 46)
        Me.lblHeaderCustomer.TabIndex = 2
        Me.lblHeaderCustomer.Text = "Hybrid Keyboard Setup"
        Me.lblHeaderCustomer.UseMnemonic = False
        '
        'frmKeyboardSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1090, 449)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.C1Sizer2)
        Me.Controls.Add(Me.Panel4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKeyboardSetup"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkHide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSample As System.Windows.Forms.Button
    Friend WithEvents cmdtxtSize As System.Windows.Forms.Button
    Friend WithEvents btntxtColor As System.Windows.Forms.Button
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents chkHide As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdItemLookup As C1.Win.C1Input.C1Button
    Friend WithEvents txtUPC As C1.Win.C1Input.C1TextBox
    Friend WithEvents txtDescription As C1.Win.C1Input.C1TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmdEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents cmdTouch_19 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_13 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_20 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_14 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_18 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_21 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_17 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_16 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_15 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_22 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_23 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_24 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_7 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_1 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_8 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_2 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_6 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_9 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_5 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_4 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_3 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_10 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_11 As System.Windows.Forms.Button
    Friend WithEvents cmdTouch_12 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents lblHeaderCustomer As System.Windows.Forms.Label
    Public WithEvents cmdCancel As MetroFramework.Controls.MetroButton
    Public WithEvents cmdSave As MetroFramework.Controls.MetroButton
End Class
