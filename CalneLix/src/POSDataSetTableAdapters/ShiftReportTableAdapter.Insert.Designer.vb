Namespace POSDataSetTableAdapters
    
    Partial Public Class ShiftReportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal UserID As String, ByVal [DateTime] As Global.System.Nullable(Of Date), ByVal Tender_Cash As Global.System.Nullable(Of Decimal), ByVal Tender_CreditCard As Global.System.Nullable(Of Decimal), ByVal Tender_DebitCard As Global.System.Nullable(Of Decimal), ByVal Tender_FoodStamp As Global.System.Nullable(Of Decimal), ByVal Tender_HouseAccount As Global.System.Nullable(Of Decimal), ByVal p1 As Global.System.Nullable(Of Decimal), ByVal Tender_GiftCard As Global.System.Nullable(Of Decimal), ByVal Sales_TaxableSales As Global.System.Nullable(Of Decimal), ByVal Sales_NonTaxableSales As Global.System.Nullable(Of Decimal), ByVal Sales_TaxesCollected As Global.System.Nullable(Of Decimal), ByVal Sales_Layaway As Global.System.Nullable(Of Decimal), ByVal Sales_Returns As Global.System.Nullable(Of Decimal), ByVal Sales_Cancels As Global.System.Nullable(Of Decimal), ByVal Sales_CancelsQTY As Global.System.Nullable(Of Decimal), ByVal Sales_Discount As Global.System.Nullable(Of Decimal), ByVal Financial_SafeDrop As Global.System.Nullable(Of Decimal), ByVal Financial_SafeLoan As Global.System.Nullable(Of Decimal), ByVal Financial_ARCollect As Global.System.Nullable(Of Decimal), ByVal Financial_PaidOut As Global.System.Nullable(Of Decimal), ByVal Financial_PaidIn As Global.System.Nullable(Of Decimal), ByVal Financial_Layaway As Global.System.Nullable(Of Decimal), ByVal Balance_Qty1 As Global.System.Nullable(Of Decimal), ByVal Balance_Qty5 As Global.System.Nullable(Of Decimal), ByVal Balance_Qty10 As Global.System.Nullable(Of Decimal), ByVal Balance_Qty20 As Global.System.Nullable(Of Decimal), ByVal Balance_Qty50 As Global.System.Nullable(Of Decimal), ByVal Balance_Qty100 As Global.System.Nullable(Of Decimal), ByVal Balance_QtyChecks As Global.System.Nullable(Of Decimal), ByVal Balance_Amount1 As Global.System.Nullable(Of Decimal), ByVal Balance_Amount5 As Global.System.Nullable(Of Decimal), ByVal Balance_Amount10 As Global.System.Nullable(Of Decimal), ByVal Balance_Amount20 As Global.System.Nullable(Of Decimal), ByVal Balance_Amount50 As Global.System.Nullable(Of Decimal), ByVal Balance_Amount100 As Global.System.Nullable(Of Decimal), ByVal Balance_AmountChecks As Global.System.Nullable(Of Decimal), ByVal Balance_QtyPennies As Global.System.Nullable(Of Decimal), ByVal Balance_QtyNickles As Global.System.Nullable(Of Decimal), ByVal Balance_QtyDimes As Global.System.Nullable(Of Decimal), ByVal Balance_QtyQuarters As Global.System.Nullable(Of Decimal), ByVal Balance_AmountPennies As Global.System.Nullable(Of Decimal), ByVal Balance_AmountNicles As Global.System.Nullable(Of Decimal), ByVal Balance_AmountDimes As Global.System.Nullable(Of Decimal), ByVal Balance_AmountQuarters As Global.System.Nullable(Of Decimal), ByVal Balance_TotalAmount As Global.System.Nullable(Of Decimal)) As Integer
            If (UserID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(UserID,String)
            End If
            If ([DateTime].HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType([DateTime].Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Tender_Cash.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tender_Cash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Tender_CreditCard.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tender_CreditCard.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Tender_DebitCard.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tender_DebitCard.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Tender_FoodStamp.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tender_FoodStamp.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Tender_HouseAccount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Tender_HouseAccount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (p1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(p1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Tender_GiftCard.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tender_GiftCard.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Sales_TaxableSales.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Sales_TaxableSales.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Sales_NonTaxableSales.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Sales_NonTaxableSales.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Sales_TaxesCollected.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Sales_TaxesCollected.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Sales_Layaway.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Sales_Layaway.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Sales_Returns.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Sales_Returns.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Sales_Cancels.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Sales_Cancels.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Sales_CancelsQTY.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Sales_CancelsQTY.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Sales_Discount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Sales_Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Financial_SafeDrop.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Financial_SafeDrop.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Financial_SafeLoan.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Financial_SafeLoan.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Financial_ARCollect.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Financial_ARCollect.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Financial_PaidOut.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Financial_PaidOut.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Financial_PaidIn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Financial_PaidIn.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Financial_Layaway.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Financial_Layaway.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Balance_Qty1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Balance_Qty5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Balance_Qty10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty20.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Balance_Qty20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty50.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Balance_Qty50.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty100.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Balance_Qty100.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyChecks.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Balance_QtyChecks.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Balance_Amount1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Balance_Amount5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount10.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Balance_Amount10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount20.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Balance_Amount20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount50.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Balance_Amount50.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount100.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Balance_Amount100.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountChecks.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Balance_AmountChecks.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyPennies.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Balance_QtyPennies.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyNickles.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Balance_QtyNickles.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyDimes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Balance_QtyDimes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyQuarters.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Balance_QtyQuarters.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountPennies.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Balance_AmountPennies.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountNicles.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Balance_AmountNicles.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountDimes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Balance_AmountDimes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountQuarters.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Balance_AmountQuarters.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Balance_TotalAmount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Balance_TotalAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
