Namespace tallebex
Partial Class FrmInvoiceTouch
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim TileItemElement31 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement32 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement23 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement24 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        '
        'cmdShiftReport
        '
        TileItemElement31.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement31.Text = "<size=15>Shift Report"
        TileItemElement31.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdShiftReport.Elements.Add(TileItemElement31)
        Me.cmdShiftReport.Id = 3
        Me.cmdShiftReport.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdShiftReport.Name = "cmdShiftReport"
        '
        'cmdCloseDay
        '
        Me.cmdCloseDay.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdCloseDay.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdCloseDay.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdCloseDay.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement32.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement32.Text = "<size=15>Close Day"
        TileItemElement32.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdCloseDay.Elements.Add(TileItemElement32)
        Me.cmdCloseDay.Id = 7
        Me.cmdCloseDay.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdCloseDay.Name = "cmdCloseDay"
        '
        'cmdFinancials
        '
        Me.cmdFinancials.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdFinancials.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdFinancials.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdFinancials.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement11.Text = "<size=15>Financial Operations"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdFinancials.Elements.Add(TileItemElement11)
        Me.cmdFinancials.Id = 41
        Me.cmdFinancials.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdFinancials.Name = "cmdFinancials"
        '
        'cmdWorkOrder
        '
        Me.cmdWorkOrder.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdWorkOrder.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdWorkOrder.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdWorkOrder.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement13.Text = "<size=15>Work Order<br>Quote"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdWorkOrder.Elements.Add(TileItemElement13)
        Me.cmdWorkOrder.Id = 42
        Me.cmdWorkOrder.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdWorkOrder.Name = "cmdWorkOrder"
        '
        'cmdBalance
        '
        Me.cmdBalance.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdBalance.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdBalance.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.cmdBalance.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement15.Text = "<size=15>EBT Balance"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdBalance.Elements.Add(TileItemElement15)
        Me.cmdBalance.Id = 44
        Me.cmdBalance.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdBalance.Name = "cmdBalance"
        '
        'TileGroup4
        '
        Me.TileGroup4.Items.Add(Me.cmdInitDevice)
        Me.TileGroup4.Items.Add(Me.cmdOPOS)
        Me.TileGroup4.Items.Add(Me.cmdReturnToMenu)
        Me.TileGroup4.Items.Add(Me.cmdLogOut)
        Me.TileGroup4.Items.Add(Me.cmdExit)
        Me.TileGroup4.Name = "TileGroup4"
        Me.TileGroup4.Text = "POS Settings"
        '
        'cmdInitDevice
        '
        Me.cmdInitDevice.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdInitDevice.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdInitDevice.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdInitDevice.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement16.Text = "<size=15>Init Device"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdInitDevice.Elements.Add(TileItemElement16)
        Me.cmdInitDevice.Id = 38
        Me.cmdInitDevice.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdInitDevice.Name = "cmdInitDevice"
        '
        'cmdOPOS
        '
        Me.cmdOPOS.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdOPOS.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdOPOS.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdOPOS.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement17.Text = "<size=15>OPOS"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdOPOS.Elements.Add(TileItemElement17)
        Me.cmdOPOS.Id = 39
        Me.cmdOPOS.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdOPOS.Name = "cmdOPOS"
        '
        'cmdReturnToMenu
        '
        Me.cmdReturnToMenu.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdReturnToMenu.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdReturnToMenu.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdReturnToMenu.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement19.Text = "<size=15> Return to Menu"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdReturnToMenu.Elements.Add(TileItemElement19)
        Me.cmdReturnToMenu.Id = 40
        Me.cmdReturnToMenu.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdReturnToMenu.Name = "cmdReturnToMenu"
        '
        'cmdLogOut
        '
        Me.cmdLogOut.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdLogOut.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdLogOut.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdLogOut.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement20.Text = "<size=15>Log Off"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdLogOut.Elements.Add(TileItemElement20)
        Me.cmdLogOut.Id = 45
        Me.cmdLogOut.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdLogOut.Name = "cmdLogOut"
        '
        'cmdExit
        '
        Me.cmdExit.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.cmdExit.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.cmdExit.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.cmdExit.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement21.Text = "<size=15>Exit"
        TileItemElement21.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.cmdExit.Elements.Add(TileItemElement21)
        Me.cmdExit.Id = 46
        Me.cmdExit.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.cmdExit.Name = "cmdExit"
        '
        'C1DockingTabSplitCheck
        '
        Me.C1DockingTabSplitCheck.BackColor = System.Drawing.Color.White
        Me.C1DockingTabSplitCheck.Controls.Add(Me.FlowLayoutPanel1)
        Me.C1DockingTabSplitCheck.Controls.Add(Me.Panel14)
        Me.C1DockingTabSplitCheck.Controls.Add(Me.Panel12)
        Me.C1DockingTabSplitCheck.ForeColor = System.Drawing.Color.Black
        Me.C1DockingTabSplitCheck.Location = New System.Drawing.Point(0, 24)
        Me.C1DockingTabSplitCheck.Name = "C1DockingTabSplitCheck"
        Me.C1DockingTabSplitCheck.Size = New System.Drawing.Size(1476, 846)
        Me.C1DockingTabSplitCheck.TabIndex = 2
        Me.C1DockingTabSplitCheck.Text = "Split Chek"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Panel14.Controls.Add(Me.cmdSplitPrintTickets)
        Me.Panel14.Controls.Add(Me.cmdCompleteSplit)
        Me.Panel14.Controls.Add(Me.cmdSplitStartOver)
        Me.Panel14.Controls.Add(Me.cmdSplit)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.ForeColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(0, 789)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1476, 57)
        Me.Panel14.TabIndex = 209
        '
        'cmdSplitPrintTickets
        '
        Me.cmdSplitPrintTickets.AutoSize = True
        Me.cmdSplitPrintTickets.Highlight = True
        Me.cmdSplitPrintTickets.Location = New System.Drawing.Point(1006, 9)
        Me.cmdSplitPrintTickets.Name = "cmdSplitPrintTickets"
        Me.cmdSplitPrintTickets.Size = New System.Drawing.Size(98, 39)
        Me.cmdSplitPrintTickets.Style = MetroFramework.MetroColorStyle.Orange
        Me.cmdSplitPrintTickets.TabIndex = 221
        Me.cmdSplitPrintTickets.Text = "Print Tickets"
        Me.cmdSplitPrintTickets.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdSplitPrintTickets.UseMnemonic = False
        '
        'cmdCompleteSplit
        '
        Me.cmdCompleteSplit.AutoSize = True
        Me.cmdCompleteSplit.Highlight = True
        Me.cmdCompleteSplit.Location = New System.Drawing.Point(1352, 9)
        Me.cmdCompleteSplit.Name = "cmdCompleteSplit"
        Me.cmdCompleteSplit.Size = New System.Drawing.Size(98, 39)
        Me.cmdCompleteSplit.Style = MetroFramework.MetroColorStyle.Purple
        Me.cmdCompleteSplit.TabIndex = 220
        Me.cmdCompleteSplit.Text = "Complete Split"
        Me.cmdCompleteSplit.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdCompleteSplit.UseMnemonic = False
        '
        'cmdSplitStartOver
        '
        Me.cmdSplitStartOver.AutoSize = True
        Me.cmdSplitStartOver.Highlight = True
        Me.cmdSplitStartOver.Location = New System.Drawing.Point(639, 9)
        Me.cmdSplitStartOver.Name = "cmdSplitStartOver"
        Me.cmdSplitStartOver.Size = New System.Drawing.Size(98, 39)
        Me.cmdSplitStartOver.Style = MetroFramework.MetroColorStyle.Blue
        Me.cmdSplitStartOver.TabIndex = 219
        Me.cmdSplitStartOver.Text = "Start Over"
        Me.cmdSplitStartOver.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdSplitStartOver.UseMnemonic = False
        '
        'cmdSplit
        '
        Me.cmdSplit.AutoSize = True
        Me.cmdSplit.Highlight = True
        Me.cmdSplit.Location = New System.Drawing.Point(8, 6)
        Me.cmdSplit.Name = "cmdSplit"
        Me.cmdSplit.Size = New System.Drawing.Size(98, 39)
        Me.cmdSplit.TabIndex = 218
        Me.cmdSplit.Text = "Split Items"
        Me.cmdSplit.Theme = MetroFramework.MetroThemeStyle.Light
        Me.cmdSplit.UseMnemonic = False
        '
        'TileItem1
        '
        Me.TileItem1.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.TileItem1.AppearanceItem.Hovered.Options.UseBackColor = True
        TileItemElement23.Text = "<size=15>Search for Invoice"
        TileItemElement23.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem1.Elements.Add(TileItemElement23)
        Me.TileItem1.Id = 48
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        '
        'TimerOnlineOrder
        '
        Me.TimerOnlineOrder.Interval = 180000
        Me.TimerOnlineOrder.Tag = "3 minutes"
        '
        'TimerDisplayOrder
        '
        Me.TimerDisplayOrder.Interval = 2500
        Me.TimerDisplayOrder.Tag = "2 minutes"
        '
        'TileItem2
        '
        TileItemElement24.Text = "<size=15> Split Check</size>"
        TileItemElement24.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem2.Elements.Add(TileItemElement24)
        Me.TileItem2.Id = 49
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        '
        'FrmInvoiceTouch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1477, 872)
        Me.Controls.Add(Me.C1DockingTab3)
        Me.KeyPreview = True
        Me.Name = "FrmInvoiceTouch"
        Me.ShowInTaskbar = False
        Me.Text = "FrmInvoiceTouch"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.DockButton.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.SlidePanel1.ResumeLayout(False)
        Me.SlidePanel1.PerformLayout()
        CType(Me.cmdSlide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCustHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockSubMenu.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.DockClassic.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        Me.C1DockingTabPage1.PerformLayout()
        Me.C1DockingTabNotes.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.C1DockingTabOnlineOrder.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.cmdClearSearchInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.cmdCloseSearchInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        CType(Me.chkOverideKitchen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer3.ResumeLayout(False)
        CType(Me.txtSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.txtSubTotalSplit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxSplit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.S1.ResumeLayout(False)
        Me.S1.PerformLayout()
        CType(Me.Switch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.S2.ResumeLayout(False)
        Me.S2.PerformLayout()
        CType(Me.Switch2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalSplit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxSplit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.S3.ResumeLayout(False)
        Me.S3.PerformLayout()
        CType(Me.Switch3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalSplit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxSplit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.S4.ResumeLayout(False)
        Me.S4.PerformLayout()
        CType(Me.Switch4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalSplit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxSplit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.SplitPanel1.ResumeLayout(False)
        CType(Me.FlexSplit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx2.ResumeLayout(False)
        CType(Me.FlexSplit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        CType(Me.FlexSplit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx4.ResumeLayout(False)
        CType(Me.FlexSplit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.flexGridInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab3.ResumeLayout(False)
        Me.C1DockingTabMain.ResumeLayout(False)
        Me.C1DockingTabMenu.ResumeLayout(False)
        Me.C1DockingTabSplitCheck.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
