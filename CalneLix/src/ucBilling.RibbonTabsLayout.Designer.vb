Partial Class ucBilling
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBilling))
        '
        'cmdPostPayment12
        '
        Me.cmdPostPayment12.LargeImage = My.Resources.Resources.Payment_02
        Me.cmdPostPayment12.Name = "cmdPostPayment12"
        Me.cmdPostPayment12.SmallImage = CType(resources.GetObject("cmdPostPayment12.SmallImage"), System.Drawing.Image)
        Me.cmdPostPayment12.Text = "Make Payments"
        '
        'RibbonGroup1212
        '
        Me.RibbonGroup1212.Items.Add(Me.cmdHistoryPayments)
        Me.RibbonGroup1212.Name = "RibbonGroup1212"
        Me.RibbonGroup1212.Text = "Payment History"
        '
        'cmdHistoryPayments
        '
        Me.cmdHistoryPayments.LargeImage = My.Resources.Resources.Payment_01
        Me.cmdHistoryPayments.Name = "cmdHistoryPayments"
        Me.cmdHistoryPayments.SmallImage = CType(resources.GetObject("cmdHistoryPayments.SmallImage"), System.Drawing.Image)
        Me.cmdHistoryPayments.Text = "Payment History"
        '
        'RibbonTabInvoices
        '
        Me.RibbonTabInvoices.Groups.Add(Me.RibbonGroup4)
        Me.RibbonTabInvoices.Groups.Add(Me.RibbonGroup3)
        Me.RibbonTabInvoices.Groups.Add(Me.RibbonGroup51)
        Me.RibbonTabInvoices.Groups.Add(Me.RibbonGroup1211)
        Me.RibbonTabInvoices.Groups.Add(Me.RibbonGroup5)
        Me.RibbonTabInvoices.Groups.Add(Me.RibbonGroup2)
        Me.RibbonTabInvoices.Name = "RibbonTabInvoices"
        Me.RibbonTabInvoices.Text = "Billing Invoices"
        '
        'RibbonGroup4
        '
        Me.RibbonGroup4.Items.Add(Me.RibbonLabel1)
        Me.RibbonGroup4.Items.Add(Me.lblCustomerName)
        Me.RibbonGroup4.Items.Add(Me.lblCustomerID)
        Me.RibbonGroup4.Name = "RibbonGroup4"
        Me.RibbonGroup4.Text = "Customer Info"
        '
        'RibbonLabel1
        '
        Me.RibbonLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonLabel1.ForeColorInner = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RibbonLabel1.Name = "RibbonLabel1"
        Me.RibbonLabel1.Text = "Customer Info"
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Text = "Customer:"
        '
        'lblCustomerID
        '
        Me.lblCustomerID.Name = "lblCustomerID"
        Me.lblCustomerID.Text = "Customer  ID"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.Add(Me.cmborangedates)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit1)
        Me.RibbonGroup3.Items.Add(Me.C1DateEdit2)
        Me.RibbonGroup3.Items.Add(Me.cmdCustHistSearch)
        Me.RibbonGroup3.Items.Add(Me.cmdshowallInv)
        Me.RibbonGroup3.Name = "RibbonGroup3"
        Me.RibbonGroup3.Text = "Filter"
        '
        'cmborangedates
        '
        Me.cmborangedates.Items.Add(Me.RibbonButton1)
        Me.cmborangedates.Items.Add(Me.RibbonButton2)
        Me.cmborangedates.Items.Add(Me.RibbonButton3)
        Me.cmborangedates.Items.Add(Me.RibbonButton4)
        Me.cmborangedates.Items.Add(Me.RibbonButton5)
        Me.cmborangedates.Items.Add(Me.RibbonButton6)
        Me.cmborangedates.Items.Add(Me.RibbonButton7)
        Me.cmborangedates.Items.Add(Me.RibbonButton8)
        Me.cmborangedates.Label = "Date Range"
        Me.cmborangedates.LabelWidth = 60
        Me.cmborangedates.Name = "cmborangedates"
        Me.cmborangedates.Text = "Select Date Range..."
        Me.cmborangedates.TextAreaWidth = 150
        '
        'RibbonButton1
        '
        Me.RibbonButton1.Name = "RibbonButton1"
        Me.RibbonButton1.Text = "Today"
        '
        'RibbonButton2
        '
        Me.RibbonButton2.Name = "RibbonButton2"
        Me.RibbonButton2.Text = "Yesterday"
        '
        'RibbonButton3
        '
        Me.RibbonButton3.Name = "RibbonButton3"
        Me.RibbonButton3.Text = "This week"
        '
        'RibbonButton4
        '
        Me.RibbonButton4.Name = "RibbonButton4"
        Me.RibbonButton4.Text = "Last week"
        '
        'RibbonButton5
        '
        Me.RibbonButton5.Name = "RibbonButton5"
        Me.RibbonButton5.Text = "This Month"
        '
        'RibbonButton6
        '
        Me.RibbonButton6.Name = "RibbonButton6"
        Me.RibbonButton6.Text = "Last Month"
        '
        'RibbonButton7
        '
        Me.RibbonButton7.Name = "RibbonButton7"
        Me.RibbonButton7.Text = "This Year"
        '
        'RibbonButton8
        '
        Me.RibbonButton8.Name = "RibbonButton8"
        Me.RibbonButton8.Text = "Last Year"
        '
        'C1DateEdit1
        '
        Me.C1DateEdit1.Label = "Start Date: "
        Me.C1DateEdit1.LabelWidth = 60
        Me.C1DateEdit1.Name = "C1DateEdit1"
        Me.C1DateEdit1.TextAreaWidth = 80
        '
        'C1DateEdit2
        '
        Me.C1DateEdit2.Label = "End Date:  "
        Me.C1DateEdit2.LabelWidth = 60
        Me.C1DateEdit2.Name = "C1DateEdit2"
        Me.C1DateEdit2.TextAreaWidth = 80
        '
        'cmdCustHistSearch
        '
        Me.cmdCustHistSearch.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdCustHistSearch.Name = "cmdCustHistSearch"
        Me.cmdCustHistSearch.SmallImage = CType(resources.GetObject("cmdCustHistSearch.SmallImage"), System.Drawing.Image)
        Me.cmdCustHistSearch.Text = "Search"
        '
        'cmdshowallInv
        '
        Me.cmdshowallInv.LargeImage = My.Resources.Resources.Rectangle_Selection
        Me.cmdshowallInv.Name = "cmdshowallInv"
        Me.cmdshowallInv.SmallImage = CType(resources.GetObject("cmdshowallInv.SmallImage"), System.Drawing.Image)
        Me.cmdshowallInv.Text = "Show All"
        '
        'RibbonGroup51
        '
        Me.RibbonGroup51.Items.Add(Me.cmdReminder)
        Me.RibbonGroup51.Items.Add(Me.cmdComment)
        Me.RibbonGroup51.Items.Add(Me.cmdUpdateStatus1)
        Me.RibbonGroup51.Name = "RibbonGroup51"
        Me.RibbonGroup51.Text = "Print"
        '
        'cmdReminder
        '
        Me.cmdReminder.LargeImage = My.Resources.Resources.Reminder_Window
        Me.cmdReminder.Name = "cmdReminder"
        Me.cmdReminder.SmallImage = CType(resources.GetObject("cmdReminder.SmallImage"), System.Drawing.Image)
        Me.cmdReminder.Text = "Reminders Sent"
        '
        'cmdComment
        '
        Me.cmdComment.LargeImage = My.Resources.Resources.Message_Edit
        Me.cmdComment.Name = "cmdComment"
        Me.cmdComment.SmallImage = CType(resources.GetObject("cmdComment.SmallImage"), System.Drawing.Image)
        Me.cmdComment.Text = "Update Comment"
        '
        'cmdUpdateStatus1
        '
        Me.cmdUpdateStatus1.LargeImage = My.Resources.Resources.Message_Edit
        Me.cmdUpdateStatus1.Name = "cmdUpdateStatus1"
        Me.cmdUpdateStatus1.SmallImage = CType(resources.GetObject("cmdUpdateStatus1.SmallImage"), System.Drawing.Image)
        Me.cmdUpdateStatus1.Text = "Update Status"
        '
        'RibbonGroup1211
        '
        Me.RibbonGroup1211.Items.Add(Me.cmdPostPayment121)
        Me.RibbonGroup1211.Name = "RibbonGroup1211"
        Me.RibbonGroup1211.Text = "Payments"
        '
        'cmdPostPayment121
        '
        Me.cmdPostPayment121.LargeImage = My.Resources.Resources.Payment_02
        Me.cmdPostPayment121.Name = "cmdPostPayment121"
        Me.cmdPostPayment121.SmallImage = CType(resources.GetObject("cmdPostPayment121.SmallImage"), System.Drawing.Image)
        Me.cmdPostPayment121.Text = "Make Payments"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.Items.Add(Me.cmdPrintAll)
        Me.RibbonGroup5.Items.Add(Me.cmdPrintReceipt)
        Me.RibbonGroup5.Name = "RibbonGroup5"
        Me.RibbonGroup5.Text = "Print"
        '
        'cmdPrintAll
        '
        Me.cmdPrintAll.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrintAll.Name = "cmdPrintAll"
        Me.cmdPrintAll.SmallImage = CType(resources.GetObject("cmdPrintAll.SmallImage"), System.Drawing.Image)
        Me.cmdPrintAll.Text = "View All"
        '
        'cmdPrintReceipt
        '
        Me.cmdPrintReceipt.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrintReceipt.Name = "cmdPrintReceipt"
        Me.cmdPrintReceipt.SmallImage = CType(resources.GetObject("cmdPrintReceipt.SmallImage"), System.Drawing.Image)
        Me.cmdPrintReceipt.Text = "View Invoice"
        '
        'RibbonGroup2
        '
        Me.RibbonGroup2.Items.Add(Me.cmReturn)
        Me.RibbonGroup2.Name = "RibbonGroup2"
        Me.RibbonGroup2.Text = "Return"
        '
        'cmReturn
        '
        Me.cmReturn.LargeImage = My.Resources.Resources.nav_left1
        Me.cmReturn.Name = "cmReturn"
        Me.cmReturn.SmallImage = CType(resources.GetObject("cmReturn.SmallImage"), System.Drawing.Image)
        Me.cmReturn.Text = "Return"
        '
        'RibbonTabPayment
        '
        Me.RibbonTabPayment.Groups.Add(Me.RibbonGroup41)
        Me.RibbonTabPayment.Groups.Add(Me.RibbonGroup6)
        Me.RibbonTabPayment.Groups.Add(Me.RibbonGroup71)
        Me.RibbonTabPayment.Groups.Add(Me.RibbonGroup7)
        Me.RibbonTabPayment.Name = "RibbonTabPayment"
        Me.RibbonTabPayment.Text = "Payment"
        '
        'RibbonGroup41
        '
        Me.RibbonGroup41.Items.Add(Me.RibbonLabel11)
        Me.RibbonGroup41.Items.Add(Me.lblCustomerName1)
        Me.RibbonGroup41.Items.Add(Me.lblCustomerID1)
        Me.RibbonGroup41.Name = "RibbonGroup41"
        Me.RibbonGroup41.Text = "Customer Info"
        '
        'RibbonLabel11
        '
        Me.RibbonLabel11.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.RibbonLabel11.ForeColorInner = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RibbonLabel11.Name = "RibbonLabel11"
        Me.RibbonLabel11.Text = "Customer Info"
        '
        'lblCustomerName1
        '
        Me.lblCustomerName1.Name = "lblCustomerName1"
        Me.lblCustomerName1.Text = "Customer:"
        '
        'lblCustomerID1
        '
        Me.lblCustomerID1.Name = "lblCustomerID1"
        Me.lblCustomerID1.Text = "Customer  ID"
        '
        'RibbonGroup6
        '
        Me.RibbonGroup6.Items.Add(Me.cmdPostPayment11)
        Me.RibbonGroup6.Name = "RibbonGroup6"
        Me.RibbonGroup6.Text = "Payment Options"
        '
        'cmdPostPayment11
        '
        Me.cmdPostPayment11.LargeImage = My.Resources.Resources.Customer
        Me.cmdPostPayment11.Name = "cmdPostPayment11"
        Me.cmdPostPayment11.SmallImage = CType(resources.GetObject("cmdPostPayment11.SmallImage"), System.Drawing.Image)
        Me.cmdPostPayment11.Text = "Select Customer"
        '
        'RibbonGroup71
        '
        Me.RibbonGroup71.Items.Add(Me.cmdReturnTodash)
        Me.RibbonGroup71.Name = "RibbonGroup71"
        Me.RibbonGroup71.Text = "Return to Dash Board"
        '
        'cmdReturnTodash
        '
        Me.cmdReturnTodash.LargeImage = My.Resources.Resources.Real_Time
        Me.cmdReturnTodash.Name = "cmdReturnTodash"
        Me.cmdReturnTodash.SmallImage = CType(resources.GetObject("cmdReturnTodash.SmallImage"), System.Drawing.Image)
        Me.cmdReturnTodash.Text = "Return to Dash"
        '
        'RibbonGroup7
        '
        Me.RibbonGroup7.Items.Add(Me.cmdshowallInv1)
        Me.RibbonGroup7.Name = "RibbonGroup7"
        Me.RibbonGroup7.Text = "Payment History"
        '
        'cmdshowallInv1
        '
        Me.cmdshowallInv1.LargeImage = My.Resources.Resources.Rectangle_Selection
        Me.cmdshowallInv1.Name = "cmdshowallInv1"
        Me.cmdshowallInv1.SmallImage = CType(resources.GetObject("cmdshowallInv1.SmallImage"), System.Drawing.Image)
        Me.cmdshowallInv1.Text = "Show All"
        '
        'RibbonTabHistory
        '
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup411)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup61)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup311)
        Me.RibbonTabHistory.Groups.Add(Me.RibbonGroup52)
        Me.RibbonTabHistory.Name = "RibbonTabHistory"
        Me.RibbonTabHistory.Text = "History"
        '
        'RibbonGroup411
        '
        Me.RibbonGroup411.Items.Add(Me.RibbonLabel111)
        Me.RibbonGroup411.Items.Add(Me.lblCustomerName11)
        Me.RibbonGroup411.Items.Add(Me.lblCustomerID11)
        Me.RibbonGroup411.Name = "RibbonGroup411"
        Me.RibbonGroup411.Text = "Customer Info"
        '
        'RibbonLabel111
        '
        Me.RibbonLabel111.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.RibbonLabel111.ForeColorInner = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.RibbonLabel111.Name = "RibbonLabel111"
        Me.RibbonLabel111.Text = "Customer Info"
        '
        'lblCustomerName11
        '
        Me.lblCustomerName11.Name = "lblCustomerName11"
        Me.lblCustomerName11.Text = "Customer:"
        '
        'lblCustomerID11
        '
        Me.lblCustomerID11.Name = "lblCustomerID11"
        Me.lblCustomerID11.Text = "Customer  ID"
        '
        'RibbonGroup61
        '
        Me.RibbonGroup61.Items.Add(Me.cmdPostPayment111)
        Me.RibbonGroup61.Name = "RibbonGroup61"
        Me.RibbonGroup61.Text = "Payment Options"
        '
        'cmdPostPayment111
        '
        Me.cmdPostPayment111.LargeImage = My.Resources.Resources.Customer
        Me.cmdPostPayment111.Name = "cmdPostPayment111"
        Me.cmdPostPayment111.SmallImage = CType(resources.GetObject("cmdPostPayment111.SmallImage"), System.Drawing.Image)
        Me.cmdPostPayment111.Text = "Select Customer"
        '
        'RibbonGroup311
        '
        Me.RibbonGroup311.Items.Add(Me.cmborangedates11)
        Me.RibbonGroup311.Items.Add(Me.C1DateEdit3)
        Me.RibbonGroup311.Items.Add(Me.C1DateEdit4)
        Me.RibbonGroup311.Items.Add(Me.cmdCustHistSearch11)
        Me.RibbonGroup311.Items.Add(Me.cmdshowallInv11)
        Me.RibbonGroup311.Name = "RibbonGroup311"
        Me.RibbonGroup311.Text = "Payment History"
        '
        'cmborangedates11
        '
        Me.cmborangedates11.Items.Add(Me.RibbonButton111)
        Me.cmborangedates11.Items.Add(Me.RibbonButton211)
        Me.cmborangedates11.Items.Add(Me.RibbonButton311)
        Me.cmborangedates11.Items.Add(Me.RibbonButton411)
        Me.cmborangedates11.Items.Add(Me.RibbonButton511)
        Me.cmborangedates11.Items.Add(Me.RibbonButton611)
        Me.cmborangedates11.Items.Add(Me.RibbonButton711)
        Me.cmborangedates11.Items.Add(Me.RibbonButton811)
        Me.cmborangedates11.Label = "Date Range"
        Me.cmborangedates11.LabelWidth = 60
        Me.cmborangedates11.Name = "cmborangedates11"
        Me.cmborangedates11.Text = "Select Date Range..."
        Me.cmborangedates11.TextAreaWidth = 150
        '
        'RibbonButton111
        '
        Me.RibbonButton111.Name = "RibbonButton111"
        Me.RibbonButton111.Text = "Today"
        '
        'RibbonButton211
        '
        Me.RibbonButton211.Name = "RibbonButton211"
        Me.RibbonButton211.Text = "Yesterday"
        '
        'RibbonButton311
        '
        Me.RibbonButton311.Name = "RibbonButton311"
        Me.RibbonButton311.Text = "This week"
        '
        'RibbonButton411
        '
        Me.RibbonButton411.Name = "RibbonButton411"
        Me.RibbonButton411.Text = "Last week"
        '
        'RibbonButton511
        '
        Me.RibbonButton511.Name = "RibbonButton511"
        Me.RibbonButton511.Text = "This Month"
        '
        'RibbonButton611
        '
        Me.RibbonButton611.Name = "RibbonButton611"
        Me.RibbonButton611.Text = "Last Month"
        '
        'RibbonButton711
        '
        Me.RibbonButton711.Name = "RibbonButton711"
        Me.RibbonButton711.Text = "This Year"
        '
        'RibbonButton811
        '
        Me.RibbonButton811.Name = "RibbonButton811"
        Me.RibbonButton811.Text = "Last Year"
        '
        'C1DateEdit3
        '
        Me.C1DateEdit3.Label = "Start Date: "
        Me.C1DateEdit3.LabelWidth = 60
        Me.C1DateEdit3.Name = "C1DateEdit3"
        Me.C1DateEdit3.TextAreaWidth = 80
        '
        'C1DateEdit4
        '
        Me.C1DateEdit4.Label = "End Date:  "
        Me.C1DateEdit4.LabelWidth = 60
        Me.C1DateEdit4.Name = "C1DateEdit4"
        Me.C1DateEdit4.TextAreaWidth = 80
        '
        'cmdCustHistSearch11
        '
        Me.cmdCustHistSearch11.LargeImage = My.Resources.Resources.Search_Find
        Me.cmdCustHistSearch11.Name = "cmdCustHistSearch11"
        Me.cmdCustHistSearch11.SmallImage = CType(resources.GetObject("cmdCustHistSearch11.SmallImage"), System.Drawing.Image)
        Me.cmdCustHistSearch11.Text = "Search"
        '
        'cmdshowallInv11
        '
        Me.cmdshowallInv11.LargeImage = My.Resources.Resources.Rectangle_Selection
        Me.cmdshowallInv11.Name = "cmdshowallInv11"
        Me.cmdshowallInv11.SmallImage = CType(resources.GetObject("cmdshowallInv11.SmallImage"), System.Drawing.Image)
        Me.cmdshowallInv11.Text = "Show All"
        '
        'RibbonGroup52
        '
        Me.RibbonGroup52.Items.Add(Me.cmdPrintReceipt1)
        Me.RibbonGroup52.Name = "RibbonGroup52"
        Me.RibbonGroup52.Text = "Print"
        '
        'cmdPrintReceipt1
        '
        Me.cmdPrintReceipt1.LargeImage = My.Resources.Resources.Printer
        Me.cmdPrintReceipt1.Name = "cmdPrintReceipt1"
        Me.cmdPrintReceipt1.SmallImage = CType(resources.GetObject("cmdPrintReceipt1.SmallImage"), System.Drawing.Image)
        Me.cmdPrintReceipt1.Text = "View Invoice"
        '
        'RibbonTabPreview
        '
        Me.RibbonTabPreview.Groups.Add(Me.rgPreviewPrint)
        Me.RibbonTabPreview.Groups.Add(Me.rgPageLayout2)
        Me.RibbonTabPreview.Groups.Add(Me.rgZoom)
        Me.RibbonTabPreview.Groups.Add(Me.rgNavigation)
        Me.RibbonTabPreview.Groups.Add(Me.rgPreviewTools)
        Me.RibbonTabPreview.Groups.Add(Me.rgExport)
        Me.RibbonTabPreview.Groups.Add(Me.rgClosePreview)
        Me.RibbonTabPreview.Name = "RibbonTabPreview"
        Me.RibbonTabPreview.Text = "Preview"
        '
        'rgPreviewPrint
        '
        Me.rgPreviewPrint.Items.Add(Me.rbtnPreviewPrint)
        Me.rgPreviewPrint.Name = "rgPreviewPrint"
        Me.rgPreviewPrint.Text = "Print"
        '
        'rbtnPreviewPrint
        '
        Me.rbtnPreviewPrint.LargeImage = My.Resources.Resources.Printer
        Me.rbtnPreviewPrint.Name = "rbtnPreviewPrint"
        Me.rbtnPreviewPrint.Text = "Print"
        Me.rbtnPreviewPrint.ToolTip = "Print (Ctrl+P)"
        '
        'rgPageLayout2
        '
        Me.rgPageLayout2.Items.Add(Me.rbtnPageSize2)
        Me.rgPageLayout2.Items.Add(Me.rbtnPagePortrait2)
        Me.rgPageLayout2.Items.Add(Me.rbtnPageLandscape2)
        Me.rgPageLayout2.Items.Add(Me.ribbonSeparator141)
        Me.rgPageLayout2.Items.Add(Me.rbtnPageSetup2)
        Me.rgPageLayout2.Name = "rgPageLayout2"
        Me.rgPageLayout2.Text = "Page Layout"
        '
        'rbtnPageSize2
        '
        Me.rbtnPageSize2.LargeImage = CType(resources.GetObject("rbtnPageSize2.LargeImage"), System.Drawing.Image)
        Me.rbtnPageSize2.Name = "rbtnPageSize2"
        Me.rbtnPageSize2.Text = "Size"
        Me.rbtnPageSize2.ToolTip = "Page Size"
        Me.rbtnPageSize2.Visible = False
        '
        'rbtnPagePortrait2
        '
        Me.rbtnPagePortrait2.LargeImage = My.Resources.Resources.Portrait
        Me.rbtnPagePortrait2.Name = "rbtnPagePortrait2"
        CType(Me.rbtnPagePortrait2, C1.Win.C1Ribbon.RibbonButton).Text = "Portrait"
        Me.rbtnPagePortrait2.ToolTip = "Portrait"
        '
        'rbtnPageLandscape2
        '
        Me.rbtnPageLandscape2.LargeImage = My.Resources.Resources.Landscape
        Me.rbtnPageLandscape2.Name = "rbtnPageLandscape2"
        CType(Me.rbtnPageLandscape2, C1.Win.C1Ribbon.RibbonButton).Text = "Landscape"
        Me.rbtnPageLandscape2.ToolTip = "Landscape"
        '
        'ribbonSeparator141
        '
        Me.ribbonSeparator141.Name = "ribbonSeparator141"
        '
        'rbtnPageSetup2
        '
        Me.rbtnPageSetup2.LargeImage = My.Resources.Resources.Page_Layout
        Me.rbtnPageSetup2.Name = "rbtnPageSetup2"
        Me.rbtnPageSetup2.Text = "Page Setup"
        Me.rbtnPageSetup2.ToolTip = "Page Setup"
        '
        'rgZoom
        '
        Me.rgZoom.Items.Add(Me.rbtnZoomOnePage)
        Me.rgZoom.Items.Add(Me.rbtnZoomTwoPages)
        Me.rgZoom.Items.Add(Me.rbtnZoomMorePages)
        Me.rgZoom.Items.Add(Me.rbtnZoom1)
        Me.rgZoom.Name = "rgZoom"
        Me.rgZoom.Text = "Zoom"
        '
        'rbtnZoomOnePage
        '
        Me.rbtnZoomOnePage.LargeImage = My.Resources.Resources.Item_New
        Me.rbtnZoomOnePage.Name = "rbtnZoomOnePage"
        CType(Me.rbtnZoomOnePage, C1.Win.C1Ribbon.RibbonButton).Text = "One page"
        Me.rbtnZoomOnePage.ToolTip = "One page"
        '
        'rbtnZoomTwoPages
        '
        Me.rbtnZoomTwoPages.LargeImage = My.Resources.Resources.twopage
        Me.rbtnZoomTwoPages.Name = "rbtnZoomTwoPages"
        CType(Me.rbtnZoomTwoPages, C1.Win.C1Ribbon.RibbonButton).Text = "Two pages"
        Me.rbtnZoomTwoPages.ToolTip = "Two pages"
        '
        'rbtnZoomMorePages
        '
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomFourPages)
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomEightPages)
        Me.rbtnZoomMorePages.Items.Add(Me.rbtnZoomTwelvePages)
        Me.rbtnZoomMorePages.LargeImage = My.Resources.Resources.Multi_Page
        Me.rbtnZoomMorePages.Name = "rbtnZoomMorePages"
        Me.rbtnZoomMorePages.Text = "More Pages"
        Me.rbtnZoomMorePages.ToolTip = "More Pages"
        '
        'rbtnZoomFourPages
        '
        Me.rbtnZoomFourPages.Name = "rbtnZoomFourPages"
        CType(Me.rbtnZoomFourPages, C1.Win.C1Ribbon.RibbonButton).Text = "Four pages"
        '
        'rbtnZoomEightPages
        '
        Me.rbtnZoomEightPages.Name = "rbtnZoomEightPages"
        CType(Me.rbtnZoomEightPages, C1.Win.C1Ribbon.RibbonButton).Text = "Eight pages"
        '
        'rbtnZoomTwelvePages
        '
        Me.rbtnZoomTwelvePages.Name = "rbtnZoomTwelvePages"
        CType(Me.rbtnZoomTwelvePages, C1.Win.C1Ribbon.RibbonButton).Text = "Twelve Pages"
        '
        'rbtnZoom1
        '
        Me.rbtnZoom1.Items.Add(Me.rbtnZoomFitToWindow1)
        Me.rbtnZoom1.Items.Add(Me.ribbonSeparator101)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom101)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom251)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom501)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom751)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom1001)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom1251)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom1501)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom2001)
        Me.rbtnZoom1.Items.Add(Me.rbtnZoom5001)
        Me.rbtnZoom1.LargeImage = My.Resources.Resources.Search_Find
        Me.rbtnZoom1.Name = "rbtnZoom1"
        Me.rbtnZoom1.Text = "Zoom"
        '
        'rbtnZoomFitToWindow1
        '
        Me.rbtnZoomFitToWindow1.Name = "rbtnZoomFitToWindow1"
        Me.rbtnZoomFitToWindow1.SmallImage = CType(resources.GetObject("rbtnZoomFitToWindow1.SmallImage"), System.Drawing.Image)
        CType(Me.rbtnZoomFitToWindow1, C1.Win.C1Ribbon.RibbonButton).Text = "Fit to Window"
        Me.rbtnZoomFitToWindow1.ToolTip = "Fit to Window"
        '
        'ribbonSeparator101
        '
        Me.ribbonSeparator101.Name = "ribbonSeparator101"
        '
        'rbtnZoom101
        '
        Me.rbtnZoom101.Name = "rbtnZoom101"
        CType(Me.rbtnZoom101, C1.Win.C1Ribbon.RibbonButton).Text = "10%"
        '
        'rbtnZoom251
        '
        Me.rbtnZoom251.Name = "rbtnZoom251"
        CType(Me.rbtnZoom251, C1.Win.C1Ribbon.RibbonButton).Text = "25%"
        '
        'rbtnZoom501
        '
        Me.rbtnZoom501.Name = "rbtnZoom501"
        CType(Me.rbtnZoom501, C1.Win.C1Ribbon.RibbonButton).Text = "50%"
        '
        'rbtnZoom751
        '
        Me.rbtnZoom751.Name = "rbtnZoom751"
        CType(Me.rbtnZoom751, C1.Win.C1Ribbon.RibbonButton).Text = "75%"
        '
        'rbtnZoom1001
        '
        Me.rbtnZoom1001.Name = "rbtnZoom1001"
        Me.rbtnZoom1001.SmallImage = CType(resources.GetObject("rbtnZoom1001.SmallImage"), System.Drawing.Image)
        CType(Me.rbtnZoom1001, C1.Win.C1Ribbon.RibbonButton).Text = "100%"
        '
        'rbtnZoom1251
        '
        Me.rbtnZoom1251.Name = "rbtnZoom1251"
        CType(Me.rbtnZoom1251, C1.Win.C1Ribbon.RibbonButton).Text = "125%"
        '
        'rbtnZoom1501
        '
        Me.rbtnZoom1501.Name = "rbtnZoom1501"
        CType(Me.rbtnZoom1501, C1.Win.C1Ribbon.RibbonButton).Text = "150%"
        '
        'rbtnZoom2001
        '
        Me.rbtnZoom2001.Name = "rbtnZoom2001"
        CType(Me.rbtnZoom2001, C1.Win.C1Ribbon.RibbonButton).Text = "200%"
        '
        'rbtnZoom5001
        '
        Me.rbtnZoom5001.Name = "rbtnZoom5001"
        CType(Me.rbtnZoom5001, C1.Win.C1Ribbon.RibbonButton).Text = "500%"
        '
        'rgNavigation
        '
        Me.rgNavigation.Items.Add(Me.ribbonToolBar3)
        Me.rgNavigation.Items.Add(Me.ribbonToolBar4)
        Me.rgNavigation.Name = "rgNavigation"
        Me.rgNavigation.Text = "Navigation"
        '
        'ribbonToolBar3
        '
        Me.ribbonToolBar3.Items.Add(Me.rbtnFirstPage)
        Me.ribbonToolBar3.Items.Add(Me.rbtnPreviousPage)
        Me.ribbonToolBar3.Items.Add(Me.rebPageNo)
        Me.ribbonToolBar3.Items.Add(Me.rlblPageCount)
        Me.ribbonToolBar3.Items.Add(Me.rbtnNextPage)
        Me.ribbonToolBar3.Items.Add(Me.rbtnLastPage)
        Me.ribbonToolBar3.Name = "ribbonToolBar3"
        '
        'rbtnFirstPage
        '
        Me.rbtnFirstPage.Name = "rbtnFirstPage"
        Me.rbtnFirstPage.SmallImage = CType(resources.GetObject("rbtnFirstPage.SmallImage"), System.Drawing.Image)
        Me.rbtnFirstPage.ToolTip = "Go To First Page"
        '
        'rbtnPreviousPage
        '
        Me.rbtnPreviousPage.Name = "rbtnPreviousPage"
        Me.rbtnPreviousPage.SmallImage = CType(resources.GetObject("rbtnPreviousPage.SmallImage"), System.Drawing.Image)
        Me.rbtnPreviousPage.ToolTip = "Go To Previous Page"
        '
        'rebPageNo
        '
        Me.rebPageNo.Label = "Page"
        Me.rebPageNo.Name = "rebPageNo"
        Me.rebPageNo.TextAreaWidth = 40
        '
        'rlblPageCount
        '
        Me.rlblPageCount.Name = "rlblPageCount"
        Me.rlblPageCount.Text = "of 1"
        '
        'rbtnNextPage
        '
        Me.rbtnNextPage.Name = "rbtnNextPage"
        Me.rbtnNextPage.SmallImage = CType(resources.GetObject("rbtnNextPage.SmallImage"), System.Drawing.Image)
        Me.rbtnNextPage.ToolTip = "Go To Next Page"
        '
        'rbtnLastPage
        '
        Me.rbtnLastPage.Name = "rbtnLastPage"
        Me.rbtnLastPage.SmallImage = CType(resources.GetObject("rbtnLastPage.SmallImage"), System.Drawing.Image)
        Me.rbtnLastPage.ToolTip = "Go To Last Page"
        '
        'ribbonToolBar4
        '
        Me.ribbonToolBar4.Name = "ribbonToolBar4"
        '
        'rgPreviewTools
        '
        Me.rgPreviewTools.Items.Add(Me.rbtnHandTool)
        Me.rgPreviewTools.Items.Add(Me.rbtnTextSelectTool)
        Me.rgPreviewTools.Items.Add(Me.rbtnPreviewFind)
        Me.rgPreviewTools.Name = "rgPreviewTools"
        Me.rgPreviewTools.Text = "Tools"
        '
        'rbtnHandTool
        '
        Me.rbtnHandTool.Name = "rbtnHandTool"
        Me.rbtnHandTool.SmallImage = My.Resources.Resources.HandTool16
        CType(Me.rbtnHandTool, C1.Win.C1Ribbon.RibbonButton).Text = "Hand Tool"
        Me.rbtnHandTool.ToolTip = "Hand Tool"
        '
        'rbtnTextSelectTool
        '
        Me.rbtnTextSelectTool.Name = "rbtnTextSelectTool"
        Me.rbtnTextSelectTool.SmallImage = My.Resources.Resources.Selection_Modes16
        CType(Me.rbtnTextSelectTool, C1.Win.C1Ribbon.RibbonButton).Text = "Text Select Tool"
        Me.rbtnTextSelectTool.ToolTip = "Text Select Tool"
        '
        'rbtnPreviewFind
        '
        Me.rbtnPreviewFind.Name = "rbtnPreviewFind"
        Me.rbtnPreviewFind.SmallImage = My.Resources.Resources.Document_Find_16
        Me.rbtnPreviewFind.Text = "Find"
        Me.rbtnPreviewFind.ToolTip = "Find (Ctrl+F)"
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
        Me.rbtnExportPdf.LargeImage = My.Resources.Resources.Adobe_Acrobat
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
        Me.rbtnExportHtml.LargeImage = My.Resources.Resources.Internet_Explorer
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
        Me.rbtnExportXls.LargeImage = My.Resources.Resources.excel_metropng_3232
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
        Me.rbtnExportRtf.SmallImage = My.Resources.Resources.Export_Word16
        Me.rbtnExportRtf.Text = "Rtf"
        Me.rbtnExportRtf.ToolTip = "Export to Rich Text Format"
        '
        'rbtnExportText
        '
        Me.rbtnExportText.Name = "rbtnExportText"
        Me.rbtnExportText.SmallImage = My.Resources.Resources.Align_Justify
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
        Me.rmExportMore.SmallImage = My.Resources.Resources.Export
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
        Me.rgClosePreview.Name = "rgClosePreview"
        Me.rgClosePreview.Text = "Close Preview"
        '
        'rbtnReturnToSearch
        '
        Me.rbtnReturnToSearch.LargeImage = My.Resources.Resources.nav_left1
        Me.rbtnReturnToSearch.Name = "rbtnReturnToSearch"
        Me.rbtnReturnToSearch.Text = "Return to Search"
        Me.rbtnReturnToSearch.ToolTip = "Close Print Preview"
        '
        'TimerSignInFormClose
        '
        Me.TimerSignInFormClose.Interval = 30
        '
        'TimerSignInForm
        '
        Me.TimerSignInForm.Interval = 30
        '
        'BillingRecentInvoicesTableAdapter
        '
        Me.BillingRecentInvoicesTableAdapter.ClearBeforeFill = True
        '
        'BillingOldestInvoicesTableAdapter
        '
        Me.BillingOldestInvoicesTableAdapter.ClearBeforeFill = True
        '
        'BillingOutstandingAmountsTableAdapter
        '
        Me.BillingOutstandingAmountsTableAdapter.ClearBeforeFill = True
        '
        'BillDashBoardTableAdapter
        '
        Me.BillDashBoardTableAdapter.ClearBeforeFill = True
        '
        'BillingCustomersTableAdapter
        '
        Me.BillingCustomersTableAdapter.ClearBeforeFill = True
        '
        'BillingInvoiceSearchTableAdapter
        '
        Me.BillingInvoiceSearchTableAdapter.ClearBeforeFill = True
        '
        'BillingReminderTableAdapter
        '
        Me.BillingReminderTableAdapter.ClearBeforeFill = True
        '
        'BillingPaymentsTableAdapter
        '
        Me.BillingPaymentsTableAdapter.ClearBeforeFill = True
        '
        'ucBilling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.Controls.Add(Me.Panel9)
        Me.Name = "ucBilling"
        Me.Size = New System.Drawing.Size(1184, 848)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabDashBoard.ResumeLayout(False)
        Me.PanelSide.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.C1DockingTabupdateStatus.ResumeLayout(False)
        Me.C1DockingTabupdateStatus.PerformLayout()
        Me.C1DockingTabInvComment.ResumeLayout(False)
        Me.C1DockingTabInvComment.PerformLayout()
        Me.C1DockingTabAddReminder.ResumeLayout(False)
        Me.C1DockingTabAddReminder.PerformLayout()
        Me.C1DockingTabPaymentNote.ResumeLayout(False)
        Me.C1DockingTabPaymentNote.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillDashBoardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POSDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.C1FlexGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingOutstandingAmountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.C1FlexGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingOldestInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.C1FlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingRecentInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabCustomers.ResumeLayout(False)
        CType(Me.GridCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingCustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabInvoices.ResumeLayout(False)
        CType(Me.C1DockingTabInvoicesMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabInvoicesMain.ResumeLayout(False)
        Me.C1DockingTabSearchInvoices.ResumeLayout(False)
        CType(Me.GridSearchedInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingInvoiceSearchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabReminders.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingReminderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.C1DockingTabReport.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPayment.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.C1List1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.C1Combo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.C1DockingTabPaymentHistory.ResumeLayout(False)
        Me.C1DockingTabPaymentHistory.PerformLayout()
        CType(Me.C1TrueDBGridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BillingPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
