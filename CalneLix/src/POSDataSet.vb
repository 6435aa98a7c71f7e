Option Strict Off
Option Explicit On

''' <summary>The typed DataSet that the forms bind to and the TableAdapters fill: one DataTable class a table.</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class POSDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the whole set in one pass. Each typed table is created with its columns and added
    ''' under its own name, and only then does the loop below walk every column. So the False
    ''' default reaches each Boolean column that exists at this point. A table built on its own with
    ''' New, or a Boolean column added after this constructor, keeps DBNull as its default. Two
    ''' tables with the same name would make Tables.Add throw, so each class's MyBase.New name has
    ''' to stay unique within the set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' DataSetName only labels the set, for example as the root element when it is written as
        ' XML. The table properties below find tables by each table's own name, not by this one.
        Me.DataSetName = "POSDataSet"
        ' The order of these Add calls becomes the order of the Tables collection, so any code
        ' that reads Me.Tables by index depends on it. The typed properties below look tables up
        ' by name and do not depend on the order.
        Me.Tables.Add(New AddedPLUSDataTable())
        Me.Tables.Add(New AdjustmentsDataTable())
        Me.Tables.Add(New Adjustments1DataTable())
        Me.Tables.Add(New AlternateSKUDataTable())
        Me.Tables.Add(New AppointmentsDataTable())
        Me.Tables.Add(New AssignedRegistersDataTable())
        Me.Tables.Add(New AuditDataTable())
        Me.Tables.Add(New AuthPurchaserDataTable())
        Me.Tables.Add(New AuthPurchaser1DataTable())
        Me.Tables.Add(New AutoNum_InvoiceDataTable())
        Me.Tables.Add(New BackupDataTable())
        Me.Tables.Add(New BankDataTable())
        Me.Tables.Add(New Bank_ReconDataTable())
        Me.Tables.Add(New BillDashBoardDataTable())
        Me.Tables.Add(New BillingCustomersDataTable())
        Me.Tables.Add(New BillingInvoiceSearchDataTable())
        Me.Tables.Add(New BillingOldestInvoicesDataTable())
        Me.Tables.Add(New BillingOutstandingAmountsDataTable())
        Me.Tables.Add(New BillingPaymentsDataTable())
        Me.Tables.Add(New BillingRecentInvoicesDataTable())
        Me.Tables.Add(New BillingReminderDataTable())
        Me.Tables.Add(New BuyDownDataTable())
        Me.Tables.Add(New CanceledInvoicesDataTable())
        Me.Tables.Add(New CaseSkuDataTable())
        Me.Tables.Add(New CashReceiptDataTable())
        Me.Tables.Add(New CategoryDataTable())
        Me.Tables.Add(New Checks1DataTable())
        Me.Tables.Add(New ClockInDataTable())
        Me.Tables.Add(New ConfigurationDataTable())
        Me.Tables.Add(New CreditCardDataTable())
        Me.Tables.Add(New CustomerHistoryDataTable())
        Me.Tables.Add(New CustomersDataTable())
        Me.Tables.Add(New CustomersPOSDataTable())
        Me.Tables.Add(New DailyDealDataTable())
        Me.Tables.Add(New DailyDealAlreadySoldDataTable())
        Me.Tables.Add(New DailyDealExpDataTable())
        Me.Tables.Add(New DandHOrderDataTable())
        Me.Tables.Add(New DataTable1DataTable())
        Me.Tables.Add(New DepartmentDataTable())
        Me.Tables.Add(New DepartmentNameDataTable())
        Me.Tables.Add(New DiscontinuedDataTable())
        Me.Tables.Add(New DiscountDescriptionDataTable())
        Me.Tables.Add(New DualMonitorDataTable())
        Me.Tables.Add(New DualMonitorBDataTable())
        Me.Tables.Add(New EditClockInDataTable())
        Me.Tables.Add(New ElectronicJournalDataTable())
        Me.Tables.Add(New FreeMealsDataTable())
        Me.Tables.Add(New HandHeld_NewItemsDataTable())
        Me.Tables.Add(New HandHeld_NewPricesDataTable())
        Me.Tables.Add(New ImagesPortDataTable())
        Me.Tables.Add(New InventoryDataTable())
        Me.Tables.Add(New InventoryReceivingDataTable())
        Me.Tables.Add(New InvoiceDetailsDataTable())
        Me.Tables.Add(New InvoicesDataTable())
        Me.Tables.Add(New ItemMessagesDataTable())
        Me.Tables.Add(New ItemTypeDataTable())
        Me.Tables.Add(New KitDisplayDataTable())
        Me.Tables.Add(New LabelsDataTable())
        Me.Tables.Add(New LayawayDataTable())
        Me.Tables.Add(New LayawayDetailsDataTable())
        Me.Tables.Add(New LayawayOpenDataTable())
        Me.Tables.Add(New LayawayPaymentsDataTable())
        Me.Tables.Add(New LayawaySetupDataTable())
        Me.Tables.Add(New LocationInfoDataTable())
        Me.Tables.Add(New LoginDataTable())
        Me.Tables.Add(New LogoDataTable())
        Me.Tables.Add(New LotMatrixDataTable())
        Me.Tables.Add(New MercuryBatchDataTable())
        Me.Tables.Add(New MessagesDataTable())
        Me.Tables.Add(New MixandMatchDataTable())
        Me.Tables.Add(New OfflineTablesDataTable())
        Me.Tables.Add(New OrderFormDataTable())
        Me.Tables.Add(New POMainDataTable())
        Me.Tables.Add(New PONumbersDataTable())
        Me.Tables.Add(New PriceChangeDataTable())
        Me.Tables.Add(New PriceChangeHistoryDataTable())
        Me.Tables.Add(New PriceGroupDataTable())
        Me.Tables.Add(New ProductSalesHistoryDataTable())
        Me.Tables.Add(New PurchaseOrderDetailsDataTable())
        Me.Tables.Add(New QuickItemAddDataTable())
        Me.Tables.Add(New QuickPriceCahngeDataTable())
        Me.Tables.Add(New ReasonCodesDataTable())
        Me.Tables.Add(New RecallDataTable())
        Me.Tables.Add(New Recall_DetailDataTable())
        Me.Tables.Add(New ReceiptSetupDataTable())
        Me.Tables.Add(New ReceivingDataTable())
        Me.Tables.Add(New RecevingDataTable())
        Me.Tables.Add(New ReportCustomersCityDataTable())
        Me.Tables.Add(New ReportDatesDataTable())
        Me.Tables.Add(New ReturnCodeDataTable())
        Me.Tables.Add(New SalesRepsDataTable())
        Me.Tables.Add(New SalesRepsposDataTable())
        Me.Tables.Add(New SecurityLevelsDataTable())
        Me.Tables.Add(New SerialDataTable())
        Me.Tables.Add(New ServiceDeptDataTable())
        Me.Tables.Add(New ServiceDeptCheckListDataTable())
        Me.Tables.Add(New ServiceDeptClosedDataTable())
        Me.Tables.Add(New ServiceDeptDiagCodesDataTable())
        Me.Tables.Add(New ServiceDeptDiagnosticDataTable())
        Me.Tables.Add(New ServiceDeptInvoicesDataTable())
        Me.Tables.Add(New SettingsDataTable())
        Me.Tables.Add(New ShiftReportDataTable())
        Me.Tables.Add(New ShipPayDataTable())
        Me.Tables.Add(New SlideShowDataTable())
        Me.Tables.Add(New StockFinderDataTable())
        Me.Tables.Add(New SubMenuDataTable())
        Me.Tables.Add(New TakeInventoryDataTable())
        Me.Tables.Add(New TaxInfoDataTable())
        Me.Tables.Add(New TendersDataTable())
        Me.Tables.Add(New TerminalDataTable())
        Me.Tables.Add(New TerminalMessageDataTable())
        Me.Tables.Add(New TicketSystemClosedDataTable())
        Me.Tables.Add(New TicketSystemEntryDataTable())
        Me.Tables.Add(New _US_Zip_CodesDataTable())
        Me.Tables.Add(New UsersDataTable())
        Me.Tables.Add(New VendorHistoryDataTable())
        Me.Tables.Add(New VendorNameDataTable())
        Me.Tables.Add(New VendorName1DataTable())
        Me.Tables.Add(New VendorName2DataTable())
        Me.Tables.Add(New VendorsDataTable())
        Me.Tables.Add(New WhoIsInDataTable())
        Me.Tables.Add(New WICEndorseDataTable())
        Me.Tables.Add(New WICFTPDataTable())
        Me.Tables.Add(New WICPriceGroupDataTable())
        Me.Tables.Add(New WorkOrderDataTable())
        Me.Tables.Add(New workorder_receiptsetupDataTable())
        Me.Tables.Add(New WorkOrderItemsDataTable())
        Me.Tables.Add(New WorkOrderMainDataTable())
        ' Every yes/no column of the database defaults to 0, so the rows the screens add start as No.
        For Each table As Global.System.Data.DataTable In Me.Tables
            ' The type test uses Is against GetType(Boolean), so only columns whose DataType is
            ' exactly Boolean change. An Integer column such as Labels.Selected, or the String
            ' columns of DataTable1 such as Taxable and MSA, keeps DBNull as its default.
            For Each column As Global.System.Data.DataColumn In table.Columns
                ' DefaultValue only fills rows created after it is set, through NewRow or
                ' Rows.Add; rows already in a table, and values that a fill supplies, are left as
                ' they are. Example: a new Inventory row reads Taxed as False at once, while its
                ' PromoStartDate stays DBNull until something assigns it.
                If column.DataType Is GetType(Boolean) Then column.DefaultValue = False
            Next
        Next
    End Sub

    ''' <summary>The named number columns start at 0 on the rows the screens add.</summary>
    Friend Shared Sub ZeroDefaults(table As Global.System.Data.DataTable, ParamArray names As String())
        ' Names are applied in the order given, and an empty list leaves the table unchanged. A
        ' name that matches no column makes table.Columns(name) return Nothing, so the next line
        ' throws NullReferenceException. Names later in the list are then never reached, while
        ' earlier ones keep the default already set.
        For Each name In names
            ' Convert.ChangeType turns the Integer 0 into a value of the column's own type:
            ' Decimal 0 for Price or Cost, Double 0 for OnHand, Integer 0 for an Integer column. A
            ' Date or Byte() column cannot take 0 this way and ChangeType throws
            ' InvalidCastException, so only numeric columns belong in the list; a String column
            ' would get the text "0".
            table.Columns(name).DefaultValue = Convert.ChangeType(0, table.Columns(name).DataType)
        Next
    End Sub

    ''' <summary>
    ''' Each table property looks its table up by name in Me.Tables on every call and casts it;
    ''' nothing is cached in a field. If the table has been removed, the lookup yields Nothing and
    ''' so does the property. If a DataTable of another class has been added under the same name,
    ''' the CType throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property AddedPLUS() As AddedPLUSDataTable
        Get
            ' The string here must match the name the table class passes to MyBase.New. The two
            ' are kept in step by hand, so renaming one without the other makes this property
            ' return Nothing.
            Return CType(Me.Tables("AddedPLUS"), AddedPLUSDataTable)
        End Get
    End Property

    Public ReadOnly Property Adjustments() As AdjustmentsDataTable
        Get
            Return CType(Me.Tables("Adjustments"), AdjustmentsDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Adjustments1 is a separate DataTable object from Adjustments even though both classes build
    ''' the same columns. Rows filled into one are not visible through the other.
    ''' </summary>
    Public ReadOnly Property Adjustments1() As Adjustments1DataTable
        Get
            Return CType(Me.Tables("Adjustments1"), Adjustments1DataTable)
        End Get
    End Property

    Public ReadOnly Property AlternateSKU() As AlternateSKUDataTable
        Get
            Return CType(Me.Tables("AlternateSKU"), AlternateSKUDataTable)
        End Get
    End Property

    Public ReadOnly Property Appointments() As AppointmentsDataTable
        Get
            Return CType(Me.Tables("Appointments"), AppointmentsDataTable)
        End Get
    End Property

    Public ReadOnly Property AssignedRegisters() As AssignedRegistersDataTable
        Get
            Return CType(Me.Tables("AssignedRegisters"), AssignedRegistersDataTable)
        End Get
    End Property

    Public ReadOnly Property Audit() As AuditDataTable
        Get
            Return CType(Me.Tables("Audit"), AuditDataTable)
        End Get
    End Property

    Public ReadOnly Property AuthPurchaser() As AuthPurchaserDataTable
        Get
            Return CType(Me.Tables("AuthPurchaser"), AuthPurchaserDataTable)
        End Get
    End Property

    ''' <summary>
    ''' AuthPurchaser1 is its own table, distinct from AuthPurchaser, although both have identical
    ''' columns. Each one has to be filled and read separately.
    ''' </summary>
    Public ReadOnly Property AuthPurchaser1() As AuthPurchaser1DataTable
        Get
            Return CType(Me.Tables("AuthPurchaser1"), AuthPurchaser1DataTable)
        End Get
    End Property

    Public ReadOnly Property AutoNum_Invoice() As AutoNum_InvoiceDataTable
        Get
            Return CType(Me.Tables("AutoNum_Invoice"), AutoNum_InvoiceDataTable)
        End Get
    End Property

    Public ReadOnly Property Backup() As BackupDataTable
        Get
            Return CType(Me.Tables("Backup"), BackupDataTable)
        End Get
    End Property

    Public ReadOnly Property Bank() As BankDataTable
        Get
            Return CType(Me.Tables("Bank"), BankDataTable)
        End Get
    End Property

    Public ReadOnly Property Bank_Recon() As Bank_ReconDataTable
        Get
            Return CType(Me.Tables("Bank_Recon"), Bank_ReconDataTable)
        End Get
    End Property

    Public ReadOnly Property BillDashBoard() As BillDashBoardDataTable
        Get
            Return CType(Me.Tables("BillDashBoard"), BillDashBoardDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingCustomers() As BillingCustomersDataTable
        Get
            Return CType(Me.Tables("BillingCustomers"), BillingCustomersDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingInvoiceSearch() As BillingInvoiceSearchDataTable
        Get
            Return CType(Me.Tables("BillingInvoiceSearch"), BillingInvoiceSearchDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingOldestInvoices() As BillingOldestInvoicesDataTable
        Get
            Return CType(Me.Tables("BillingOldestInvoices"), BillingOldestInvoicesDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingOutstandingAmounts() As BillingOutstandingAmountsDataTable
        Get
            Return CType(Me.Tables("BillingOutstandingAmounts"), BillingOutstandingAmountsDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingPayments() As BillingPaymentsDataTable
        Get
            Return CType(Me.Tables("BillingPayments"), BillingPaymentsDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingRecentInvoices() As BillingRecentInvoicesDataTable
        Get
            Return CType(Me.Tables("BillingRecentInvoices"), BillingRecentInvoicesDataTable)
        End Get
    End Property

    Public ReadOnly Property BillingReminder() As BillingReminderDataTable
        Get
            Return CType(Me.Tables("BillingReminder"), BillingReminderDataTable)
        End Get
    End Property

    Public ReadOnly Property BuyDown() As BuyDownDataTable
        Get
            Return CType(Me.Tables("BuyDown"), BuyDownDataTable)
        End Get
    End Property

    Public ReadOnly Property CanceledInvoices() As CanceledInvoicesDataTable
        Get
            Return CType(Me.Tables("CanceledInvoices"), CanceledInvoicesDataTable)
        End Get
    End Property

    Public ReadOnly Property CaseSku() As CaseSkuDataTable
        Get
            Return CType(Me.Tables("CaseSku"), CaseSkuDataTable)
        End Get
    End Property

    Public ReadOnly Property CashReceipt() As CashReceiptDataTable
        Get
            Return CType(Me.Tables("CashReceipt"), CashReceiptDataTable)
        End Get
    End Property

    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return CType(Me.Tables("Category"), CategoryDataTable)
        End Get
    End Property

    Public ReadOnly Property Checks1() As Checks1DataTable
        Get
            Return CType(Me.Tables("Checks1"), Checks1DataTable)
        End Get
    End Property

    Public ReadOnly Property ClockIn() As ClockInDataTable
        Get
            Return CType(Me.Tables("ClockIn"), ClockInDataTable)
        End Get
    End Property

    Public ReadOnly Property Configuration() As ConfigurationDataTable
        Get
            Return CType(Me.Tables("Configuration"), ConfigurationDataTable)
        End Get
    End Property

    Public ReadOnly Property CreditCard() As CreditCardDataTable
        Get
            Return CType(Me.Tables("CreditCard"), CreditCardDataTable)
        End Get
    End Property

    Public ReadOnly Property CustomerHistory() As CustomerHistoryDataTable
        Get
            Return CType(Me.Tables("CustomerHistory"), CustomerHistoryDataTable)
        End Get
    End Property

    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return CType(Me.Tables("Customers"), CustomersDataTable)
        End Get
    End Property

    Public ReadOnly Property CustomersPOS() As CustomersPOSDataTable
        Get
            Return CType(Me.Tables("CustomersPOS"), CustomersPOSDataTable)
        End Get
    End Property

    Public ReadOnly Property DailyDeal() As DailyDealDataTable
        Get
            Return CType(Me.Tables("DailyDeal"), DailyDealDataTable)
        End Get
    End Property

    Public ReadOnly Property DailyDealAlreadySold() As DailyDealAlreadySoldDataTable
        Get
            Return CType(Me.Tables("DailyDealAlreadySold"), DailyDealAlreadySoldDataTable)
        End Get
    End Property

    Public ReadOnly Property DailyDealExp() As DailyDealExpDataTable
        Get
            Return CType(Me.Tables("DailyDealExp"), DailyDealExpDataTable)
        End Get
    End Property

    Public ReadOnly Property DandHOrder() As DandHOrderDataTable
        Get
            Return CType(Me.Tables("DandHOrder"), DandHOrderDataTable)
        End Get
    End Property

    ''' <summary>
    ''' DataTable1 is reached by this name only. Its columns repeat many Customers names but are all
    ''' String, so values read here need converting before they are used as numbers, dates or flags.
    ''' </summary>
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return CType(Me.Tables("DataTable1"), DataTable1DataTable)
        End Get
    End Property

    Public ReadOnly Property Department() As DepartmentDataTable
        Get
            Return CType(Me.Tables("Department"), DepartmentDataTable)
        End Get
    End Property

    Public ReadOnly Property DepartmentName() As DepartmentNameDataTable
        Get
            Return CType(Me.Tables("DepartmentName"), DepartmentNameDataTable)
        End Get
    End Property

    Public ReadOnly Property Discontinued() As DiscontinuedDataTable
        Get
            Return CType(Me.Tables("Discontinued"), DiscontinuedDataTable)
        End Get
    End Property

    Public ReadOnly Property DiscountDescription() As DiscountDescriptionDataTable
        Get
            Return CType(Me.Tables("DiscountDescription"), DiscountDescriptionDataTable)
        End Get
    End Property

    Public ReadOnly Property DualMonitor() As DualMonitorDataTable
        Get
            Return CType(Me.Tables("DualMonitor"), DualMonitorDataTable)
        End Get
    End Property

    Public ReadOnly Property DualMonitorB() As DualMonitorBDataTable
        Get
            Return CType(Me.Tables("DualMonitorB"), DualMonitorBDataTable)
        End Get
    End Property

    Public ReadOnly Property EditClockIn() As EditClockInDataTable
        Get
            Return CType(Me.Tables("EditClockIn"), EditClockInDataTable)
        End Get
    End Property

    Public ReadOnly Property ElectronicJournal() As ElectronicJournalDataTable
        Get
            Return CType(Me.Tables("ElectronicJournal"), ElectronicJournalDataTable)
        End Get
    End Property

    Public ReadOnly Property FreeMeals() As FreeMealsDataTable
        Get
            Return CType(Me.Tables("FreeMeals"), FreeMealsDataTable)
        End Get
    End Property

    Public ReadOnly Property HandHeld_NewItems() As HandHeld_NewItemsDataTable
        Get
            Return CType(Me.Tables("HandHeld_NewItems"), HandHeld_NewItemsDataTable)
        End Get
    End Property

    Public ReadOnly Property HandHeld_NewPrices() As HandHeld_NewPricesDataTable
        Get
            Return CType(Me.Tables("HandHeld_NewPrices"), HandHeld_NewPricesDataTable)
        End Get
    End Property

    Public ReadOnly Property ImagesPort() As ImagesPortDataTable
        Get
            Return CType(Me.Tables("ImagesPort"), ImagesPortDataTable)
        End Get
    End Property

    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return CType(Me.Tables("Inventory"), InventoryDataTable)
        End Get
    End Property

    Public ReadOnly Property InventoryReceiving() As InventoryReceivingDataTable
        Get
            Return CType(Me.Tables("InventoryReceiving"), InventoryReceivingDataTable)
        End Get
    End Property

    Public ReadOnly Property InvoiceDetails() As InvoiceDetailsDataTable
        Get
            Return CType(Me.Tables("InvoiceDetails"), InvoiceDetailsDataTable)
        End Get
    End Property

    Public ReadOnly Property Invoices() As InvoicesDataTable
        Get
            Return CType(Me.Tables("Invoices"), InvoicesDataTable)
        End Get
    End Property

    Public ReadOnly Property ItemMessages() As ItemMessagesDataTable
        Get
            Return CType(Me.Tables("ItemMessages"), ItemMessagesDataTable)
        End Get
    End Property

    Public ReadOnly Property ItemType() As ItemTypeDataTable
        Get
            Return CType(Me.Tables("ItemType"), ItemTypeDataTable)
        End Get
    End Property

    Public ReadOnly Property KitDisplay() As KitDisplayDataTable
        Get
            Return CType(Me.Tables("KitDisplay"), KitDisplayDataTable)
        End Get
    End Property

    Public ReadOnly Property Labels() As LabelsDataTable
        Get
            Return CType(Me.Tables("Labels"), LabelsDataTable)
        End Get
    End Property

    Public ReadOnly Property Layaway() As LayawayDataTable
        Get
            Return CType(Me.Tables("Layaway"), LayawayDataTable)
        End Get
    End Property

    Public ReadOnly Property LayawayDetails() As LayawayDetailsDataTable
        Get
            Return CType(Me.Tables("LayawayDetails"), LayawayDetailsDataTable)
        End Get
    End Property

    Public ReadOnly Property LayawayOpen() As LayawayOpenDataTable
        Get
            Return CType(Me.Tables("LayawayOpen"), LayawayOpenDataTable)
        End Get
    End Property

    Public ReadOnly Property LayawayPayments() As LayawayPaymentsDataTable
        Get
            Return CType(Me.Tables("LayawayPayments"), LayawayPaymentsDataTable)
        End Get
    End Property

    Public ReadOnly Property LayawaySetup() As LayawaySetupDataTable
        Get
            Return CType(Me.Tables("LayawaySetup"), LayawaySetupDataTable)
        End Get
    End Property

    Public ReadOnly Property LocationInfo() As LocationInfoDataTable
        Get
            Return CType(Me.Tables("LocationInfo"), LocationInfoDataTable)
        End Get
    End Property

    Public ReadOnly Property Login() As LoginDataTable
        Get
            Return CType(Me.Tables("Login"), LoginDataTable)
        End Get
    End Property

    Public ReadOnly Property Logo() As LogoDataTable
        Get
            Return CType(Me.Tables("Logo"), LogoDataTable)
        End Get
    End Property

    Public ReadOnly Property LotMatrix() As LotMatrixDataTable
        Get
            Return CType(Me.Tables("LotMatrix"), LotMatrixDataTable)
        End Get
    End Property

    Public ReadOnly Property MercuryBatch() As MercuryBatchDataTable
        Get
            Return CType(Me.Tables("MercuryBatch"), MercuryBatchDataTable)
        End Get
    End Property

    Public ReadOnly Property Messages() As MessagesDataTable
        Get
            Return CType(Me.Tables("Messages"), MessagesDataTable)
        End Get
    End Property

    Public ReadOnly Property MixandMatch() As MixandMatchDataTable
        Get
            Return CType(Me.Tables("MixandMatch"), MixandMatchDataTable)
        End Get
    End Property

    Public ReadOnly Property OfflineTables() As OfflineTablesDataTable
        Get
            Return CType(Me.Tables("OfflineTables"), OfflineTablesDataTable)
        End Get
    End Property

    Public ReadOnly Property OrderForm() As OrderFormDataTable
        Get
            Return CType(Me.Tables("OrderForm"), OrderFormDataTable)
        End Get
    End Property

    Public ReadOnly Property POMain() As POMainDataTable
        Get
            Return CType(Me.Tables("POMain"), POMainDataTable)
        End Get
    End Property

    Public ReadOnly Property PONumbers() As PONumbersDataTable
        Get
            Return CType(Me.Tables("PONumbers"), PONumbersDataTable)
        End Get
    End Property

    Public ReadOnly Property PriceChange() As PriceChangeDataTable
        Get
            Return CType(Me.Tables("PriceChange"), PriceChangeDataTable)
        End Get
    End Property

    Public ReadOnly Property PriceChangeHistory() As PriceChangeHistoryDataTable
        Get
            Return CType(Me.Tables("PriceChangeHistory"), PriceChangeHistoryDataTable)
        End Get
    End Property

    Public ReadOnly Property PriceGroup() As PriceGroupDataTable
        Get
            Return CType(Me.Tables("PriceGroup"), PriceGroupDataTable)
        End Get
    End Property

    Public ReadOnly Property ProductSalesHistory() As ProductSalesHistoryDataTable
        Get
            Return CType(Me.Tables("ProductSalesHistory"), ProductSalesHistoryDataTable)
        End Get
    End Property

    Public ReadOnly Property PurchaseOrderDetails() As PurchaseOrderDetailsDataTable
        Get
            Return CType(Me.Tables("PurchaseOrderDetails"), PurchaseOrderDetailsDataTable)
        End Get
    End Property

    Public ReadOnly Property QuickItemAdd() As QuickItemAddDataTable
        Get
            Return CType(Me.Tables("QuickItemAdd"), QuickItemAddDataTable)
        End Get
    End Property

    Public ReadOnly Property QuickPriceCahnge() As QuickPriceCahngeDataTable
        Get
            Return CType(Me.Tables("QuickPriceCahnge"), QuickPriceCahngeDataTable)
        End Get
    End Property

    Public ReadOnly Property ReasonCodes() As ReasonCodesDataTable
        Get
            Return CType(Me.Tables("ReasonCodes"), ReasonCodesDataTable)
        End Get
    End Property

    Public ReadOnly Property Recall() As RecallDataTable
        Get
            Return CType(Me.Tables("Recall"), RecallDataTable)
        End Get
    End Property

    Public ReadOnly Property Recall_Detail() As Recall_DetailDataTable
        Get
            Return CType(Me.Tables("Recall_Detail"), Recall_DetailDataTable)
        End Get
    End Property

    Public ReadOnly Property ReceiptSetup() As ReceiptSetupDataTable
        Get
            Return CType(Me.Tables("ReceiptSetup"), ReceiptSetupDataTable)
        End Get
    End Property

    Public ReadOnly Property Receiving() As ReceivingDataTable
        Get
            Return CType(Me.Tables("Receiving"), ReceivingDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Receving and Receiving are two separate tables with different columns. The property names
    ''' differ by one letter, so picking the wrong one still compiles but reads the other table.
    ''' </summary>
    Public ReadOnly Property Receving() As RecevingDataTable
        Get
            Return CType(Me.Tables("Receving"), RecevingDataTable)
        End Get
    End Property

    Public ReadOnly Property ReportCustomersCity() As ReportCustomersCityDataTable
        Get
            Return CType(Me.Tables("ReportCustomersCity"), ReportCustomersCityDataTable)
        End Get
    End Property

    Public ReadOnly Property ReportDates() As ReportDatesDataTable
        Get
            Return CType(Me.Tables("ReportDates"), ReportDatesDataTable)
        End Get
    End Property

    Public ReadOnly Property ReturnCode() As ReturnCodeDataTable
        Get
            Return CType(Me.Tables("ReturnCode"), ReturnCodeDataTable)
        End Get
    End Property

    Public ReadOnly Property SalesReps() As SalesRepsDataTable
        Get
            Return CType(Me.Tables("SalesReps"), SalesRepsDataTable)
        End Get
    End Property

    ''' <summary>
    ''' SalesRepspos is a separate table from SalesReps although both build the same columns. Rows
    ''' filled into one do not appear in the other.
    ''' </summary>
    Public ReadOnly Property SalesRepspos() As SalesRepsposDataTable
        Get
            Return CType(Me.Tables("SalesRepspos"), SalesRepsposDataTable)
        End Get
    End Property

    Public ReadOnly Property SecurityLevels() As SecurityLevelsDataTable
        Get
            Return CType(Me.Tables("SecurityLevels"), SecurityLevelsDataTable)
        End Get
    End Property

    Public ReadOnly Property Serial() As SerialDataTable
        Get
            Return CType(Me.Tables("Serial"), SerialDataTable)
        End Get
    End Property

    Public ReadOnly Property ServiceDept() As ServiceDeptDataTable
        Get
            Return CType(Me.Tables("ServiceDept"), ServiceDeptDataTable)
        End Get
    End Property

    Public ReadOnly Property ServiceDeptCheckList() As ServiceDeptCheckListDataTable
        Get
            Return CType(Me.Tables("ServiceDeptCheckList"), ServiceDeptCheckListDataTable)
        End Get
    End Property

    Public ReadOnly Property ServiceDeptClosed() As ServiceDeptClosedDataTable
        Get
            Return CType(Me.Tables("ServiceDeptClosed"), ServiceDeptClosedDataTable)
        End Get
    End Property

    Public ReadOnly Property ServiceDeptDiagCodes() As ServiceDeptDiagCodesDataTable
        Get
            Return CType(Me.Tables("ServiceDeptDiagCodes"), ServiceDeptDiagCodesDataTable)
        End Get
    End Property

    Public ReadOnly Property ServiceDeptDiagnostic() As ServiceDeptDiagnosticDataTable
        Get
            Return CType(Me.Tables("ServiceDeptDiagnostic"), ServiceDeptDiagnosticDataTable)
        End Get
    End Property

    Public ReadOnly Property ServiceDeptInvoices() As ServiceDeptInvoicesDataTable
        Get
            Return CType(Me.Tables("ServiceDeptInvoices"), ServiceDeptInvoicesDataTable)
        End Get
    End Property

    Public ReadOnly Property Settings() As SettingsDataTable
        Get
            Return CType(Me.Tables("Settings"), SettingsDataTable)
        End Get
    End Property

    Public ReadOnly Property ShiftReport() As ShiftReportDataTable
        Get
            Return CType(Me.Tables("ShiftReport"), ShiftReportDataTable)
        End Get
    End Property

    Public ReadOnly Property ShipPay() As ShipPayDataTable
        Get
            Return CType(Me.Tables("ShipPay"), ShipPayDataTable)
        End Get
    End Property

    Public ReadOnly Property SlideShow() As SlideShowDataTable
        Get
            Return CType(Me.Tables("SlideShow"), SlideShowDataTable)
        End Get
    End Property

    Public ReadOnly Property StockFinder() As StockFinderDataTable
        Get
            Return CType(Me.Tables("StockFinder"), StockFinderDataTable)
        End Get
    End Property

    Public ReadOnly Property SubMenu() As SubMenuDataTable
        Get
            Return CType(Me.Tables("SubMenu"), SubMenuDataTable)
        End Get
    End Property

    Public ReadOnly Property TakeInventory() As TakeInventoryDataTable
        Get
            Return CType(Me.Tables("TakeInventory"), TakeInventoryDataTable)
        End Get
    End Property

    Public ReadOnly Property TaxInfo() As TaxInfoDataTable
        Get
            Return CType(Me.Tables("TaxInfo"), TaxInfoDataTable)
        End Get
    End Property

    Public ReadOnly Property Tenders() As TendersDataTable
        Get
            Return CType(Me.Tables("Tenders"), TendersDataTable)
        End Get
    End Property

    Public ReadOnly Property Terminal() As TerminalDataTable
        Get
            Return CType(Me.Tables("Terminal"), TerminalDataTable)
        End Get
    End Property

    Public ReadOnly Property TerminalMessage() As TerminalMessageDataTable
        Get
            Return CType(Me.Tables("TerminalMessage"), TerminalMessageDataTable)
        End Get
    End Property

    Public ReadOnly Property TicketSystemClosed() As TicketSystemClosedDataTable
        Get
            Return CType(Me.Tables("TicketSystemClosed"), TicketSystemClosedDataTable)
        End Get
    End Property

    Public ReadOnly Property TicketSystemEntry() As TicketSystemEntryDataTable
        Get
            Return CType(Me.Tables("TicketSystemEntry"), TicketSystemEntryDataTable)
        End Get
    End Property

    ''' <summary>
    ''' The property keeps a leading underscore, but the table is named US_Zip_Codes without it,
    ''' matching what _US_Zip_CodesDataTable passes to MyBase.New. A lookup of "_US_Zip_Codes" in
    ''' Me.Tables would find nothing.
    ''' </summary>
    Public ReadOnly Property _US_Zip_Codes() As _US_Zip_CodesDataTable
        Get
            Return CType(Me.Tables("US_Zip_Codes"), _US_Zip_CodesDataTable)
        End Get
    End Property

    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return CType(Me.Tables("Users"), UsersDataTable)
        End Get
    End Property

    Public ReadOnly Property VendorHistory() As VendorHistoryDataTable
        Get
            Return CType(Me.Tables("VendorHistory"), VendorHistoryDataTable)
        End Get
    End Property

    Public ReadOnly Property VendorName() As VendorNameDataTable
        Get
            Return CType(Me.Tables("VendorName"), VendorNameDataTable)
        End Get
    End Property

    Public ReadOnly Property VendorName1() As VendorName1DataTable
        Get
            Return CType(Me.Tables("VendorName1"), VendorName1DataTable)
        End Get
    End Property

    Public ReadOnly Property VendorName2() As VendorName2DataTable
        Get
            Return CType(Me.Tables("VendorName2"), VendorName2DataTable)
        End Get
    End Property

    Public ReadOnly Property Vendors() As VendorsDataTable
        Get
            Return CType(Me.Tables("Vendors"), VendorsDataTable)
        End Get
    End Property

    Public ReadOnly Property WhoIsIn() As WhoIsInDataTable
        Get
            Return CType(Me.Tables("WhoIsIn"), WhoIsInDataTable)
        End Get
    End Property

    Public ReadOnly Property WICEndorse() As WICEndorseDataTable
        Get
            Return CType(Me.Tables("WICEndorse"), WICEndorseDataTable)
        End Get
    End Property

    Public ReadOnly Property WICFTP() As WICFTPDataTable
        Get
            Return CType(Me.Tables("WICFTP"), WICFTPDataTable)
        End Get
    End Property

    Public ReadOnly Property WICPriceGroup() As WICPriceGroupDataTable
        Get
            Return CType(Me.Tables("WICPriceGroup"), WICPriceGroupDataTable)
        End Get
    End Property

    Public ReadOnly Property WorkOrder() As WorkOrderDataTable
        Get
            Return CType(Me.Tables("WorkOrder"), WorkOrderDataTable)
        End Get
    End Property

    ''' <summary>
    ''' The table name has a space where the property and class names have an underscore, so
    ''' "workorder receiptsetup" is the key here. Any code that reaches this table through Me.Tables
    ''' or a table-name string must use the spaced form as well.
    ''' </summary>
    Public ReadOnly Property workorder_receiptsetup() As workorder_receiptsetupDataTable
        Get
            Return CType(Me.Tables("workorder receiptsetup"), workorder_receiptsetupDataTable)
        End Get
    End Property

    Public ReadOnly Property WorkOrderItems() As WorkOrderItemsDataTable
        Get
            Return CType(Me.Tables("WorkOrderItems"), WorkOrderItemsDataTable)
        End Get
    End Property

    Public ReadOnly Property WorkOrderMain() As WorkOrderMainDataTable
        Get
            Return CType(Me.Tables("WorkOrderMain"), WorkOrderMainDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Holds an Integer ID, a UPCCode and ItemDescription as text, and a DateAdded date. There is
    ''' no Boolean column, so the DataSet constructor sets no default here. Every field of a new row
    ''' is DBNull until assigned, and converting DateAdded with CDate before then throws.
    ''' </summary>
    Public Class AddedPLUSDataTable
        Inherits Global.System.Data.DataTable

        ''' <summary>
        ''' None of the table constructors in this set sets PrimaryKey, Unique or AutoIncrement, and
        ''' the set defines no DataRelations. Duplicate ID values are therefore accepted, Rows.Find
        ''' throws MissingPrimaryKeyException, GetChildRows has no relation to follow, and an ID
        ''' must come from the fill or from the code adding the row.
        ''' </summary>
        Public Sub New()
            MyBase.New("AddedPLUS")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' Keeps one row per adjustment: UPCCode and Reason as text, Qty as Double, UserID as Integer
    ''' and a DateTime stamp. Because Qty is Double, a value such as 1.5 or -2 fits without
    ''' rounding. Unlike the quantity columns of CaseSku or DandHOrder, fractional values are kept.
    ''' </summary>
    Public Class AdjustmentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Adjustments")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("Reason", GetType(String))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("DateTime", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' Builds exactly the same column names and types, in the same order, as AdjustmentsDataTable,
    ''' but under the name Adjustments1. Rows can be copied between the two with ImportRow or
    ''' ItemArray without any conversion.
    ''' </summary>
    Public Class Adjustments1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Adjustments1")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("Reason", GetType(String))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("DateTime", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs an item's UPCCode with an AltUPCCode, both kept as String. A code such as "0123"
    ''' therefore keeps its leading zero, which an Integer column would drop. Nothing here stops one
    ''' UPCCode from having several alternates, or the same pair from appearing twice.
    ''' </summary>
    Public Class AlternateSKUDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AlternateSKU")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("AltUPCCode", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' AppointmentId is a Guid column and stays DBNull on a new row, since nothing generates one;
    ''' the adding code has to supply Guid.NewGuid or a filled value. Start and End are Date columns
    ''' with no check that End comes after Start. Owner is Integer and upsize_ts holds raw bytes.
    ''' </summary>
    Public Class AppointmentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Appointments")
            ' Names such as End and Start are ordinary column names in a DataTable. Reading them
            ' as row("End") works, and inside a filter string they can be wrapped in square
            ' brackets, such as "[End] > #1/1/2000#", to keep the expression parser from
            ' misreading them.
            Me.Columns.Add("AppointmentId", GetType(Global.System.Guid))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("End", GetType(Date))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("Start", GetType(Date))
            Me.Columns.Add("Subject", GetType(String))
            Me.Columns.Add("Properties", GetType(String))
            Me.Columns.Add("Owner", GetType(Integer))
            Me.Columns.Add("upsize_ts", GetType(Byte()))
        End Sub
    End Class

    ''' <summary>
    ''' UserID is Integer here while TerminalID and DrawerID are String, so a terminal or drawer
    ''' code like "01" keeps its leading zero. The DateTime column has no default, so a new row's
    ''' time is DBNull unless the adding code sets it.
    ''' </summary>
    Public Class AssignedRegistersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AssignedRegisters")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("TerminalID", GetType(String))
            Me.Columns.Add("DrawerID", GetType(String))
            Me.Columns.Add("DateTime", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' The key column is spelled Id with a lower-case d. Column lookup by name falls back to a
    ''' case-insensitive match when there is no exact one, so row("ID") still finds it in this
    ''' table. UserID and AuthBy are both Integer and FormId is Integer too.
    ''' </summary>
    Public Class AuditDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Audit")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("DateTime", GetType(Date))
            Me.Columns.Add("AuthBy", GetType(Integer))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("FormId", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' AuthorizedPurcahser is the column name exactly as spelled here. The case-insensitive
    ''' fallback in column lookup does not help with transposed letters, so code must use this
    ''' spelling. Inactive is Boolean and reads False on each new row built inside the DataSet.
    ''' </summary>
    Public Class AuthPurchaserDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AuthPurchaser")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("AuthorizedPurcahser", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("Inactive", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Same columns and types as AuthPurchaserDataTable, under the name AuthPurchaser1. Inactive
    ''' also gets the False default from the DataSet constructor, because the loop there covers
    ''' every table added before it runs.
    ''' </summary>
    Public Class AuthPurchaser1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AuthPurchaser1")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("AuthorizedPurcahser", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("Inactive", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Holds an ID and an InvoiceNumber, both Integer. Nothing in this table increments
    ''' InvoiceNumber, because AutoIncrement is not set. A new row reads DBNull for both until the
    ''' adding code or a fill provides a value.
    ''' </summary>
    Public Class AutoNum_InvoiceDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("AutoNum_Invoice")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("InvoiceNumber", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Records a BackupDate as Date and a Path as String. With no Boolean columns, a new row starts
    ''' entirely DBNull, so a backup row added without a date reads DBNull rather than a minimum
    ''' date.
    ''' </summary>
    Public Class BackupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Backup")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("BackupDate", GetType(Date))
            Me.Columns.Add("Path", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' All money columns here are Decimal, so sums stay exact: 0.10 plus 0.20 gives 0.30, where
    ''' Double would give 0.30000000000000004. Compute skips DBNull, so with CashFromBank values
    ''' 10.00, DBNull and 5.50, Compute("Sum(CashFromBank)", "") returns 15.50. CashierID is a
    ''' String, not an Integer.
    ''' </summary>
    Public Class BankDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Bank")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Date", GetType(Date))
            Me.Columns.Add("CashFromBank", GetType(Decimal))
            Me.Columns.Add("CashFromCashier", GetType(Decimal))
            Me.Columns.Add("CashLoanFromOther", GetType(Decimal))
            Me.Columns.Add("CashLoanFromOtherDescription", GetType(String))
            Me.Columns.Add("CashToCasheir", GetType(Decimal))
            Me.Columns.Add("CashierID", GetType(String))
            Me.Columns.Add("PaidOutAmount", GetType(Decimal))
            Me.Columns.Add("PaidOutTO", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' ReconDate, ReconStartDateTime and ReconEndDateTime are all Date columns, while StartingCash
    ''' and EndingCash are Decimal. Nothing in the table derives EndingCash from StartingCash; both
    ''' are stored values that arrive from the fill or are set by code.
    ''' </summary>
    Public Class Bank_ReconDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Bank_Recon")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("ReconDate", GetType(Date))
            Me.Columns.Add("StartingCash", GetType(Decimal))
            Me.Columns.Add("EndingCash", GetType(Decimal))
            Me.Columns.Add("ReconStartDateTime", GetType(Date))
            Me.Columns.Add("ReconEndDateTime", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' Same ten column names as the Billing invoice tables below, but in a different order: OrderID
    ''' first, ID seventh and status last. Code that reads by name is unaffected, but ItemArray
    ''' positions differ, so copying rows by position from BillingInvoiceSearch into this table
    ''' would shift values into the wrong columns.
    ''' </summary>
    Public Class BillDashBoardDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillDashBoard")
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("DueDate", GetType(Date))
            ' DaysLate is a plain Integer column, not an expression over DueDate. It holds
            ' whatever the fill or the adding code puts there and does not change as days pass
            ' while the table is in memory.
            Me.Columns.Add("DaysLate", GetType(Integer))
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("PaidInFull", GetType(Boolean))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("status", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Keeps both CustomerID as Integer and CustomerNumber as String, so the numeric key and the
    ''' text number are separate values. Balance is Decimal and reads DBNull on new rows, so sums
    ''' should go through Compute, which skips nulls.
    ''' </summary>
    Public Class BillingCustomersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingCustomers")
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CustomerNumber", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Balance", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' ID, OrderID, CustomerID, CompanyName, Amount, CreatedDate, DueDate, DaysLate, PaidInFull and
    ''' status, in that order. BillingOldestInvoices, BillingRecentInvoices and BillingReminder
    ''' build the same list in the same order, so rows move between those four by ItemArray without
    ''' reordering. PaidInFull reads False on new rows.
    ''' </summary>
    Public Class BillingInvoiceSearchDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingInvoiceSearch")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("DueDate", GetType(Date))
            Me.Columns.Add("DaysLate", GetType(Integer))
            Me.Columns.Add("PaidInFull", GetType(Boolean))
            ' The column is named status in lower case. Lookups for Status still find it through
            ' the case-insensitive fallback, since the table has no second column differing only
            ' in case.
            Me.Columns.Add("status", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Column for column identical to BillingInvoiceSearchDataTable, including order and types.
    ''' Only the table name differs, so each of these tables holds its own rows.
    ''' </summary>
    Public Class BillingOldestInvoicesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingOldestInvoices")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("DueDate", GetType(Date))
            Me.Columns.Add("DaysLate", GetType(Integer))
            Me.Columns.Add("PaidInFull", GetType(Boolean))
            Me.Columns.Add("status", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The narrowest of the billing tables: CustomerID as Integer, CompanyName, and a Decimal
    ''' Amount. There is no Boolean column, so every new row is DBNull throughout until filled.
    ''' </summary>
    Public Class BillingOutstandingAmountsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingOutstandingAmounts")
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Cash, Check, Credit, Debit, Total and Change are all Decimal, but Total is a stored column,
    ''' not an expression. The table does not keep Total equal to Cash plus Check plus Credit plus
    ''' Debit: a row with 20.00 cash and 5.00 credit holds whatever Total was written.
    ''' CombinedOrdereID is spelled as shown.
    ''' </summary>
    Public Class BillingPaymentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingPayments")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Date", GetType(Date))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Credit", GetType(Decimal))
            Me.Columns.Add("Debit", GetType(Decimal))
            Me.Columns.Add("Total", GetType(Decimal))
            Me.Columns.Add("Change", GetType(Decimal))
            Me.Columns.Add("CombinedOrdereID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("CustomerNumber", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Same columns, types and order as BillingInvoiceSearchDataTable. PaidInFull is again the only
    ''' Boolean and defaults to False inside the DataSet.
    ''' </summary>
    Public Class BillingRecentInvoicesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingRecentInvoices")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("DueDate", GetType(Date))
            Me.Columns.Add("DaysLate", GetType(Integer))
            Me.Columns.Add("PaidInFull", GetType(Boolean))
            Me.Columns.Add("status", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Identical in shape to BillingInvoiceSearchDataTable, under the name BillingReminder.
    ''' DaysLate is stored, not computed, so any ordering by lateness depends on the values the fill
    ''' brought in.
    ''' </summary>
    Public Class BillingReminderDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BillingReminder")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("DueDate", GetType(Date))
            Me.Columns.Add("DaysLate", GetType(Integer))
            Me.Columns.Add("PaidInFull", GetType(Boolean))
            Me.Columns.Add("status", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Links a CustomerID (Integer) with a UPCCode and ItemDescription as text, a Decimal Amount
    ''' and a Date. Nothing limits a customer to one row per UPCCode, since no key or uniqueness is
    ''' set.
    ''' </summary>
    Public Class BuyDownDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("BuyDown")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("Date", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' InvoiceID is a String here, while Invoices.InvoiceID is Integer. A filter such as "InvoiceID
    ''' = '15'" fits this table, whereas Invoices needs "InvoiceID = 15". OrderDate and OrderTime
    ''' are both Date columns, and ItemQty is Integer.
    ''' </summary>
    Public Class CanceledInvoicesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CanceledInvoices")
            Me.Columns.Add("InvoiceID", GetType(String))
            Me.Columns.Add("CashierID", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("OrderTime", GetType(Date))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Ties an item's UPCCode to a CaseUPCCode with an Integer Qty. Qty here holds whole numbers
    ''' only, unlike the Double quantities in Adjustments and InvoiceDetails, so a case count like
    ''' 24 fits but 24.5 does not.
    ''' </summary>
    Public Class CaseSkuDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CaseSku")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("CaseUPCCode", GetType(String))
            Me.Columns.Add("Qty", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' One very wide row that joins invoice, invoice-detail, location, customer, item, user and tax
    ''' columns. A DataTable cannot hold two columns with the same name, so repeated names appear
    ''' with suffixes: Phone and Phone1, Fax and Fax1, PriceLevel and PriceLevel1, MSA with MSA1 and
    ''' MSA2. Reading the wrong one of a pair returns a value from another part of the row.
    ''' </summary>
    Public Class CashReceiptDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CashReceipt")
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("WicSerial", GetType(String))
            Me.Columns.Add("TenderC", GetType(Decimal))
            Me.Columns.Add("OrderTime", GetType(Date))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("WIC", GetType(Boolean))
            Me.Columns.Add("cart_order_id", GetType(String))
            Me.Columns.Add("PCCHARGE_Result", GetType(String))
            Me.Columns.Add("PCCHARGE_Response", GetType(String))
            Me.Columns.Add("PCCHARGE_Reference", GetType(String))
            Me.Columns.Add("PCCHARGE_TroutID", GetType(String))
            ' InvoiceDetailID and OrderID are both Integer here, and ProductID is String. Each row
            ' therefore carries one detail line together with its invoice's header values, which
            ' repeat on every detail row of that invoice.
            Me.Columns.Add("InvoiceDetailID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            ' Tax is Double here while the order-level money columns are Decimal. In VB,
            ' multiplying a Double by a Decimal gives a Double, so Qty times UnitPrice read from
            ' this row yields Double: 3 times 1.10 gives 3.3000000000000003 unless the result is
            ' converted back with CDec.
            Me.Columns.Add("Tax", GetType(Double))
            Me.Columns.Add("DeptID", GetType(String))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("ReturnItem", GetType(Boolean))
            Me.Columns.Add("LocationName", GetType(String))
            Me.Columns.Add("AddressOne", GetType(String))
            Me.Columns.Add("AddressTwo", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("ZipCode", GetType(String))
            Me.Columns.Add("Country", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("CommentsOne", GetType(String))
            Me.Columns.Add("CommentsTwo", GetType(String))
            Me.Columns.Add("CommentsThree", GetType(String))
            Me.Columns.Add("CommentsFour", GetType(String))
            Me.Columns.Add("CustomerNumber", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("MiddleName", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("Contact", GetType(String))
            Me.Columns.Add("Workphone", GetType(String))
            Me.Columns.Add("Email", GetType(String))
            Me.Columns.Add("CreditLimit", GetType(Decimal))
            Me.Columns.Add("CreditCardNumber", GetType(String))
            Me.Columns.Add("ExpirationDate", GetType(Date))
            Me.Columns.Add("CardType", GetType(String))
            Me.Columns.Add("CardNo", GetType(String))
            Me.Columns.Add("ExpirationDateTwo", GetType(Date))
            Me.Columns.Add("FirstNameOnCard", GetType(String))
            Me.Columns.Add("LastNameOnCard", GetType(String))
            Me.Columns.Add("StreetNumber", GetType(String))
            Me.Columns.Add("ZipCodeOnCard", GetType(String))
            Me.Columns.Add("CVVTwo", GetType(String))
            Me.Columns.Add("LastStatementDate", GetType(Date))
            Me.Columns.Add("LastStatementBalance", GetType(Decimal))
            Me.Columns.Add("CustomerBalance", GetType(Decimal))
            Me.Columns.Add("Note", GetType(String))
            Me.Columns.Add("Taxable", GetType(Boolean))
            Me.Columns.Add("StreetBill", GetType(String))
            Me.Columns.Add("ZipCodeBill", GetType(String))
            Me.Columns.Add("CityBill", GetType(String))
            Me.Columns.Add("StateBill", GetType(String))
            Me.Columns.Add("CountyBill", GetType(String))
            Me.Columns.Add("CountryBill", GetType(String))
            Me.Columns.Add("NameShip", GetType(String))
            Me.Columns.Add("StreetShip", GetType(String))
            Me.Columns.Add("ZipCodeShip", GetType(String))
            Me.Columns.Add("CityShip", GetType(String))
            Me.Columns.Add("StateShip", GetType(String))
            Me.Columns.Add("CountyShip", GetType(String))
            Me.Columns.Add("CountryShip", GetType(String))
            Me.Columns.Add("AttentionShip", GetType(String))
            Me.Columns.Add("StateLicense", GetType(String))
            Me.Columns.Add("TobaccoLicense", GetType(String))
            Me.Columns.Add("Balance", GetType(Decimal))
            Me.Columns.Add("LastPaymentAmount", GetType(Decimal))
            Me.Columns.Add("LastPaymentDate", GetType(Date))
            Me.Columns.Add("Ship", GetType(String))
            Me.Columns.Add("Payment", GetType(String))
            Me.Columns.Add("shiptonumber", GetType(Integer))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("AcceptPromo", GetType(String))
            Me.Columns.Add("ClassofTrade", GetType(String))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            Me.Columns.Add("IDCategory", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("Number", GetType(String))
            Me.Columns.Add("PhoneMSA", GetType(String))
            Me.Columns.Add("FaxMSA", GetType(String))
            Me.Columns.Add("VendorID", GetType(String))
            Me.Columns.Add("ProjID", GetType(String))
            Me.Columns.Add("ContactFirst", GetType(String))
            Me.Columns.Add("ContactLast", GetType(String))
            Me.Columns.Add("ContactNumber", GetType(String))
            Me.Columns.Add("MeasuresPur", GetType(String))
            Me.Columns.Add("MeasuresBid", GetType(String))
            Me.Columns.Add("MeasuresSid", GetType(String))
            Me.Columns.Add("InventoryResubmission", GetType(String))
            Me.Columns.Add("MeasureCodeOne", GetType(String))
            Me.Columns.Add("MeasureCodeTwo", GetType(String))
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Password", GetType(String))
            Me.Columns.Add("Supervisor", GetType(String))
            Me.Columns.Add("DateLastLogged", GetType(Date))
            Me.Columns.Add("TimeLastLogged", GetType(Date))
            Me.Columns.Add("SignedOn", GetType(String))
            Me.Columns.Add("POSNumber", GetType(String))
            Me.Columns.Add("Level", GetType(String))
            Me.Columns.Add("Adress", GetType(String))
            ' Telephone Number, Date of Birth and Date Hired contain spaces. row("Telephone
            ' Number") works as is, but inside a Select filter or an expression the name needs
            ' square brackets, as in "[Date Hired] > #1/1/2000#".
            Me.Columns.Add("Telephone Number", GetType(String))
            Me.Columns.Add("Date of Birth", GetType(Date))
            Me.Columns.Add("Date Hired", GetType(Date))
            Me.Columns.Add("Remarks", GetType(String))
            Me.Columns.Add("TaxRate1", GetType(Decimal))
            Me.Columns.Add("TaxRate2", GetType(Decimal))
            Me.Columns.Add("TaxRate3", GetType(Decimal))
            Me.Columns.Add("TaxRate4", GetType(Decimal))
            Me.Columns.Add("Serial", GetType(String))
            ' Expr1 is a Decimal column here, while LayawayOpen has an Expr1 of type Boolean. The
            ' same name carries different types in the two tables, so values cannot be moved
            ' between them without conversion.
            Me.Columns.Add("Expr1", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("PointsEarned", GetType(Decimal))
            Me.Columns.Add("DeleteFiles", GetType(String))
            Me.Columns.Add("PowerSupply", GetType(String))
            Me.Columns.Add("Warranty", GetType(String))
            Me.Columns.Add("AntiVirus", GetType(String))
            Me.Columns.Add("Operational", GetType(String))
            Me.Columns.Add("SoftwareError", GetType(String))
            Me.Columns.Add("Conflicts", GetType(String))
            Me.Columns.Add("BackupFiles", GetType(String))
            Me.Columns.Add("CustomerRepaired", GetType(String))
            Me.Columns.Add("List1", GetType(String))
            Me.Columns.Add("List2", GetType(String))
            Me.Columns.Add("List3", GetType(String))
            Me.Columns.Add("List4", GetType(String))
            Me.Columns.Add("List5", GetType(String))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("MSA1", GetType(Boolean))
            ' ID and InvoiceID both appear near the end as Integer columns, separate from
            ' InvoiceDetailID and OrderID above. Each is an ordinary stored column; none is
            ' derived from another.
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("PriceLevel1", GetType(String))
            Me.Columns.Add("Phone1", GetType(String))
            Me.Columns.Add("Fax1", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The key is spelled IDnumber with a lower-case n, while Department and other tables use
    ''' IDNumber. Column lookup falls back to case-insensitive matching, so either spelling finds it
    ''' here. Name is the only other column.
    ''' </summary>
    Public Class CategoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Category")
            Me.Columns.Add("IDnumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' CheckNumber, Routing and Account are String, so leading zeros such as "000123" survive.
    ''' Amount is Decimal and CheckDate is Date. Cleared is Boolean and reads False on new rows
    ''' created inside the DataSet.
    ''' </summary>
    Public Class Checks1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Checks1")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CheckDate", GetType(Date))
            Me.Columns.Add("CheckNumber", GetType(String))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("Routing", GetType(String))
            Me.Columns.Add("Account", GetType(String))
            Me.Columns.Add("Cleared", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' date_timein and the time_ columns are Date values, while RegularHours, OT1 and Total are
    ''' TimeSpan. The difference of two Date values is a TimeSpan: 17:30 minus 09:00 gives 08:30:00,
    ''' which these columns accept directly. Total is stored, not computed from RegularHours plus
    ''' OT1.
    ''' </summary>
    Public Class ClockInDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ClockIn")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("date_timein", GetType(Date))
            Me.Columns.Add("time_timein", GetType(Date))
            Me.Columns.Add("time_timeout", GetType(Date))
            Me.Columns.Add("time_LunchOut", GetType(Date))
            Me.Columns.Add("time_LunchIn", GetType(Date))
            Me.Columns.Add("RegularHours", GetType(Global.System.TimeSpan))
            Me.Columns.Add("OT1", GetType(Global.System.TimeSpan))
            Me.Columns.Add("Total", GetType(Global.System.TimeSpan))
            Me.Columns.Add("Company", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' A name/value store: both Name and Value are String, so a number or a flag kept in Value must
    ''' be parsed by whoever reads it. Nothing stops two rows from sharing a Name, and there is no
    ''' key to look one up with Rows.Find.
    ''' </summary>
    Public Class ConfigurationDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Configuration")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Value", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' InvoiceID is String here, as in CanceledInvoices, unlike Invoices where it is Integer.
    ''' EBTBalance, EBTCashBalance and PurchaseAmount are Decimal. BillingInvoice is text, and the
    ''' billing column below reads it.
    ''' </summary>
    Public Class CreditCardDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CreditCard")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("InvoiceID", GetType(String))
            Me.Columns.Add("Result", GetType(String))
            Me.Columns.Add("Response", GetType(String))
            Me.Columns.Add("Reference", GetType(String))
            Me.Columns.Add("TroutD", GetType(String))
            Me.Columns.Add("CardNumber", GetType(String))
            Me.Columns.Add("MemberName", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("CardType", GetType(String))
            Me.Columns.Add("EBTBalance", GetType(Decimal))
            Me.Columns.Add("EBTCashBalance", GetType(Decimal))
            Me.Columns.Add("PurchaseAmount", GetType(Decimal))
            Me.Columns.Add("BillingInvoice", GetType(String))
            ' billing is an expression column, so it is computed and read-only. A row whose
            ' BillingInvoice is "1" reads True, and one whose BillingInvoice is "0" or "2" reads
            ' False. It follows BillingInvoice whenever that changes, and assigning to billing
            ' directly throws ReadOnlyException.
            Me.Columns.Add("billing", GetType(Boolean), "BillingInvoice = '1'")
        End Sub
    End Class

    ''' <summary>
    ''' One row per invoice with Integer InvoiceID, ItemQty and CRVQty, and Decimal totals and
    ''' tenders. TenderAmount and Change are stored separately; the table does not compute Change as
    ''' TenderAmount minus OrderTotal.
    ''' </summary>
    Public Class CustomerHistoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CustomerHistory")
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("CRVQty", GetType(Integer))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("HouseAccount", GetType(Decimal))
            Me.Columns.Add("DebitCard", GetType(Decimal))
            Me.Columns.Add("CreditCard", GetType(Decimal))
            Me.Columns.Add("GiftCard", GetType(Decimal))
            Me.Columns.Add("FoodStamp", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("TenderAmount", GetType(Decimal))
            Me.Columns.Add("Change", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' The full customer row. CustomerID is Integer and CustomerNumber is String, card and address
    ''' fields are text, CreditLimit and the balances are Decimal, and Taxable, MSA, TALLEBEX and
    ''' BuyDown are Boolean, reading False on new rows. Totes is Integer. Column ID at the end is
    ''' derived, not stored.
    ''' </summary>
    Public Class CustomersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Customers")
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CustomerNumber", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("MiddleName", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("Contact", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Workphone", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("Email", GetType(String))
            Me.Columns.Add("CreditLimit", GetType(Decimal))
            Me.Columns.Add("CreditCardNumber", GetType(String))
            Me.Columns.Add("ExpirationDate", GetType(Date))
            Me.Columns.Add("CardType", GetType(String))
            Me.Columns.Add("CardNo", GetType(String))
            Me.Columns.Add("ExpirationDateTwo", GetType(Date))
            Me.Columns.Add("FirstNameOnCard", GetType(String))
            Me.Columns.Add("LastNameOnCard", GetType(String))
            Me.Columns.Add("StreetNumber", GetType(String))
            Me.Columns.Add("ZipCodeOnCard", GetType(String))
            Me.Columns.Add("CVVTwo", GetType(String))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("LastStatementDate", GetType(Date))
            Me.Columns.Add("LastStatementBalance", GetType(Decimal))
            Me.Columns.Add("CustomerBalance", GetType(Decimal))
            Me.Columns.Add("Note", GetType(String))
            Me.Columns.Add("Taxable", GetType(Boolean))
            Me.Columns.Add("StreetBill", GetType(String))
            Me.Columns.Add("ZipCodeBill", GetType(String))
            Me.Columns.Add("CityBill", GetType(String))
            Me.Columns.Add("StateBill", GetType(String))
            Me.Columns.Add("CountyBill", GetType(String))
            Me.Columns.Add("CountryBill", GetType(String))
            Me.Columns.Add("NameShip", GetType(String))
            Me.Columns.Add("StreetShip", GetType(String))
            Me.Columns.Add("ZipCodeShip", GetType(String))
            Me.Columns.Add("CityShip", GetType(String))
            Me.Columns.Add("StateShip", GetType(String))
            Me.Columns.Add("CountyShip", GetType(String))
            Me.Columns.Add("CountryShip", GetType(String))
            Me.Columns.Add("AttentionShip", GetType(String))
            Me.Columns.Add("StateLicense", GetType(String))
            Me.Columns.Add("TobaccoLicense", GetType(String))
            ' LicenseExpiration is a Date here. In DataTable1 a column of the same name is a
            ' String, so a date copied from this table into that one turns into text.
            Me.Columns.Add("LicenseExpiration", GetType(Date))
            Me.Columns.Add("Balance", GetType(Decimal))
            Me.Columns.Add("LastPaymentAmount", GetType(Decimal))
            Me.Columns.Add("LastPaymentDate", GetType(Date))
            Me.Columns.Add("Ship", GetType(String))
            Me.Columns.Add("Payment", GetType(String))
            Me.Columns.Add("shiptonumber", GetType(Integer))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("AcceptPromo", GetType(String))
            Me.Columns.Add("ClassofTrade", GetType(String))
            Me.Columns.Add("PointsEarned", GetType(Decimal))
            Me.Columns.Add("Totes", GetType(Integer))
            Me.Columns.Add("TALLEBEX", GetType(Boolean))
            Me.Columns.Add("UserName", GetType(String))
            Me.Columns.Add("Password", GetType(String))
            Me.Columns.Add("BuyDown", GetType(Boolean))
            ' ID mirrors CustomerID through an expression, so on each row it equals CustomerID: a
            ' row with CustomerID 42 reads ID 42. It is read-only; code that needs a different ID
            ' must set CustomerID instead, and writing ID throws ReadOnlyException.
            Me.Columns.Add("ID", GetType(Integer), "CustomerID")
        End Sub
    End Class

    ''' <summary>
    ''' A narrower copy of Customers columns in a slightly different order: CompanyName comes before
    ''' CustomerNumber here. There is no computed ID column, and TALLEBEX is the only Boolean,
    ''' defaulting to False.
    ''' </summary>
    Public Class CustomersPOSDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("CustomersPOS")
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("CustomerNumber", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("MiddleName", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("Contact", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Workphone", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("CVVTwo", GetType(String))
            Me.Columns.Add("StreetBill", GetType(String))
            Me.Columns.Add("ZipCodeBill", GetType(String))
            Me.Columns.Add("CityBill", GetType(String))
            Me.Columns.Add("StateBill", GetType(String))
            Me.Columns.Add("CountyBill", GetType(String))
            Me.Columns.Add("CountryBill", GetType(String))
            Me.Columns.Add("NameShip", GetType(String))
            Me.Columns.Add("StreetShip", GetType(String))
            Me.Columns.Add("ZipCodeShip", GetType(String))
            Me.Columns.Add("CityShip", GetType(String))
            Me.Columns.Add("StateShip", GetType(String))
            Me.Columns.Add("Note", GetType(String))
            Me.Columns.Add("TALLEBEX", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' VoucherID and InvoiceID are String, and VoucherAmount is Decimal. Sold, After2Only, Expired
    ''' and the seven day columns from Mon to Sun are Boolean and read False on a new row. The day
    ''' columns must be used with exactly these spellings, including Thru, since lookup does not
    ''' correct spelling.
    ''' </summary>
    Public Class DailyDealDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DailyDeal")
            Me.Columns.Add("VoucherID", GetType(String))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Sold", GetType(Boolean))
            Me.Columns.Add("InvoiceID", GetType(String))
            Me.Columns.Add("After2Only", GetType(Boolean))
            Me.Columns.Add("DateSold", GetType(Date))
            Me.Columns.Add("Expired", GetType(Boolean))
            Me.Columns.Add("Mon", GetType(Boolean))
            Me.Columns.Add("Tues", GetType(Boolean))
            Me.Columns.Add("Wed", GetType(Boolean))
            Me.Columns.Add("Thru", GetType(Boolean))
            Me.Columns.Add("Fri", GetType(Boolean))
            Me.Columns.Add("Sat", GetType(Boolean))
            Me.Columns.Add("Sun", GetType(Boolean))
            Me.Columns.Add("VoucherAmount", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Same names and types as DailyDealDataTable, but VoucherAmount sits before the day columns
    ''' instead of after them. Access by name behaves the same, while ItemArray positions differ
    ''' from DailyDeal from the eighth column on.
    ''' </summary>
    Public Class DailyDealAlreadySoldDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DailyDealAlreadySold")
            Me.Columns.Add("VoucherID", GetType(String))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Sold", GetType(Boolean))
            Me.Columns.Add("InvoiceID", GetType(String))
            Me.Columns.Add("After2Only", GetType(Boolean))
            Me.Columns.Add("DateSold", GetType(Date))
            Me.Columns.Add("Expired", GetType(Boolean))
            Me.Columns.Add("VoucherAmount", GetType(Decimal))
            Me.Columns.Add("Mon", GetType(Boolean))
            Me.Columns.Add("Tues", GetType(Boolean))
            Me.Columns.Add("Wed", GetType(Boolean))
            Me.Columns.Add("Thru", GetType(Boolean))
            Me.Columns.Add("Fri", GetType(Boolean))
            Me.Columns.Add("Sat", GetType(Boolean))
            Me.Columns.Add("Sun", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Holds only the first seven DailyDeal columns, VoucherID to Expired, without the day flags or
    ''' VoucherAmount. A row copied here by name from DailyDeal keeps those seven values and has no
    ''' place for the rest.
    ''' </summary>
    Public Class DailyDealExpDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DailyDealExp")
            Me.Columns.Add("VoucherID", GetType(String))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Sold", GetType(Boolean))
            Me.Columns.Add("InvoiceID", GetType(String))
            Me.Columns.Add("After2Only", GetType(Boolean))
            Me.Columns.Add("DateSold", GetType(Date))
            Me.Columns.Add("Expired", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' OrderID and OrderItemID are String, Qty is Integer, and Cost, OldCost, CurrentPrice and
    ''' NewPrice are Decimal. Each row holds both the old and the new values side by side; nothing
    ''' in the table compares them or copies NewPrice into CurrentPrice.
    ''' </summary>
    Public Class DandHOrderDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DandHOrder")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(String))
            Me.Columns.Add("OrderItemID", GetType(String))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Qty", GetType(Integer))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("OldCost", GetType(Decimal))
            Me.Columns.Add("CurrentPrice", GetType(Decimal))
            Me.Columns.Add("NewPrice", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Every column is String, including CustomerID, CreditLimit, the dates, Balance, Taxable, MSA
    ''' and TALLEBEX. The Boolean default loop therefore changes nothing here, and sorting on
    ''' Balance orders it as text: "100" comes before "20".
    ''' </summary>
    Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DataTable1")
            ' CustomerID is text here but Integer in Customers. A filter such as "CustomerID =
            ' '42'" matches in this table, and a value read from it must go through CInt before it
            ' is compared with Customers.CustomerID.
            Me.Columns.Add("CustomerID", GetType(String))
            Me.Columns.Add("CustomerNumber", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("MiddleName", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("Contact", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Workphone", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("Email", GetType(String))
            Me.Columns.Add("CreditLimit", GetType(String))
            Me.Columns.Add("CreditCardNumber", GetType(String))
            Me.Columns.Add("ExpirationDate", GetType(String))
            Me.Columns.Add("CardType", GetType(String))
            Me.Columns.Add("CardNo", GetType(String))
            Me.Columns.Add("ExpirationDateTwo", GetType(String))
            Me.Columns.Add("FirstNameOnCard", GetType(String))
            Me.Columns.Add("LastNameOnCard", GetType(String))
            Me.Columns.Add("StreetNumber", GetType(String))
            Me.Columns.Add("ZipCodeOnCard", GetType(String))
            Me.Columns.Add("CVVTwo", GetType(String))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("LastStatementDate", GetType(String))
            Me.Columns.Add("LastStatementBalance", GetType(String))
            Me.Columns.Add("CustomerBalance", GetType(String))
            Me.Columns.Add("Note", GetType(String))
            Me.Columns.Add("Taxable", GetType(String))
            Me.Columns.Add("StreetBill", GetType(String))
            Me.Columns.Add("ZipCodeBill", GetType(String))
            Me.Columns.Add("CityBill", GetType(String))
            Me.Columns.Add("StateBill", GetType(String))
            Me.Columns.Add("CountyBill", GetType(String))
            Me.Columns.Add("CountryBill", GetType(String))
            Me.Columns.Add("NameShip", GetType(String))
            Me.Columns.Add("StreetShip", GetType(String))
            Me.Columns.Add("ZipCodeShip", GetType(String))
            Me.Columns.Add("CityShip", GetType(String))
            Me.Columns.Add("StateShip", GetType(String))
            Me.Columns.Add("CountyShip", GetType(String))
            Me.Columns.Add("CountryShip", GetType(String))
            Me.Columns.Add("AttentionShip", GetType(String))
            Me.Columns.Add("StateLicense", GetType(String))
            Me.Columns.Add("TobaccoLicense", GetType(String))
            Me.Columns.Add("LicenseExpiration", GetType(String))
            Me.Columns.Add("Balance", GetType(String))
            Me.Columns.Add("LastPaymentAmount", GetType(String))
            Me.Columns.Add("LastPaymentDate", GetType(String))
            Me.Columns.Add("Ship", GetType(String))
            Me.Columns.Add("Payment", GetType(String))
            Me.Columns.Add("shiptonumber", GetType(String))
            Me.Columns.Add("MSA", GetType(String))
            Me.Columns.Add("AcceptPromo", GetType(String))
            Me.Columns.Add("ClassofTrade", GetType(String))
            Me.Columns.Add("PointsEarned", GetType(String))
            Me.Columns.Add("Totes", GetType(String))
            Me.Columns.Add("TALLEBEX", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' IDNumber is Integer, the tax-rate columns are String with a space in each name, and
    ''' TenderLimit_Low and TenderLimit_High are Decimal. TimeRestrict_Start and TimeRestrict_Stop
    ''' are text. AgeVerify, UseTimeRestrict and the item flags are Boolean and read False on new
    ''' rows.
    ''' </summary>
    Public Class DepartmentDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Department")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("AgeVerify", GetType(Boolean))
            Me.Columns.Add("Age", GetType(String))
            ' Tax Rate1 to Tax Rate4 have a space, unlike TaxRate1 in Layaway or CashReceipt, and
            ' are String rather than Decimal. Inside a filter they need brackets, as in "[Tax
            ' Rate1] = '1'", and a rate read from here has to be converted before arithmetic.
            Me.Columns.Add("Tax Rate1", GetType(String))
            Me.Columns.Add("Tax Rate2", GetType(String))
            Me.Columns.Add("Tax Rate3", GetType(String))
            Me.Columns.Add("Tax Rate4", GetType(String))
            ' Nothing in the table requires TenderLimit_Low to be at most TenderLimit_High. Both
            ' start as DBNull on a new row, since neither has a default set.
            Me.Columns.Add("TenderLimit_Low", GetType(Decimal))
            Me.Columns.Add("TenderLimit_High", GetType(Decimal))
            Me.Columns.Add("UseTimeRestrict", GetType(Boolean))
            Me.Columns.Add("TimeRestrict_Start", GetType(String))
            Me.Columns.Add("TimeRestrict_Stop", GetType(String))
            Me.Columns.Add("Deposit", GetType(Boolean))
            Me.Columns.Add("ShowONSite", GetType(Boolean))
            Me.Columns.Add("MerchandisingDept", GetType(Boolean))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Holds only IDNumber as Integer and Name. This is the same pair of columns that Department
    ''' begins with, so a Department row's first two values copy into this table by name without
    ''' conversion.
    ''' </summary>
    Public Class DepartmentNameDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DepartmentName")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Item columns close to Inventory's, ending with a Discontinued flag. Unlike Inventory and
    ''' QuickItemAdd, this constructor calls no ZeroDefaults, so Price, Cost and OnHand on a new row
    ''' read DBNull here, not 0. The Boolean flags still read False.
    ''' </summary>
    Public Class DiscontinuedDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Discontinued")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            ' PriceGroup is a String here, while the PriceGroup table's IDNumber is Integer.
            ' Comparing the two needs a conversion on one side.
            Me.Columns.Add("PriceGroup", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("Vendor1", GetType(String))
            Me.Columns.Add("Vendor2", GetType(String))
            Me.Columns.Add("Vendor3", GetType(String))
            Me.Columns.Add("Vendor4", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("Category", GetType(String))
            Me.Columns.Add("Discontinued", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' The table and its text column share the name DiscountDescription. row("DiscountDescription")
    ''' reads the column; the table itself is reached through the DiscountDescription property.
    ''' </summary>
    Public Class DiscountDescriptionDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DiscountDescription")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("DiscountDescription", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Each row carries OrderID, ItemDescription, a Double Qty, a Decimal TotalPrice and an Image
    ''' as Byte(). TotalPrice is stored, not computed from Qty, so it holds whatever the adding code
    ''' wrote.
    ''' </summary>
    Public Class DualMonitorDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DualMonitor")
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("TotalPrice", GetType(Decimal))
            Me.Columns.Add("Image", GetType(Byte()))
        End Sub
    End Class

    ''' <summary>
    ''' The same five columns as DualMonitorDataTable, with the same types and order, under the name
    ''' DualMonitorB. Rows can move between the two by ItemArray without conversion.
    ''' </summary>
    Public Class DualMonitorBDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("DualMonitorB")
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("TotalPrice", GetType(Decimal))
            Me.Columns.Add("Image", GetType(Byte()))
        End Sub
    End Class

    ''' <summary>
    ''' The ClockIn columns preceded by an Integer ID. Since ClockIn has no ID column, rows copied
    ''' from ClockIn by name leave ID as DBNull here unless the copying code sets it.
    ''' </summary>
    Public Class EditClockInDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("EditClockIn")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("date_timein", GetType(Date))
            Me.Columns.Add("time_timein", GetType(Date))
            Me.Columns.Add("time_timeout", GetType(Date))
            Me.Columns.Add("time_LunchOut", GetType(Date))
            Me.Columns.Add("time_LunchIn", GetType(Date))
            Me.Columns.Add("RegularHours", GetType(Global.System.TimeSpan))
            Me.Columns.Add("OT1", GetType(Global.System.TimeSpan))
            Me.Columns.Add("Total", GetType(Global.System.TimeSpan))
            Me.Columns.Add("Company", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' One row per invoice: InvoiceID, ItemQty and DailyNumber are Integer, the totals and tenders
    ''' are Decimal, and Report and ReportName are text. The tenders are separate stored columns;
    ''' nothing adds them into OrderTotal.
    ''' </summary>
    Public Class ElectronicJournalDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ElectronicJournal")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("Report", GetType(String))
            Me.Columns.Add("ReportName", GetType(String))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("HouseAccount", GetType(Decimal))
            Me.Columns.Add("DebitCard", GetType(Decimal))
            Me.Columns.Add("CreditCard", GetType(Decimal))
            Me.Columns.Add("GiftCard", GetType(Decimal))
            Me.Columns.Add("FoodStamp", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("DailyNumber", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Holds an Integer ID with PhoneNumber, FirstName and LastName, all as text. PhoneNumber as
    ''' String keeps separators and leading zeros exactly as entered.
    ''' </summary>
    Public Class FreeMealsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("FreeMeals")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("PhoneNumber", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Onhand (lower-case h) is a String here but OnHand is Double in Inventory, so a stock count
    ''' copied into Inventory must be parsed first. Taxed, PmtByWIC, Scale, FoodStamp, NewPrice and
    ''' NewItem are Boolean and read False on new rows.
    ''' </summary>
    Public Class HandHeld_NewItemsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("HandHeld_NewItems")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Onhand", GetType(String))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            ' NewPrice and NewItem are two independent flags. Nothing in the table forbids a row
            ' having both True or both False.
            Me.Columns.Add("NewPrice", GetType(Boolean))
            Me.Columns.Add("NewItem", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' The first twelve columns of HandHeld_NewItems, with the same types and order, without the
    ''' NewPrice and NewItem flags. Onhand is again String.
    ''' </summary>
    Public Class HandHeld_NewPricesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("HandHeld_NewPrices")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Onhand", GetType(String))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Stores an Integer ID, a Name, and the Image as Byte(). The bytes are kept as given; nothing
    ''' here checks what format they are in.
    ''' </summary>
    Public Class ImagesPortDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ImagesPort")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Image", GetType(Byte()))
        End Sub
    End Class

    ''' <summary>
    ''' The full item row. Ten price levels, Cost, Cost2, AVGCost and PromoPrice are Decimal, and
    ''' OnHand and MinimumQty are Double. SubMenuPage1 to SubMenuPage6 and PriceQty are Integer, and
    ''' flags such as Taxed, Discontinued, UseHappyHour and Monday to Sunday are Boolean, reading
    ''' False on new rows. The constructor also gives the ten prices, the two costs and OnHand a
    ''' starting 0.
    ''' </summary>
    Public Class InventoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Inventory")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            ' PromoStartDate and PromoEndDate are Date columns, but PromoStartTime and
            ' PromoEndTime are String. A full start moment has to be built by parsing the time
            ' text and adding it to the date; neither column is combined here.
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("Vendor1", GetType(String))
            Me.Columns.Add("Vendor2", GetType(String))
            Me.Columns.Add("Vendor3", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("PriceGroup", GetType(String))
            Me.Columns.Add("Vendor4", GetType(String))
            Me.Columns.Add("Category", GetType(String))
            Me.Columns.Add("Discontinued", GetType(Boolean))
            Me.Columns.Add("OrderItemNumber", GetType(String))
            Me.Columns.Add("LongDescription", GetType(String))
            Me.Columns.Add("MfrItemNumber", GetType(String))
            ' Image holds raw bytes, and ImagePath holds a separate text path. Each is set on its
            ' own, so a row can have one, both or neither.
            Me.Columns.Add("Image", GetType(Byte()))
            Me.Columns.Add("ShowOnSite", GetType(Boolean))
            Me.Columns.Add("SubMenuPage1", GetType(Integer))
            Me.Columns.Add("SubMenuPage2", GetType(Integer))
            Me.Columns.Add("SubMenuPage3", GetType(Integer))
            Me.Columns.Add("SubMenuPage4", GetType(Integer))
            Me.Columns.Add("PriceQty", GetType(Integer))
            Me.Columns.Add("KDSShow", GetType(Boolean))
            Me.Columns.Add("KDSCategory", GetType(String))
            Me.Columns.Add("KDSMonitor", GetType(String))
            Me.Columns.Add("KDSDescription", GetType(String))
            Me.Columns.Add("UseHappyHour", GetType(Boolean))
            ' HappyHourStartTime1 and HappyHourEndTime1 are String, while the day columns Monday
            ' to Sunday are full-name Booleans. DailyDeal uses short day names instead, so code
            ' shared between the two tables cannot reuse the same column names.
            Me.Columns.Add("HappyHourStartTime1", GetType(String))
            Me.Columns.Add("HappyHourEndTime1", GetType(String))
            Me.Columns.Add("Monday", GetType(Boolean))
            Me.Columns.Add("Tuesday", GetType(Boolean))
            Me.Columns.Add("Wednesday", GetType(Boolean))
            Me.Columns.Add("Thursday", GetType(Boolean))
            Me.Columns.Add("Friday", GetType(Boolean))
            Me.Columns.Add("Saturday", GetType(Boolean))
            Me.Columns.Add("Sunday", GetType(Boolean))
            ' AVGCost is not in the ZeroDefaults list below, so on a new row it reads DBNull while
            ' Cost and Cost2 read 0. PromoPrice is left out as well.
            Me.Columns.Add("AVGCost", GetType(Decimal))
            Me.Columns.Add("Discount1", GetType(String))
            Me.Columns.Add("SubMenuPage5", GetType(Integer))
            Me.Columns.Add("SubMenuPage6", GetType(Integer))
            ' Both Discount1 and Discount are String columns, so a discount read from either has
            ' to be converted before arithmetic.
            Me.Columns.Add("Discount", GetType(String))
            ' A new item's prices, costs and stock start at 0, as the item screen's setdefaults shows them;
            ' its department, which the saves compare, is blank until one is chosen.
            ZeroDefaults(Me, "Price", "PriceTwo", "PriceThree", "PriceFour", "PriceFive", "PriceSix", "PriceSeven", "PriceEight", "PriceNine", "PriceTen", "Cost", "Cost2", "OnHand")
            ' Runs after ZeroDefaults, whose list does not include DepartmentID. The String column
            ' takes this default separately, so a misspelled name in that list would throw before
            ' this line is reached.
            Me.Columns("DepartmentID").DefaultValue = ""
        End Sub
    End Class

    ''' <summary>
    ''' A narrow item view: UPCCode, ItemDescription, DepartmentID, Price, Cost, Cost2, PackSize and
    ''' OnHand. No ZeroDefaults call is made here, so Price, the costs and OnHand start as DBNull on
    ''' new rows, unlike the same columns in Inventory.
    ''' </summary>
    Public Class InventoryReceivingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("InventoryReceiving")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("OnHand", GetType(Double))
        End Sub
    End Class

    ''' <summary>
    ''' One line of an invoice: Integer InvoiceDetailID and OrderID, ProductID as text, Qty and Tax
    ''' as Double, UnitPrice as Decimal. ReturnItem is Boolean and reads False on new rows. Nothing
    ''' stores a line total; it has to be worked out as Qty times UnitPrice wherever it is needed.
    ''' </summary>
    Public Class InvoiceDetailsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("InvoiceDetails")
            Me.Columns.Add("InvoiceDetailID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("Tax", GetType(Double))
            Me.Columns.Add("DeptID", GetType(String))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("ReturnItem", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' The invoice header. InvoiceID, UserID, CustomerID, ItemQty, CRVQty and DailyNumber are
    ''' Integer, money values are Decimal, and OnHold, RoaTendered, StatementRun and WIC are
    ''' Boolean, reading False on new rows. OrderTotal is stored, not an expression over
    ''' OrderSubTotal and OrderTax, so the three can disagree if only some are updated.
    ''' </summary>
    Public Class InvoicesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Invoices")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OnHold", GetType(Boolean))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("WicSerial", GetType(String))
            Me.Columns.Add("TenderAmount", GetType(Decimal))
            Me.Columns.Add("TenderC", GetType(Decimal))
            Me.Columns.Add("Change", GetType(Decimal))
            Me.Columns.Add("FSChange", GetType(Decimal))
            ' OrderTime is a Date here but a String in Recall. Moving an invoice's time into
            ' Recall turns it into text; moving it back requires parsing.
            Me.Columns.Add("OrderTime", GetType(Date))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("HouseAccount", GetType(Decimal))
            Me.Columns.Add("DebitCard", GetType(Decimal))
            Me.Columns.Add("CreditCard", GetType(Decimal))
            Me.Columns.Add("GiftCard", GetType(Decimal))
            Me.Columns.Add("FoodStamp", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("TaxExempt", GetType(Decimal))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("CRVQty", GetType(Integer))
            Me.Columns.Add("MethodPayment", GetType(String))
            Me.Columns.Add("RoaTendered", GetType(Boolean))
            Me.Columns.Add("Type", GetType(String))
            Me.Columns.Add("ADJPaymentFor", GetType(String))
            Me.Columns.Add("ADJAmount", GetType(Decimal))
            Me.Columns.Add("PreviousBalance", GetType(Decimal))
            Me.Columns.Add("StatementRun", GetType(Boolean))
            Me.Columns.Add("WIC", GetType(Boolean))
            Me.Columns.Add("PaidOut", GetType(Decimal))
            Me.Columns.Add("SafeDrop", GetType(Decimal))
            Me.Columns.Add("SafeLoan", GetType(Decimal))
            Me.Columns.Add("PaidIn", GetType(Decimal))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("cart_order_id", GetType(String))
            Me.Columns.Add("PCCHARGE_Result", GetType(String))
            Me.Columns.Add("PCCHARGE_Response", GetType(String))
            Me.Columns.Add("PCCHARGE_Reference", GetType(String))
            Me.Columns.Add("PCCHARGE_TroutID", GetType(String))
            Me.Columns.Add("OrderStatus", GetType(String))
            Me.Columns.Add("DailyNumber", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Only an Integer IDNumber and a Name. Inventory.MessageID is a String, so comparing it with
    ''' IDNumber needs a conversion on one side.
    ''' </summary>
    Public Class ItemMessagesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ItemMessages")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID and a Type text. Inventory.ItemType is a String, not an Integer, so a row is
    ''' matched to this table by text or through a conversion.
    ''' </summary>
    Public Class ItemTypeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ItemType")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Type", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' MainUPCCode and UPCCODE are two different columns; the second is spelled in capitals.
    ''' row("UPCCode") still finds UPCCODE through the case-insensitive fallback, since the table
    ''' has no other column differing only in case. Serial is text and DateAdded is Date.
    ''' </summary>
    Public Class KitDisplayDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("KitDisplay")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("MainUPCCode", GetType(String))
            Me.Columns.Add("UPCCODE", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("Serial", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Id is lower-case, PrintedPrice is String and Selected is Integer. Because Selected is not
    ''' Boolean, the DataSet's False default does not reach it, and a new row reads DBNull there. A
    ''' filter on it compares numbers, as in "Selected = 1".
    ''' </summary>
    Public Class LabelsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Labels")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Note", GetType(String))
            Me.Columns.Add("PrintedPrice", GetType(String))
            Me.Columns.Add("Selected", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Close to Invoices, but UserID is a String here and the table adds TaxRate1 to TaxRate4,
    ''' TerminalID, SalesRep, Paid, Expired, RemainingAmount and Adjustments. Paid and Expired read
    ''' False on new rows. RemainingAmount is stored, not computed from OrderTotal and payments.
    ''' </summary>
    Public Class LayawayDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Layaway")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OnHold", GetType(Boolean))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("TaxRate1", GetType(Decimal))
            Me.Columns.Add("TaxRate2", GetType(Decimal))
            Me.Columns.Add("TaxRate3", GetType(Decimal))
            Me.Columns.Add("TaxRate4", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("TenderAmount", GetType(Decimal))
            Me.Columns.Add("Change", GetType(Decimal))
            Me.Columns.Add("FSChange", GetType(Decimal))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("HouseAccount", GetType(Decimal))
            Me.Columns.Add("DebitCard", GetType(Decimal))
            Me.Columns.Add("CreditCard", GetType(Decimal))
            Me.Columns.Add("GiftCard", GetType(Decimal))
            Me.Columns.Add("FoodStamp", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("TaxExempt", GetType(Decimal))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("CRVQty", GetType(Integer))
            Me.Columns.Add("MethodPayment", GetType(String))
            Me.Columns.Add("RoaTendered", GetType(Boolean))
            Me.Columns.Add("Type", GetType(String))
            Me.Columns.Add("ADJPaymentFor", GetType(String))
            Me.Columns.Add("ADJAmount", GetType(Decimal))
            Me.Columns.Add("PreviousBalance", GetType(Decimal))
            Me.Columns.Add("StatementRun", GetType(Boolean))
            Me.Columns.Add("PaidOut", GetType(Decimal))
            Me.Columns.Add("SafeDrop", GetType(Decimal))
            Me.Columns.Add("SafeLoan", GetType(Decimal))
            Me.Columns.Add("PaidIn", GetType(Decimal))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("OrderStatus", GetType(String))
            Me.Columns.Add("DailyNumber", GetType(Integer))
            Me.Columns.Add("Report", GetType(String))
            Me.Columns.Add("ReportName", GetType(String))
            Me.Columns.Add("TerminalID", GetType(String))
            Me.Columns.Add("SalesRep", GetType(String))
            Me.Columns.Add("Paid", GetType(Boolean))
            Me.Columns.Add("Expired", GetType(Boolean))
            Me.Columns.Add("RemainingAmount", GetType(Decimal))
            ' Adjustments here is a Decimal column that happens to share its name with the
            ' Adjustments table. The two are unrelated in code; row("Adjustments") reads this
            ' column only.
            Me.Columns.Add("Adjustments", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' The InvoiceDetails columns without ReturnItem, followed by TaxRate1 to TaxRate4 as Decimal.
    ''' A detail row copied from InvoiceDetails by name leaves the four rates DBNull until they are
    ''' set.
    ''' </summary>
    Public Class LayawayDetailsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LayawayDetails")
            Me.Columns.Add("InvoiceDetailID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("Tax", GetType(Double))
            Me.Columns.Add("DeptID", GetType(String))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("TaxRate1", GetType(Decimal))
            Me.Columns.Add("TaxRate2", GetType(Decimal))
            Me.Columns.Add("TaxRate3", GetType(Decimal))
            Me.Columns.Add("TaxRate4", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' The Layaway columns up to Expired, without RemainingAmount and Adjustments, plus Expr1 as
    ''' Boolean. Expr1 therefore reads False on new rows, while CashReceipt's Expr1 is Decimal and
    ''' starts as DBNull.
    ''' </summary>
    Public Class LayawayOpenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LayawayOpen")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OnHold", GetType(Boolean))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("TaxRate1", GetType(Decimal))
            Me.Columns.Add("TaxRate2", GetType(Decimal))
            Me.Columns.Add("TaxRate3", GetType(Decimal))
            Me.Columns.Add("TaxRate4", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("TenderAmount", GetType(Decimal))
            Me.Columns.Add("Change", GetType(Decimal))
            Me.Columns.Add("FSChange", GetType(Decimal))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("HouseAccount", GetType(Decimal))
            Me.Columns.Add("DebitCard", GetType(Decimal))
            Me.Columns.Add("CreditCard", GetType(Decimal))
            Me.Columns.Add("GiftCard", GetType(Decimal))
            Me.Columns.Add("FoodStamp", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("TaxExempt", GetType(Decimal))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("CRVQty", GetType(Integer))
            Me.Columns.Add("MethodPayment", GetType(String))
            Me.Columns.Add("RoaTendered", GetType(Boolean))
            Me.Columns.Add("Type", GetType(String))
            Me.Columns.Add("ADJPaymentFor", GetType(String))
            Me.Columns.Add("ADJAmount", GetType(Decimal))
            Me.Columns.Add("PreviousBalance", GetType(Decimal))
            Me.Columns.Add("StatementRun", GetType(Boolean))
            Me.Columns.Add("PaidOut", GetType(Decimal))
            Me.Columns.Add("SafeDrop", GetType(Decimal))
            Me.Columns.Add("SafeLoan", GetType(Decimal))
            Me.Columns.Add("PaidIn", GetType(Decimal))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("OrderStatus", GetType(String))
            Me.Columns.Add("DailyNumber", GetType(Integer))
            Me.Columns.Add("Report", GetType(String))
            Me.Columns.Add("ReportName", GetType(String))
            Me.Columns.Add("TerminalID", GetType(String))
            Me.Columns.Add("SalesRep", GetType(String))
            Me.Columns.Add("Paid", GetType(Boolean))
            Me.Columns.Add("Expired", GetType(Boolean))
            Me.Columns.Add("Expr1", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Holds per-payment Cash, Credit, Check and Debit as Decimal with a DateTime stamp and a
    ''' String UserID; there is no total column. A total for one invoice comes from Compute, such as
    ''' Compute("Sum(Cash)", "InvoiceID = 7"), which skips DBNull entries.
    ''' </summary>
    Public Class LayawayPaymentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LayawayPayments")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(String))
            Me.Columns.Add("Cash", GetType(Decimal))
            Me.Columns.Add("Credit", GetType(Decimal))
            Me.Columns.Add("Check", GetType(Decimal))
            Me.Columns.Add("Debit", GetType(Decimal))
            Me.Columns.Add("DateTime", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' DepositPercent and Fee are Decimal, and Days is Integer. All three start as DBNull on a new
    ''' row, since no defaults are set here.
    ''' </summary>
    Public Class LayawaySetupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LayawaySetup")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("DepositPercent", GetType(Decimal))
            Me.Columns.Add("Days", GetType(Integer))
            Me.Columns.Add("Fee", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Every column is String except Logo, which is Byte(). There is no key column at all, so a row
    ''' is identified only by position or by a filter on one of its text values.
    ''' </summary>
    Public Class LocationInfoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LocationInfo")
            Me.Columns.Add("Number", GetType(String))
            Me.Columns.Add("LocationName", GetType(String))
            Me.Columns.Add("AddressOne", GetType(String))
            Me.Columns.Add("AddressTwo", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("ZipCode", GetType(String))
            Me.Columns.Add("Country", GetType(String))
            Me.Columns.Add("PhoneMSA", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("FaxMSA", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("VendorID", GetType(String))
            Me.Columns.Add("ProjID", GetType(String))
            Me.Columns.Add("ContactFirst", GetType(String))
            Me.Columns.Add("ContactLast", GetType(String))
            Me.Columns.Add("ContactNumber", GetType(String))
            Me.Columns.Add("MeasuresPur", GetType(String))
            Me.Columns.Add("MeasuresBid", GetType(String))
            Me.Columns.Add("MeasuresSid", GetType(String))
            Me.Columns.Add("InventoryResubmission", GetType(String))
            Me.Columns.Add("MeasureCodeOne", GetType(String))
            Me.Columns.Add("MeasureCodeTwo", GetType(String))
            Me.Columns.Add("CommentsOne", GetType(String))
            Me.Columns.Add("CommentsTwo", GetType(String))
            Me.Columns.Add("CommentsThree", GetType(String))
            Me.Columns.Add("CommentsFour", GetType(String))
            Me.Columns.Add("Bank1", GetType(String))
            Me.Columns.Add("Bank2", GetType(String))
            Me.Columns.Add("Bank3", GetType(String))
            Me.Columns.Add("Bank4", GetType(String))
            Me.Columns.Add("Bank5", GetType(String))
            Me.Columns.Add("Bank6", GetType(String))
            Me.Columns.Add("Bank7", GetType(String))
            ' Logo here and the Logo table's Logo column are both Byte(), but they sit in separate
            ' tables. Writing one does not change the other.
            Me.Columns.Add("Logo", GetType(Byte()))
            Me.Columns.Add("WicUserID", GetType(String))
            Me.Columns.Add("WicPassword", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID and UserID, a LoginDateTime as Date, and a Terminal name as text. A new row
    ''' reads DBNull for LoginDateTime unless the adding code sets it.
    ''' </summary>
    Public Class LoginDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Login")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("LoginDateTime", GetType(Date))
            Me.Columns.Add("Terminal", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID with one Byte() column named Logo, the same name as the table. The bytes are
    ''' stored exactly as given.
    ''' </summary>
    Public Class LogoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Logo")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Logo", GetType(Byte()))
        End Sub
    End Class

    ''' <summary>
    ''' LotMatrixID is Integer, the ten price levels are Decimal, and Quantity is a String. A
    ''' quantity read from here has to be parsed before it is compared or multiplied.
    ''' </summary>
    Public Class LotMatrixDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LotMatrix")
            Me.Columns.Add("LotMatrixID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Quantity", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Batch totals with counts kept as String and amounts as Decimal. Counts compare as text, so
    ''' "9" sorts after "10"; numeric checks need CInt first. NetBatchTotal is stored, not summed
    ''' from the purchase and return amounts.
    ''' </summary>
    Public Class MercuryBatchDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MercuryBatch")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("DateTime", GetType(Date))
            Me.Columns.Add("MerchantID", GetType(String))
            Me.Columns.Add("BatchNO", GetType(String))
            Me.Columns.Add("BatchItemCount", GetType(String))
            Me.Columns.Add("NetBatchTotal", GetType(Decimal))
            Me.Columns.Add("CreditCardPurchaseCount", GetType(String))
            Me.Columns.Add("CreditPurchaseAmount", GetType(Decimal))
            Me.Columns.Add("CreditReturnCount", GetType(String))
            Me.Columns.Add("CreditReturnAmount", GetType(Decimal))
            Me.Columns.Add("DebitPurchaseCount", GetType(String))
            Me.Columns.Add("DebitPurchaseAmount", GetType(Decimal))
            Me.Columns.Add("DebitReturnAmount", GetType(Decimal))
            Me.Columns.Add("DebitReturnCount", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID, the Message text, a DateTime stamp and an Integer UserID. With no Boolean
    ''' column, a new row starts with every field DBNull.
    ''' </summary>
    Public Class MessagesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Messages")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Message", GetType(String))
            Me.Columns.Add("DateTime", GetType(Date))
            Me.Columns.Add("UserID", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' Id is lower-case and Integer, Qty is Integer and Price is Decimal. Inventory.MixandMatchID
    ''' is a String, so matching an item to a row here needs converting one side.
    ''' </summary>
    Public Class MixandMatchDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("MixandMatch")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Qty", GetType(Integer))
            Me.Columns.Add("Price", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID and a TableName as text. Nothing checks that TableName matches any table in
    ''' this DataSet.
    ''' </summary>
    Public Class OfflineTablesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("OfflineTables")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("TableName", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Only UPCCode, ItemDescription and DepartmentID, all text. There is no quantity or price
    ''' column here.
    ''' </summary>
    Public Class OrderFormDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("OrderForm")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' InvoiceId is spelled with a lower-case d and is Integer, as is VendorID; ItemQty is Double
    ''' and OrderTotal is Decimal. PO is text, so purchase-order numbers keep any leading zeros or
    ''' letters.
    ''' </summary>
    Public Class POMainDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("POMain")
            Me.Columns.Add("InvoiceId", GetType(Integer))
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("ItemQty", GetType(Double))
            Me.Columns.Add("PO", GetType(String))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Holds an Integer ID and CustomerID, a PONumber as text, a Decimal Amount and Notes. Nothing
    ''' stops two rows sharing a PONumber.
    ''' </summary>
    Public Class PONumbersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PONumbers")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("PONumber", GetType(String))
            Me.Columns.Add("Amount", GetType(Decimal))
            Me.Columns.Add("Notes", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' UPCCode, ItemDescription, the ten price levels and Cost. There is no DepartmentID here and
    ''' no ZeroDefaults call, so price columns on a new row read DBNull.
    ''' </summary>
    Public Class PriceChangeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PriceChange")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Cost", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' One row per recorded change: UPCCode, a Decimal Price and Cost, PriceLevel as text, a Date,
    ''' and UserID as a String. The Users table's IDNumber is Integer, so matching UserID against it
    ''' needs a conversion.
    ''' </summary>
    Public Class PriceChangeHistoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PriceChangeHistory")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("Date", GetType(Date))
            Me.Columns.Add("UserID", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer IDNumber and a Name. Inventory.PriceGroup is String, so it has to be converted
    ''' before it is compared with IDNumber.
    ''' </summary>
    Public Class PriceGroupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PriceGroup")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' InvoiceID and UserID are Integer, Qty is Double, and UnitPrice and PriceAdjusted are
    ''' Decimal. PriceAdjusted is stored as given; nothing derives it from UnitPrice.
    ''' </summary>
    Public Class ProductSalesHistoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ProductSalesHistory")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("PriceAdjusted", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Like InvoiceDetails but with Cost, AvgCost and ItemDescription added and no DeptID,
    ''' PriceLevel or ReturnItem. Tax is Double while the cost columns are Decimal.
    ''' </summary>
    Public Class PurchaseOrderDetailsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("PurchaseOrderDetails")
            Me.Columns.Add("InvoiceDetailID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Tax", GetType(Double))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("AvgCost", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Carries the same item columns as Inventory up to Discontinued, and like Inventory its
    ''' constructor gives the ten prices, both costs and OnHand a starting 0 and DepartmentID an
    ''' empty string. Rows from this table and Inventory therefore start alike for those columns.
    ''' </summary>
    Public Class QuickItemAddDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("QuickItemAdd")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("Vendor1", GetType(String))
            Me.Columns.Add("Vendor2", GetType(String))
            Me.Columns.Add("Vendor3", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("PriceGroup", GetType(String))
            Me.Columns.Add("Vendor4", GetType(String))
            Me.Columns.Add("Category", GetType(String))
            Me.Columns.Add("Discontinued", GetType(Boolean))
            ' A new item's prices, costs and stock start at 0, as the item screen's setdefaults shows them;
            ' its department, which the saves compare, is blank until one is chosen.
            ZeroDefaults(Me, "Price", "PriceTwo", "PriceThree", "PriceFour", "PriceFive", "PriceSix", "PriceSeven", "PriceEight", "PriceNine", "PriceTen", "Cost", "Cost2", "OnHand")
            ' As in Inventory, ZeroDefaults runs just before this line; a name missing from the
            ' table there would throw before DepartmentID gets its default.
            Me.Columns("DepartmentID").DefaultValue = ""
        End Sub
    End Class

    ''' <summary>
    ''' The same column names and types as QuickItemAdd, though Vendor4 comes before DateAdded here.
    ''' This constructor sets no number defaults, so a new row's Price, Cost and OnHand read DBNull,
    ''' unlike QuickItemAdd where they read 0.
    ''' </summary>
    Public Class QuickPriceCahngeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("QuickPriceCahnge")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("Vendor1", GetType(String))
            Me.Columns.Add("Vendor2", GetType(String))
            Me.Columns.Add("Vendor3", GetType(String))
            Me.Columns.Add("Vendor4", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("PriceGroup", GetType(String))
            Me.Columns.Add("Category", GetType(String))
            Me.Columns.Add("Discontinued", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID and a Reason text. Adjustments.Reason is also text, so the two compare without
    ''' conversion.
    ''' </summary>
    Public Class ReasonCodesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ReasonCodes")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Reason", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' OrderTime is String here while Invoices.OrderTime is Date, and ItemQty is Double here while
    ''' Invoices.ItemQty is Integer. Values moved between the two tables need a conversion in each
    ''' case.
    ''' </summary>
    Public Class RecallDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Recall")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OrderTime", GetType(String))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("ItemQty", GetType(Double))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' OrderID as Integer, ItemDescription and ProductID as text, Qty as Double and UnitPrice as
    ''' Decimal. There is no line total; multiplying Qty by UnitPrice gives a Double unless it is
    ''' converted back.
    ''' </summary>
    Public Class Recall_DetailDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Recall_Detail")
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("ProductID", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' ReportID is Integer, Copies is Decimal, and UseReport is Boolean, reading False on new rows.
    ''' DepartmentSortFrom and DepartmentSortTo are String, so a range check on them compares text:
    ''' "10" sorts before "9".
    ''' </summary>
    Public Class ReceiptSetupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ReceiptSetup")
            Me.Columns.Add("ReportID", GetType(Integer))
            Me.Columns.Add("ReportName", GetType(String))
            Me.Columns.Add("Printer", GetType(String))
            Me.Columns.Add("Copies", GetType(Decimal))
            Me.Columns.Add("UseReport", GetType(Boolean))
            Me.Columns.Add("DepartmentSortFrom", GetType(String))
            Me.Columns.Add("DepartmentSortTo", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' IDReceived, VendorID, UserID and POInvoiceID are Integer, while ItemQty and TotalQTY are
    ''' Double. ReceivedDate, Date and BOLDate are Date columns. Total is stored, not summed from
    ''' the received lines.
    ''' </summary>
    Public Class ReceivingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Receiving")
            Me.Columns.Add("IDReceived", GetType(Integer))
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("ReceivedDate", GetType(Date))
            Me.Columns.Add("InvoiceNumber", GetType(String))
            Me.Columns.Add("PO", GetType(String))
            Me.Columns.Add("POInvoiceID", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Double))
            Me.Columns.Add("Total", GetType(Decimal))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Date", GetType(Date))
            Me.Columns.Add("TotalQTY", GetType(Double))
            Me.Columns.Add("BOL", GetType(String))
            Me.Columns.Add("BOLDate", GetType(Date))
            Me.Columns.Add("Carrier", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' ItemIDReceived is Integer, but IDReceived is a String here while it is Integer in Receiving.
    ''' A filter in this table needs quotes, as in "IDReceived = '5'", and a value moved between the
    ''' two needs converting.
    ''' </summary>
    Public Class RecevingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Receving")
            Me.Columns.Add("ItemIDReceived", GetType(Integer))
            Me.Columns.Add("IDReceived", GetType(String))
            Me.Columns.Add("PLU", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("QTY", GetType(Double))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("AvgCost", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Holds a CityBill text and an Integer named Customers, which shares its name with the
    ''' Customers table. row("Customers") here reads the count column, not the table.
    ''' </summary>
    Public Class ReportCustomersCityDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ReportCustomersCity")
            Me.Columns.Add("CityBill", GetType(String))
            Me.Columns.Add("Customers", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer Id with StartDate and EndDate as Date, followed by a computed text column. The Id
    ''' is spelled with a lower-case d, as in Audit and Labels.
    ''' </summary>
    Public Class ReportDatesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ReportDates")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("StartDate", GetType(Date))
            Me.Columns.Add("EndDate", GetType(Date))
            ' newcol is an expression column, so it is read-only and recomputed whenever either
            ' date changes. It is the StartDate converted to text, then " - ", then the EndDate
            ' converted to text, so a change to StartDate shows up in newcol without any code
            ' touching it.
            Me.Columns.Add("newcol", GetType(String), "Convert(StartDate, 'System.String') + ' - ' + Convert(EndDate, 'System.String')")
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID, a UPCCode and a Description. The table name ReturnCode is also the name of a
    ''' String column in the item tables; the two are matched only by code that chooses to compare
    ''' them.
    ''' </summary>
    Public Class ReturnCodeDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ReturnCode")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("Description", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' AutoID is Integer, SalePercent and ProfitPercent are Double, and FixedAmountCommision and
    ''' MaximumCommision are Decimal. The two commission names are spelled as shown and must be used
    ''' that way.
    ''' </summary>
    Public Class SalesRepsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SalesReps")
            Me.Columns.Add("AutoID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Address", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("Zip", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("SalePercent", GetType(Double))
            Me.Columns.Add("ProfitPercent", GetType(Double))
            Me.Columns.Add("FixedAmountCommision", GetType(Decimal))
            Me.Columns.Add("MaximumCommision", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Same columns, types and order as SalesRepsDataTable, under the name SalesRepspos. Rows move
    ''' between the two by ItemArray without conversion.
    ''' </summary>
    Public Class SalesRepsposDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SalesRepspos")
            Me.Columns.Add("AutoID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Address", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("Zip", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("SalePercent", GetType(Double))
            Me.Columns.Add("ProfitPercent", GetType(Double))
            Me.Columns.Add("FixedAmountCommision", GetType(Decimal))
            Me.Columns.Add("MaximumCommision", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' IDForm is Integer and FormName is text, and SecurityLevelOne to SecurityLevelFour are four
    ''' separate Booleans, each reading False on new rows. LimitAmount is Decimal. Nothing here
    ''' keeps the levels consistent with one another.
    ''' </summary>
    Public Class SecurityLevelsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SecurityLevels")
            Me.Columns.Add("IDForm", GetType(Integer))
            Me.Columns.Add("FormName", GetType(String))
            Me.Columns.Add("SecurityLevelOne", GetType(Boolean))
            Me.Columns.Add("SecurityLevelTwo", GetType(Boolean))
            Me.Columns.Add("SecurityLevelThree", GetType(Boolean))
            Me.Columns.Add("SecurityLevelFour", GetType(Boolean))
            Me.Columns.Add("LimitAmount", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID, UPCCode and SerialID as text, a DateAdded date, and Sold as Boolean, reading
    ''' False on new rows. Nothing stops the same SerialID appearing twice.
    ''' </summary>
    Public Class SerialDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Serial")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("SerialID", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("Sold", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Closed, ServiceClosed and Completed are three separate Boolean columns, each False on a new
    ''' row; nothing links one to another. ID, CustID and UserID are Integer, and the checklist
    ''' answers such as DeleteFiles and PowerSupply are text.
    ''' </summary>
    Public Class ServiceDeptDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ServiceDept")
            Me.Columns.Add("Closed", GetType(Boolean))
            Me.Columns.Add("UserName", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("CustID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("DeleteFiles", GetType(String))
            Me.Columns.Add("PowerSupply", GetType(String))
            Me.Columns.Add("Warranty", GetType(String))
            Me.Columns.Add("AntiVirus", GetType(String))
            Me.Columns.Add("Operational", GetType(String))
            Me.Columns.Add("SoftwareError", GetType(String))
            Me.Columns.Add("Conflicts", GetType(String))
            Me.Columns.Add("BackupFiles", GetType(String))
            Me.Columns.Add("CustomerRepaired", GetType(String))
            Me.Columns.Add("Password1", GetType(String))
            Me.Columns.Add("Password2", GetType(String))
            Me.Columns.Add("SystemMake", GetType(String))
            Me.Columns.Add("SystemModel", GetType(String))
            Me.Columns.Add("SystemSerialTag", GetType(String))
            Me.Columns.Add("TicketNotes", GetType(String))
            Me.Columns.Add("PickUpDate", GetType(Date))
            Me.Columns.Add("ServiceClosed", GetType(Boolean))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Completed", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' ServiceID is a String here, while ServiceDeptDiagnostic.ServiceID is Integer. The eight
    ''' checklist columns are Booleans, each reading False on a new row until it is set.
    ''' </summary>
    Public Class ServiceDeptCheckListDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ServiceDeptCheckList")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("ServiceID", GetType(String))
            Me.Columns.Add("DriversINstalled", GetType(Boolean))
            Me.Columns.Add("WindowsActivated", GetType(Boolean))
            Me.Columns.Add("INstalledUpdates", GetType(Boolean))
            Me.Columns.Add("AccessInternet", GetType(Boolean))
            Me.Columns.Add("DisksRemoved", GetType(Boolean))
            Me.Columns.Add("PartsWithComp", GetType(Boolean))
            Me.Columns.Add("CustomerSigned", GetType(Boolean))
            Me.Columns.Add("StapleAllTogether", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' The ServiceDept columns in another order, without Completed, plus CustomerID as Integer at
    ''' the end alongside CustID. Both CustID and CustomerID are stored, and nothing keeps them
    ''' equal.
    ''' </summary>
    Public Class ServiceDeptClosedDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ServiceDeptClosed")
            Me.Columns.Add("ServiceClosed", GetType(Boolean))
            Me.Columns.Add("UserName", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Closed", GetType(Boolean))
            Me.Columns.Add("CreatedDate", GetType(Date))
            Me.Columns.Add("CustID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("DeleteFiles", GetType(String))
            Me.Columns.Add("PowerSupply", GetType(String))
            Me.Columns.Add("Warranty", GetType(String))
            Me.Columns.Add("AntiVirus", GetType(String))
            Me.Columns.Add("Operational", GetType(String))
            Me.Columns.Add("SoftwareError", GetType(String))
            Me.Columns.Add("Conflicts", GetType(String))
            Me.Columns.Add("BackupFiles", GetType(String))
            Me.Columns.Add("CustomerRepaired", GetType(String))
            Me.Columns.Add("Password1", GetType(String))
            Me.Columns.Add("Password2", GetType(String))
            Me.Columns.Add("SystemMake", GetType(String))
            Me.Columns.Add("SystemModel", GetType(String))
            Me.Columns.Add("SystemSerialTag", GetType(String))
            Me.Columns.Add("TicketNotes", GetType(String))
            Me.Columns.Add("PickUpDate", GetType(Date))
            Me.Columns.Add("CustomerID", GetType(Integer))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID and a Diagnostic text. ServiceDeptDiagnostic.Diagnostic is also text, so the
    ''' two compare directly.
    ''' </summary>
    Public Class ServiceDeptDiagCodesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ServiceDeptDiagCodes")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Diagnostic", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' ID and ServiceID are Integer, Other, Diagnostic and Name are text, and DateTime is a Date. A
    ''' new row reads DBNull for all of them.
    ''' </summary>
    Public Class ServiceDeptDiagnosticDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ServiceDeptDiagnostic")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("ServiceID", GetType(Integer))
            Me.Columns.Add("Other", GetType(String))
            Me.Columns.Add("Diagnostic", GetType(String))
            Me.Columns.Add("DateTime", GetType(Date))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' ID, InvoiceID and CustID are Integer, OrderDate is Date and OrderTotal is Decimal. InvoiceID
    ''' here is Integer, matching Invoices but not CreditCard.
    ''' </summary>
    Public Class ServiceDeptInvoicesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ServiceDeptInvoices")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("CustID", GetType(Integer))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' Almost every column is a Boolean switch, so a new Settings row has every switch False. The
    ''' numbered columns follow a pattern from 1 to 19: UseReport is Boolean, while Copies and
    ''' Printer are String. DailyGoal and OpenDepartmentMax are Decimal, and port and drawer numbers
    ''' are text.
    ''' </summary>
    Public Class SettingsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Settings")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("POSNumber", GetType(String))
            Me.Columns.Add("POSDescription", GetType(String))
            Me.Columns.Add("ClassicPOS", GetType(Boolean))
            Me.Columns.Add("HybridPOS", GetType(Boolean))
            Me.Columns.Add("ToshibaPOS", GetType(Boolean))
            Me.Columns.Add("TouchServePOS", GetType(Boolean))
            Me.Columns.Add("StationTypePOS", GetType(Boolean))
            Me.Columns.Add("StationTypeBackOffice", GetType(Boolean))
            Me.Columns.Add("UseSounds", GetType(Boolean))
            Me.Columns.Add("LogOnEachSale", GetType(Boolean))
            Me.Columns.Add("OnScreenKeyboardSolid", GetType(Boolean))
            Me.Columns.Add("ShoppingCartEnabled", GetType(Boolean))
            Me.Columns.Add("ShowWarningonNoTOBLicense", GetType(Boolean))
            Me.Columns.Add("DonotTenderonWalking", GetType(Boolean))
            Me.Columns.Add("AllowSalesBelowZero", GetType(Boolean))
            Me.Columns.Add("ShowBelowZeroMessage", GetType(Boolean))
            Me.Columns.Add("DailyGoal", GetType(Decimal))
            Me.Columns.Add("QuantityCharacters", GetType(String))
            Me.Columns.Add("OpenDepartmentMax", GetType(Decimal))
            Me.Columns.Add("AllowManageronStationPause", GetType(Boolean))
            Me.Columns.Add("UseXReport", GetType(Boolean))
            Me.Columns.Add("UseSearchforInvoice", GetType(Boolean))
            Me.Columns.Add("PauseStationonIdle", GetType(Boolean))
            Me.Columns.Add("UsePasswordonNoSale", GetType(Boolean))
            Me.Columns.Add("UseHandheld", GetType(Boolean))
            Me.Columns.Add("UseBiometric", GetType(Boolean))
            Me.Columns.Add("ReturnReasonCode", GetType(Boolean))
            Me.Columns.Add("DODineIN", GetType(Boolean))
            Me.Columns.Add("DOTakeOut", GetType(Boolean))
            Me.Columns.Add("DOPhone", GetType(Boolean))
            Me.Columns.Add("DODriveThru", GetType(Boolean))
            Me.Columns.Add("SSDineIn", GetType(Boolean))
            Me.Columns.Add("SSTakeout", GetType(Boolean))
            Me.Columns.Add("SSPhone", GetType(Boolean))
            Me.Columns.Add("SSDriveThru", GetType(Boolean))
            Me.Columns.Add("MMFDrawerNumber", GetType(String))
            Me.Columns.Add("UseMMFDrawer", GetType(Boolean))
            Me.Columns.Add("LCPort", GetType(String))
            Me.Columns.Add("UseLCDrawer", GetType(Boolean))
            Me.Columns.Add("UseToshibaDrawer", GetType(Boolean))
            Me.Columns.Add("ScaleScannerPort", GetType(String))
            Me.Columns.Add("UseScaleScanner", GetType(Boolean))
            Me.Columns.Add("UseReport1", GetType(Boolean))
            Me.Columns.Add("UseReport2", GetType(Boolean))
            Me.Columns.Add("UseReport3", GetType(Boolean))
            Me.Columns.Add("UseReport4", GetType(Boolean))
            Me.Columns.Add("UseReport5", GetType(Boolean))
            Me.Columns.Add("UseReport6", GetType(Boolean))
            Me.Columns.Add("UseReport7", GetType(Boolean))
            Me.Columns.Add("UseReport8", GetType(Boolean))
            Me.Columns.Add("UseReport9", GetType(Boolean))
            Me.Columns.Add("UseReport10", GetType(Boolean))
            Me.Columns.Add("UseReport11", GetType(Boolean))
            Me.Columns.Add("UseReport12", GetType(Boolean))
            Me.Columns.Add("UseReport13", GetType(Boolean))
            Me.Columns.Add("UseReport14", GetType(Boolean))
            Me.Columns.Add("UseReport15", GetType(Boolean))
            Me.Columns.Add("UseReport16", GetType(Boolean))
            Me.Columns.Add("UseReport17", GetType(Boolean))
            Me.Columns.Add("UseReport18", GetType(Boolean))
            Me.Columns.Add("UseReport19", GetType(Boolean))
            ' Copies1 to Copies19 are String here, while ReceiptSetup.Copies is Decimal. A copy
            ' count read from here has to be parsed before it is used as a number.
            Me.Columns.Add("Copies1", GetType(String))
            Me.Columns.Add("Copies2", GetType(String))
            Me.Columns.Add("Copies3", GetType(String))
            Me.Columns.Add("Copies4", GetType(String))
            Me.Columns.Add("Copies5", GetType(String))
            Me.Columns.Add("Copies6", GetType(String))
            Me.Columns.Add("Copies7", GetType(String))
            Me.Columns.Add("Copies8", GetType(String))
            Me.Columns.Add("Copies9", GetType(String))
            Me.Columns.Add("Copies10", GetType(String))
            Me.Columns.Add("Copies11", GetType(String))
            Me.Columns.Add("Copies12", GetType(String))
            Me.Columns.Add("Copies13", GetType(String))
            Me.Columns.Add("Copies14", GetType(String))
            Me.Columns.Add("Copies15", GetType(String))
            Me.Columns.Add("Copies16", GetType(String))
            Me.Columns.Add("Copies17", GetType(String))
            Me.Columns.Add("Copies18", GetType(String))
            Me.Columns.Add("Copies19", GetType(String))
            Me.Columns.Add("Printer1", GetType(String))
            Me.Columns.Add("Printer2", GetType(String))
            Me.Columns.Add("Printer3", GetType(String))
            Me.Columns.Add("Printer4", GetType(String))
            Me.Columns.Add("Printer5", GetType(String))
            Me.Columns.Add("Printer6", GetType(String))
            Me.Columns.Add("Printer7", GetType(String))
            Me.Columns.Add("Printer8", GetType(String))
            Me.Columns.Add("Printer9", GetType(String))
            Me.Columns.Add("Printer10", GetType(String))
            Me.Columns.Add("Printer11", GetType(String))
            Me.Columns.Add("Printer12", GetType(String))
            Me.Columns.Add("Printer13", GetType(String))
            Me.Columns.Add("Printer14", GetType(String))
            Me.Columns.Add("Printer15", GetType(String))
            Me.Columns.Add("Printer16", GetType(String))
            Me.Columns.Add("Printer17", GetType(String))
            Me.Columns.Add("Printer18", GetType(String))
            Me.Columns.Add("Printer19", GetType(String))
            Me.Columns.Add("InvoiceTemplate", GetType(String))
            Me.Columns.Add("UsepackingSlipOnHold", GetType(Boolean))
            Me.Columns.Add("UseDrinksPrinter", GetType(Boolean))
            Me.Columns.Add("UseCheckEndorse", GetType(Boolean))
            Me.Columns.Add("ShowLogoInvoice", GetType(Boolean))
            Me.Columns.Add("UseDualMonitor", GetType(Boolean))
            Me.Columns.Add("DualMonitorNumber", GetType(String))
            Me.Columns.Add("UsePCCharge", GetType(Boolean))
            Me.Columns.Add("UseMurcuryPay", GetType(Boolean))
            Me.Columns.Add("UseCashBack", GetType(Boolean))
            Me.Columns.Add("VerifyLastFourCC", GetType(Boolean))
            Me.Columns.Add("PRCash", GetType(Boolean))
            Me.Columns.Add("PRCreditCard", GetType(Boolean))
            Me.Columns.Add("PRCheck", GetType(Boolean))
            Me.Columns.Add("PRDebit", GetType(Boolean))
            Me.Columns.Add("PRFoodStamp", GetType(Boolean))
            Me.Columns.Add("PREBTCash", GetType(Boolean))
            Me.Columns.Add("PRGiftCard", GetType(Boolean))
            Me.Columns.Add("PRHouseAccount", GetType(Boolean))
            Me.Columns.Add("ODCash", GetType(Boolean))
            Me.Columns.Add("ODCreditCard", GetType(Boolean))
            Me.Columns.Add("ODCheck", GetType(Boolean))
            Me.Columns.Add("ODDebit", GetType(Boolean))
            Me.Columns.Add("ODFoodStamp", GetType(Boolean))
            Me.Columns.Add("ODEbtCash", GetType(Boolean))
            Me.Columns.Add("ODGiftCard", GetType(Boolean))
            Me.Columns.Add("ODHouseAccount", GetType(Boolean))
            Me.Columns.Add("UTCash", GetType(Boolean))
            Me.Columns.Add("UTCreditCard", GetType(Boolean))
            Me.Columns.Add("UTCheck", GetType(Boolean))
            Me.Columns.Add("UTDebit", GetType(Boolean))
            Me.Columns.Add("UTFoodStamp", GetType(Boolean))
            Me.Columns.Add("UTEBTCash", GetType(Boolean))
            Me.Columns.Add("UTGiftCard", GetType(Boolean))
            Me.Columns.Add("UTHouseAccount", GetType(Boolean))
            Me.Columns.Add("UseCheckFile", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Each figure is its own Decimal column, grouped by prefix: Tender_, Sales_, Financial_ and
    ''' Balance_. The Balance_Qty and Balance_Amount columns are separate stored values; nothing
    ''' here derives an Amount from its Qty or adds them into Balance_TotalAmount. UserID is String.
    ''' </summary>
    Public Class ShiftReportDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ShiftReport")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(String))
            Me.Columns.Add("DateTime", GetType(Date))
            Me.Columns.Add("Tender_Cash", GetType(Decimal))
            Me.Columns.Add("Tender_CreditCard", GetType(Decimal))
            Me.Columns.Add("Tender_DebitCard", GetType(Decimal))
            Me.Columns.Add("Tender_FoodStamp", GetType(Decimal))
            Me.Columns.Add("Tender_HouseAccount", GetType(Decimal))
            ' The square brackets are part of this column's name. row("Tender_[Check]") finds it,
            ' but inside a filter or expression the whole name must sit in brackets with the inner
            ' closing bracket escaped by a backslash.
            Me.Columns.Add("Tender_[Check]", GetType(Decimal))
            Me.Columns.Add("Tender_GiftCard", GetType(Decimal))
            Me.Columns.Add("Sales_TaxableSales", GetType(Decimal))
            Me.Columns.Add("Sales_NonTaxableSales", GetType(Decimal))
            Me.Columns.Add("Sales_TaxesCollected", GetType(Decimal))
            Me.Columns.Add("Sales_Layaway", GetType(Decimal))
            Me.Columns.Add("Sales_Returns", GetType(Decimal))
            Me.Columns.Add("Sales_Cancels", GetType(Decimal))
            Me.Columns.Add("Sales_Discount", GetType(Decimal))
            Me.Columns.Add("Financial_SafeDrop", GetType(Decimal))
            Me.Columns.Add("Financial_SafeLoan", GetType(Decimal))
            Me.Columns.Add("Financial_ARCollect", GetType(Decimal))
            Me.Columns.Add("Financial_PaidOut", GetType(Decimal))
            Me.Columns.Add("Financial_Layaway", GetType(Decimal))
            Me.Columns.Add("Balance_Qty1", GetType(Decimal))
            Me.Columns.Add("Balance_Qty5", GetType(Decimal))
            Me.Columns.Add("Balance_Qty10", GetType(Decimal))
            Me.Columns.Add("Balance_Qty20", GetType(Decimal))
            Me.Columns.Add("Balance_Qty50", GetType(Decimal))
            Me.Columns.Add("Balance_Qty100", GetType(Decimal))
            Me.Columns.Add("Balance_QtyChecks", GetType(Decimal))
            Me.Columns.Add("Balance_Amount1", GetType(Decimal))
            Me.Columns.Add("Balance_Amount5", GetType(Decimal))
            Me.Columns.Add("Balance_Amount10", GetType(Decimal))
            Me.Columns.Add("Balance_Amount20", GetType(Decimal))
            Me.Columns.Add("Balance_Amount50", GetType(Decimal))
            Me.Columns.Add("Balance_Amount100", GetType(Decimal))
            Me.Columns.Add("Balance_AmountChecks", GetType(Decimal))
            Me.Columns.Add("Balance_QtyPennies", GetType(Decimal))
            Me.Columns.Add("Balance_QtyNickles", GetType(Decimal))
            Me.Columns.Add("Balance_QtyDimes", GetType(Decimal))
            Me.Columns.Add("Balance_QtyQuarters", GetType(Decimal))
            Me.Columns.Add("Balance_AmountPennies", GetType(Decimal))
            ' Balance_AmountNicles and Balance_QtyNickles are spelled differently from each other
            ' and must each be used exactly as written.
            Me.Columns.Add("Balance_AmountNicles", GetType(Decimal))
            Me.Columns.Add("Balance_AmountDimes", GetType(Decimal))
            Me.Columns.Add("Balance_AmountQuarters", GetType(Decimal))
            Me.Columns.Add("Balance_TotalAmount", GetType(Decimal))
            Me.Columns.Add("Sales_CancelsQTY", GetType(Decimal))
            Me.Columns.Add("Financial_PaidIn", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID with ShipPaymentOne to ShipPaymentFive and PaymentOne to PaymentFive, all
    ''' text. With no Boolean column, a new row is DBNull throughout.
    ''' </summary>
    Public Class ShipPayDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ShipPay")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("ShipPaymentOne", GetType(String))
            Me.Columns.Add("ShipPaymentTwo", GetType(String))
            Me.Columns.Add("ShipPaymentThree", GetType(String))
            Me.Columns.Add("ShipPaymentFour", GetType(String))
            Me.Columns.Add("ShipPaymentFive", GetType(String))
            Me.Columns.Add("PaymentOne", GetType(String))
            Me.Columns.Add("PaymentTwo", GetType(String))
            Me.Columns.Add("PaymentThree", GetType(String))
            Me.Columns.Add("PaymentFour", GetType(String))
            Me.Columns.Add("PaymentFive", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID, a Description, and an image column spelled in lower case. The
    ''' case-insensitive fallback lets row("Image") find it.
    ''' </summary>
    Public Class SlideShowDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SlideShow")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("image", GetType(Byte()))
        End Sub
    End Class

    ''' <summary>
    ''' UPCCode, ItemDescription, DepartmentID, a Decimal Price and a Double OnHand. No number
    ''' defaults are set here, so a new row reads DBNull for Price and OnHand.
    ''' </summary>
    Public Class StockFinderDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("StockFinder")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
        End Sub
    End Class

    ''' <summary>
    ''' SubId is Integer and Description is text. Inventory's SubMenuPage columns are also Integer,
    ''' so they compare with SubId without conversion.
    ''' </summary>
    Public Class SubMenuDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SubMenu")
            Me.Columns.Add("SubId", GetType(Integer))
            Me.Columns.Add("Description", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' The Inventory item columns up to PriceGroup, without Discontinued or the later columns. No
    ''' ZeroDefaults call is made, so a new row reads DBNull for prices, costs and OnHand here.
    ''' </summary>
    Public Class TakeInventoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TakeInventory")
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("Vendor1", GetType(String))
            Me.Columns.Add("Vendor2", GetType(String))
            Me.Columns.Add("Vendor3", GetType(String))
            Me.Columns.Add("Vendor4", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("PriceGroup", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' IDNumber is Integer, Value is Decimal, and TypePercent and TypeFixed are two separate
    ''' Booleans that both read False on a new row. Nothing here requires exactly one of them to be
    ''' True.
    ''' </summary>
    Public Class TaxInfoDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TaxInfo")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("TaxName", GetType(String))
            Me.Columns.Add("Value", GetType(Decimal))
            Me.Columns.Add("TypePercent", GetType(Boolean))
            Me.Columns.Add("TypeFixed", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' TenderID is Integer and Name and Type are text. OpenDrawer, OverTender, PrintReceipt and
    ''' UseThisTender are Booleans reading False on new rows, and OverTenderAmount is Decimal.
    ''' </summary>
    Public Class TendersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Tenders")
            Me.Columns.Add("TenderID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Type", GetType(String))
            Me.Columns.Add("OpenDrawer", GetType(Boolean))
            Me.Columns.Add("OverTender", GetType(Boolean))
            Me.Columns.Add("OverTenderAmount", GetType(Decimal))
            Me.Columns.Add("PrintReceipt", GetType(Boolean))
            Me.Columns.Add("UseThisTender", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID, a TerminalName and an IPAddress as text, and Online as Boolean, reading False
    ''' on a new row.
    ''' </summary>
    Public Class TerminalDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Terminal")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("TerminalName", GetType(String))
            Me.Columns.Add("IPAddress", GetType(String))
            Me.Columns.Add("Online", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer ID, a Terminal name, a Message text, and Shown as Boolean. A newly added message
    ''' reads Shown False until something sets it.
    ''' </summary>
    Public Class TerminalMessageDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TerminalMessage")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Terminal", GetType(String))
            Me.Columns.Add("Message", GetType(String))
            Me.Columns.Add("Shown", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' The same columns as TicketSystemEntry, but Company comes third here instead of last. The
    ''' Closed flag reads False on new rows, and ClosedDateTime stays DBNull until set.
    ''' </summary>
    Public Class TicketSystemClosedDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TicketSystemClosed")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CustID", GetType(Integer))
            Me.Columns.Add("Company", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Mobile", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("CallType", GetType(String))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("TechnicianName", GetType(String))
            Me.Columns.Add("OpenDateTime", GetType(Date))
            Me.Columns.Add("AssignDateTime", GetType(Date))
            Me.Columns.Add("BillingType", GetType(String))
            Me.Columns.Add("ClosedDateTime", GetType(Date))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("Closed", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' ID, CustID and UserID are Integer, and the three DateTime columns are Date. Closed is
    ''' Boolean and reads False on a new row. Status is text and is not tied to Closed.
    ''' </summary>
    Public Class TicketSystemEntryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TicketSystemEntry")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("CustID", GetType(Integer))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Mobile", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("UserID", GetType(Integer))
            Me.Columns.Add("CallType", GetType(String))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("TechnicianName", GetType(String))
            Me.Columns.Add("OpenDateTime", GetType(Date))
            Me.Columns.Add("AssignDateTime", GetType(Date))
            Me.Columns.Add("BillingType", GetType(String))
            Me.Columns.Add("ClosedDateTime", GetType(Date))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("Status", GetType(String))
            Me.Columns.Add("Closed", GetType(Boolean))
            Me.Columns.Add("Company", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' ZipCode, City, State and County are all String, so a code such as "01234" keeps its leading
    ''' zero. The class name starts with an underscore but the table name does not.
    ''' </summary>
    Public Class _US_Zip_CodesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("US_Zip_Codes")
            Me.Columns.Add("ZipCode", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("County", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' IDNumber is Integer, AttemptLogin is Decimal and PayRate is Decimal. Locked, LoggedIn and
    ''' Terminated are Booleans reading False on a new row. Adress and PaswordDate are spelled as
    ''' shown, and the names with spaces need brackets in filters.
    ''' </summary>
    Public Class UsersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Users")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Password", GetType(String))
            Me.Columns.Add("Level", GetType(String))
            Me.Columns.Add("Adress", GetType(String))
            Me.Columns.Add("Telephone Number", GetType(String))
            Me.Columns.Add("Date of Birth", GetType(Date))
            Me.Columns.Add("Date Hired", GetType(Date))
            Me.Columns.Add("Remarks", GetType(String))
            Me.Columns.Add("CloseShiftDate", GetType(Date))
            ' PaswordDate and lockedDateTime are Date columns with no default, so a new user row
            ' reads DBNull for both until they are set.
            Me.Columns.Add("PaswordDate", GetType(Date))
            Me.Columns.Add("AttemptLogin", GetType(Decimal))
            Me.Columns.Add("Locked", GetType(Boolean))
            Me.Columns.Add("lockedDateTime", GetType(Date))
            Me.Columns.Add("LoggedIn", GetType(Boolean))
            Me.Columns.Add("Terminal", GetType(String))
            Me.Columns.Add("ManagerCard", GetType(String))
            Me.Columns.Add("Terminated", GetType(Boolean))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("PayRate", GetType(Decimal))
            Me.Columns.Add("PIN", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' A subset of Receiving: IDReceived, VendorID, ReceivedDate, InvoiceNumber, PO, ItemQty and
    ''' Total, with the same types. Rows copy from Receiving by name without conversion.
    ''' </summary>
    Public Class VendorHistoryDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("VendorHistory")
            Me.Columns.Add("IDReceived", GetType(Integer))
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("ReceivedDate", GetType(Date))
            Me.Columns.Add("InvoiceNumber", GetType(String))
            Me.Columns.Add("PO", GetType(String))
            Me.Columns.Add("ItemQty", GetType(Double))
            Me.Columns.Add("Total", GetType(Decimal))
        End Sub
    End Class

    ''' <summary>
    ''' An Integer VendorID and a Name. VendorName1 and VendorName2 build the same two columns as
    ''' separate tables.
    ''' </summary>
    Public Class VendorNameDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("VendorName")
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' Same two columns as VendorNameDataTable, under its own name, so it is filled and read on its
    ''' own.
    ''' </summary>
    Public Class VendorName1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("VendorName1")
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' A third table with the VendorID and Name pair. It shares no rows with VendorName or
    ''' VendorName1.
    ''' </summary>
    Public Class VendorName2DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("VendorName2")
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' VendorID is Integer and every other column is text, including Phone, Fax and SendMethod.
    ''' workorder_receiptsetup has a String VendorID, so matching the two needs a conversion.
    ''' </summary>
    Public Class VendorsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Vendors")
            Me.Columns.Add("VendorID", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("Number", GetType(String))
            Me.Columns.Add("Street", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("ZipCode", GetType(String))
            Me.Columns.Add("Country", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("Email", GetType(String))
            Me.Columns.Add("SendMethod", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' IDNumber is Integer, Name and LastName are text, and date_timein and time_timein are Date,
    ''' as in ClockIn. A new row reads DBNull for the dates.
    ''' </summary>
    Public Class WhoIsInDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WhoIsIn")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("date_timein", GetType(Date))
            Me.Columns.Add("time_timein", GetType(Date))
        End Sub
    End Class

    ''' <summary>
    ''' Id is Integer, SerialNumber is text, DateAdded is Date and Sent is Boolean, reading False on
    ''' new rows. WICFTP builds identical columns.
    ''' </summary>
    Public Class WICEndorseDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WICEndorse")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("SerialNumber", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("Sent", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' Identical in names, types and order to WICEndorseDataTable, under the name WICFTP. Rows move
    ''' between them by ItemArray without conversion.
    ''' </summary>
    Public Class WICFTPDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WICFTP")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("SerialNumber", GetType(String))
            Me.Columns.Add("DateAdded", GetType(Date))
            Me.Columns.Add("Sent", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' PeerGroup is text and FoodItemNbr is Integer. CurMARDate and FutMARDate are Date, and CurMAR
    ''' and FutMAR are Decimal. AllowSplitTender reads False on new rows.
    ''' </summary>
    Public Class WICPriceGroupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WICPriceGroup")
            Me.Columns.Add("PeerGroup", GetType(String))
            Me.Columns.Add("FoodItemNbr", GetType(Integer))
            Me.Columns.Add("CurMARDate", GetType(Date))
            Me.Columns.Add("CurMAR", GetType(Decimal))
            Me.Columns.Add("FutMARDate", GetType(Date))
            Me.Columns.Add("FutMAR", GetType(Decimal))
            Me.Columns.Add("AllowSplitTender", GetType(Boolean))
        End Sub
    End Class

    ''' <summary>
    ''' An invoice-style header with InvoiceID as Integer and UserID as String. OrderTotal is stored
    ''' alongside OrderSubTotal, OrderTax and Discount, and nothing here derives one from the
    ''' others.
    ''' </summary>
    Public Class WorkOrderDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WorkOrder")
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("CRVQty", GetType(Integer))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("Report", GetType(String))
            Me.Columns.Add("ReportName", GetType(String))
            Me.Columns.Add("TerminalID", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' One wide row joining department, item, customer, user, work-order header, work-order line
    ''' and location columns. Repeated names carry suffixes because a DataTable needs unique column
    ''' names: IDNumber1, Name1, CustomerID1, Cost1, PriceLevel1, Phone1, Fax1 and MSA1. Reading
    ''' IDNumber instead of IDNumber1 returns the department's number, not the user's.
    ''' </summary>
    Public Class workorder_receiptsetupDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("workorder receiptsetup")
            Me.Columns.Add("IDNumber", GetType(Integer))
            Me.Columns.Add("Name", GetType(String))
            Me.Columns.Add("AgeVerify", GetType(Boolean))
            Me.Columns.Add("Age", GetType(String))
            ' The tax-rate columns keep their spaces and String type, as in Department, so filters
            ' need "[Tax Rate1]" and arithmetic needs a conversion.
            Me.Columns.Add("Tax Rate1", GetType(String))
            Me.Columns.Add("Tax Rate2", GetType(String))
            Me.Columns.Add("Tax Rate3", GetType(String))
            Me.Columns.Add("Tax Rate4", GetType(String))
            Me.Columns.Add("TenderLimit_Low", GetType(Decimal))
            Me.Columns.Add("TenderLimit_High", GetType(Decimal))
            Me.Columns.Add("UseTimeRestrict", GetType(Boolean))
            Me.Columns.Add("TimeRestrict_Start", GetType(String))
            Me.Columns.Add("TimeRestrict_Stop", GetType(String))
            Me.Columns.Add("UPCCode", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("DepartmentID", GetType(String))
            Me.Columns.Add("Price", GetType(Decimal))
            Me.Columns.Add("PriceTwo", GetType(Decimal))
            Me.Columns.Add("PriceThree", GetType(Decimal))
            Me.Columns.Add("PriceFour", GetType(Decimal))
            Me.Columns.Add("PriceFive", GetType(Decimal))
            Me.Columns.Add("PriceSix", GetType(Decimal))
            Me.Columns.Add("PriceSeven", GetType(Decimal))
            Me.Columns.Add("PriceEight", GetType(Decimal))
            Me.Columns.Add("PriceNine", GetType(Decimal))
            Me.Columns.Add("PriceTen", GetType(Decimal))
            Me.Columns.Add("Taxed", GetType(Boolean))
            Me.Columns.Add("ReturnCode", GetType(String))
            Me.Columns.Add("PmtByWIC", GetType(Boolean))
            Me.Columns.Add("ManualPrice", GetType(Boolean))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Cost2", GetType(Decimal))
            Me.Columns.Add("PackSize", GetType(String))
            Me.Columns.Add("Points", GetType(Decimal))
            Me.Columns.Add("OnHand", GetType(Double))
            Me.Columns.Add("FoodStamp", GetType(Boolean))
            Me.Columns.Add("PromDescrip", GetType(String))
            Me.Columns.Add("Units", GetType(String))
            Me.Columns.Add("Promotion", GetType(String))
            Me.Columns.Add("DistributerShip", GetType(String))
            Me.Columns.Add("MPC", GetType(String))
            Me.Columns.Add("MeasureCode", GetType(String))
            Me.Columns.Add("SKU", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("MSACatCode", GetType(String))
            Me.Columns.Add("IDCategory", GetType(String))
            Me.Columns.Add("MessageID", GetType(String))
            Me.Columns.Add("TX", GetType(Boolean))
            Me.Columns.Add("Scale", GetType(Boolean))
            Me.Columns.Add("PriceEmbedded", GetType(Boolean))
            Me.Columns.Add("MSA", GetType(Boolean))
            Me.Columns.Add("MSA2", GetType(Boolean))
            Me.Columns.Add("ImagePath", GetType(String))
            Me.Columns.Add("MinimumQty", GetType(Double))
            Me.Columns.Add("SubMenu1", GetType(Boolean))
            Me.Columns.Add("SubMenu2", GetType(Boolean))
            Me.Columns.Add("PrintKitchen", GetType(Boolean))
            Me.Columns.Add("UsePromo", GetType(Boolean))
            Me.Columns.Add("PromoPrice", GetType(Decimal))
            Me.Columns.Add("PromoStartDate", GetType(Date))
            Me.Columns.Add("PromoStartTime", GetType(String))
            Me.Columns.Add("PromoEndDate", GetType(Date))
            Me.Columns.Add("PromoEndTime", GetType(String))
            Me.Columns.Add("UseMixandMatch", GetType(Boolean))
            Me.Columns.Add("MixandMatchID", GetType(String))
            Me.Columns.Add("ItemType", GetType(String))
            Me.Columns.Add("PresetCommission", GetType(Boolean))
            Me.Columns.Add("NoCommission", GetType(Boolean))
            Me.Columns.Add("DifferentCommision", GetType(Boolean))
            Me.Columns.Add("FixedAmountCommission", GetType(Decimal))
            Me.Columns.Add("MaximumCommisionAmount", GetType(Decimal))
            Me.Columns.Add("ProfitPercentCommission", GetType(Decimal))
            Me.Columns.Add("SalePercentCommission", GetType(Decimal))
            Me.Columns.Add("Vendor1", GetType(String))
            Me.Columns.Add("Vendor2", GetType(String))
            Me.Columns.Add("Vendor3", GetType(String))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CustomerNumber", GetType(String))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("FirstName", GetType(String))
            Me.Columns.Add("MiddleName", GetType(String))
            Me.Columns.Add("LastName", GetType(String))
            Me.Columns.Add("Contact", GetType(String))
            Me.Columns.Add("Phone", GetType(String))
            Me.Columns.Add("Workphone", GetType(String))
            Me.Columns.Add("Fax", GetType(String))
            Me.Columns.Add("Email", GetType(String))
            Me.Columns.Add("CreditLimit", GetType(Decimal))
            Me.Columns.Add("CreditCardNumber", GetType(String))
            Me.Columns.Add("ExpirationDate", GetType(Date))
            Me.Columns.Add("CardType", GetType(String))
            Me.Columns.Add("CardNo", GetType(String))
            Me.Columns.Add("ExpirationDateTwo", GetType(Date))
            Me.Columns.Add("FirstNameOnCard", GetType(String))
            Me.Columns.Add("LastNameOnCard", GetType(String))
            Me.Columns.Add("StreetNumber", GetType(String))
            Me.Columns.Add("ZipCodeOnCard", GetType(String))
            Me.Columns.Add("CVVTwo", GetType(String))
            Me.Columns.Add("PriceLevel", GetType(String))
            Me.Columns.Add("LastStatementDate", GetType(Date))
            Me.Columns.Add("LastStatementBalance", GetType(Decimal))
            Me.Columns.Add("CustomerBalance", GetType(Decimal))
            Me.Columns.Add("Note", GetType(String))
            Me.Columns.Add("Taxable", GetType(Boolean))
            Me.Columns.Add("StreetBill", GetType(String))
            Me.Columns.Add("ZipCodeBill", GetType(String))
            Me.Columns.Add("CityBill", GetType(String))
            Me.Columns.Add("StateBill", GetType(String))
            Me.Columns.Add("CountyBill", GetType(String))
            Me.Columns.Add("CountryBill", GetType(String))
            Me.Columns.Add("NameShip", GetType(String))
            Me.Columns.Add("StreetShip", GetType(String))
            Me.Columns.Add("ZipCodeShip", GetType(String))
            Me.Columns.Add("CityShip", GetType(String))
            Me.Columns.Add("StateShip", GetType(String))
            Me.Columns.Add("CountyShip", GetType(String))
            Me.Columns.Add("CountryShip", GetType(String))
            Me.Columns.Add("AttentionShip", GetType(String))
            Me.Columns.Add("StateLicense", GetType(String))
            Me.Columns.Add("TobaccoLicense", GetType(String))
            Me.Columns.Add("Balance", GetType(Decimal))
            Me.Columns.Add("LastPaymentAmount", GetType(Decimal))
            Me.Columns.Add("LastPaymentDate", GetType(Date))
            Me.Columns.Add("Ship", GetType(String))
            Me.Columns.Add("Payment", GetType(String))
            Me.Columns.Add("shiptonumber", GetType(Integer))
            Me.Columns.Add("MSA1", GetType(Boolean))
            Me.Columns.Add("AcceptPromo", GetType(String))
            Me.Columns.Add("ClassofTrade", GetType(String))
            Me.Columns.Add("PointsEarned", GetType(Decimal))
            Me.Columns.Add("IDNumber1", GetType(Integer))
            Me.Columns.Add("Name1", GetType(String))
            Me.Columns.Add("Password", GetType(String))
            Me.Columns.Add("Supervisor", GetType(String))
            Me.Columns.Add("DateLastLogged", GetType(Date))
            Me.Columns.Add("TimeLastLogged", GetType(Date))
            Me.Columns.Add("SignedOn", GetType(String))
            Me.Columns.Add("POSNumber", GetType(String))
            Me.Columns.Add("Level", GetType(String))
            Me.Columns.Add("Adress", GetType(String))
            Me.Columns.Add("Telephone Number", GetType(String))
            Me.Columns.Add("Date of Birth", GetType(Date))
            Me.Columns.Add("Date Hired", GetType(Date))
            Me.Columns.Add("Remarks", GetType(String))
            Me.Columns.Add("InvoiceID", GetType(Integer))
            Me.Columns.Add("UserID", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("OrderSubTotal", GetType(Decimal))
            Me.Columns.Add("OrderTax", GetType(Decimal))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
            Me.Columns.Add("Discount", GetType(Decimal))
            Me.Columns.Add("CustomerID1", GetType(Integer))
            Me.Columns.Add("ItemQty", GetType(Integer))
            Me.Columns.Add("CRVQty", GetType(Integer))
            Me.Columns.Add("Comments", GetType(String))
            Me.Columns.Add("Report", GetType(String))
            Me.Columns.Add("ReportName", GetType(String))
            Me.Columns.Add("TerminalID", GetType(String))
            Me.Columns.Add("InvoiceDetailID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("Cost1", GetType(Decimal))
            ' Tax is Decimal here and in WorkOrderItems, but Double in InvoiceDetails,
            ' PurchaseOrderDetails and LayawayDetails. Code shared between these tables has to
            ' convert Tax to one type first.
            Me.Columns.Add("Tax", GetType(Decimal))
            Me.Columns.Add("DeptID", GetType(String))
            Me.Columns.Add("PriceLevel1", GetType(String))
            Me.Columns.Add("Number", GetType(String))
            Me.Columns.Add("LocationName", GetType(String))
            Me.Columns.Add("AddressOne", GetType(String))
            Me.Columns.Add("AddressTwo", GetType(String))
            Me.Columns.Add("City", GetType(String))
            Me.Columns.Add("State", GetType(String))
            Me.Columns.Add("ZipCode", GetType(String))
            Me.Columns.Add("Country", GetType(String))
            Me.Columns.Add("PhoneMSA", GetType(String))
            Me.Columns.Add("Phone1", GetType(String))
            Me.Columns.Add("FaxMSA", GetType(String))
            Me.Columns.Add("Fax1", GetType(String))
            ' VendorID is String here but Integer in Vendors and Receiving. A value taken from
            ' this row has to go through CInt before it is compared with those.
            Me.Columns.Add("VendorID", GetType(String))
            Me.Columns.Add("ProjID", GetType(String))
            Me.Columns.Add("ContactFirst", GetType(String))
            Me.Columns.Add("ContactLast", GetType(String))
            Me.Columns.Add("ContactNumber", GetType(String))
            Me.Columns.Add("MeasuresPur", GetType(String))
            Me.Columns.Add("MeasuresBid", GetType(String))
            Me.Columns.Add("MeasuresSid", GetType(String))
            Me.Columns.Add("InventoryResubmission", GetType(String))
            Me.Columns.Add("MeasureCodeOne", GetType(String))
            Me.Columns.Add("MeasureCodeTwo", GetType(String))
            Me.Columns.Add("CommentsOne", GetType(String))
            Me.Columns.Add("CommentsTwo", GetType(String))
            Me.Columns.Add("CommentsThree", GetType(String))
            Me.Columns.Add("CommentsFour", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' InvoiceDetailID and OrderID are Integer, Qty is Double, and UnitPrice, Cost and Tax are
    ''' Decimal. The department column is named DepartmentID here, not DeptID as in InvoiceDetails.
    ''' </summary>
    Public Class WorkOrderItemsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WorkOrderItems")
            Me.Columns.Add("InvoiceDetailID", GetType(Integer))
            Me.Columns.Add("OrderID", GetType(Integer))
            Me.Columns.Add("ProductID", GetType(String))
            Me.Columns.Add("ItemDescription", GetType(String))
            Me.Columns.Add("Qty", GetType(Double))
            Me.Columns.Add("UnitPrice", GetType(Decimal))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("Tax", GetType(Decimal))
            Me.Columns.Add("DepartmentID", GetType(String))
        End Sub
    End Class

    ''' <summary>
    ''' InvoiceId is lower-case d and Integer, CustomerID is Integer, ItemQty is Double and
    ''' OrderTotal is Decimal. POMain has the same shape, with VendorID and Name in place of
    ''' CustomerID and CompanyName.
    ''' </summary>
    Public Class WorkOrderMainDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("WorkOrderMain")
            Me.Columns.Add("InvoiceId", GetType(Integer))
            Me.Columns.Add("CustomerID", GetType(Integer))
            Me.Columns.Add("CompanyName", GetType(String))
            Me.Columns.Add("OrderDate", GetType(Date))
            Me.Columns.Add("ItemQty", GetType(Double))
            Me.Columns.Add("PO", GetType(String))
            Me.Columns.Add("OrderTotal", GetType(Decimal))
        End Sub
    End Class

End Class
