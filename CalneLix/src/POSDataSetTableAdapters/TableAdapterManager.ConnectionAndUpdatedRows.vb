Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters

    ''' <summary>The members of the TableAdapterManager that its other parts use: update order, backup, connection and the updated rows pass.</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Finds the database connection the manager works with, and writes the modified rows of
        ''' each POSDataSet table through the table adapter assigned for it. Connection returns an
        ''' explicitly set connection if there is one; otherwise it returns the connection of the
        ''' first assigned adapter in a fixed list of 98 adapter checks. UpdateUpdatedRows walks the
        ''' adapters in its own, separate fixed order. For each assigned adapter it takes that
        ''' table's Modified rows, lets GetRealUpdatedRows drop any row found in the caller's
        ''' added-rows list, sends the rest to the adapter, adds up the returned counts and appends
        ''' the rows it sent to the caller's changed-rows list. UpdateOrder and
        ''' BackupDataSetBeforeUpdate only store a value here.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption

        Private _backupDataSetBeforeUpdate As Boolean

        ''' <summary>
        ''' Only stored and returned in this code; nothing here reads it to change the write
        ''' sequence, which UpdateUpdatedRows keeps fixed.
        ''' </summary>
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        ''' <summary>
        ''' A plain flag; no member shown here acts on it.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        ''' <summary>
        ''' The getter never stores the connection it finds. Every read repeats the search, so the
        ''' result can change when adapters are assigned or replaced between reads.
        ''' </summary>
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                ' An explicitly set connection wins outright. For example, if Connection is set to
                ' connection A while the SlideShow adapter uses connection B, the getter returns A
                ' and no adapter is consulted.
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                ' Each check needs both the adapter field set and that adapter's Connection not
                ' Nothing. If either is missing, the search moves on to the next adapter in the
                ' list.
                If ((Not (Me._addedPLUSTableAdapter) Is Nothing) AndAlso (Not (Me._addedPLUSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._addedPLUSTableAdapter.Connection
                End If
                ' Trace: if _addedPLUSTableAdapter is Nothing and _adjustmentsTableAdapter is set
                ' with a connection, this returns the Adjustments connection, and no adapter
                ' further down is read.
                If ((Not (Me._adjustmentsTableAdapter) Is Nothing) AndAlso (Not (Me._adjustmentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._adjustmentsTableAdapter.Connection
                End If
                If ((Not (Me._assignedRegistersTableAdapter) Is Nothing) AndAlso (Not (Me._assignedRegistersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._assignedRegistersTableAdapter.Connection
                End If
                If ((Not (Me._autoNum_InvoiceTableAdapter) Is Nothing) AndAlso (Not (Me._autoNum_InvoiceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._autoNum_InvoiceTableAdapter.Connection
                End If
                ' The position in this list decides the result, not the order in which adapters
                ' were assigned. With only the Backup adapter set, its connection is returned;
                ' assigning the Adjustments adapter later switches the result to Adjustments,
                ' because Adjustments is checked first.
                If ((Not (Me._backupTableAdapter) Is Nothing) AndAlso (Not (Me._backupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._backupTableAdapter.Connection
                End If
                If ((Not (Me._canceledInvoicesTableAdapter) Is Nothing) AndAlso (Not (Me._canceledInvoicesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._canceledInvoicesTableAdapter.Connection
                End If
                If ((Not (Me._configurationTableAdapter) Is Nothing) AndAlso (Not (Me._configurationTableAdapter.Connection) Is Nothing)) Then
                    Return Me._configurationTableAdapter.Connection
                End If
                If ((Not (Me._invoiceDetailsTableAdapter) Is Nothing) AndAlso (Not (Me._invoiceDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoiceDetailsTableAdapter.Connection
                End If
                ' Nothing found here is cached in _connection, so the same search runs again on
                ' the next read.
                If ((Not (Me._locationInfoTableAdapter) Is Nothing) AndAlso (Not (Me._locationInfoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._locationInfoTableAdapter.Connection
                End If
                If ((Not (Me._messagesTableAdapter) Is Nothing) AndAlso (Not (Me._messagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._messagesTableAdapter.Connection
                End If
                If ((Not (Me._itemMessagesTableAdapter) Is Nothing) AndAlso (Not (Me._itemMessagesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemMessagesTableAdapter.Connection
                End If
                If ((Not (Me._priceGroupTableAdapter) Is Nothing) AndAlso (Not (Me._priceGroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._priceGroupTableAdapter.Connection
                End If
                ' This list's order is separate from the write order in UpdateUpdatedRows.
                ' AddedPLUS comes first in both, but ReturnCode is second there and near the end
                ' here, so reordering one list does not affect the other.
                If ((Not (Me._tendersTableAdapter) Is Nothing) AndAlso (Not (Me._tendersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tendersTableAdapter.Connection
                End If
                If ((Not (Me._priceChangeHistoryTableAdapter) Is Nothing) AndAlso (Not (Me._priceChangeHistoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._priceChangeHistoryTableAdapter.Connection
                End If
                If ((Not (Me._invoicesTableAdapter) Is Nothing) AndAlso (Not (Me._invoicesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._invoicesTableAdapter.Connection
                End If
                If ((Not (Me._departmentNameTableAdapter) Is Nothing) AndAlso (Not (Me._departmentNameTableAdapter.Connection) Is Nothing)) Then
                    Return Me._departmentNameTableAdapter.Connection
                End If
                If ((Not (Me._receiptSetupTableAdapter) Is Nothing) AndAlso (Not (Me._receiptSetupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._receiptSetupTableAdapter.Connection
                End If
                If ((Not (Me._terminalTableAdapter) Is Nothing) AndAlso (Not (Me._terminalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._terminalTableAdapter.Connection
                End If
                ' VendorName, VendorName1 (at 634) and VendorName2 (at 637) are separate fields,
                ' each tested on its own. VendorName is reached first when more than one is
                ' assigned.
                If ((Not (Me._vendorNameTableAdapter) Is Nothing) AndAlso (Not (Me._vendorNameTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vendorNameTableAdapter.Connection
                End If
                If ((Not (Me._workOrderTableAdapter) Is Nothing) AndAlso (Not (Me._workOrderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._workOrderTableAdapter.Connection
                End If
                If ((Not (Me._taxInfoTableAdapter) Is Nothing) AndAlso (Not (Me._taxInfoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taxInfoTableAdapter.Connection
                End If
                If ((Not (Me._itemTypeTableAdapter) Is Nothing) AndAlso (Not (Me._itemTypeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._itemTypeTableAdapter.Connection
                End If
                If ((Not (Me._lotMatrixTableAdapter) Is Nothing) AndAlso (Not (Me._lotMatrixTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lotMatrixTableAdapter.Connection
                End If
                ' Each adapter's Connection is read twice, once for the test and once for the
                ' return. For the adapter classes shown in this document, both reads return the
                ' same stored object.
                If ((Not (Me._priceChangeTableAdapter) Is Nothing) AndAlso (Not (Me._priceChangeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._priceChangeTableAdapter.Connection
                End If
                If ((Not (Me._salesRepsTableAdapter) Is Nothing) AndAlso (Not (Me._salesRepsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesRepsTableAdapter.Connection
                End If
                If ((Not (Me._salesRepsposTableAdapter) Is Nothing) AndAlso (Not (Me._salesRepsposTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesRepsposTableAdapter.Connection
                End If
                If ((Not (Me._layawaySetupTableAdapter) Is Nothing) AndAlso (Not (Me._layawaySetupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._layawaySetupTableAdapter.Connection
                End If
                If ((Not (Me._layawayOpenTableAdapter) Is Nothing) AndAlso (Not (Me._layawayOpenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._layawayOpenTableAdapter.Connection
                End If
                If ((Not (Me._layawayTableAdapter) Is Nothing) AndAlso (Not (Me._layawayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._layawayTableAdapter.Connection
                End If
                If ((Not (Me._layawayPaymentsTableAdapter) Is Nothing) AndAlso (Not (Me._layawayPaymentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._layawayPaymentsTableAdapter.Connection
                End If
                If ((Not (Me._layawayDetailsTableAdapter) Is Nothing) AndAlso (Not (Me._layawayDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._layawayDetailsTableAdapter.Connection
                End If
                ' Reached only after every adapter from AddedPLUS through LayawayDetails was
                ' unassigned or had no connection.
                If ((Not (Me._shiftReportTableAdapter) Is Nothing) AndAlso (Not (Me._shiftReportTableAdapter.Connection) Is Nothing)) Then
                    Return Me._shiftReportTableAdapter.Connection
                End If
                If ((Not (Me._securityLevelsTableAdapter) Is Nothing) AndAlso (Not (Me._securityLevelsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._securityLevelsTableAdapter.Connection
                End If
                If ((Not (Me._appointmentsTableAdapter) Is Nothing) AndAlso (Not (Me._appointmentsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._appointmentsTableAdapter.Connection
                End If
                If ((Not (Me._serialTableAdapter) Is Nothing) AndAlso (Not (Me._serialTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serialTableAdapter.Connection
                End If
                If ((Not (Me._vendorName1TableAdapter) Is Nothing) AndAlso (Not (Me._vendorName1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._vendorName1TableAdapter.Connection
                End If
                If ((Not (Me._vendorName2TableAdapter) Is Nothing) AndAlso (Not (Me._vendorName2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._vendorName2TableAdapter.Connection
                End If
                ' Inventory is tested before InventoryReceiving and TakeInventory. If all three
                ' are set with different connections, Inventory's is the one returned.
                If ((Not (Me._inventoryTableAdapter) Is Nothing) AndAlso (Not (Me._inventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inventoryTableAdapter.Connection
                End If
                If ((Not (Me._inventoryReceivingTableAdapter) Is Nothing) AndAlso (Not (Me._inventoryReceivingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._inventoryReceivingTableAdapter.Connection
                End If
                If ((Not (Me._takeInventoryTableAdapter) Is Nothing) AndAlso (Not (Me._takeInventoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._takeInventoryTableAdapter.Connection
                End If
                If ((Not (Me._serviceDeptDiagCodesTableAdapter) Is Nothing) AndAlso (Not (Me._serviceDeptDiagCodesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serviceDeptDiagCodesTableAdapter.Connection
                End If
                If ((Not (Me._serviceDeptCheckListTableAdapter) Is Nothing) AndAlso (Not (Me._serviceDeptCheckListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._serviceDeptCheckListTableAdapter.Connection
                End If
                If ((Not (Me._shipPayTableAdapter) Is Nothing) AndAlso (Not (Me._shipPayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._shipPayTableAdapter.Connection
                End If
                If ((Not (Me._billingCustomersTableAdapter) Is Nothing) AndAlso (Not (Me._billingCustomersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._billingCustomersTableAdapter.Connection
                End If
                If ((Not (Me._billingRecentInvoicesTableAdapter) Is Nothing) AndAlso (Not (Me._billingRecentInvoicesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._billingRecentInvoicesTableAdapter.Connection
                End If
                If ((Not (Me._billingOldestInvoicesTableAdapter) Is Nothing) AndAlso (Not (Me._billingOldestInvoicesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._billingOldestInvoicesTableAdapter.Connection
                End If
                ' Only the first match matters. If several billing adapters are assigned, the
                ' earliest one in this sequence supplies the connection, even if the later ones
                ' point elsewhere.
                If ((Not (Me._billingOutstandingAmountsTableAdapter) Is Nothing) AndAlso (Not (Me._billingOutstandingAmountsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._billingOutstandingAmountsTableAdapter.Connection
                End If
                If ((Not (Me._billingReminderTableAdapter) Is Nothing) AndAlso (Not (Me._billingReminderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._billingReminderTableAdapter.Connection
                End If
                If ((Not (Me._mercuryBatchTableAdapter) Is Nothing) AndAlso (Not (Me._mercuryBatchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mercuryBatchTableAdapter.Connection
                End If
                If ((Not (Me._ticketSystemEntryTableAdapter) Is Nothing) AndAlso (Not (Me._ticketSystemEntryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ticketSystemEntryTableAdapter.Connection
                End If
                If ((Not (Me._ticketSystemClosedTableAdapter) Is Nothing) AndAlso (Not (Me._ticketSystemClosedTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ticketSystemClosedTableAdapter.Connection
                End If
                If ((Not (Me._vendorsTableAdapter) Is Nothing) AndAlso (Not (Me._vendorsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vendorsTableAdapter.Connection
                End If
                If ((Not (Me._orderFormTableAdapter) Is Nothing) AndAlso (Not (Me._orderFormTableAdapter.Connection) Is Nothing)) Then
                    Return Me._orderFormTableAdapter.Connection
                End If
                If ((Not (Me._terminalMessageTableAdapter) Is Nothing) AndAlso (Not (Me._terminalMessageTableAdapter.Connection) Is Nothing)) Then
                    Return Me._terminalMessageTableAdapter.Connection
                End If
                If ((Not (Me._authPurchaserTableAdapter) Is Nothing) AndAlso (Not (Me._authPurchaserTableAdapter.Connection) Is Nothing)) Then
                    Return Me._authPurchaserTableAdapter.Connection
                End If
                If ((Not (Me._pONumbersTableAdapter) Is Nothing) AndAlso (Not (Me._pONumbersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pONumbersTableAdapter.Connection
                End If
                ' StockFinderTableAdapter's Connection getter creates a connection from
                ' POSConnectionString when it has none. Its non-null test therefore passes
                ' whenever the field is set, and reaching this check creates that connection as a
                ' side effect.
                If ((Not (Me._stockFinderTableAdapter) Is Nothing) AndAlso (Not (Me._stockFinderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._stockFinderTableAdapter.Connection
                End If
                If ((Not (Me._quickPriceCahngeTableAdapter) Is Nothing) AndAlso (Not (Me._quickPriceCahngeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._quickPriceCahngeTableAdapter.Connection
                End If
                If ((Not (Me._categoryTableAdapter) Is Nothing) AndAlso (Not (Me._categoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._categoryTableAdapter.Connection
                End If
                If ((Not (Me._quickItemAddTableAdapter) Is Nothing) AndAlso (Not (Me._quickItemAddTableAdapter.Connection) Is Nothing)) Then
                    Return Me._quickItemAddTableAdapter.Connection
                End If
                If ((Not (Me._departmentTableAdapter) Is Nothing) AndAlso (Not (Me._departmentTableAdapter.Connection) Is Nothing)) Then
                    Return Me._departmentTableAdapter.Connection
                End If
                If ((Not (Me._discontinuedTableAdapter) Is Nothing) AndAlso (Not (Me._discontinuedTableAdapter.Connection) Is Nothing)) Then
                    Return Me._discontinuedTableAdapter.Connection
                End If
                If ((Not (Me._wICPriceGroupTableAdapter) Is Nothing) AndAlso (Not (Me._wICPriceGroupTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wICPriceGroupTableAdapter.Connection
                End If
                If ((Not (Me._alternateSKUTableAdapter) Is Nothing) AndAlso (Not (Me._alternateSKUTableAdapter.Connection) Is Nothing)) Then
                    Return Me._alternateSKUTableAdapter.Connection
                End If
                If ((Not (Me._imagesPortTableAdapter) Is Nothing) AndAlso (Not (Me._imagesPortTableAdapter.Connection) Is Nothing)) Then
                    Return Me._imagesPortTableAdapter.Connection
                End If
                ' SubMenuTableAdapter also creates its connection on first read. An assigned
                ' SubMenu adapter therefore always ends the search here, unless an earlier adapter
                ' matched first.
                If ((Not (Me._subMenuTableAdapter) Is Nothing) AndAlso (Not (Me._subMenuTableAdapter.Connection) Is Nothing)) Then
                    Return Me._subMenuTableAdapter.Connection
                End If
                ' Reached only when the SubMenu check above did not return.
                ' SlideShowTableAdapter's getter likewise builds a POSConnectionString connection
                ' on demand, so an assigned SlideShow adapter always supplies one.
                If ((Not (Me._slideShowTableAdapter) Is Nothing) AndAlso (Not (Me._slideShowTableAdapter.Connection) Is Nothing)) Then
                    Return Me._slideShowTableAdapter.Connection
                End If
                If ((Not (Me._logoTableAdapter) Is Nothing) AndAlso (Not (Me._logoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._logoTableAdapter.Connection
                End If
                If ((Not (Me._returnCodeTableAdapter) Is Nothing) AndAlso (Not (Me._returnCodeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._returnCodeTableAdapter.Connection
                End If
                If ((Not (Me._uS_Zip_CodesTableAdapter) Is Nothing) AndAlso (Not (Me._uS_Zip_CodesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._uS_Zip_CodesTableAdapter.Connection
                End If
                ' Adjustments1 is a different adapter from Adjustments (checked at 532). It is
                ' consulted here only if Adjustments was unassigned or had no connection.
                If ((Not (Me._adjustments1TableAdapter) Is Nothing) AndAlso (Not (Me._adjustments1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._adjustments1TableAdapter.Connection
                End If
                If ((Not (Me._auditTableAdapter) Is Nothing) AndAlso (Not (Me._auditTableAdapter.Connection) Is Nothing)) Then
                    Return Me._auditTableAdapter.Connection
                End If
                If ((Not (Me._purchaseOrderDetailsTableAdapter) Is Nothing) AndAlso (Not (Me._purchaseOrderDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._purchaseOrderDetailsTableAdapter.Connection
                End If
                If ((Not (Me._usersTableAdapter) Is Nothing) AndAlso (Not (Me._usersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._usersTableAdapter.Connection
                End If
                If ((Not (Me._handHeld_NewItemsTableAdapter) Is Nothing) AndAlso (Not (Me._handHeld_NewItemsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._handHeld_NewItemsTableAdapter.Connection
                End If
                If ((Not (Me._handHeld_NewPricesTableAdapter) Is Nothing) AndAlso (Not (Me._handHeld_NewPricesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._handHeld_NewPricesTableAdapter.Connection
                End If
                ' AuthPurchaser1 is separate from AuthPurchaser, which is tested much earlier at
                ' 691.
                If ((Not (Me._authPurchaser1TableAdapter) Is Nothing) AndAlso (Not (Me._authPurchaser1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._authPurchaser1TableAdapter.Connection
                End If
                If ((Not (Me._caseSkuTableAdapter) Is Nothing) AndAlso (Not (Me._caseSkuTableAdapter.Connection) Is Nothing)) Then
                    Return Me._caseSkuTableAdapter.Connection
                End If
                If ((Not (Me._reasonCodesTableAdapter) Is Nothing) AndAlso (Not (Me._reasonCodesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reasonCodesTableAdapter.Connection
                End If
                If ((Not (Me._settingsTableAdapter) Is Nothing) AndAlso (Not (Me._settingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._settingsTableAdapter.Connection
                End If
                If ((Not (Me._offlineTablesTableAdapter) Is Nothing) AndAlso (Not (Me._offlineTablesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._offlineTablesTableAdapter.Connection
                End If
                If ((Not (Me._wICFTPTableAdapter) Is Nothing) AndAlso (Not (Me._wICFTPTableAdapter.Connection) Is Nothing)) Then
                    Return Me._wICFTPTableAdapter.Connection
                End If
                If ((Not (Me._loginTableAdapter) Is Nothing) AndAlso (Not (Me._loginTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loginTableAdapter.Connection
                End If
                If ((Not (Me._customersPOSTableAdapter) Is Nothing) AndAlso (Not (Me._customersPOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customersPOSTableAdapter.Connection
                End If
                If ((Not (Me._customersTableAdapter) Is Nothing) AndAlso (Not (Me._customersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._customersTableAdapter.Connection
                End If
                If ((Not (Me._freeMealsTableAdapter) Is Nothing) AndAlso (Not (Me._freeMealsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._freeMealsTableAdapter.Connection
                End If
                If ((Not (Me._dailyDealTableAdapter) Is Nothing) AndAlso (Not (Me._dailyDealTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyDealTableAdapter.Connection
                End If
                If ((Not (Me._dailyDealExpTableAdapter) Is Nothing) AndAlso (Not (Me._dailyDealExpTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyDealExpTableAdapter.Connection
                End If
                If ((Not (Me._dailyDealAlreadySoldTableAdapter) Is Nothing) AndAlso (Not (Me._dailyDealAlreadySoldTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyDealAlreadySoldTableAdapter.Connection
                End If
                If ((Not (Me._discountDescriptionTableAdapter) Is Nothing) AndAlso (Not (Me._discountDescriptionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._discountDescriptionTableAdapter.Connection
                End If
                If ((Not (Me._bankTableAdapter) Is Nothing) AndAlso (Not (Me._bankTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bankTableAdapter.Connection
                End If
                If ((Not (Me._bank_ReconTableAdapter) Is Nothing) AndAlso (Not (Me._bank_ReconTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bank_ReconTableAdapter.Connection
                End If
                If ((Not (Me._checks1TableAdapter) Is Nothing) AndAlso (Not (Me._checks1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._checks1TableAdapter.Connection
                End If
                If ((Not (Me._reportDatesTableAdapter) Is Nothing) AndAlso (Not (Me._reportDatesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._reportDatesTableAdapter.Connection
                End If
                If ((Not (Me._editClockInTableAdapter) Is Nothing) AndAlso (Not (Me._editClockInTableAdapter.Connection) Is Nothing)) Then
                    Return Me._editClockInTableAdapter.Connection
                End If
                If ((Not (Me._clockInTableAdapter) Is Nothing) AndAlso (Not (Me._clockInTableAdapter.Connection) Is Nothing)) Then
                    Return Me._clockInTableAdapter.Connection
                End If
                If ((Not (Me._buyDownTableAdapter) Is Nothing) AndAlso (Not (Me._buyDownTableAdapter.Connection) Is Nothing)) Then
                    Return Me._buyDownTableAdapter.Connection
                End If
                ' MixandMatch is the 98th and last check; it is reached only when all 97 adapters
                ' before it gave nothing.
                If ((Not (Me._mixandMatchTableAdapter) Is Nothing) AndAlso (Not (Me._mixandMatchTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mixandMatchTableAdapter.Connection
                End If
                ' Returned when no connection was set and no adapter in the list is assigned with
                ' a connection, so code reading this property must handle Nothing.
                Return Nothing
            End Get
            Set
                ' Only stores the value; no adapter's connection is changed here. Setting Nothing
                ' later brings the adapter search back, because the getter tests _connection
                ' first.
                Me._connection = value
            End Set
        End Property

        ''' <summary>
        ''' Writes only rows whose state is Modified; Added and Deleted rows are not selected here.
        ''' Tables are handled one at a time in the fixed order below. If no adapter is assigned,
        ''' dataSet is never read and the method returns 0; otherwise a Nothing dataSet throws at
        ''' the first assigned adapter's Select.
        ''' </summary>
        Private Function UpdateUpdatedRows(ByVal dataSet As POSDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Running total of rows written across all tables. It stays 0 when no table has
            ' modified rows left after filtering.
            Dim result As Integer = 0
            ' When a table's adapter is unassigned, that table is skipped entirely and its
            ' Modified rows keep their state in the data set.
            If (Not (Me._addedPLUSTableAdapter) Is Nothing) Then
                ' Select with no filter, no sort and DataViewRowState.ModifiedCurrent returns the
                ' current version of each Modified row. When there are none it returns an empty
                ' array rather than Nothing.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AddedPLUS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                ' Drops any row that is also in allAddedRows. Only the filtered array goes on to
                ' be written and listed.
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                ' An empty array skips both the adapter call and the AddRange, so a table with
                ' nothing to write adds nothing to result or to allChangedRows.
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    ' Update returns the number of rows it wrote. For example, 3 AddedPLUS rows
                    ' followed by 2 ReturnCode rows bring result to 5.
                    result = (result + Me._addedPLUSTableAdapter.Update(updatedRows))
                    ' Rows are appended only after Update returns. If Update throws, the exception
                    ' leaves this method, later tables are not written, and the tables already
                    ' written are not undone here. allChangedRows must not be Nothing once any
                    ' table has rows to write.
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' The order of these blocks fixes the write sequence: ReturnCode rows reach the
            ' database after AddedPLUS rows and before Logo rows.
            If (Not (Me._returnCodeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ReturnCode.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._returnCodeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._logoTableAdapter) Is Nothing) Then
                ' Each table is selected only when its turn comes, not all up front, so any change
                ' in row state made while earlier tables were written is already visible here.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Logo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._logoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._slideShowTableAdapter) Is Nothing) Then
                ' For Modified SlideShow rows the adapter runs "UPDATE [SlideShow] SET
                ' Description, image ... WHERE ID = original ID", one statement per row. The image
                ' is sent as VarBinary.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SlideShow.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    ' By default, a row whose UPDATE affects 0 rows makes the adapter throw
                    ' DBConcurrencyException, which ends this method before SubMenu and the tables
                    ' after it.
                    result = (result + Me._slideShowTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._subMenuTableAdapter) Is Nothing) Then
                ' SubMenu rows are written right after SlideShow. Each Modified row becomes
                ' "UPDATE [SubMenu] SET Description ... WHERE SubId = original SubId".
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SubMenu.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    ' With the adapter's default AcceptChangesDuringUpdate, rows that were written
                    ' successfully become Unchanged, but they are still appended to allChangedRows
                    ' below.
                    result = (result + Me._subMenuTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._imagesPortTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ImagesPort.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._imagesPortTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._alternateSKUTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AlternateSKU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    ' An AlternateSKU row edited after it was added in the same save is in
                    ' allAddedRows, so it is filtered out above and not sent as an UPDATE.
                    result = (result + Me._alternateSKUTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._wICPriceGroupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WICPriceGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._wICPriceGroupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._discontinuedTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Discontinued.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._discontinuedTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._departmentTableAdapter) Is Nothing) Then
                ' Department rows are written here, after Discontinued and before QuickItemAdd, in
                ' every call; the sequence does not depend on what the data changes are.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Department.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._departmentTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._quickItemAddTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.QuickItemAdd.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._quickItemAddTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._categoryTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Category.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._categoryTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ticketSystemClosedTableAdapter) Is Nothing) Then
                ' TicketSystemClosed is written early in the sequence, well before
                ' TicketSystemEntry at 1208, even though both come from the same data set.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TicketSystemClosed.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ticketSystemClosedTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vendorsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vendors.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vendorsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._orderFormTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.OrderForm.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._orderFormTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._uS_Zip_CodesTableAdapter) Is Nothing) Then
                ' The data set exposes this table as _US_Zip_Codes, with a leading underscore,
                ' while its adapter field is _uS_Zip_CodesTableAdapter.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet._US_Zip_Codes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._uS_Zip_CodesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._authPurchaserTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AuthPurchaser.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._authPurchaserTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pONumbersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PONumbers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pONumbersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._stockFinderTableAdapter) Is Nothing) Then
                ' StockFinder rows were filled from the Inventory query by UPC code. Any that are
                ' Modified are passed to StockFinderTableAdapter's adapter here, separately from
                ' the Inventory table written at 1584.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.StockFinder.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._stockFinderTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._quickPriceCahngeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.QuickPriceCahnge.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._quickPriceCahngeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._terminalMessageTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TerminalMessage.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._terminalMessageTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._adjustments1TableAdapter) Is Nothing) Then
                ' Adjustments1 is a different table from Adjustments. Its Modified rows are
                ' written here, long before Adjustments at 1320.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Adjustments1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._adjustments1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._clockInTableAdapter) Is Nothing) Then
                ' ClockIn is written before EditClockIn; each has its own adapter and its own
                ' Modified rows.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ClockIn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._clockInTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._editClockInTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.EditClockIn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._editClockInTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reportDatesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ReportDates.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reportDatesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._checks1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Checks1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._checks1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bank_ReconTableAdapter) Is Nothing) Then
                ' Bank_Recon is written before Bank, in the opposite order to the Connection
                ' getter, which checks Bank first.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Bank_Recon.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bank_ReconTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bankTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Bank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bankTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._discountDescriptionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DiscountDescription.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._discountDescriptionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dailyDealAlreadySoldTableAdapter) Is Nothing) Then
                ' The three daily-deal tables are written in the order DailyDealAlreadySold,
                ' DailyDealExp, DailyDeal, each only if its own adapter is assigned.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DailyDealAlreadySold.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dailyDealAlreadySoldTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dailyDealExpTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DailyDealExp.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dailyDealExpTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dailyDealTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DailyDeal.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dailyDealTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._freeMealsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.FreeMeals.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._freeMealsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._customersTableAdapter) Is Nothing) Then
                ' Customers is written here, while CustomersPOS comes much later at 1192.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Customers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._customersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._purchaseOrderDetailsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PurchaseOrderDetails.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._purchaseOrderDetailsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._usersTableAdapter) Is Nothing) Then
                ' Users rows are written after PurchaseOrderDetails and before the two HandHeld
                ' tables; only rows already in the database (those not in allAddedRows) reach this
                ' UPDATE.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Users.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._usersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._handHeld_NewItemsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.HandHeld_NewItems.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._handHeld_NewItemsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._handHeld_NewPricesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.HandHeld_NewPrices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._handHeld_NewPricesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._authPurchaser1TableAdapter) Is Nothing) Then
                ' AuthPurchaser1 is written here, separately from AuthPurchaser at 960.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AuthPurchaser1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._authPurchaser1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._auditTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Audit.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._auditTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._reasonCodesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ReasonCodes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._reasonCodesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._settingsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Settings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._settingsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._offlineTablesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.OfflineTables.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._offlineTablesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._wICFTPTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WICFTP.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._wICFTPTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._loginTableAdapter) Is Nothing) Then
                ' Each block adds to the same result and to the same allChangedRows. After Login,
                ' the list holds every row written so far from every earlier table, in the order
                ' the tables were written.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Login.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._loginTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._customersPOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CustomersPOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._customersPOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._caseSkuTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CaseSku.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._caseSkuTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ticketSystemEntryTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TicketSystemEntry.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ticketSystemEntryTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._layawaySetupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LayawaySetup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._layawaySetupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._salesRepsposTableAdapter) Is Nothing) Then
                ' SalesRepspos is written before SalesReps; the two are distinct tables with
                ' distinct adapters.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SalesRepspos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._salesRepsposTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._salesRepsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SalesReps.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._salesRepsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._priceChangeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PriceChange.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._priceChangeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lotMatrixTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LotMatrix.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lotMatrixTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._itemTypeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ItemType.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._itemTypeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._taxInfoTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TaxInfo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._taxInfoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._workOrderTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WorkOrder.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._workOrderTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vendorNameTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.VendorName.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vendorNameTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._terminalTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Terminal.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._terminalTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._receiptSetupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ReceiptSetup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._receiptSetupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._departmentNameTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DepartmentName.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._departmentNameTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._invoicesTableAdapter) Is Nothing) Then
                ' Invoices rows are written before InvoiceDetails, which follows at 1376.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Invoices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._invoicesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._adjustmentsTableAdapter) Is Nothing) Then
                ' The Adjustments rows written here are separate from the Adjustments1 rows
                ' written at 1000.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Adjustments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._adjustmentsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._assignedRegistersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AssignedRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._assignedRegistersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._autoNum_InvoiceTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AutoNum_Invoice.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._autoNum_InvoiceTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._backupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Backup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._backupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._canceledInvoicesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CanceledInvoices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._canceledInvoicesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._configurationTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Configuration.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._configurationTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._layawayOpenTableAdapter) Is Nothing) Then
                ' LayawayOpen comes before InvoiceDetails. The other layaway tables (Layaway,
                ' LayawayPayments, LayawayDetails) follow later from 1432.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LayawayOpen.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._layawayOpenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._invoiceDetailsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.InvoiceDetails.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._invoiceDetailsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._messagesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Messages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._messagesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._itemMessagesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ItemMessages.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._itemMessagesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._priceGroupTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PriceGroup.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._priceGroupTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tendersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Tenders.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tendersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._priceChangeHistoryTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PriceChangeHistory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._priceChangeHistoryTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._locationInfoTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LocationInfo.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._locationInfoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._layawayTableAdapter) Is Nothing) Then
                ' Layaway is written before LayawayPayments and LayawayDetails, so on a failure
                ' here those two are not reached.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Layaway.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._layawayTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._layawayPaymentsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LayawayPayments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._layawayPaymentsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._layawayDetailsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LayawayDetails.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._layawayDetailsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._serviceDeptCheckListTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ServiceDeptCheckList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._serviceDeptCheckListTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._shipPayTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ShipPay.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._shipPayTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._billingCustomersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BillingCustomers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._billingCustomersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._serviceDeptDiagCodesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ServiceDeptDiagCodes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._serviceDeptDiagCodesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._billingRecentInvoicesTableAdapter) Is Nothing) Then
                ' The billing tables are not written together: BillingCustomers at 1472,
                ' BillingRecentInvoices here, BillingOutstandingAmounts and BillingReminder next,
                ' and BillingOldestInvoices after MercuryBatch.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BillingRecentInvoices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._billingRecentInvoicesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._billingOutstandingAmountsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BillingOutstandingAmounts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._billingOutstandingAmountsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._billingReminderTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BillingReminder.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._billingReminderTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mercuryBatchTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MercuryBatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mercuryBatchTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._billingOldestInvoicesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BillingOldestInvoices.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._billingOldestInvoicesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._buyDownTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.BuyDown.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._buyDownTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._takeInventoryTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TakeInventory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._takeInventoryTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._shiftReportTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ShiftReport.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._shiftReportTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._securityLevelsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SecurityLevels.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._securityLevelsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._appointmentsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Appointments.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._appointmentsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._serialTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Serial.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._serialTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vendorName2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.VendorName2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vendorName2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._inventoryTableAdapter) Is Nothing) Then
                ' Inventory is written after VendorName2 and before InventoryReceiving and
                ' VendorName1.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Inventory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._inventoryTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._inventoryReceivingTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.InventoryReceiving.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._inventoryReceivingTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vendorName1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.VendorName1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vendorName1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mixandMatchTableAdapter) Is Nothing) Then
                ' MixandMatch is the 98th and last table written. Its count is the final amount
                ' added to result.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MixandMatch.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mixandMatchTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' The sum of the counts returned by every adapter that was called; 0 when nothing was
            ' written.
            Return result
        End Function

        ''' <summary>
        ''' Returns the given rows minus any row that is also in allAddedRows, keeping their
        ''' original order. For example, updatedRows [r1, r2, r3] with allAddedRows [r2] gives [r1,
        ''' r3].
        ''' </summary>
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing) OrElse (updatedRows.Length < 1)) Then
                ' Nothing or an empty array comes back as it was given, so the caller's own
                ' null-and-length check decides whether to skip the write.
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing) OrElse (allAddedRows.Count < 1)) Then
                ' With no added rows to exclude, the same array instance is returned without
                ' copying.
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                ' List.Contains scans the whole list on each call and compares the row objects
                ' themselves. Only the same DataRow instance counts as added, and the cost grows
                ' as updated rows times added rows: 200 × 50 means up to 10,000 comparisons.
                If (allAddedRows.Contains(row) = False) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            ' Can return an empty array when every modified row was also an added row; the caller
            ' then skips that table's Update.
            Return realUpdatedRows.ToArray
        End Function

    End Class

End Namespace
