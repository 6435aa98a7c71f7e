Partial Class ucServiceDept
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucServiceDept))
        '
        'RibbonTab6
        '
        Me.RibbonTab6.Groups.Add(Me.RibbonGroup2215)
        Me.RibbonTab6.Name = "RibbonTab6"
        Me.RibbonTab6.Text = "Ticket Summary"
        '
        'RibbonGroup8
        '
        Me.RibbonGroup8.Items.Add(Me.cmdRefreshticket)
        Me.RibbonGroup8.Name = "RibbonGroup8"
        Me.RibbonGroup8.Text = "Group"
        '
        'cmdRefreshticket
        '
        Me.cmdRefreshticket.LargeImage = My.Resources.Resources.Real_Time
        Me.cmdRefreshticket.Name = "cmdRefreshticket"
        Me.cmdRefreshticket.SmallImage = CType(resources.GetObject("cmdRefreshticket.SmallImage"), System.Drawing.Image)
        Me.cmdRefreshticket.Text = "Refresh Grids"
        '
        'RibbonGroup2215
        '
        Me.RibbonGroup2215.Items.Add(Me.cmdPrint15)
        Me.RibbonGroup2215.Name = "RibbonGroup2215"
        Me.RibbonGroup2215.Text = "Print Service Order"
        '
        'cmdPrint15
        '
        Me.cmdPrint15.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint15.Name = "cmdPrint15"
        Me.cmdPrint15.SmallImage = CType(resources.GetObject("cmdPrint15.SmallImage"), System.Drawing.Image)
        Me.cmdPrint15.Text = "Print Service Order"
        '
        'RibbonTab7
        '
        Me.RibbonTab7.Groups.Add(Me.RibbonGroup9)
        Me.RibbonTab7.Groups.Add(Me.RibbonGroup2216)
        Me.RibbonTab7.Name = "RibbonTab7"
        Me.RibbonTab7.Text = "Close Ticket"
        '
        'RibbonGroup9
        '
        Me.RibbonGroup9.Items.Add(Me.cmdCreateChecklst)
        Me.RibbonGroup9.Items.Add(Me.cmdSaveCheckList)
        Me.RibbonGroup9.Items.Add(Me.cmdCancelCheckList)
        Me.RibbonGroup9.Name = "RibbonGroup9"
        Me.RibbonGroup9.Text = "Group"
        '
        'cmdCreateChecklst
        '
        Me.cmdCreateChecklst.LargeImage = My.Resources.Resources.Add_New
        Me.cmdCreateChecklst.Name = "cmdCreateChecklst"
        Me.cmdCreateChecklst.SmallImage = CType(resources.GetObject("cmdCreateChecklst.SmallImage"), System.Drawing.Image)
        Me.cmdCreateChecklst.Text = "Create Check List"
        '
        'cmdSaveCheckList
        '
        Me.cmdSaveCheckList.LargeImage = My.Resources.Resources.Save
        Me.cmdSaveCheckList.Name = "cmdSaveCheckList"
        Me.cmdSaveCheckList.SmallImage = CType(resources.GetObject("cmdSaveCheckList.SmallImage"), System.Drawing.Image)
        Me.cmdSaveCheckList.Text = "Save Check List and Close"
        '
        'cmdCancelCheckList
        '
        Me.cmdCancelCheckList.LargeImage = My.Resources.Resources.Delete
        Me.cmdCancelCheckList.Name = "cmdCancelCheckList"
        Me.cmdCancelCheckList.SmallImage = CType(resources.GetObject("cmdCancelCheckList.SmallImage"), System.Drawing.Image)
        Me.cmdCancelCheckList.Text = "Cancel CheckList "
        '
        'RibbonGroup2216
        '
        Me.RibbonGroup2216.Items.Add(Me.cmdPrint16)
        Me.RibbonGroup2216.Name = "RibbonGroup2216"
        Me.RibbonGroup2216.Text = "Print Service Order"
        '
        'cmdPrint16
        '
        Me.cmdPrint16.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint16.Name = "cmdPrint16"
        Me.cmdPrint16.SmallImage = CType(resources.GetObject("cmdPrint16.SmallImage"), System.Drawing.Image)
        Me.cmdPrint16.Text = "Print Service Order"
        '
        'RibbonTab5
        '
        Me.RibbonTab5.Groups.Add(Me.RibbonGroup41)
        Me.RibbonTab5.Groups.Add(Me.RibbonGroup2214)
        Me.RibbonTab5.Name = "RibbonTab5"
        Me.RibbonTab5.Text = "Closed Tickets"
        '
        'RibbonGroup41
        '
        Me.RibbonGroup41.Items.Add(Me.cmdSearchCust1)
        Me.RibbonGroup41.Name = "RibbonGroup41"
        Me.RibbonGroup41.Text = "Customer"
        '
        'cmdSearchCust1
        '
        Me.cmdSearchCust1.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdSearchCust1.Name = "cmdSearchCust1"
        Me.cmdSearchCust1.SmallImage = CType(resources.GetObject("cmdSearchCust1.SmallImage"), System.Drawing.Image)
        Me.cmdSearchCust1.Text = "Lookup Existing Customer"
        '
        'RibbonGroup2214
        '
        Me.RibbonGroup2214.Items.Add(Me.cmdPrint14)
        Me.RibbonGroup2214.Name = "RibbonGroup2214"
        Me.RibbonGroup2214.Text = "Print Service Order"
        '
        'cmdPrint14
        '
        Me.cmdPrint14.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrint14.Name = "cmdPrint14"
        Me.cmdPrint14.SmallImage = CType(resources.GetObject("cmdPrint14.SmallImage"), System.Drawing.Image)
        Me.cmdPrint14.Text = "Print Service Order"
        '
        'RibbonTab8
        '
        Me.RibbonTab8.Groups.Add(Me.RibbonGroup7)
        Me.RibbonTab8.Name = "RibbonTab8"
        Me.RibbonTab8.Text = "Daily Logs"
        '
        'RibbonGroup7
        '
        Me.RibbonGroup7.Items.Add(Me.cmdNewServiceTicketMain1)
        Me.RibbonGroup7.Name = "RibbonGroup7"
        Me.RibbonGroup7.Text = "Reports"
        '
        'cmdNewServiceTicketMain1
        '
        Me.cmdNewServiceTicketMain1.LargeImage = My.Resources.Resources.Printer
        Me.cmdNewServiceTicketMain1.Name = "cmdNewServiceTicketMain1"
        Me.cmdNewServiceTicketMain1.SmallImage = CType(resources.GetObject("cmdNewServiceTicketMain1.SmallImage"), System.Drawing.Image)
        Me.cmdNewServiceTicketMain1.Text = "Print Service Order"
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'POSDataSet1
        '
        Me.POSDataSet1.DataSetName = "POSDataSet"
        Me.POSDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ServiceDeptDiagCodesTableAdapter
        '
        Me.ServiceDeptDiagCodesTableAdapter.ClearBeforeFill = True
        '
        'ServiceDeptCheckListTableAdapter
        '
        Me.ServiceDeptCheckListTableAdapter.ClearBeforeFill = True
        '
        'ServiceDeptDiagnosticTableAdapter
        '
        Me.ServiceDeptDiagnosticTableAdapter.ClearBeforeFill = True
        '
        'ServiceDeptClosedTableAdapter
        '
        Me.ServiceDeptClosedTableAdapter.ClearBeforeFill = True
        '
        'ServiceDeptTableAdapter
        '
        Me.ServiceDeptTableAdapter.ClearBeforeFill = True
        '
        'ServiceDeptInvoicesTableAdapter
        '
        Me.ServiceDeptInvoicesTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'ucServiceDept
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel15)
        Me.Name = "ucServiceDept"
        Me.Size = New System.Drawing.Size(1513, 819)
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.C1PrintPreviewDialog1.PrintPreviewControl.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewDialog1.PrintPreviewControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewDialog1.PrintPreviewControl.ResumeLayout(False)
        Me.C1PrintPreviewDialog1.PrintPreviewControl.PerformLayout()
        Me.C1PrintPreviewDialog1.ResumeLayout(False)
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.DockPending.ResumeLayout(False)
        Me.DockPending.PerformLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceDeptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage10.ResumeLayout(False)
        Me.C1DockingTabPage10.PerformLayout()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage2.ResumeLayout(False)
        Me.C1DockingTabPage2.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.C1DockingTabPage3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceDeptDiagnosticBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.cmboDiagCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceDeptDiagCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceDeptInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.listItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInvoiceEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage6.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.C1TrueDBGrid9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.C1DockingTabPage7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceDeptCheckListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage5.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiceDeptClosedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.C1DockingTabPage8.ResumeLayout(False)
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab3.ResumeLayout(False)
        Me.DockLogOpen.ResumeLayout(False)
        CType(Me.C1List1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockLogComplete.ResumeLayout(False)
        CType(Me.C1List2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage9.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        CType(Me.C1DockingTab4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab4.ResumeLayout(False)
        Me.C1DockingTabSlideSearch.ResumeLayout(False)
        Me.C1DockingTabSlideSearch.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        CType(Me.C1TrueDBGrid10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.C1DockingTabSlideLead.ResumeLayout(False)
        Me.C1DockingTabSlideLead.PerformLayout()
        Me.C1DockingTabSlideNewCustomer.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
