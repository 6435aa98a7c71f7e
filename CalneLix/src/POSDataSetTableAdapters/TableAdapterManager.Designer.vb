Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _addedPLUSTableAdapter As AddedPLUSTableAdapter
        
        Private _adjustmentsTableAdapter As AdjustmentsTableAdapter
        
        Private _assignedRegistersTableAdapter As AssignedRegistersTableAdapter
        
        Private _autoNum_InvoiceTableAdapter As AutoNum_InvoiceTableAdapter
        
        Private _backupTableAdapter As BackupTableAdapter
        
        Private _canceledInvoicesTableAdapter As CanceledInvoicesTableAdapter
        
        Private _configurationTableAdapter As ConfigurationTableAdapter
        
        Private _invoiceDetailsTableAdapter As InvoiceDetailsTableAdapter
        
        Private _locationInfoTableAdapter As LocationInfoTableAdapter
        
        Private _messagesTableAdapter As MessagesTableAdapter
        
        Private _itemMessagesTableAdapter As ItemMessagesTableAdapter
        
        Private _priceGroupTableAdapter As PriceGroupTableAdapter
        
        Private _tendersTableAdapter As TendersTableAdapter
        
        Private _priceChangeHistoryTableAdapter As PriceChangeHistoryTableAdapter
        
        Private _invoicesTableAdapter As InvoicesTableAdapter
        
        Private _departmentNameTableAdapter As DepartmentNameTableAdapter
        
        Private _receiptSetupTableAdapter As ReceiptSetupTableAdapter
        
        Private _terminalTableAdapter As TerminalTableAdapter
        
        Private _vendorNameTableAdapter As VendorNameTableAdapter
        
        Private _workOrderTableAdapter As WorkOrderTableAdapter
        
        Private _taxInfoTableAdapter As TaxInfoTableAdapter
        
        Private _itemTypeTableAdapter As ItemTypeTableAdapter
        
        Private _lotMatrixTableAdapter As LotMatrixTableAdapter
        
        Private _priceChangeTableAdapter As PriceChangeTableAdapter
        
        Private _salesRepsTableAdapter As SalesRepsTableAdapter
        
        Private _salesRepsposTableAdapter As SalesRepsposTableAdapter
        
        Private _layawaySetupTableAdapter As LayawaySetupTableAdapter
        
        Private _layawayOpenTableAdapter As LayawayOpenTableAdapter
        
        Private _layawayTableAdapter As LayawayTableAdapter
        
        Private _layawayPaymentsTableAdapter As LayawayPaymentsTableAdapter
        
        Private _layawayDetailsTableAdapter As LayawayDetailsTableAdapter
        
        Private _shiftReportTableAdapter As ShiftReportTableAdapter
        
        Private _securityLevelsTableAdapter As SecurityLevelsTableAdapter
        
        Private _appointmentsTableAdapter As AppointmentsTableAdapter
        
        Private _serialTableAdapter As SerialTableAdapter
        
        Private _vendorName1TableAdapter As VendorName1TableAdapter
        
        Private _vendorName2TableAdapter As VendorName2TableAdapter
        
        Private _inventoryTableAdapter As InventoryTableAdapter
        
        Private _inventoryReceivingTableAdapter As InventoryReceivingTableAdapter
        
        Private _takeInventoryTableAdapter As TakeInventoryTableAdapter
        
        Private _serviceDeptDiagCodesTableAdapter As ServiceDeptDiagCodesTableAdapter
        
        Private _serviceDeptCheckListTableAdapter As ServiceDeptCheckListTableAdapter
        
        Private _shipPayTableAdapter As ShipPayTableAdapter
        
        Private _billingCustomersTableAdapter As BillingCustomersTableAdapter
        
        Private _billingRecentInvoicesTableAdapter As BillingRecentInvoicesTableAdapter
        
        Private _billingOldestInvoicesTableAdapter As BillingOldestInvoicesTableAdapter
        
        Private _billingOutstandingAmountsTableAdapter As BillingOutstandingAmountsTableAdapter
        
        Private _billingReminderTableAdapter As BillingReminderTableAdapter
        
        Private _mercuryBatchTableAdapter As MercuryBatchTableAdapter
        
        Private _ticketSystemEntryTableAdapter As TicketSystemEntryTableAdapter
        
        Private _ticketSystemClosedTableAdapter As TicketSystemClosedTableAdapter
        
        Private _vendorsTableAdapter As VendorsTableAdapter
        
        Private _orderFormTableAdapter As OrderFormTableAdapter
        
        Private _terminalMessageTableAdapter As TerminalMessageTableAdapter
        
        Private _authPurchaserTableAdapter As AuthPurchaserTableAdapter
        
        Private _pONumbersTableAdapter As PONumbersTableAdapter
        
        Private _stockFinderTableAdapter As StockFinderTableAdapter
        
        Private _quickPriceCahngeTableAdapter As QuickPriceCahngeTableAdapter
        
        Private _categoryTableAdapter As CategoryTableAdapter
        
        Private _quickItemAddTableAdapter As QuickItemAddTableAdapter
        
        Private _departmentTableAdapter As DepartmentTableAdapter
        
        Private _discontinuedTableAdapter As DiscontinuedTableAdapter
        
        Private _wICPriceGroupTableAdapter As WICPriceGroupTableAdapter
        
        Private _alternateSKUTableAdapter As AlternateSKUTableAdapter
        
        Private _imagesPortTableAdapter As ImagesPortTableAdapter
        
        Private _subMenuTableAdapter As SubMenuTableAdapter
        
        Private _slideShowTableAdapter As SlideShowTableAdapter
        
        Private _logoTableAdapter As LogoTableAdapter
        
        Private _returnCodeTableAdapter As ReturnCodeTableAdapter
        
        Private _uS_Zip_CodesTableAdapter As US_Zip_CodesTableAdapter
        
        Private _adjustments1TableAdapter As Adjustments1TableAdapter
        
        Private _auditTableAdapter As AuditTableAdapter
        
        Private _purchaseOrderDetailsTableAdapter As PurchaseOrderDetailsTableAdapter
        
        Private _usersTableAdapter As UsersTableAdapter
        
        Private _handHeld_NewItemsTableAdapter As HandHeld_NewItemsTableAdapter
        
        Private _handHeld_NewPricesTableAdapter As HandHeld_NewPricesTableAdapter
        
        Private _authPurchaser1TableAdapter As AuthPurchaser1TableAdapter
        
        Private _caseSkuTableAdapter As CaseSkuTableAdapter
        
        Private _reasonCodesTableAdapter As ReasonCodesTableAdapter
        
        Private _settingsTableAdapter As SettingsTableAdapter
        
        Private _offlineTablesTableAdapter As OfflineTablesTableAdapter
        
        Private _wICFTPTableAdapter As WICFTPTableAdapter
        
        Private _loginTableAdapter As LoginTableAdapter
        
        Private _customersPOSTableAdapter As CustomersPOSTableAdapter
        
        Private _customersTableAdapter As CustomersTableAdapter
        
        Private _freeMealsTableAdapter As FreeMealsTableAdapter
        
        Private _dailyDealTableAdapter As DailyDealTableAdapter
        
        Private _dailyDealExpTableAdapter As DailyDealExpTableAdapter
        
        Private _dailyDealAlreadySoldTableAdapter As DailyDealAlreadySoldTableAdapter
        
        Private _discountDescriptionTableAdapter As DiscountDescriptionTableAdapter
        
        Private _bankTableAdapter As BankTableAdapter
        
        Private _bank_ReconTableAdapter As Bank_ReconTableAdapter
        
        Private _checks1TableAdapter As Checks1TableAdapter
        
        Private _reportDatesTableAdapter As ReportDatesTableAdapter
        
        Private _editClockInTableAdapter As EditClockInTableAdapter
        
        Private _clockInTableAdapter As ClockInTableAdapter
        
        Private _buyDownTableAdapter As BuyDownTableAdapter
        
        Private _mixandMatchTableAdapter As MixandMatchTableAdapter
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._addedPLUSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._adjustmentsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._assignedRegistersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._autoNum_InvoiceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._backupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._canceledInvoicesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._configurationTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoiceDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._locationInfoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._messagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemMessagesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._priceGroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tendersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._priceChangeHistoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._invoicesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._departmentNameTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._receiptSetupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._terminalTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vendorNameTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._workOrderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taxInfoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lotMatrixTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._priceChangeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesRepsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesRepsposTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._layawaySetupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._layawayOpenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._layawayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._layawayPaymentsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._layawayDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shiftReportTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._securityLevelsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._appointmentsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serialTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vendorName1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vendorName2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._inventoryReceivingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._takeInventoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serviceDeptDiagCodesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._serviceDeptCheckListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._shipPayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._billingCustomersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._billingRecentInvoicesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._billingOldestInvoicesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._billingOutstandingAmountsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._billingReminderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mercuryBatchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ticketSystemEntryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ticketSystemClosedTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vendorsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._orderFormTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._terminalMessageTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._authPurchaserTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pONumbersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._stockFinderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quickPriceCahngeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._quickItemAddTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._departmentTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._discontinuedTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wICPriceGroupTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._alternateSKUTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._imagesPortTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._subMenuTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._slideShowTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._logoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._returnCodeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._uS_Zip_CodesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._adjustments1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._auditTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._purchaseOrderDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._handHeld_NewItemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._handHeld_NewPricesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._authPurchaser1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._caseSkuTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reasonCodesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._offlineTablesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._wICFTPTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customersPOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._customersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._freeMealsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyDealTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyDealExpTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyDealAlreadySoldTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._discountDescriptionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bankTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._bank_ReconTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._checks1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._reportDatesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._editClockInTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._clockInTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._buyDownTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mixandMatchTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
