Imports System.Data.SqlClient
Imports Microsoft.ApplicationBlocks.Data

Namespace tallebex
    ''' <summary>
    ''' What both registers do as an item is rung up: find it (or add it at the not-found screen),
    ''' verify the customer's age, show the low-stock prompt (ShowLowQtyMsg), the item's own
    ''' message and the serial prompt, work out the line's taxes and take the number of a new invoice.
    ''' </summary>
    Module RegisterItems
        ''' <summary>The item of a code at a price level; Nothing when it still isn't found after the not-found screen.</summary>
        Function FindItem(ByVal UPCCode As String, ByVal CustomerPriceLevel As String) As InvoiceItem
            Dim item As InvoiceItem = dbConnection.GetInvoiceItem(UPCCode, CustomerPriceLevel)
            If item IsNot Nothing Then Return item
            Dim nf As New frmNotFound
            nf.UPCCode = UPCCode
            nf.ShowDialog()
            nf.Dispose()
            Return dbConnection.GetInvoiceItem(UPCCode, CustomerPriceLevel)
        End Function

        ''' <summary>
        ''' False when the item needs an age the customer isn't verified for; the age of a verified
        ''' customer is kept in CustomerAge for the rest of the sale.
        ''' </summary>
        Function AgeVerified(ByVal invoice_item As InvoiceItem, ByRef CustomerAge As String) As Boolean
            If Not invoice_item.AgeVerify OrElse Val(CustomerAge) >= invoice_item.age Then Return True
            Dim va As New frmVerifyage
            va.AgeToVerify = invoice_item.age
            va.ShowDialog()
            Dim verified As Boolean = va.AgeVerified
            If verified Then CustomerAge = va.CustomerAge
            va.Dispose()
            Return verified
        End Function

        ''' <summary>False when the cashier stops the item at the low-stock prompt or gives no serial.</summary>
        Function ItemNotices(ByVal invoice_item As InvoiceItem, ByVal UPCCode As String, ByVal Qty As Double) As Boolean
            If My.Settings.ShowLowQtyMsg AndAlso Val(invoice_item.OnHand) - Qty < invoice_item.MinQty Then
                Dim oh As New frmOnhand
                oh.UpcCode = UPCCode
                oh.Message = "On hand: " & invoice_item.OnHand & "  Minimum: " & invoice_item.MinQty
                oh.Message2 = invoice_item.description
                oh.ShowDialog()
                Dim stopItem As Boolean = oh.Cancel
                oh.Dispose()
                If stopItem Then Return False
            End If
            If Not String.IsNullOrEmpty(invoice_item.MessageId) Then
                Dim im As New frmMessage
                im.MessageID = invoice_item.MessageId
                im.ShowDialog()
                im.Dispose()
            End If
            ' A serialized item is sold by its serial, which frmSerial marks sold; without one it isn't rung up.
            If (invoice_item.ItemType & "").Trim = "Serialized" Then
                Dim sf As New frmSerial
                sf.UPCCode = UPCCode
                sf.ItemDescription = invoice_item.description
                sf.ShowDialog()
                Dim serial As String = sf.SerialId
                sf.Dispose()
                If String.IsNullOrEmpty(serial) Then Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' The four taxes of a line: a percent rate of 8 on a subtotal of 10.00 gives 0.80; a fixed
        ''' rate is charged once for the line.
        ''' </summary>
        Function LineTaxes(ByVal item As InvoiceItem, ByVal subTotal As Double) As Double()
            Dim rates() As Double = {item.TaxRate1, item.TaxRate2, item.TaxRate3, item.TaxRate4}
            Dim percent() As Boolean = {item.TaxTypePercent1, item.TaxTypePercent2, item.TaxTypePercent3, item.TaxTypePercent4}
            Dim tax(3) As Double
            If item.Taxed Then
                For t As Integer = 0 To 3
                    tax(t) = If(percent(t), rates(t) / 100 * subTotal, rates(t))
                Next
            End If
            Return tax
        End Function

        ''' <summary>
        ''' Takes the number of a new invoice: an Invoices row that the tender completes. It takes the
        ''' day's next order number (DailyNumber: 1, 2, ... from the day's first invoice).
        ''' </summary>
        Function NewInvoice(ByVal CustomerID As Integer) As Integer
            Dim strSQL As String = "INSERT INTO Invoices (UserID, OrderDate, OrderTime, OnHold, Type, TerminalID, CustomerID, OrderSubTotal, OrderTax, OrderTotal, DailyNumber) " & _
                "VALUES (@UserID, @OrderDate, @OrderDate, 0, N'Sale', @TerminalID, @CustomerID, 0, 0, 0, @DailyNumber); SELECT SCOPE_IDENTITY()"
            Dim dailySQL As String = "SELECT COALESCE(MAX(DailyNumber), 0) + 1 FROM Invoices WHERE OrderDate >= @Today"
            Dim today As New SqlParameter("@Today", Date.Today)
            Dim daily As Object = If(My.Settings.Offline, dbConnection.ExecuteOffline(dailySQL, today).Rows(0)(0), SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, dailySQL, today))
            Dim pars() As SqlParameter = {New SqlParameter("@UserID", My.Settings.RegisterSetup_LastUserID), _
                New SqlParameter("@OrderDate", DateTime.Now), New SqlParameter("@TerminalID", My.Settings.RegisterSetupTerminalNumber), New SqlParameter("@CustomerID", CustomerID), _
                New SqlParameter("@DailyNumber", CInt(daily))}
            ' Offline, the sale is kept in the local copy, where the tender saves it.
            If My.Settings.Offline Then Return CInt(dbConnection.ExecuteOffline(strSQL.Split(";"c)(0), pars).Rows(0)(0))
            Return CInt(SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, strSQL, pars))
        End Function

        ''' <summary>The day's order number of an invoice, which the tender and the receipts show.</summary>
        Function DailyNumber(ByVal InvoiceID As Integer) As String
            Dim strSQL As String = "SELECT DailyNumber FROM Invoices WHERE InvoiceID = @InvoiceID"
            Dim id As New SqlParameter("@InvoiceID", InvoiceID)
            ' A cancelled sale has no row any more: no number, as on the server.
            If My.Settings.Offline Then
                Dim rows As DataRowCollection = dbConnection.ExecuteOffline(strSQL, id).Rows
                Return If(rows.Count = 0, "", rows(0)(0).ToString)
            End If
            Return SqlHelper.ExecuteScalar(My.Settings.POSConnectionString, CommandType.Text, strSQL, id) & ""
        End Function
    End Module
End Namespace
