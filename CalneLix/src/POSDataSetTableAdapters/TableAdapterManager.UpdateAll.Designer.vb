Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As POSDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._addedPLUSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._addedPLUSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._adjustmentsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._adjustmentsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._assignedRegistersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._assignedRegistersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._autoNum_InvoiceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._autoNum_InvoiceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._backupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._backupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._canceledInvoicesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._canceledInvoicesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._configurationTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._configurationTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._invoiceDetailsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoiceDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._locationInfoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._locationInfoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._messagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._messagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemMessagesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itemMessagesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._priceGroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._priceGroupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._tendersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tendersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._priceChangeHistoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._priceChangeHistoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._invoicesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._invoicesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._departmentNameTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._departmentNameTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._receiptSetupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._receiptSetupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._terminalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._terminalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._vendorNameTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vendorNameTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._workOrderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._workOrderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._taxInfoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taxInfoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._itemTypeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._itemTypeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._lotMatrixTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lotMatrixTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._priceChangeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._priceChangeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._salesRepsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesRepsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._salesRepsposTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesRepsposTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._layawaySetupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._layawaySetupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._layawayOpenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._layawayOpenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._layawayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._layawayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._layawayPaymentsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._layawayPaymentsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._layawayDetailsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._layawayDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._shiftReportTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shiftReportTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._securityLevelsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._securityLevelsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._appointmentsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._appointmentsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._serialTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serialTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._vendorName1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vendorName1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._vendorName2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vendorName2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._inventoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._inventoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._inventoryReceivingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._inventoryReceivingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._takeInventoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._takeInventoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._serviceDeptDiagCodesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serviceDeptDiagCodesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._serviceDeptCheckListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._serviceDeptCheckListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._shipPayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._shipPayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._billingCustomersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._billingCustomersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._billingRecentInvoicesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._billingRecentInvoicesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._billingOldestInvoicesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._billingOldestInvoicesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._billingOutstandingAmountsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._billingOutstandingAmountsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._billingReminderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._billingReminderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mercuryBatchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mercuryBatchTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._ticketSystemEntryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ticketSystemEntryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._ticketSystemClosedTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ticketSystemClosedTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._vendorsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vendorsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._orderFormTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._orderFormTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._terminalMessageTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._terminalMessageTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._authPurchaserTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._authPurchaserTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._pONumbersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pONumbersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._stockFinderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._stockFinderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._quickPriceCahngeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quickPriceCahngeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._categoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._categoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._quickItemAddTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._quickItemAddTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._departmentTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._departmentTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._discontinuedTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._discontinuedTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._wICPriceGroupTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._wICPriceGroupTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._alternateSKUTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._alternateSKUTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._imagesPortTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._imagesPortTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._subMenuTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._subMenuTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._slideShowTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._slideShowTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._logoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._logoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._returnCodeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._returnCodeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._uS_Zip_CodesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._uS_Zip_CodesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._adjustments1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._adjustments1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._auditTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._auditTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._purchaseOrderDetailsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._purchaseOrderDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._usersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._usersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._handHeld_NewItemsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._handHeld_NewItemsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._handHeld_NewPricesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._handHeld_NewPricesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._authPurchaser1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._authPurchaser1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._caseSkuTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._caseSkuTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._reasonCodesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reasonCodesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._settingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._settingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._offlineTablesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._offlineTablesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._wICFTPTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._wICFTPTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._loginTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loginTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._customersPOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customersPOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._customersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._customersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._freeMealsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._freeMealsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._dailyDealTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyDealTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._dailyDealExpTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyDealExpTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._dailyDealAlreadySoldTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyDealAlreadySoldTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._discountDescriptionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._discountDescriptionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._bankTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bankTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._bank_ReconTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bank_ReconTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._checks1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._checks1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._reportDatesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._reportDatesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._editClockInTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._editClockInTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._clockInTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._clockInTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._buyDownTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._buyDownTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            If ((Not (Me._mixandMatchTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mixandMatchTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection string.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transactions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                If (Not (Me._addedPLUSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._addedPLUSTableAdapter, Me._addedPLUSTableAdapter.Connection)
                    Me._addedPLUSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._addedPLUSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._addedPLUSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._addedPLUSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._addedPLUSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._adjustmentsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._adjustmentsTableAdapter, Me._adjustmentsTableAdapter.Connection)
                    Me._adjustmentsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._adjustmentsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._adjustmentsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._adjustmentsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._adjustmentsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._assignedRegistersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._assignedRegistersTableAdapter, Me._assignedRegistersTableAdapter.Connection)
                    Me._assignedRegistersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._assignedRegistersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._assignedRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._assignedRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._assignedRegistersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._autoNum_InvoiceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._autoNum_InvoiceTableAdapter, Me._autoNum_InvoiceTableAdapter.Connection)
                    Me._autoNum_InvoiceTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._autoNum_InvoiceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._autoNum_InvoiceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._autoNum_InvoiceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._autoNum_InvoiceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._backupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._backupTableAdapter, Me._backupTableAdapter.Connection)
                    Me._backupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._backupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._backupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._backupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._backupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._canceledInvoicesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._canceledInvoicesTableAdapter, Me._canceledInvoicesTableAdapter.Connection)
                    Me._canceledInvoicesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._canceledInvoicesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._canceledInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._canceledInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._canceledInvoicesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._configurationTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._configurationTableAdapter, Me._configurationTableAdapter.Connection)
                    Me._configurationTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._configurationTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._configurationTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._configurationTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._configurationTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoiceDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoiceDetailsTableAdapter, Me._invoiceDetailsTableAdapter.Connection)
                    Me._invoiceDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoiceDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoiceDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoiceDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._locationInfoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._locationInfoTableAdapter, Me._locationInfoTableAdapter.Connection)
                    Me._locationInfoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._locationInfoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._locationInfoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._locationInfoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._locationInfoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._messagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._messagesTableAdapter, Me._messagesTableAdapter.Connection)
                    Me._messagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._messagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._messagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._messagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._messagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemMessagesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemMessagesTableAdapter, Me._itemMessagesTableAdapter.Connection)
                    Me._itemMessagesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemMessagesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemMessagesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemMessagesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemMessagesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._priceGroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._priceGroupTableAdapter, Me._priceGroupTableAdapter.Connection)
                    Me._priceGroupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._priceGroupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._priceGroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._priceGroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._priceGroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tendersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tendersTableAdapter, Me._tendersTableAdapter.Connection)
                    Me._tendersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tendersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tendersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tendersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tendersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._priceChangeHistoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._priceChangeHistoryTableAdapter, Me._priceChangeHistoryTableAdapter.Connection)
                    Me._priceChangeHistoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._priceChangeHistoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._priceChangeHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._priceChangeHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._priceChangeHistoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._invoicesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._invoicesTableAdapter, Me._invoicesTableAdapter.Connection)
                    Me._invoicesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._invoicesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._invoicesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._invoicesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._invoicesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._departmentNameTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._departmentNameTableAdapter, Me._departmentNameTableAdapter.Connection)
                    Me._departmentNameTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._departmentNameTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._departmentNameTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._departmentNameTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._departmentNameTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._receiptSetupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._receiptSetupTableAdapter, Me._receiptSetupTableAdapter.Connection)
                    Me._receiptSetupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._receiptSetupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._receiptSetupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._receiptSetupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._receiptSetupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._terminalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._terminalTableAdapter, Me._terminalTableAdapter.Connection)
                    Me._terminalTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._terminalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._terminalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._terminalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._terminalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vendorNameTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vendorNameTableAdapter, Me._vendorNameTableAdapter.Connection)
                    Me._vendorNameTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorNameTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vendorNameTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vendorNameTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vendorNameTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workOrderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workOrderTableAdapter, Me._workOrderTableAdapter.Connection)
                    Me._workOrderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._workOrderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._workOrderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._workOrderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workOrderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taxInfoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taxInfoTableAdapter, Me._taxInfoTableAdapter.Connection)
                    Me._taxInfoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._taxInfoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._taxInfoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taxInfoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taxInfoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._itemTypeTableAdapter, Me._itemTypeTableAdapter.Connection)
                    Me._itemTypeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._itemTypeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._itemTypeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._itemTypeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._itemTypeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lotMatrixTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lotMatrixTableAdapter, Me._lotMatrixTableAdapter.Connection)
                    Me._lotMatrixTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lotMatrixTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lotMatrixTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lotMatrixTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lotMatrixTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._priceChangeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._priceChangeTableAdapter, Me._priceChangeTableAdapter.Connection)
                    Me._priceChangeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._priceChangeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._priceChangeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._priceChangeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._priceChangeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesRepsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesRepsTableAdapter, Me._salesRepsTableAdapter.Connection)
                    Me._salesRepsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesRepsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesRepsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesRepsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesRepsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesRepsposTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesRepsposTableAdapter, Me._salesRepsposTableAdapter.Connection)
                    Me._salesRepsposTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._salesRepsposTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._salesRepsposTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesRepsposTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesRepsposTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._layawaySetupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._layawaySetupTableAdapter, Me._layawaySetupTableAdapter.Connection)
                    Me._layawaySetupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._layawaySetupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._layawaySetupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._layawaySetupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._layawaySetupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._layawayOpenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._layawayOpenTableAdapter, Me._layawayOpenTableAdapter.Connection)
                    Me._layawayOpenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayOpenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._layawayOpenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._layawayOpenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._layawayOpenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._layawayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._layawayTableAdapter, Me._layawayTableAdapter.Connection)
                    Me._layawayTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._layawayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._layawayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._layawayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._layawayPaymentsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._layawayPaymentsTableAdapter, Me._layawayPaymentsTableAdapter.Connection)
                    Me._layawayPaymentsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayPaymentsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._layawayPaymentsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._layawayPaymentsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._layawayPaymentsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._layawayDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._layawayDetailsTableAdapter, Me._layawayDetailsTableAdapter.Connection)
                    Me._layawayDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._layawayDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._layawayDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._layawayDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shiftReportTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shiftReportTableAdapter, Me._shiftReportTableAdapter.Connection)
                    Me._shiftReportTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shiftReportTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shiftReportTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shiftReportTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shiftReportTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._securityLevelsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._securityLevelsTableAdapter, Me._securityLevelsTableAdapter.Connection)
                    Me._securityLevelsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._securityLevelsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._securityLevelsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._securityLevelsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._securityLevelsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._appointmentsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._appointmentsTableAdapter, Me._appointmentsTableAdapter.Connection)
                    Me._appointmentsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._appointmentsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._appointmentsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._appointmentsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._appointmentsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serialTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serialTableAdapter, Me._serialTableAdapter.Connection)
                    Me._serialTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serialTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serialTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serialTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serialTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vendorName1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vendorName1TableAdapter, Me._vendorName1TableAdapter.Connection)
                    Me._vendorName1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorName1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vendorName1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vendorName1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vendorName1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vendorName2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vendorName2TableAdapter, Me._vendorName2TableAdapter.Connection)
                    Me._vendorName2TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorName2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vendorName2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vendorName2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vendorName2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inventoryTableAdapter, Me._inventoryTableAdapter.Connection)
                    Me._inventoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inventoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inventoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._inventoryReceivingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._inventoryReceivingTableAdapter, Me._inventoryReceivingTableAdapter.Connection)
                    Me._inventoryReceivingTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._inventoryReceivingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._inventoryReceivingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._inventoryReceivingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._inventoryReceivingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._takeInventoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._takeInventoryTableAdapter, Me._takeInventoryTableAdapter.Connection)
                    Me._takeInventoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._takeInventoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._takeInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._takeInventoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._takeInventoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serviceDeptDiagCodesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serviceDeptDiagCodesTableAdapter, Me._serviceDeptDiagCodesTableAdapter.Connection)
                    Me._serviceDeptDiagCodesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serviceDeptDiagCodesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serviceDeptDiagCodesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serviceDeptDiagCodesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serviceDeptDiagCodesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._serviceDeptCheckListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._serviceDeptCheckListTableAdapter, Me._serviceDeptCheckListTableAdapter.Connection)
                    Me._serviceDeptCheckListTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._serviceDeptCheckListTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._serviceDeptCheckListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._serviceDeptCheckListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._serviceDeptCheckListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._shipPayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._shipPayTableAdapter, Me._shipPayTableAdapter.Connection)
                    Me._shipPayTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._shipPayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._shipPayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._shipPayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._shipPayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._billingCustomersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._billingCustomersTableAdapter, Me._billingCustomersTableAdapter.Connection)
                    Me._billingCustomersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._billingCustomersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._billingCustomersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._billingCustomersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._billingCustomersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._billingRecentInvoicesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._billingRecentInvoicesTableAdapter, Me._billingRecentInvoicesTableAdapter.Connection)
                    Me._billingRecentInvoicesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._billingRecentInvoicesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._billingRecentInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._billingRecentInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._billingRecentInvoicesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._billingOldestInvoicesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._billingOldestInvoicesTableAdapter, Me._billingOldestInvoicesTableAdapter.Connection)
                    Me._billingOldestInvoicesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._billingOldestInvoicesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._billingOldestInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._billingOldestInvoicesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._billingOldestInvoicesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._billingOutstandingAmountsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._billingOutstandingAmountsTableAdapter, Me._billingOutstandingAmountsTableAdapter.Connection)
                    Me._billingOutstandingAmountsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._billingOutstandingAmountsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._billingOutstandingAmountsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._billingOutstandingAmountsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._billingOutstandingAmountsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._billingReminderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._billingReminderTableAdapter, Me._billingReminderTableAdapter.Connection)
                    Me._billingReminderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._billingReminderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._billingReminderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._billingReminderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._billingReminderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mercuryBatchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mercuryBatchTableAdapter, Me._mercuryBatchTableAdapter.Connection)
                    Me._mercuryBatchTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mercuryBatchTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mercuryBatchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mercuryBatchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mercuryBatchTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ticketSystemEntryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ticketSystemEntryTableAdapter, Me._ticketSystemEntryTableAdapter.Connection)
                    Me._ticketSystemEntryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ticketSystemEntryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ticketSystemEntryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ticketSystemEntryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ticketSystemEntryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ticketSystemClosedTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ticketSystemClosedTableAdapter, Me._ticketSystemClosedTableAdapter.Connection)
                    Me._ticketSystemClosedTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ticketSystemClosedTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ticketSystemClosedTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ticketSystemClosedTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ticketSystemClosedTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vendorsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vendorsTableAdapter, Me._vendorsTableAdapter.Connection)
                    Me._vendorsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vendorsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vendorsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vendorsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._orderFormTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._orderFormTableAdapter, Me._orderFormTableAdapter.Connection)
                    Me._orderFormTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._orderFormTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._orderFormTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._orderFormTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._orderFormTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._terminalMessageTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._terminalMessageTableAdapter, Me._terminalMessageTableAdapter.Connection)
                    Me._terminalMessageTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._terminalMessageTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._terminalMessageTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._terminalMessageTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._terminalMessageTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._authPurchaserTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._authPurchaserTableAdapter, Me._authPurchaserTableAdapter.Connection)
                    Me._authPurchaserTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._authPurchaserTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._authPurchaserTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._authPurchaserTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._authPurchaserTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pONumbersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pONumbersTableAdapter, Me._pONumbersTableAdapter.Connection)
                    Me._pONumbersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pONumbersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pONumbersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pONumbersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pONumbersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._stockFinderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._stockFinderTableAdapter, Me._stockFinderTableAdapter.Connection)
                    Me._stockFinderTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._stockFinderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._stockFinderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._stockFinderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._stockFinderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quickPriceCahngeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quickPriceCahngeTableAdapter, Me._quickPriceCahngeTableAdapter.Connection)
                    Me._quickPriceCahngeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quickPriceCahngeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quickPriceCahngeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quickPriceCahngeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quickPriceCahngeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._categoryTableAdapter, Me._categoryTableAdapter.Connection)
                    Me._categoryTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._categoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._categoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._categoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._quickItemAddTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._quickItemAddTableAdapter, Me._quickItemAddTableAdapter.Connection)
                    Me._quickItemAddTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._quickItemAddTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._quickItemAddTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._quickItemAddTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._quickItemAddTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._departmentTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._departmentTableAdapter, Me._departmentTableAdapter.Connection)
                    Me._departmentTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._departmentTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._departmentTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._departmentTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._departmentTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._discontinuedTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._discontinuedTableAdapter, Me._discontinuedTableAdapter.Connection)
                    Me._discontinuedTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._discontinuedTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._discontinuedTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._discontinuedTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._discontinuedTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wICPriceGroupTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wICPriceGroupTableAdapter, Me._wICPriceGroupTableAdapter.Connection)
                    Me._wICPriceGroupTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wICPriceGroupTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wICPriceGroupTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wICPriceGroupTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wICPriceGroupTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._alternateSKUTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._alternateSKUTableAdapter, Me._alternateSKUTableAdapter.Connection)
                    Me._alternateSKUTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._alternateSKUTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._alternateSKUTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._alternateSKUTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._alternateSKUTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._imagesPortTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._imagesPortTableAdapter, Me._imagesPortTableAdapter.Connection)
                    Me._imagesPortTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._imagesPortTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._imagesPortTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._imagesPortTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._imagesPortTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._subMenuTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._subMenuTableAdapter, Me._subMenuTableAdapter.Connection)
                    Me._subMenuTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._subMenuTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._subMenuTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._subMenuTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._subMenuTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._slideShowTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._slideShowTableAdapter, Me._slideShowTableAdapter.Connection)
                    Me._slideShowTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._slideShowTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._slideShowTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._slideShowTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._slideShowTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._logoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._logoTableAdapter, Me._logoTableAdapter.Connection)
                    Me._logoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._logoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._logoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._logoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._logoTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._returnCodeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._returnCodeTableAdapter, Me._returnCodeTableAdapter.Connection)
                    Me._returnCodeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._returnCodeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._returnCodeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._returnCodeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._returnCodeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._uS_Zip_CodesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._uS_Zip_CodesTableAdapter, Me._uS_Zip_CodesTableAdapter.Connection)
                    Me._uS_Zip_CodesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._uS_Zip_CodesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._uS_Zip_CodesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._uS_Zip_CodesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._uS_Zip_CodesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._adjustments1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._adjustments1TableAdapter, Me._adjustments1TableAdapter.Connection)
                    Me._adjustments1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._adjustments1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._adjustments1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._adjustments1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._adjustments1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._auditTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._auditTableAdapter, Me._auditTableAdapter.Connection)
                    Me._auditTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._auditTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._auditTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._auditTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._auditTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._purchaseOrderDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._purchaseOrderDetailsTableAdapter, Me._purchaseOrderDetailsTableAdapter.Connection)
                    Me._purchaseOrderDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseOrderDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._purchaseOrderDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._purchaseOrderDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._purchaseOrderDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._usersTableAdapter, Me._usersTableAdapter.Connection)
                    Me._usersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._usersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._usersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._usersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._handHeld_NewItemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._handHeld_NewItemsTableAdapter, Me._handHeld_NewItemsTableAdapter.Connection)
                    Me._handHeld_NewItemsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._handHeld_NewItemsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._handHeld_NewItemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._handHeld_NewItemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._handHeld_NewItemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._handHeld_NewPricesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._handHeld_NewPricesTableAdapter, Me._handHeld_NewPricesTableAdapter.Connection)
                    Me._handHeld_NewPricesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._handHeld_NewPricesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._handHeld_NewPricesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._handHeld_NewPricesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._handHeld_NewPricesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._authPurchaser1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._authPurchaser1TableAdapter, Me._authPurchaser1TableAdapter.Connection)
                    Me._authPurchaser1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._authPurchaser1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._authPurchaser1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._authPurchaser1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._authPurchaser1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._caseSkuTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._caseSkuTableAdapter, Me._caseSkuTableAdapter.Connection)
                    Me._caseSkuTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._caseSkuTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._caseSkuTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._caseSkuTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._caseSkuTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reasonCodesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reasonCodesTableAdapter, Me._reasonCodesTableAdapter.Connection)
                    Me._reasonCodesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._reasonCodesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._reasonCodesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reasonCodesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reasonCodesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._settingsTableAdapter, Me._settingsTableAdapter.Connection)
                    Me._settingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._settingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._settingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._settingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._offlineTablesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._offlineTablesTableAdapter, Me._offlineTablesTableAdapter.Connection)
                    Me._offlineTablesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._offlineTablesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._offlineTablesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._offlineTablesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._offlineTablesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._wICFTPTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._wICFTPTableAdapter, Me._wICFTPTableAdapter.Connection)
                    Me._wICFTPTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._wICFTPTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._wICFTPTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._wICFTPTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._wICFTPTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loginTableAdapter, Me._loginTableAdapter.Connection)
                    Me._loginTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._loginTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._loginTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loginTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loginTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customersPOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customersPOSTableAdapter, Me._customersPOSTableAdapter.Connection)
                    Me._customersPOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customersPOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customersPOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customersPOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customersPOSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._customersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._customersTableAdapter, Me._customersTableAdapter.Connection)
                    Me._customersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._customersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._customersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._customersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._customersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._freeMealsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._freeMealsTableAdapter, Me._freeMealsTableAdapter.Connection)
                    Me._freeMealsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._freeMealsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._freeMealsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._freeMealsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._freeMealsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyDealTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyDealTableAdapter, Me._dailyDealTableAdapter.Connection)
                    Me._dailyDealTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyDealTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dailyDealTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyDealTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyDealTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyDealExpTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyDealExpTableAdapter, Me._dailyDealExpTableAdapter.Connection)
                    Me._dailyDealExpTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyDealExpTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dailyDealExpTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyDealExpTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyDealExpTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyDealAlreadySoldTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyDealAlreadySoldTableAdapter, Me._dailyDealAlreadySoldTableAdapter.Connection)
                    Me._dailyDealAlreadySoldTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyDealAlreadySoldTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dailyDealAlreadySoldTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyDealAlreadySoldTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyDealAlreadySoldTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._discountDescriptionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._discountDescriptionTableAdapter, Me._discountDescriptionTableAdapter.Connection)
                    Me._discountDescriptionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._discountDescriptionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._discountDescriptionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._discountDescriptionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._discountDescriptionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bankTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bankTableAdapter, Me._bankTableAdapter.Connection)
                    Me._bankTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bankTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bankTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bankTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bankTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bank_ReconTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bank_ReconTableAdapter, Me._bank_ReconTableAdapter.Connection)
                    Me._bank_ReconTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._bank_ReconTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._bank_ReconTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bank_ReconTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bank_ReconTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._checks1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._checks1TableAdapter, Me._checks1TableAdapter.Connection)
                    Me._checks1TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._checks1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._checks1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._checks1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._checks1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._reportDatesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._reportDatesTableAdapter, Me._reportDatesTableAdapter.Connection)
                    Me._reportDatesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._reportDatesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._reportDatesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._reportDatesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._reportDatesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._editClockInTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._editClockInTableAdapter, Me._editClockInTableAdapter.Connection)
                    Me._editClockInTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._editClockInTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._editClockInTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._editClockInTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._editClockInTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._clockInTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._clockInTableAdapter, Me._clockInTableAdapter.Connection)
                    Me._clockInTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._clockInTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._clockInTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._clockInTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._clockInTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._buyDownTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._buyDownTableAdapter, Me._buyDownTableAdapter.Connection)
                    Me._buyDownTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._buyDownTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._buyDownTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._buyDownTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._buyDownTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mixandMatchTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mixandMatchTableAdapter, Me._mixandMatchTableAdapter.Connection)
                    Me._mixandMatchTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mixandMatchTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mixandMatchTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mixandMatchTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mixandMatchTableAdapter.Adapter)
                    End If
                End If
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._addedPLUSTableAdapter) Is Nothing) Then
                    Me._addedPLUSTableAdapter.Connection = CType(revertConnections(Me._addedPLUSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._addedPLUSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._adjustmentsTableAdapter) Is Nothing) Then
                    Me._adjustmentsTableAdapter.Connection = CType(revertConnections(Me._adjustmentsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._adjustmentsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._assignedRegistersTableAdapter) Is Nothing) Then
                    Me._assignedRegistersTableAdapter.Connection = CType(revertConnections(Me._assignedRegistersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._assignedRegistersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._autoNum_InvoiceTableAdapter) Is Nothing) Then
                    Me._autoNum_InvoiceTableAdapter.Connection = CType(revertConnections(Me._autoNum_InvoiceTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._autoNum_InvoiceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._backupTableAdapter) Is Nothing) Then
                    Me._backupTableAdapter.Connection = CType(revertConnections(Me._backupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._backupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._canceledInvoicesTableAdapter) Is Nothing) Then
                    Me._canceledInvoicesTableAdapter.Connection = CType(revertConnections(Me._canceledInvoicesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._canceledInvoicesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._configurationTableAdapter) Is Nothing) Then
                    Me._configurationTableAdapter.Connection = CType(revertConnections(Me._configurationTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._configurationTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoiceDetailsTableAdapter) Is Nothing) Then
                    Me._invoiceDetailsTableAdapter.Connection = CType(revertConnections(Me._invoiceDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoiceDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._locationInfoTableAdapter) Is Nothing) Then
                    Me._locationInfoTableAdapter.Connection = CType(revertConnections(Me._locationInfoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._locationInfoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._messagesTableAdapter) Is Nothing) Then
                    Me._messagesTableAdapter.Connection = CType(revertConnections(Me._messagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._messagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemMessagesTableAdapter) Is Nothing) Then
                    Me._itemMessagesTableAdapter.Connection = CType(revertConnections(Me._itemMessagesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemMessagesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._priceGroupTableAdapter) Is Nothing) Then
                    Me._priceGroupTableAdapter.Connection = CType(revertConnections(Me._priceGroupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._priceGroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tendersTableAdapter) Is Nothing) Then
                    Me._tendersTableAdapter.Connection = CType(revertConnections(Me._tendersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tendersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._priceChangeHistoryTableAdapter) Is Nothing) Then
                    Me._priceChangeHistoryTableAdapter.Connection = CType(revertConnections(Me._priceChangeHistoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._priceChangeHistoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._invoicesTableAdapter) Is Nothing) Then
                    Me._invoicesTableAdapter.Connection = CType(revertConnections(Me._invoicesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._invoicesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._departmentNameTableAdapter) Is Nothing) Then
                    Me._departmentNameTableAdapter.Connection = CType(revertConnections(Me._departmentNameTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._departmentNameTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._receiptSetupTableAdapter) Is Nothing) Then
                    Me._receiptSetupTableAdapter.Connection = CType(revertConnections(Me._receiptSetupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._receiptSetupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._terminalTableAdapter) Is Nothing) Then
                    Me._terminalTableAdapter.Connection = CType(revertConnections(Me._terminalTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._terminalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vendorNameTableAdapter) Is Nothing) Then
                    Me._vendorNameTableAdapter.Connection = CType(revertConnections(Me._vendorNameTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorNameTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._workOrderTableAdapter) Is Nothing) Then
                    Me._workOrderTableAdapter.Connection = CType(revertConnections(Me._workOrderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._workOrderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taxInfoTableAdapter) Is Nothing) Then
                    Me._taxInfoTableAdapter.Connection = CType(revertConnections(Me._taxInfoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._taxInfoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                    Me._itemTypeTableAdapter.Connection = CType(revertConnections(Me._itemTypeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._itemTypeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lotMatrixTableAdapter) Is Nothing) Then
                    Me._lotMatrixTableAdapter.Connection = CType(revertConnections(Me._lotMatrixTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lotMatrixTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._priceChangeTableAdapter) Is Nothing) Then
                    Me._priceChangeTableAdapter.Connection = CType(revertConnections(Me._priceChangeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._priceChangeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesRepsTableAdapter) Is Nothing) Then
                    Me._salesRepsTableAdapter.Connection = CType(revertConnections(Me._salesRepsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesRepsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesRepsposTableAdapter) Is Nothing) Then
                    Me._salesRepsposTableAdapter.Connection = CType(revertConnections(Me._salesRepsposTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._salesRepsposTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._layawaySetupTableAdapter) Is Nothing) Then
                    Me._layawaySetupTableAdapter.Connection = CType(revertConnections(Me._layawaySetupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._layawaySetupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._layawayOpenTableAdapter) Is Nothing) Then
                    Me._layawayOpenTableAdapter.Connection = CType(revertConnections(Me._layawayOpenTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayOpenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._layawayTableAdapter) Is Nothing) Then
                    Me._layawayTableAdapter.Connection = CType(revertConnections(Me._layawayTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._layawayPaymentsTableAdapter) Is Nothing) Then
                    Me._layawayPaymentsTableAdapter.Connection = CType(revertConnections(Me._layawayPaymentsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayPaymentsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._layawayDetailsTableAdapter) Is Nothing) Then
                    Me._layawayDetailsTableAdapter.Connection = CType(revertConnections(Me._layawayDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._layawayDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shiftReportTableAdapter) Is Nothing) Then
                    Me._shiftReportTableAdapter.Connection = CType(revertConnections(Me._shiftReportTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shiftReportTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._securityLevelsTableAdapter) Is Nothing) Then
                    Me._securityLevelsTableAdapter.Connection = CType(revertConnections(Me._securityLevelsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._securityLevelsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._appointmentsTableAdapter) Is Nothing) Then
                    Me._appointmentsTableAdapter.Connection = CType(revertConnections(Me._appointmentsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._appointmentsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serialTableAdapter) Is Nothing) Then
                    Me._serialTableAdapter.Connection = CType(revertConnections(Me._serialTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serialTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vendorName1TableAdapter) Is Nothing) Then
                    Me._vendorName1TableAdapter.Connection = CType(revertConnections(Me._vendorName1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorName1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vendorName2TableAdapter) Is Nothing) Then
                    Me._vendorName2TableAdapter.Connection = CType(revertConnections(Me._vendorName2TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorName2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                    Me._inventoryTableAdapter.Connection = CType(revertConnections(Me._inventoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._inventoryReceivingTableAdapter) Is Nothing) Then
                    Me._inventoryReceivingTableAdapter.Connection = CType(revertConnections(Me._inventoryReceivingTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._inventoryReceivingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._takeInventoryTableAdapter) Is Nothing) Then
                    Me._takeInventoryTableAdapter.Connection = CType(revertConnections(Me._takeInventoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._takeInventoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serviceDeptDiagCodesTableAdapter) Is Nothing) Then
                    Me._serviceDeptDiagCodesTableAdapter.Connection = CType(revertConnections(Me._serviceDeptDiagCodesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serviceDeptDiagCodesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._serviceDeptCheckListTableAdapter) Is Nothing) Then
                    Me._serviceDeptCheckListTableAdapter.Connection = CType(revertConnections(Me._serviceDeptCheckListTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._serviceDeptCheckListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._shipPayTableAdapter) Is Nothing) Then
                    Me._shipPayTableAdapter.Connection = CType(revertConnections(Me._shipPayTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._shipPayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._billingCustomersTableAdapter) Is Nothing) Then
                    Me._billingCustomersTableAdapter.Connection = CType(revertConnections(Me._billingCustomersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._billingCustomersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._billingRecentInvoicesTableAdapter) Is Nothing) Then
                    Me._billingRecentInvoicesTableAdapter.Connection = CType(revertConnections(Me._billingRecentInvoicesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._billingRecentInvoicesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._billingOldestInvoicesTableAdapter) Is Nothing) Then
                    Me._billingOldestInvoicesTableAdapter.Connection = CType(revertConnections(Me._billingOldestInvoicesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._billingOldestInvoicesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._billingOutstandingAmountsTableAdapter) Is Nothing) Then
                    Me._billingOutstandingAmountsTableAdapter.Connection = CType(revertConnections(Me._billingOutstandingAmountsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._billingOutstandingAmountsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._billingReminderTableAdapter) Is Nothing) Then
                    Me._billingReminderTableAdapter.Connection = CType(revertConnections(Me._billingReminderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._billingReminderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mercuryBatchTableAdapter) Is Nothing) Then
                    Me._mercuryBatchTableAdapter.Connection = CType(revertConnections(Me._mercuryBatchTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mercuryBatchTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ticketSystemEntryTableAdapter) Is Nothing) Then
                    Me._ticketSystemEntryTableAdapter.Connection = CType(revertConnections(Me._ticketSystemEntryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ticketSystemEntryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ticketSystemClosedTableAdapter) Is Nothing) Then
                    Me._ticketSystemClosedTableAdapter.Connection = CType(revertConnections(Me._ticketSystemClosedTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ticketSystemClosedTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vendorsTableAdapter) Is Nothing) Then
                    Me._vendorsTableAdapter.Connection = CType(revertConnections(Me._vendorsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vendorsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._orderFormTableAdapter) Is Nothing) Then
                    Me._orderFormTableAdapter.Connection = CType(revertConnections(Me._orderFormTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._orderFormTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._terminalMessageTableAdapter) Is Nothing) Then
                    Me._terminalMessageTableAdapter.Connection = CType(revertConnections(Me._terminalMessageTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._terminalMessageTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._authPurchaserTableAdapter) Is Nothing) Then
                    Me._authPurchaserTableAdapter.Connection = CType(revertConnections(Me._authPurchaserTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._authPurchaserTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pONumbersTableAdapter) Is Nothing) Then
                    Me._pONumbersTableAdapter.Connection = CType(revertConnections(Me._pONumbersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pONumbersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._stockFinderTableAdapter) Is Nothing) Then
                    Me._stockFinderTableAdapter.Connection = CType(revertConnections(Me._stockFinderTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._stockFinderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._quickPriceCahngeTableAdapter) Is Nothing) Then
                    Me._quickPriceCahngeTableAdapter.Connection = CType(revertConnections(Me._quickPriceCahngeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quickPriceCahngeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._categoryTableAdapter) Is Nothing) Then
                    Me._categoryTableAdapter.Connection = CType(revertConnections(Me._categoryTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._categoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._quickItemAddTableAdapter) Is Nothing) Then
                    Me._quickItemAddTableAdapter.Connection = CType(revertConnections(Me._quickItemAddTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._quickItemAddTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._departmentTableAdapter) Is Nothing) Then
                    Me._departmentTableAdapter.Connection = CType(revertConnections(Me._departmentTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._departmentTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._discontinuedTableAdapter) Is Nothing) Then
                    Me._discontinuedTableAdapter.Connection = CType(revertConnections(Me._discontinuedTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._discontinuedTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wICPriceGroupTableAdapter) Is Nothing) Then
                    Me._wICPriceGroupTableAdapter.Connection = CType(revertConnections(Me._wICPriceGroupTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wICPriceGroupTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._alternateSKUTableAdapter) Is Nothing) Then
                    Me._alternateSKUTableAdapter.Connection = CType(revertConnections(Me._alternateSKUTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._alternateSKUTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._imagesPortTableAdapter) Is Nothing) Then
                    Me._imagesPortTableAdapter.Connection = CType(revertConnections(Me._imagesPortTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._imagesPortTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._subMenuTableAdapter) Is Nothing) Then
                    Me._subMenuTableAdapter.Connection = CType(revertConnections(Me._subMenuTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._subMenuTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._slideShowTableAdapter) Is Nothing) Then
                    Me._slideShowTableAdapter.Connection = CType(revertConnections(Me._slideShowTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._slideShowTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._logoTableAdapter) Is Nothing) Then
                    Me._logoTableAdapter.Connection = CType(revertConnections(Me._logoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._logoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._returnCodeTableAdapter) Is Nothing) Then
                    Me._returnCodeTableAdapter.Connection = CType(revertConnections(Me._returnCodeTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._returnCodeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._uS_Zip_CodesTableAdapter) Is Nothing) Then
                    Me._uS_Zip_CodesTableAdapter.Connection = CType(revertConnections(Me._uS_Zip_CodesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._uS_Zip_CodesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._adjustments1TableAdapter) Is Nothing) Then
                    Me._adjustments1TableAdapter.Connection = CType(revertConnections(Me._adjustments1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._adjustments1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._auditTableAdapter) Is Nothing) Then
                    Me._auditTableAdapter.Connection = CType(revertConnections(Me._auditTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._auditTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._purchaseOrderDetailsTableAdapter) Is Nothing) Then
                    Me._purchaseOrderDetailsTableAdapter.Connection = CType(revertConnections(Me._purchaseOrderDetailsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._purchaseOrderDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._usersTableAdapter) Is Nothing) Then
                    Me._usersTableAdapter.Connection = CType(revertConnections(Me._usersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._usersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._handHeld_NewItemsTableAdapter) Is Nothing) Then
                    Me._handHeld_NewItemsTableAdapter.Connection = CType(revertConnections(Me._handHeld_NewItemsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._handHeld_NewItemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._handHeld_NewPricesTableAdapter) Is Nothing) Then
                    Me._handHeld_NewPricesTableAdapter.Connection = CType(revertConnections(Me._handHeld_NewPricesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._handHeld_NewPricesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._authPurchaser1TableAdapter) Is Nothing) Then
                    Me._authPurchaser1TableAdapter.Connection = CType(revertConnections(Me._authPurchaser1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._authPurchaser1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._caseSkuTableAdapter) Is Nothing) Then
                    Me._caseSkuTableAdapter.Connection = CType(revertConnections(Me._caseSkuTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._caseSkuTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reasonCodesTableAdapter) Is Nothing) Then
                    Me._reasonCodesTableAdapter.Connection = CType(revertConnections(Me._reasonCodesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._reasonCodesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._settingsTableAdapter) Is Nothing) Then
                    Me._settingsTableAdapter.Connection = CType(revertConnections(Me._settingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._settingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._offlineTablesTableAdapter) Is Nothing) Then
                    Me._offlineTablesTableAdapter.Connection = CType(revertConnections(Me._offlineTablesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._offlineTablesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._wICFTPTableAdapter) Is Nothing) Then
                    Me._wICFTPTableAdapter.Connection = CType(revertConnections(Me._wICFTPTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._wICFTPTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    Me._loginTableAdapter.Connection = CType(revertConnections(Me._loginTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._loginTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._customersPOSTableAdapter) Is Nothing) Then
                    Me._customersPOSTableAdapter.Connection = CType(revertConnections(Me._customersPOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customersPOSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._customersTableAdapter) Is Nothing) Then
                    Me._customersTableAdapter.Connection = CType(revertConnections(Me._customersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._customersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._freeMealsTableAdapter) Is Nothing) Then
                    Me._freeMealsTableAdapter.Connection = CType(revertConnections(Me._freeMealsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._freeMealsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyDealTableAdapter) Is Nothing) Then
                    Me._dailyDealTableAdapter.Connection = CType(revertConnections(Me._dailyDealTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyDealTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyDealExpTableAdapter) Is Nothing) Then
                    Me._dailyDealExpTableAdapter.Connection = CType(revertConnections(Me._dailyDealExpTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyDealExpTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyDealAlreadySoldTableAdapter) Is Nothing) Then
                    Me._dailyDealAlreadySoldTableAdapter.Connection = CType(revertConnections(Me._dailyDealAlreadySoldTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyDealAlreadySoldTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._discountDescriptionTableAdapter) Is Nothing) Then
                    Me._discountDescriptionTableAdapter.Connection = CType(revertConnections(Me._discountDescriptionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._discountDescriptionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bankTableAdapter) Is Nothing) Then
                    Me._bankTableAdapter.Connection = CType(revertConnections(Me._bankTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bankTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bank_ReconTableAdapter) Is Nothing) Then
                    Me._bank_ReconTableAdapter.Connection = CType(revertConnections(Me._bank_ReconTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._bank_ReconTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._checks1TableAdapter) Is Nothing) Then
                    Me._checks1TableAdapter.Connection = CType(revertConnections(Me._checks1TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._checks1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._reportDatesTableAdapter) Is Nothing) Then
                    Me._reportDatesTableAdapter.Connection = CType(revertConnections(Me._reportDatesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._reportDatesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._editClockInTableAdapter) Is Nothing) Then
                    Me._editClockInTableAdapter.Connection = CType(revertConnections(Me._editClockInTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._editClockInTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._clockInTableAdapter) Is Nothing) Then
                    Me._clockInTableAdapter.Connection = CType(revertConnections(Me._clockInTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._clockInTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._buyDownTableAdapter) Is Nothing) Then
                    Me._buyDownTableAdapter.Connection = CType(revertConnections(Me._buyDownTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._buyDownTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mixandMatchTableAdapter) Is Nothing) Then
                    Me._mixandMatchTableAdapter.Connection = CType(revertConnections(Me._mixandMatchTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mixandMatchTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
    End Class
    
End Namespace
