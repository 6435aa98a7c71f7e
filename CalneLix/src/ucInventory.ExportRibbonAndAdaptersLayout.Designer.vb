Partial Class ucInventory
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInventory))
        '
        'rgExport
        '
        Me.rgExport.Items.Add(Me.rbtnExportPdf)
        Me.rgExport.Items.Add(Me.rbtnExportHtml)
        Me.rgExport.Items.Add(Me.rbtnExportXls)
        Me.rgExport.Items.Add(Me.rbtnExportRtf)
        Me.rgExport.Items.Add(Me.rbtnExportText)
        Me.rgExport.Items.Add(Me.rmExportMore)
        Me.rgExport.Name = "rgExport"
        Me.rgExport.Text = "Export"
        '
        'rbtnExportPdf
        '
        Me.rbtnExportPdf.Items.Add(Me.rbtnExportPdf2)
        Me.rbtnExportPdf.Items.Add(Me.rbtnExportPdfEmbedFonts)
        Me.rbtnExportPdf.LargeImage = Global.CalneLix.My.Resources.Resources.Adobe_Acrobat
        Me.rbtnExportPdf.Name = "rbtnExportPdf"
        Me.rbtnExportPdf.Text = "Pdf"
        Me.rbtnExportPdf.ToolTip = "Export to PDF (embedded fonts)"
        '
        'rbtnExportPdf2
        '
        Me.rbtnExportPdf2.Name = "rbtnExportPdf2"
        Me.rbtnExportPdf2.Text = "PDF (system fonts)"
        Me.rbtnExportPdf2.ToolTip = "Export to PDF (system fonts)"
        '
        'rbtnExportPdfEmbedFonts
        '
        Me.rbtnExportPdfEmbedFonts.Name = "rbtnExportPdfEmbedFonts"
        Me.rbtnExportPdfEmbedFonts.Text = "PDF (embedded fonts)"
        Me.rbtnExportPdfEmbedFonts.ToolTip = "Export to PDF (embedded fonts)"
        '
        'rbtnExportHtml
        '
        Me.rbtnExportHtml.Items.Add(Me.rbtnExportHtml2)
        Me.rbtnExportHtml.Items.Add(Me.rbtnExportHtmlPaged)
        Me.rbtnExportHtml.Items.Add(Me.rbtnExportHtmlDrillDown)
        Me.rbtnExportHtml.LargeImage = Global.CalneLix.My.Resources.Resources.Internet_Explorer
        Me.rbtnExportHtml.Name = "rbtnExportHtml"
        Me.rbtnExportHtml.Text = "Html"
        Me.rbtnExportHtml.ToolTip = "Export to Plain HTML"
        '
        'rbtnExportHtml2
        '
        Me.rbtnExportHtml2.Name = "rbtnExportHtml2"
        Me.rbtnExportHtml2.Text = "Plain HTML"
        Me.rbtnExportHtml2.ToolTip = "Export to Plain HTML"
        '
        'rbtnExportHtmlPaged
        '
        Me.rbtnExportHtmlPaged.Name = "rbtnExportHtmlPaged"
        Me.rbtnExportHtmlPaged.Text = "Paged HTML"
        Me.rbtnExportHtmlPaged.ToolTip = "Export to Paged HTML"
        '
        'rbtnExportHtmlDrillDown
        '
        Me.rbtnExportHtmlDrillDown.Name = "rbtnExportHtmlDrillDown"
        Me.rbtnExportHtmlDrillDown.Text = "Drilldown HTML"
        Me.rbtnExportHtmlDrillDown.ToolTip = "Export to Drilldown HTML"
        '
        'rbtnExportXls
        '
        Me.rbtnExportXls.Items.Add(Me.rbtnExportXls2)
        Me.rbtnExportXls.Items.Add(Me.rbtnExportXlsx)
        Me.rbtnExportXls.LargeImage = Global.CalneLix.My.Resources.Resources.excel_metropng_3232
        Me.rbtnExportXls.Name = "rbtnExportXls"
        Me.rbtnExportXls.Text = "Excel"
        Me.rbtnExportXls.ToolTip = "Export to Microsoft Excel 97"
        '
        'rbtnExportXls2
        '
        Me.rbtnExportXls2.Name = "rbtnExportXls2"
        Me.rbtnExportXls2.Text = "Microsoft Excel 97"
        Me.rbtnExportXls2.ToolTip = "Export to Microsoft Excel 97"
        '
        'rbtnExportXlsx
        '
        Me.rbtnExportXlsx.Name = "rbtnExportXlsx"
        Me.rbtnExportXlsx.Text = "Microsoft Excel 2007 - OpenXml"
        Me.rbtnExportXlsx.ToolTip = "Export to Microsoft Excel 2007 - OpenXml"
        '
        'rbtnExportRtf
        '
        Me.rbtnExportRtf.Name = "rbtnExportRtf"
        Me.rbtnExportRtf.SmallImage = Global.CalneLix.My.Resources.Resources.Export_Word16
        Me.rbtnExportRtf.Text = "Rtf"
        Me.rbtnExportRtf.ToolTip = "Export to Rich Text Format"
        '
        'rbtnExportText
        '
        Me.rbtnExportText.Name = "rbtnExportText"
        Me.rbtnExportText.SmallImage = Global.CalneLix.My.Resources.Resources.Align_Justify
        Me.rbtnExportText.Text = "Text"
        Me.rbtnExportText.ToolTip = "Export to Text"
        '
        'rmExportMore
        '
        Me.rmExportMore.Items.Add(Me.rbtnExportTIFF)
        Me.rmExportMore.Items.Add(Me.rbtnExportRtfLabels)
        Me.rmExportMore.Items.Add(Me.rbtnExportToTextSinglePage)
        Me.rmExportMore.Items.Add(Me.rbtnExportCompressedMetafile)
        Me.rmExportMore.Name = "rmExportMore"
        Me.rmExportMore.SmallImage = Global.CalneLix.My.Resources.Resources.Export
        Me.rmExportMore.Text = "More"
        Me.rmExportMore.ToolTip = "More"
        '
        'rbtnExportTIFF
        '
        Me.rbtnExportTIFF.Name = "rbtnExportTIFF"
        Me.rbtnExportTIFF.Text = "Tag Image File Format"
        Me.rbtnExportTIFF.ToolTip = "Export to Tag Image File Format"
        '
        'rbtnExportRtfLabels
        '
        Me.rbtnExportRtfLabels.Name = "rbtnExportRtfLabels"
        Me.rbtnExportRtfLabels.Text = "RTF (fixed positioning)"
        Me.rbtnExportRtfLabels.ToolTip = "Export to RTF (fixed positioning)"
        '
        'rbtnExportToTextSinglePage
        '
        Me.rbtnExportToTextSinglePage.Name = "rbtnExportToTextSinglePage"
        Me.rbtnExportToTextSinglePage.Text = "Single Page Text"
        Me.rbtnExportToTextSinglePage.ToolTip = "Export to Single Page Text"
        '
        'rbtnExportCompressedMetafile
        '
        Me.rbtnExportCompressedMetafile.Name = "rbtnExportCompressedMetafile"
        Me.rbtnExportCompressedMetafile.Text = "Compressed Metafile"
        Me.rbtnExportCompressedMetafile.ToolTip = "Export to Compressed Metafile"
        '
        'rgClosePreview
        '
        Me.rgClosePreview.Items.Add(Me.rbtnReturnToSearch)
        Me.rgClosePreview.Items.Add(Me.rbtnClosePrintPreview)
        Me.rgClosePreview.Name = "rgClosePreview"
        Me.rgClosePreview.Text = "Close Preview"
        '
        'rbtnReturnToSearch
        '
        Me.rbtnReturnToSearch.LargeImage = CType(ComponentResourceManager1.GetObject("rbtnReturnToSearch.LargeImage"), System.Drawing.Image)
        Me.rbtnReturnToSearch.Name = "rbtnReturnToSearch"
        Me.rbtnReturnToSearch.Text = "Return to Search"
        Me.rbtnReturnToSearch.ToolTip = "Close Print Preview"
        '
        'rbtnClosePrintPreview
        '
        Me.rbtnClosePrintPreview.LargeImage = Global.CalneLix.My.Resources.Resources.Delete
        Me.rbtnClosePrintPreview.Name = "rbtnClosePrintPreview"
        Me.rbtnClosePrintPreview.Text = "Close Print Preview"
        Me.rbtnClosePrintPreview.ToolTip = "Close Print Preview"
        '
        'RibbonDiscontinued
        '
        Me.RibbonDiscontinued.Groups.Add(Me.RibbonGroup113)
        Me.RibbonDiscontinued.Groups.Add(Me.rgClosePreview1)
        Me.RibbonDiscontinued.Name = "RibbonDiscontinued"
        Me.RibbonDiscontinued.Text = "Discount Codes"
        '
        'RibbonGroup113
        '
        Me.RibbonGroup113.Items.Add(Me.cmddltDiscItem)
        Me.RibbonGroup113.Items.Add(Me.cmdSaveDiscItems)
        Me.RibbonGroup113.Name = "RibbonGroup113"
        Me.RibbonGroup113.Text = "Product Selection"
        '
        'cmddltDiscItem
        '
        Me.cmddltDiscItem.LargeImage = CType(ComponentResourceManager1.GetObject("cmddltDiscItem.LargeImage"), System.Drawing.Image)
        Me.cmddltDiscItem.Name = "cmddltDiscItem"
        Me.cmddltDiscItem.SmallImage = CType(ComponentResourceManager1.GetObject("cmddltDiscItem.SmallImage"), System.Drawing.Image)
        Me.cmddltDiscItem.Text = "Delete Item"
        '
        'cmdSaveDiscItems
        '
        Me.cmdSaveDiscItems.LargeImage = CType(ComponentResourceManager1.GetObject("cmdSaveDiscItems.LargeImage"), System.Drawing.Image)
        Me.cmdSaveDiscItems.Name = "cmdSaveDiscItems"
        Me.cmdSaveDiscItems.SmallImage = CType(ComponentResourceManager1.GetObject("cmdSaveDiscItems.SmallImage"), System.Drawing.Image)
        Me.cmdSaveDiscItems.Text = "Save Changes"
        '
        'rgClosePreview1
        '
        Me.rgClosePreview1.Items.Add(Me.rbtnReturnToSearch1)
        Me.rgClosePreview1.Name = "rgClosePreview1"
        Me.rgClosePreview1.Text = "Return"
        '
        'rbtnReturnToSearch1
        '
        Me.rbtnReturnToSearch1.LargeImage = CType(ComponentResourceManager1.GetObject("rbtnReturnToSearch1.LargeImage"), System.Drawing.Image)
        Me.rbtnReturnToSearch1.Name = "rbtnReturnToSearch1"
        Me.rbtnReturnToSearch1.Text = "Return to Inventory"
        Me.rbtnReturnToSearch1.ToolTip = "Close Print Preview"
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'RadialMenuItem6
        '
        Me.RadialMenuItem6.Name = "RadialMenuItem6"
        Me.RadialMenuItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialMenuItem7})
        Me.RadialMenuItem6.Text = "Item 3"
        '
        'RadialMenuItem7
        '
        Me.RadialMenuItem7.Name = "RadialMenuItem7"
        Me.RadialMenuItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RadialMenuItem8})
        Me.RadialMenuItem7.Text = "Item 3"
        '
        'RadialMenuItem8
        '
        Me.RadialMenuItem8.Name = "RadialMenuItem8"
        Me.RadialMenuItem8.Text = "Item 3"
        '
        'ItemMessagesTableAdapter
        '
        Me.ItemMessagesTableAdapter.ClearBeforeFill = True
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'PriceGroupTableAdapter
        '
        Me.PriceGroupTableAdapter.ClearBeforeFill = True
        '
        'CategoryTableAdapter
        '
        Me.CategoryTableAdapter.ClearBeforeFill = True
        '
        'DepartmentTableAdapter
        '
        Me.DepartmentTableAdapter.ClearBeforeFill = True
        '
        'DiscontinuedTableAdapter
        '
        Me.DiscontinuedTableAdapter.ClearBeforeFill = True
        '
        'ReturnCodeTableAdapter
        '
        Me.ReturnCodeTableAdapter.ClearBeforeFill = True
        '
        'ProductSalesHistoryTableAdapter
        '
        Me.ProductSalesHistoryTableAdapter.ClearBeforeFill = True
        '
        'MixandMatchTableAdapter
        '
        Me.MixandMatchTableAdapter.ClearBeforeFill = True
        '
        'StockFinderTableAdapter
        '
        Me.StockFinderTableAdapter.ClearBeforeFill = True
        '
        'QuickPriceCahngeBindingSource1
        '
        Me.QuickPriceCahngeBindingSource1.DataMember = "QuickPriceCahnge"
        Me.QuickPriceCahngeBindingSource1.DataSource = Me.POSDataSet
        '
        'QuickPriceCahngeTableAdapter
        '
        Me.QuickPriceCahngeTableAdapter.ClearBeforeFill = True
        '
        'QuickItemAddTableAdapter
        '
        Me.QuickItemAddTableAdapter.ClearBeforeFill = True
        '
        'ucInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucInventory"
        Me.Size = New System.Drawing.Size(1393, 834)
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.C1TrueDBDropdown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBDropdown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DepartmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage2.ResumeLayout(False)
        CType(Me.SplitContainerControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl4.ResumeLayout(False)
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage3.ResumeLayout(False)
        CType(Me.SplitContainerControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl6.ResumeLayout(False)
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemMessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage5.ResumeLayout(False)
        CType(Me.SplitContainerControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl5.ResumeLayout(False)
        CType(Me.C1InputPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage6.ResumeLayout(False)
        CType(Me.SplitContainerControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl8.ResumeLayout(False)
        CType(Me.C1InputPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MixandMatchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage7.ResumeLayout(False)
        CType(Me.SplitContainerControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl7.ResumeLayout(False)
        CType(Me.C1InputPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabSalesHistory.ResumeLayout(False)
        CType(Me.GridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductSalesHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPreview.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabDiscontinueditems.ResumeLayout(False)
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscontinuedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabReasonCodes.ResumeLayout(False)
        CType(Me.SplitContainerControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl9.ResumeLayout(False)
        CType(Me.C1InputPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReturnCodeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage8.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.TabMain.ResumeLayout(False)
        Me.TabMain.PerformLayout()
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarControl1.ResumeLayout(False)
        Me.NavBarGroupControlContainer1.ResumeLayout(False)
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockFinderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.NavBarGroupControlContainer2.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        CType(Me.QuickPriceCahngeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmboDepartmentQPC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavBarGroupControlContainer3.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx3.PerformLayout()
        CType(Me.QuickItemAddBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmboCatQA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmboDeptQA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAdjustAmount.ResumeLayout(False)
        Me.TabAdjustAmount.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtFixed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabChangeDept.ResumeLayout(False)
        Me.TabChangeDept.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.cmboDepartmentName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabChangePriceGroup.ResumeLayout(False)
        Me.TabChangePriceGroup.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.cmboChangePriceGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabInventoryOptions.ResumeLayout(False)
        Me.TabInventoryOptions.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QuickPriceCahngeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
