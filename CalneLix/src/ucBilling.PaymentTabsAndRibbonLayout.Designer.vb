Partial Class ucBilling
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBilling))
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.Hand.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Name = "btnHandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Tag = "C1PreviewActionEnum.HandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ToolTipText = "Hand Tool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Visible = False
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Name = "btnSelectTextTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.ToolTipFind = ""
        Me.C1PrintPreviewControl1.ToolBars.Text.ToolTipToolTextSelect = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Name = "dropZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Size = New System.Drawing.Size(13, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipToolZoomIn = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipToolZoomOut = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomFactor = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomIn = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomOut = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomTool = ""
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomFactor.Name = "txtZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomFactor.Size = New System.Drawing.Size(48, 25)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Name = "btnZoomIn"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool.Name = "itemZoomInTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Name = "btnZoomOut"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool.Name = "itemZoomOutTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool.Size = New System.Drawing.Size(67, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool, Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool})
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Name = "btnZoomTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Size = New System.Drawing.Size(16, 22)
        Me.C1Report1.ReportDefinition = resources.GetString("C1Report1.ReportDefinition")
        Me.C1Report1.ReportName = "C1Report1"
        '
        'C1DockingTabPayment
        '
        Me.C1DockingTabPayment.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPayment.Controls.Add(Me.SplitContainer1)
        Me.C1DockingTabPayment.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPayment.Name = "C1DockingTabPayment"
        Me.C1DockingTabPayment.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabPayment.Size = New System.Drawing.Size(1182, 601)
        Me.C1DockingTabPayment.TabIndex = 4
        Me.C1DockingTabPayment.Text = "Payment"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.C1Sizer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer1.Size = New System.Drawing.Size(1169, 591)
        Me.SplitContainer1.SplitterDistance = 298
        Me.SplitContainer1.TabIndex = 194
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C1List1)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 546)
        Me.GroupBox1.TabIndex = 154
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Open Invoices"
        '
        'C1List1
        '
        Me.C1List1.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1List1.AllowColSelect = False
        Me.C1List1.AlternatingRows = True
        Me.C1List1.Caption = "Open Invoices"
        Me.C1List1.CaptionHeight = 17
        Me.C1List1.ColumnCaptionHeight = 17
        Me.C1List1.ColumnFooterHeight = 17
        Me.C1List1.ColumnWidth = 100
        Me.C1List1.DeadAreaBackColor = System.Drawing.Color.White
        Me.C1List1.DisplayMember = "CompanyName"
        Me.C1List1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1List1.ExtendRightColumn = True
        Me.C1List1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold)
        Me.C1List1.ForeColor = System.Drawing.Color.Black
        Me.C1List1.Images.Add(CType(resources.GetObject("C1List1.Images"), System.Drawing.Image))
        Me.C1List1.ItemHeight = 35
        Me.C1List1.Location = New System.Drawing.Point(3, 70)
        Me.C1List1.MatchEntryTimeout = CType(2000, Long)
        Me.C1List1.Name = "C1List1"
        Me.C1List1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1List1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1List1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1List1.PrintInfo.PageSettings = CType(resources.GetObject("C1List1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1List1.RowDivider.Style = C1.Win.C1List.LineStyleEnum.None
        Me.C1List1.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1List1.SelectionMode = CType(4, C1.Win.C1List.SelectionModeEnum)
        Me.C1List1.ShowHeaderCheckBox = False
        Me.C1List1.Size = New System.Drawing.Size(292, 473)
        Me.C1List1.TabIndex = 152
        Me.C1List1.Text = "C1List1"
        Me.C1List1.VisualStyle = CType(6, C1.Win.C1List.VisualStyle)
        Me.C1List1.PropBag = resources.GetString("C1List1.PropBag")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.C1Combo1)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 25)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Panel5.Size = New System.Drawing.Size(292, 45)
        Me.Panel5.TabIndex = 196
        Me.Panel5.Visible = False
        '
        'C1Combo1
        '
        Me.C1Combo1.AddItemSeparator = Global.Microsoft.VisualBasic.ChrW(59)
        Me.C1Combo1.AllowColSelect = True
        Me.C1Combo1.AutoCompletion = True
        Me.C1Combo1.Caption = ""
        Me.C1Combo1.CaptionHeight = 20
        Me.C1Combo1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.C1Combo1.ColumnCaptionHeight = 17
        Me.C1Combo1.ColumnFooterHeight = 17
        Me.C1Combo1.DataSource = Me.BillDashBoardBindingSource
        Me.C1Combo1.DeadAreaBackColor = System.Drawing.Color.Empty
        Me.C1Combo1.DisplayMember = "CompanyName"
        Me.C1Combo1.EditorBackColor = System.Drawing.SystemColors.Window
        Me.C1Combo1.EditorFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Combo1.EditorForeColor = System.Drawing.SystemColors.WindowText
        Me.C1Combo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Combo1.Images.Add(CType(resources.GetObject("C1Combo1.Images"), System.Drawing.Image))
        Me.C1Combo1.ItemHeight = 25
        Me.C1Combo1.Location = New System.Drawing.Point(175, 9)
        Me.C1Combo1.MatchEntryTimeout = CType(2000, Long)
        Me.C1Combo1.MaxDropDownItems = CType(5, Short)
        Me.C1Combo1.MaxLength = 32767
        Me.C1Combo1.MouseCursor = System.Windows.Forms.Cursors.Default
        Me.C1Combo1.Name = "C1Combo1"
        Me.C1Combo1.RowSubDividerColor = System.Drawing.Color.DarkGray
        Me.C1Combo1.Size = New System.Drawing.Size(352, 27)
        Me.C1Combo1.TabIndex = 169
        Me.C1Combo1.PropBag = resources.GetString("C1Combo1.PropBag")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label5.Location = New System.Drawing.Point(3, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 20)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "Select Company:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.txtInvoiceTotalShow)
        Me.Panel2.Controls.Add(Me.cmdMakePayment)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Panel2.Size = New System.Drawing.Size(298, 45)
        Me.Panel2.TabIndex = 195
        '
        'txtInvoiceTotalShow
        '
        Me.txtInvoiceTotalShow.AutoSize = True
        Me.txtInvoiceTotalShow.Dock = System.Windows.Forms.DockStyle.Right
        Me.txtInvoiceTotalShow.Font = New System.Drawing.Font("Segoe UI Symbol", 26.0!)
        Me.txtInvoiceTotalShow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtInvoiceTotalShow.Location = New System.Drawing.Point(47, 0)
        Me.txtInvoiceTotalShow.Name = "txtInvoiceTotalShow"
        Me.txtInvoiceTotalShow.Size = New System.Drawing.Size(231, 47)
        Me.txtInvoiceTotalShow.TabIndex = 62
        Me.txtInvoiceTotalShow.Text = "Total Invoices"
        '
        'cmdMakePayment
        '
        Me.cmdMakePayment.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdMakePayment.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdMakePayment.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdMakePayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMakePayment.Image = My.Resources.Resources.Payment_02
        Me.cmdMakePayment.Location = New System.Drawing.Point(0, 0)
        Me.cmdMakePayment.Name = "cmdMakePayment"
        Me.cmdMakePayment.Size = New System.Drawing.Size(95, 45)
        Me.cmdMakePayment.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdMakePayment.TabIndex = 0
        Me.cmdMakePayment.Text = "Make Payment"
        '
        'C1Sizer2
        '
        Me.C1Sizer2.Controls.Add(Me.ButtonX5)
        Me.C1Sizer2.Controls.Add(Me.txtAmount)
        Me.C1Sizer2.Controls.Add(Me.cmdDebit)
        Me.C1Sizer2.Controls.Add(Me.btn2)
        Me.C1Sizer2.Controls.Add(Me.btn3)
        Me.C1Sizer2.Controls.Add(Me.cmdCheck)
        Me.C1Sizer2.Controls.Add(Me.btn7)
        Me.C1Sizer2.Controls.Add(Me.btn11)
        Me.C1Sizer2.Controls.Add(Me.btn8)
        Me.C1Sizer2.Controls.Add(Me.btn1)
        Me.C1Sizer2.Controls.Add(Me.btn5)
        Me.C1Sizer2.Controls.Add(Me.cmdCreditCard)
        Me.C1Sizer2.Controls.Add(Me.btn6)
        Me.C1Sizer2.Controls.Add(Me.btn4)
        Me.C1Sizer2.Controls.Add(Me.cmdCash)
        Me.C1Sizer2.Controls.Add(Me.btn10)
        Me.C1Sizer2.Controls.Add(Me.btn9)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = resources.GetString("C1Sizer2.GridDefinition")
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 142)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(867, 449)
        Me.C1Sizer2.TabIndex = 200
        Me.C1Sizer2.Text = "C1Sizer2"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.ButtonX5.Location = New System.Drawing.Point(244, 353)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(97, 77)
        Me.ButtonX5.TabIndex = 198
        Me.ButtonX5.Text = "00"
        Me.ButtonX5.TextColor = System.Drawing.Color.White
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.White
        Me.txtAmount.Border.BorderBottomWidth = 2
        Me.txtAmount.Border.BorderColor = System.Drawing.Color.DeepSkyBlue
        Me.txtAmount.Border.BorderLeftWidth = 2
        Me.txtAmount.Border.BorderRightWidth = 2
        Me.txtAmount.Border.BorderTopWidth = 2
        Me.txtAmount.Border.Class = "TextBoxBorder"
        Me.txtAmount.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAmount.DisabledBackColor = System.Drawing.Color.White
        Me.txtAmount.FocusHighlightEnabled = True
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmount.ForeColor = System.Drawing.Color.Black
        Me.txtAmount.Location = New System.Drawing.Point(145, 43)
        Me.txtAmount.Multiline = True
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(297, 63)
        Me.txtAmount.TabIndex = 193
        Me.txtAmount.Text = "0.00"
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdDebit
        '
        Me.cmdDebit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdDebit.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.cmdDebit.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdDebit.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdDebit.Location = New System.Drawing.Point(495, 353)
        Me.cmdDebit.Name = "cmdDebit"
        Me.cmdDebit.Size = New System.Drawing.Size(228, 77)
        Me.cmdDebit.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.cmdDebit.TabIndex = 197
        Me.cmdDebit.Text = "Debit"
        Me.cmdDebit.TextColor = System.Drawing.Color.White
        '
        'btn2
        '
        Me.btn2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn2.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn2.Location = New System.Drawing.Point(244, 272)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(97, 77)
        Me.btn2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn2.TabIndex = 68
        Me.btn2.Text = "2"
        Me.btn2.TextColor = System.Drawing.Color.White
        '
        'btn3
        '
        Me.btn3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn3.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn3.Location = New System.Drawing.Point(345, 272)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(97, 77)
        Me.btn3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn3.TabIndex = 71
        Me.btn3.Text = "3"
        Me.btn3.TextColor = System.Drawing.Color.White
        '
        'cmdCheck
        '
        Me.cmdCheck.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.cmdCheck.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdCheck.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdCheck.Location = New System.Drawing.Point(495, 272)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(228, 77)
        Me.cmdCheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.cmdCheck.TabIndex = 196
        Me.cmdCheck.Text = "Check"
        Me.cmdCheck.TextColor = System.Drawing.Color.White
        '
        'btn7
        '
        Me.btn7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn7.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn7.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn7.Location = New System.Drawing.Point(145, 110)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(95, 77)
        Me.btn7.TabIndex = 73
        Me.btn7.Text = "7"
        Me.btn7.TextColor = System.Drawing.Color.White
        '
        'btn11
        '
        Me.btn11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn11.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn11.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn11.Location = New System.Drawing.Point(345, 353)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(97, 77)
        Me.btn11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn11.TabIndex = 72
        Me.btn11.Text = "<"
        Me.btn11.TextColor = System.Drawing.Color.White
        '
        'btn8
        '
        Me.btn8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn8.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn8.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn8.Location = New System.Drawing.Point(244, 110)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(97, 77)
        Me.btn8.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn8.TabIndex = 66
        Me.btn8.Text = "8"
        Me.btn8.TextColor = System.Drawing.Color.White
        '
        'btn1
        '
        Me.btn1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn1.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn1.Location = New System.Drawing.Point(145, 272)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(95, 77)
        Me.btn1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btn1.TabIndex = 64
        Me.btn1.Text = "1"
        Me.btn1.TextColor = System.Drawing.Color.White
        '
        'btn5
        '
        Me.btn5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn5.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn5.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn5.Location = New System.Drawing.Point(244, 191)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(97, 77)
        Me.btn5.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn5.TabIndex = 67
        Me.btn5.Text = "5"
        Me.btn5.TextColor = System.Drawing.Color.White
        '
        'cmdCreditCard
        '
        Me.cmdCreditCard.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCreditCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.cmdCreditCard.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdCreditCard.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdCreditCard.Location = New System.Drawing.Point(495, 191)
        Me.cmdCreditCard.Name = "cmdCreditCard"
        Me.cmdCreditCard.Size = New System.Drawing.Size(228, 77)
        Me.cmdCreditCard.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.cmdCreditCard.TabIndex = 195
        Me.cmdCreditCard.Text = "Credit Card"
        Me.cmdCreditCard.TextColor = System.Drawing.Color.White
        '
        'btn6
        '
        Me.btn6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn6.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn6.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn6.Location = New System.Drawing.Point(345, 191)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(97, 77)
        Me.btn6.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn6.TabIndex = 70
        Me.btn6.Text = "6"
        Me.btn6.TextColor = System.Drawing.Color.White
        '
        'btn4
        '
        Me.btn4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn4.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn4.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn4.Location = New System.Drawing.Point(145, 191)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(95, 77)
        Me.btn4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn4.TabIndex = 63
        Me.btn4.Text = "4"
        Me.btn4.TextColor = System.Drawing.Color.White
        '
        'cmdCash
        '
        Me.cmdCash.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.cmdCash.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdCash.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.cmdCash.Location = New System.Drawing.Point(495, 110)
        Me.cmdCash.Name = "cmdCash"
        Me.cmdCash.Size = New System.Drawing.Size(228, 77)
        Me.cmdCash.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.cmdCash.TabIndex = 194
        Me.cmdCash.Text = "Cash"
        Me.cmdCash.TextColor = System.Drawing.Color.White
        '
        'btn10
        '
        Me.btn10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn10.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn10.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn10.Location = New System.Drawing.Point(145, 353)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(95, 77)
        Me.btn10.TabIndex = 65
        Me.btn10.Text = "0"
        Me.btn10.TextColor = System.Drawing.Color.White
        '
        'btn9
        '
        Me.btn9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.btn9.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btn9.Font = New System.Drawing.Font("Segoe UI", 25.0!)
        Me.btn9.Location = New System.Drawing.Point(345, 110)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(97, 77)
        Me.btn9.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2013
        Me.btn9.TabIndex = 69
        Me.btn9.Text = "9"
        Me.btn9.TextColor = System.Drawing.Color.White
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtInvoiceTotal)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox5.Location = New System.Drawing.Point(0, 45)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(867, 97)
        Me.GroupBox5.TabIndex = 198
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Invoice Total"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.AutoSize = True
        Me.txtInvoiceTotal.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtInvoiceTotal.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.txtInvoiceTotal.Location = New System.Drawing.Point(3, 25)
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.Size = New System.Drawing.Size(316, 65)
        Me.txtInvoiceTotal.TabIndex = 61
        Me.txtInvoiceTotal.Text = "Total Invoices"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.cmdAddPaymentNote)
        Me.Panel4.Controls.Add(Me.cmdReturntoSelection)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(867, 45)
        Me.Panel4.TabIndex = 199
        '
        'cmdAddPaymentNote
        '
        Me.cmdAddPaymentNote.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdAddPaymentNote.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdAddPaymentNote.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdAddPaymentNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddPaymentNote.Image = My.Resources.Resources.Message_Edit
        Me.cmdAddPaymentNote.Location = New System.Drawing.Point(95, 0)
        Me.cmdAddPaymentNote.Name = "cmdAddPaymentNote"
        Me.cmdAddPaymentNote.Size = New System.Drawing.Size(95, 45)
        Me.cmdAddPaymentNote.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdAddPaymentNote.TabIndex = 1
        Me.cmdAddPaymentNote.Text = "Add payment note"
        '
        'cmdReturntoSelection
        '
        Me.cmdReturntoSelection.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cmdReturntoSelection.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.cmdReturntoSelection.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmdReturntoSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturntoSelection.Image = My.Resources.Resources.nav_left1
        Me.cmdReturntoSelection.Location = New System.Drawing.Point(0, 0)
        Me.cmdReturntoSelection.Name = "cmdReturntoSelection"
        Me.cmdReturntoSelection.Size = New System.Drawing.Size(95, 45)
        Me.cmdReturntoSelection.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmdReturntoSelection.TabIndex = 0
        Me.cmdReturntoSelection.Text = "Return to selection"
        '
        'C1DockingTabPaymentHistory
        '
        Me.C1DockingTabPaymentHistory.BackColor = System.Drawing.Color.White
        Me.C1DockingTabPaymentHistory.Controls.Add(Me.C1TrueDBGridPayments)
        Me.C1DockingTabPaymentHistory.Controls.Add(Me.Label4)
        Me.C1DockingTabPaymentHistory.Location = New System.Drawing.Point(1, 24)
        Me.C1DockingTabPaymentHistory.Name = "C1DockingTabPaymentHistory"
        Me.C1DockingTabPaymentHistory.Padding = New System.Windows.Forms.Padding(0, 0, 13, 10)
        Me.C1DockingTabPaymentHistory.Size = New System.Drawing.Size(1182, 601)
        Me.C1DockingTabPaymentHistory.TabIndex = 5
        Me.C1DockingTabPaymentHistory.Text = "PaymentHistory"
        '
        'C1TrueDBGridPayments
        '
        Me.C1TrueDBGridPayments.AllowUpdate = False
        Me.C1TrueDBGridPayments.BackColor = System.Drawing.Color.White
        Me.C1TrueDBGridPayments.BackgroundImage = CType(resources.GetObject("C1TrueDBGridPayments.BackgroundImage"), System.Drawing.Image)
        Me.C1TrueDBGridPayments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.C1TrueDBGridPayments.CaptionHeight = 20
        Me.C1TrueDBGridPayments.DataSource = Me.BillingPaymentsBindingSource
        Me.C1TrueDBGridPayments.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGridPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGridPayments.ExtendRightColumn = True
        Me.C1TrueDBGridPayments.FilterBar = True
        Me.C1TrueDBGridPayments.Font = New System.Drawing.Font("Segoe UI Semibold", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1TrueDBGridPayments.Images.Add(CType(resources.GetObject("C1TrueDBGridPayments.Images"), System.Drawing.Image))
        Me.C1TrueDBGridPayments.Location = New System.Drawing.Point(0, 65)
        Me.C1TrueDBGridPayments.MarqueeStyle = C1.Win.C1TrueDBGrid.MarqueeEnum.HighlightRow
        Me.C1TrueDBGridPayments.MultiSelect = C1.Win.C1TrueDBGrid.MultiSelectEnum.None
        Me.C1TrueDBGridPayments.Name = "C1TrueDBGridPayments"
        Me.C1TrueDBGridPayments.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGridPayments.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGridPayments.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGridPayments.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGridPayments.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGridPayments.RecordSelectors = False
        Me.C1TrueDBGridPayments.RowDivider.Color = System.Drawing.Color.Maroon
        Me.C1TrueDBGridPayments.RowDivider.Style = C1.Win.C1TrueDBGrid.LineStyleEnum.None
        Me.C1TrueDBGridPayments.RowHeight = 35
        Me.C1TrueDBGridPayments.RowSubDividerColor = System.Drawing.Color.Violet
        Me.C1TrueDBGridPayments.Size = New System.Drawing.Size(1169, 526)
        Me.C1TrueDBGridPayments.TabIndex = 62
        Me.C1TrueDBGridPayments.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGridPayments.PropBag = resources.GetString("C1TrueDBGridPayments.PropBag")
        '
        'BillingPaymentsBindingSource
        '
        Me.BillingPaymentsBindingSource.DataMember = "BillingPayments"
        Me.BillingPaymentsBindingSource.DataSource = Me.POSDataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Symbol", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(374, 65)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Payment History"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label14.Location = New System.Drawing.Point(16, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 21)
        Me.Label14.TabIndex = 185
        Me.Label14.Text = "Invoice #"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label12.Location = New System.Drawing.Point(18, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(126, 21)
        Me.Label12.TabIndex = 184
        Me.Label12.Text = "Company Name"
        '
        'MetroLabel64
        '
        Me.MetroLabel64.AutoSize = True
        Me.MetroLabel64.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel64.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel64.ForeColor = System.Drawing.Color.Transparent
        Me.MetroLabel64.Location = New System.Drawing.Point(17, 7)
        Me.MetroLabel64.Margin = New System.Windows.Forms.Padding(3)
        Me.MetroLabel64.Name = "MetroLabel64"
        Me.MetroLabel64.Size = New System.Drawing.Size(199, 25)
        Me.MetroLabel64.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroLabel64.TabIndex = 154
        Me.MetroLabel64.Text = "Update Invoice Status"
        Me.MetroLabel64.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroLabel64.UseStyleColors = True
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 93)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1184, 129)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabDashBoard)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabCustomers)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabInvoices)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabPayment)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabHistory)
        Me.C1Ribbon1.Tabs.Add(Me.RibbonTabPreview)
        Me.C1Ribbon1.VisualStyle = CType(6, C1.Win.C1Ribbon.VisualStyle)
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.Enabled = False
        Me.RibbonApplicationMenu1.LargeImage = CType(resources.GetObject("RibbonApplicationMenu1.LargeImage"), System.Drawing.Image)
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.Visible = False
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.Name = "RibbonQat1"
        Me.RibbonQat1.Visible = False
        '
        'RibbonTabDashBoard
        '
        Me.RibbonTabDashBoard.Groups.Add(Me.RibbonGroup1)
        Me.RibbonTabDashBoard.Groups.Add(Me.RibbonGroup11)
        Me.RibbonTabDashBoard.Name = "RibbonTabDashBoard"
        Me.RibbonTabDashBoard.Text = "Dash Board"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.cmdPostPayment)
        Me.RibbonGroup1.Items.Add(Me.cmdsearchInvoice)
        Me.RibbonGroup1.Items.Add(Me.cmdsearchShowall)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "Billing"
        '
        'cmdPostPayment
        '
        Me.cmdPostPayment.LargeImage = My.Resources.Resources.Payment_02
        Me.cmdPostPayment.Name = "cmdPostPayment"
        Me.cmdPostPayment.SmallImage = CType(resources.GetObject("cmdPostPayment.SmallImage"), System.Drawing.Image)
        Me.cmdPostPayment.Text = "Post Payment"
        '
        'cmdsearchInvoice
        '
        Me.cmdsearchInvoice.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdsearchInvoice.Name = "cmdsearchInvoice"
        Me.cmdsearchInvoice.SmallImage = CType(resources.GetObject("cmdsearchInvoice.SmallImage"), System.Drawing.Image)
        Me.cmdsearchInvoice.Text = "Search Invoice"
        '
        'cmdsearchShowall
        '
        Me.cmdsearchShowall.LargeImage = My.Resources.Resources.Rectangle_Selection
        Me.cmdsearchShowall.Name = "cmdsearchShowall"
        Me.cmdsearchShowall.SmallImage = CType(resources.GetObject("cmdsearchShowall.SmallImage"), System.Drawing.Image)
        Me.cmdsearchShowall.Text = "Show All"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.Items.Add(Me.cmdDltPayment)
        Me.RibbonGroup11.Items.Add(Me.cmdupdatepayment)
        Me.RibbonGroup11.Items.Add(Me.cmdviewInvoice)
        Me.RibbonGroup11.Name = "RibbonGroup11"
        Me.RibbonGroup11.Text = "Billing Selection"
        '
        'cmdDltPayment
        '
        Me.cmdDltPayment.LargeImage = My.Resources.Resources.Delete
        Me.cmdDltPayment.Name = "cmdDltPayment"
        Me.cmdDltPayment.SmallImage = CType(resources.GetObject("cmdDltPayment.SmallImage"), System.Drawing.Image)
        Me.cmdDltPayment.Text = "Delete Invoice"
        '
        'cmdupdatepayment
        '
        Me.cmdupdatepayment.LargeImage = My.Resources.Resources.Message_Edit
        Me.cmdupdatepayment.Name = "cmdupdatepayment"
        Me.cmdupdatepayment.SmallImage = My.Resources.Resources.Message_Edit
        Me.cmdupdatepayment.Text = "Update Status"
        '
        'cmdviewInvoice
        '
        Me.cmdviewInvoice.LargeImage = My.Resources.Resources.invoice
        Me.cmdviewInvoice.Name = "cmdviewInvoice"
        Me.cmdviewInvoice.SmallImage = CType(resources.GetObject("cmdviewInvoice.SmallImage"), System.Drawing.Image)
        Me.cmdviewInvoice.Text = "View Invoice"
        '
        'RibbonTabCustomers
        '
        Me.RibbonTabCustomers.Groups.Add(Me.RibbonGroup12)
        Me.RibbonTabCustomers.Groups.Add(Me.RibbonGroup121)
        Me.RibbonTabCustomers.Groups.Add(Me.RibbonGroup1212)
        Me.RibbonTabCustomers.Name = "RibbonTabCustomers"
        Me.RibbonTabCustomers.Text = "Customers"
        '
        'RibbonGroup12
        '
        Me.RibbonGroup12.Items.Add(Me.cmdPostPayment1)
        Me.RibbonGroup12.Items.Add(Me.cmdsearchInvoice1)
        Me.RibbonGroup12.Name = "RibbonGroup12"
        Me.RibbonGroup12.Text = "Billing"
        '
        'cmdPostPayment1
        '
        Me.cmdPostPayment1.LargeImage = My.Resources.Resources.Customer
        Me.cmdPostPayment1.Name = "cmdPostPayment1"
        Me.cmdPostPayment1.SmallImage = CType(resources.GetObject("cmdPostPayment1.SmallImage"), System.Drawing.Image)
        Me.cmdPostPayment1.Text = "View Customer"
        '
        'cmdsearchInvoice1
        '
        Me.cmdsearchInvoice1.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdsearchInvoice1.Name = "cmdsearchInvoice1"
        Me.cmdsearchInvoice1.SmallImage = CType(resources.GetObject("cmdsearchInvoice1.SmallImage"), System.Drawing.Image)
        Me.cmdsearchInvoice1.Text = "Search Billing Invoices"
        '
        'RibbonGroup121
        '
        Me.RibbonGroup121.Items.Add(Me.cmdPostPayment12)
        Me.RibbonGroup121.Name = "RibbonGroup121"
        Me.RibbonGroup121.Text = "Payments"
    End Sub

End Class
