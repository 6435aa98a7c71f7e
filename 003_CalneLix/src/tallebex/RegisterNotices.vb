Namespace tallebex
    ''' <summary>
    ''' What both registers show as an item is rung up: the low-stock prompt (ShowLowQtyMsg) and the
    ''' item's own message.
    ''' </summary>
    Module RegisterNotices
        ''' <summary>False when the cashier stops the item at the low-stock prompt.</summary>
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
            Return True
        End Function
    End Module
End Namespace
