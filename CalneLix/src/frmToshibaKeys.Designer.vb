<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToshibaKeys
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmToshibaKeys))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtDescription = New C1.Win.C1Input.C1TextBox()
        Me.cmdItemLookup = New C1.Win.C1Input.C1Button()
        Me.txtUPC = New C1.Win.C1Input.C1TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.chkHide = New DevExpress.XtraEditors.CheckEdit()
        Me.cmdtxtSize = New System.Windows.Forms.Button()
        Me.btntxtColor = New System.Windows.Forms.Button()
        Me.btnColor = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSample = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.DockToshiba1 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdToshiba_8 = New System.Windows.Forms.Button()
        Me.cmdToshiba_7 = New System.Windows.Forms.Button()
        Me.cmdToshiba_6 = New System.Windows.Forms.Button()
        Me.cmdToshiba_5 = New System.Windows.Forms.Button()
        Me.cmdToshiba_4 = New System.Windows.Forms.Button()
        Me.cmdToshiba_3 = New System.Windows.Forms.Button()
        Me.cmdToshiba_2 = New System.Windows.Forms.Button()
        Me.cmdToshiba_1 = New System.Windows.Forms.Button()
        Me.DockToshiba2 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdToshiba_16 = New System.Windows.Forms.Button()
        Me.cmdToshiba_15 = New System.Windows.Forms.Button()
        Me.cmdToshiba_14 = New System.Windows.Forms.Button()
        Me.cmdToshiba_13 = New System.Windows.Forms.Button()
        Me.cmdToshiba_12 = New System.Windows.Forms.Button()
        Me.cmdToshiba_11 = New System.Windows.Forms.Button()
        Me.cmdToshiba_10 = New System.Windows.Forms.Button()
        Me.cmdToshiba_9 = New System.Windows.Forms.Button()
        Me.DockToshiba3 = New C1.Win.C1Command.C1DockingTabPage()
        Me.cmdToshiba_24 = New System.Windows.Forms.Button()
        Me.cmdToshiba_23 = New System.Windows.Forms.Button()
        Me.cmdToshiba_22 = New System.Windows.Forms.Button()
        Me.cmdToshiba_21 = New System.Windows.Forms.Button()
        Me.cmdToshiba_20 = New System.Windows.Forms.Button()
        Me.cmdToshiba_19 = New System.Windows.Forms.Button()
        Me.cmdToshiba_18 = New System.Windows.Forms.Button()
        Me.cmdToshiba_17 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.UserControl11 = New MetroButtonsMoe.UserControl1()
        Me.Label49 = New System.Windows.Forms.Label()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUPC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chkHide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.DockToshiba1.SuspendLayout()
        Me.DockToshiba2.SuspendLayout()
        Me.DockToshiba3.SuspendLayout()
        Me.Panel9.SuspendLayout()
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
        Me.GroupControl1.Location = New System.Drawing.Point(229, 106)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(419, 473)
        Me.GroupControl1.TabIndex = 33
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
        Me.Panel1.Location = New System.Drawing.Point(2, 416)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(415, 55)
        Me.Panel1.TabIndex = 147
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(7, 14)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(141, 32)
        Me.cmdCancel.TabIndex = 144
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(266, 14)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(141, 32)
        Me.cmdSave.TabIndex = 145
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'chkHide
        '
        Me.chkHide.Location = New System.Drawing.Point(316, 178)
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
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(317, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 138
        Me.Label5.Text = "Text Size"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(313, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 137
        Me.Label4.Text = "Text Color"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.Location = New System.Drawing.Point(274, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "BackGround Color"
        '
        'btnSample
        '
        Me.btnSample.Location = New System.Drawing.Point(8, 112)
        Me.btnSample.Name = "btnSample"
        Me.btnSample.Size = New System.Drawing.Size(229, 57)
        Me.btnSample.TabIndex = 135
        Me.btnSample.UseVisualStyleBackColor = True
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.C1DockingTab2.Controls.Add(Me.DockToshiba1)
        Me.C1DockingTab2.Controls.Add(Me.DockToshiba2)
        Me.C1DockingTab2.Controls.Add(Me.DockToshiba3)
        Me.C1DockingTab2.Indent = 0
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 105)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.Padding = New System.Drawing.Point(0, 0)
        Me.C1DockingTab2.SelectedIndex = 1
        Me.C1DockingTab2.Size = New System.Drawing.Size(212, 474)
        Me.C1DockingTab2.TabAreaSpacing = 0
        Me.C1DockingTab2.TabIndex = 34
        Me.C1DockingTab2.TabsSpacing = -1
        Me.C1DockingTab2.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2007
        '
        'DockToshiba1
        '
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_8)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_7)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_6)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_5)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_4)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_3)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_2)
        Me.DockToshiba1.Controls.Add(Me.cmdToshiba_1)
        Me.DockToshiba1.Location = New System.Drawing.Point(1, 1)
        Me.DockToshiba1.Name = "DockToshiba1"
        Me.DockToshiba1.Size = New System.Drawing.Size(210, 457)
        Me.DockToshiba1.TabIndex = 0
        Me.DockToshiba1.Text = "Page 1"
        '
        'cmdToshiba_8
        '
        Me.cmdToshiba_8.Location = New System.Drawing.Point(12, 390)
        Me.cmdToshiba_8.Name = "cmdToshiba_8"
        Me.cmdToshiba_8.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_8.TabIndex = 7
        Me.cmdToshiba_8.UseVisualStyleBackColor = True
        '
        'cmdToshiba_7
        '
        Me.cmdToshiba_7.Location = New System.Drawing.Point(12, 335)
        Me.cmdToshiba_7.Name = "cmdToshiba_7"
        Me.cmdToshiba_7.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_7.TabIndex = 6
        Me.cmdToshiba_7.UseVisualStyleBackColor = True
        '
        'cmdToshiba_6
        '
        Me.cmdToshiba_6.Location = New System.Drawing.Point(12, 280)
        Me.cmdToshiba_6.Name = "cmdToshiba_6"
        Me.cmdToshiba_6.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_6.TabIndex = 5
        Me.cmdToshiba_6.UseVisualStyleBackColor = True
        '
        'cmdToshiba_5
        '
        Me.cmdToshiba_5.Location = New System.Drawing.Point(12, 225)
        Me.cmdToshiba_5.Name = "cmdToshiba_5"
        Me.cmdToshiba_5.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_5.TabIndex = 4
        Me.cmdToshiba_5.UseVisualStyleBackColor = True
        '
        'cmdToshiba_4
        '
        Me.cmdToshiba_4.Location = New System.Drawing.Point(12, 170)
        Me.cmdToshiba_4.Name = "cmdToshiba_4"
        Me.cmdToshiba_4.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_4.TabIndex = 3
        Me.cmdToshiba_4.UseVisualStyleBackColor = True
        '
        'cmdToshiba_3
        '
        Me.cmdToshiba_3.Location = New System.Drawing.Point(12, 115)
        Me.cmdToshiba_3.Name = "cmdToshiba_3"
        Me.cmdToshiba_3.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_3.TabIndex = 2
        Me.cmdToshiba_3.UseVisualStyleBackColor = True
        '
        'cmdToshiba_2
        '
        Me.cmdToshiba_2.Location = New System.Drawing.Point(12, 60)
        Me.cmdToshiba_2.Name = "cmdToshiba_2"
        Me.cmdToshiba_2.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_2.TabIndex = 1
        Me.cmdToshiba_2.UseVisualStyleBackColor = True
        '
        'cmdToshiba_1
        '
        Me.cmdToshiba_1.Location = New System.Drawing.Point(12, 5)
        Me.cmdToshiba_1.Name = "cmdToshiba_1"
        Me.cmdToshiba_1.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_1.TabIndex = 0
        Me.cmdToshiba_1.UseVisualStyleBackColor = True
        '
        'DockToshiba2
        '
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_16)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_15)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_14)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_13)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_12)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_11)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_10)
        Me.DockToshiba2.Controls.Add(Me.cmdToshiba_9)
        Me.DockToshiba2.Location = New System.Drawing.Point(1, 1)
        Me.DockToshiba2.Name = "DockToshiba2"
        Me.DockToshiba2.Size = New System.Drawing.Size(210, 457)
        Me.DockToshiba2.TabIndex = 1
        Me.DockToshiba2.Text = "Page 2"
        '
        'cmdToshiba_16
        '
        Me.cmdToshiba_16.Location = New System.Drawing.Point(13, 389)
        Me.cmdToshiba_16.Name = "cmdToshiba_16"
        Me.cmdToshiba_16.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_16.TabIndex = 15
        Me.cmdToshiba_16.UseVisualStyleBackColor = True
        '
        'cmdToshiba_15
        '
        Me.cmdToshiba_15.Location = New System.Drawing.Point(13, 334)
        Me.cmdToshiba_15.Name = "cmdToshiba_15"
        Me.cmdToshiba_15.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_15.TabIndex = 14
        Me.cmdToshiba_15.UseVisualStyleBackColor = True
        '
        'cmdToshiba_14
        '
        Me.cmdToshiba_14.Location = New System.Drawing.Point(13, 279)
        Me.cmdToshiba_14.Name = "cmdToshiba_14"
        Me.cmdToshiba_14.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_14.TabIndex = 13
        Me.cmdToshiba_14.UseVisualStyleBackColor = True
        '
        'cmdToshiba_13
        '
        Me.cmdToshiba_13.Location = New System.Drawing.Point(13, 224)
        Me.cmdToshiba_13.Name = "cmdToshiba_13"
        Me.cmdToshiba_13.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_13.TabIndex = 12
        Me.cmdToshiba_13.UseVisualStyleBackColor = True
        '
        'cmdToshiba_12
        '
        Me.cmdToshiba_12.Location = New System.Drawing.Point(13, 169)
        Me.cmdToshiba_12.Name = "cmdToshiba_12"
        Me.cmdToshiba_12.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_12.TabIndex = 11
        Me.cmdToshiba_12.UseVisualStyleBackColor = True
        '
        'cmdToshiba_11
        '
        Me.cmdToshiba_11.Location = New System.Drawing.Point(13, 114)
        Me.cmdToshiba_11.Name = "cmdToshiba_11"
        Me.cmdToshiba_11.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_11.TabIndex = 10
        Me.cmdToshiba_11.UseVisualStyleBackColor = True
        '
        'cmdToshiba_10
        '
        Me.cmdToshiba_10.Location = New System.Drawing.Point(13, 59)
        Me.cmdToshiba_10.Name = "cmdToshiba_10"
        Me.cmdToshiba_10.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_10.TabIndex = 9
        Me.cmdToshiba_10.UseVisualStyleBackColor = True
        '
        'cmdToshiba_9
        '
        Me.cmdToshiba_9.Location = New System.Drawing.Point(13, 4)
        Me.cmdToshiba_9.Name = "cmdToshiba_9"
        Me.cmdToshiba_9.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_9.TabIndex = 8
        Me.cmdToshiba_9.UseVisualStyleBackColor = True
        '
        'DockToshiba3
        '
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_24)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_23)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_22)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_21)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_20)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_19)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_18)
        Me.DockToshiba3.Controls.Add(Me.cmdToshiba_17)
        Me.DockToshiba3.Location = New System.Drawing.Point(1, 1)
        Me.DockToshiba3.Name = "DockToshiba3"
        Me.DockToshiba3.Size = New System.Drawing.Size(210, 457)
        Me.DockToshiba3.TabIndex = 2
        Me.DockToshiba3.Text = "Page 3"
        '
        'cmdToshiba_24
        '
        Me.cmdToshiba_24.Location = New System.Drawing.Point(13, 386)
        Me.cmdToshiba_24.Name = "cmdToshiba_24"
        Me.cmdToshiba_24.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_24.TabIndex = 15
        Me.cmdToshiba_24.UseVisualStyleBackColor = True
        '
        'cmdToshiba_23
        '
        Me.cmdToshiba_23.Location = New System.Drawing.Point(13, 331)
        Me.cmdToshiba_23.Name = "cmdToshiba_23"
        Me.cmdToshiba_23.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_23.TabIndex = 14
        Me.cmdToshiba_23.UseVisualStyleBackColor = True
        '
        'cmdToshiba_22
        '
        Me.cmdToshiba_22.Location = New System.Drawing.Point(13, 277)
        Me.cmdToshiba_22.Name = "cmdToshiba_22"
        Me.cmdToshiba_22.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_22.TabIndex = 13
        Me.cmdToshiba_22.UseVisualStyleBackColor = True
        '
        'cmdToshiba_21
        '
        Me.cmdToshiba_21.Location = New System.Drawing.Point(13, 222)
        Me.cmdToshiba_21.Name = "cmdToshiba_21"
        Me.cmdToshiba_21.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_21.TabIndex = 12
        Me.cmdToshiba_21.UseVisualStyleBackColor = True
        '
        'cmdToshiba_20
        '
        Me.cmdToshiba_20.Location = New System.Drawing.Point(13, 167)
        Me.cmdToshiba_20.Name = "cmdToshiba_20"
        Me.cmdToshiba_20.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_20.TabIndex = 11
        Me.cmdToshiba_20.UseVisualStyleBackColor = True
        '
        'cmdToshiba_19
        '
        Me.cmdToshiba_19.Location = New System.Drawing.Point(13, 112)
        Me.cmdToshiba_19.Name = "cmdToshiba_19"
        Me.cmdToshiba_19.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_19.TabIndex = 10
        Me.cmdToshiba_19.UseVisualStyleBackColor = True
        '
        'cmdToshiba_18
        '
        Me.cmdToshiba_18.Location = New System.Drawing.Point(13, 57)
        Me.cmdToshiba_18.Name = "cmdToshiba_18"
        Me.cmdToshiba_18.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_18.TabIndex = 9
        Me.cmdToshiba_18.UseVisualStyleBackColor = True
        '
        'cmdToshiba_17
        '
        Me.cmdToshiba_17.Location = New System.Drawing.Point(13, 4)
        Me.cmdToshiba_17.Name = "cmdToshiba_17"
        Me.cmdToshiba_17.Size = New System.Drawing.Size(185, 51)
        Me.cmdToshiba_17.TabIndex = 8
        Me.cmdToshiba_17.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.UserControl11)
        Me.Panel9.Controls.Add(Me.Label49)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(660, 93)
        Me.Panel9.TabIndex = 35
        '
        'UserControl11
        '
        Me.UserControl11.BackColor = System.Drawing.Color.Transparent
        Me.UserControl11.BackgroundImage = CType(resources.GetObject("UserControl11.BackgroundImage"), System.Drawing.Image)
        Me.UserControl11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl11.Location = New System.Drawing.Point(17, 23)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(45, 45)
        Me.UserControl11.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(68, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(295, 46)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Toshiba Key Setup"
        '
        'frmToshibaKeys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(660, 623)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.C1DockingTab2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "frmToshibaKeys"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.chkHide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.DockToshiba1.ResumeLayout(False)
        Me.DockToshiba2.ResumeLayout(False)
        Me.DockToshiba3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescription As C1.Win.C1Input.C1TextBox
    Friend WithEvents cmdItemLookup As C1.Win.C1Input.C1Button
    Friend WithEvents txtUPC As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents chkHide As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmdtxtSize As System.Windows.Forms.Button
    Friend WithEvents btntxtColor As System.Windows.Forms.Button
    Friend WithEvents btnColor As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSample As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents C1DockingTab2 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents DockToshiba1 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents cmdToshiba_8 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_7 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_6 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_5 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_4 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_3 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_2 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_1 As System.Windows.Forms.Button
    Friend WithEvents DockToshiba2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents cmdToshiba_16 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_15 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_14 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_13 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_12 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_11 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_10 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_9 As System.Windows.Forms.Button
    Friend WithEvents DockToshiba3 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents cmdToshiba_24 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_23 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_22 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_21 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_20 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_19 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_18 As System.Windows.Forms.Button
    Friend WithEvents cmdToshiba_17 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents UserControl11 As MetroButtonsMoe.UserControl1
    Friend WithEvents Label49 As System.Windows.Forms.Label
End Class
