Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters
    
    Partial Public Class ShiftReportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal UserID As String,  _
                    ByVal DateTime As Global.System.Nullable(Of Date),  _
                    ByVal Tender_Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Tender_CreditCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Tender_DebitCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Tender_FoodStamp As Global.System.Nullable(Of Decimal),  _
                    ByVal Tender_HouseAccount As Global.System.Nullable(Of Decimal),  _
                    ByVal p1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Tender_GiftCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_TaxableSales As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_NonTaxableSales As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_TaxesCollected As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_Layaway As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_Returns As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_Cancels As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_CancelsQTY As Global.System.Nullable(Of Decimal),  _
                    ByVal Sales_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Financial_SafeDrop As Global.System.Nullable(Of Decimal),  _
                    ByVal Financial_SafeLoan As Global.System.Nullable(Of Decimal),  _
                    ByVal Financial_ARCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Financial_PaidOut As Global.System.Nullable(Of Decimal),  _
                    ByVal Financial_PaidIn As Global.System.Nullable(Of Decimal),  _
                    ByVal Financial_Layaway As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Qty1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Qty5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Qty10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Qty20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Qty50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Qty100 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_QtyChecks As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Amount1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Amount5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Amount10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Amount20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Amount50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_Amount100 As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_AmountChecks As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_QtyPennies As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_QtyNickles As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_QtyDimes As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_QtyQuarters As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_AmountPennies As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_AmountNicles As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_AmountDimes As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_AmountQuarters As Global.System.Nullable(Of Decimal),  _
                    ByVal Balance_TotalAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_UserID As String,  _
                    ByVal Original_DateTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_Tender_Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tender_CreditCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tender_DebitCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tender_FoodStamp As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tender_HouseAccount As Global.System.Nullable(Of Decimal),  _
                    ByVal p2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tender_GiftCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_TaxableSales As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_NonTaxableSales As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_TaxesCollected As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_Layaway As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_Returns As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_Cancels As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_CancelsQTY As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Sales_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Financial_SafeDrop As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Financial_SafeLoan As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Financial_ARCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Financial_PaidOut As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Financial_PaidIn As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Financial_Layaway As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Qty1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Qty5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Qty10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Qty20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Qty50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Qty100 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_QtyChecks As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Amount1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Amount5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Amount10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Amount20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Amount50 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_Amount100 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_AmountChecks As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_QtyPennies As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_QtyNickles As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_QtyDimes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_QtyQuarters As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_AmountPennies As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_AmountNicles As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_AmountDimes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_AmountQuarters As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Balance_TotalAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ID As Integer) As Integer
            If (UserID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(UserID,String)
            End If
            If (DateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Tender_Cash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tender_Cash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Tender_CreditCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tender_CreditCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Tender_DebitCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tender_DebitCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Tender_FoodStamp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tender_FoodStamp.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Tender_HouseAccount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Tender_HouseAccount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (p1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Tender_GiftCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tender_GiftCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Sales_TaxableSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Sales_TaxableSales.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Sales_NonTaxableSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Sales_NonTaxableSales.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Sales_TaxesCollected.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Sales_TaxesCollected.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Sales_Layaway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Sales_Layaway.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Sales_Returns.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Sales_Returns.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Sales_Cancels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Sales_Cancels.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Sales_CancelsQTY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Sales_CancelsQTY.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Sales_Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Sales_Discount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Financial_SafeDrop.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Financial_SafeDrop.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Financial_SafeLoan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Financial_SafeLoan.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Financial_ARCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Financial_ARCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Financial_PaidOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Financial_PaidOut.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Financial_PaidIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Financial_PaidIn.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Financial_Layaway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Financial_Layaway.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Balance_Qty1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Balance_Qty5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Balance_Qty10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Balance_Qty20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Balance_Qty50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Balance_Qty100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Balance_Qty100.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyChecks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Balance_QtyChecks.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Balance_Amount1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Balance_Amount5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Balance_Amount10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Balance_Amount20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Balance_Amount50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Balance_Amount100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Balance_Amount100.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountChecks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Balance_AmountChecks.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyPennies.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Balance_QtyPennies.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyNickles.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Balance_QtyNickles.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyDimes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Balance_QtyDimes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Balance_QtyQuarters.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Balance_QtyQuarters.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountPennies.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Balance_AmountPennies.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountNicles.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Balance_AmountNicles.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountDimes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Balance_AmountDimes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Balance_AmountQuarters.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Balance_AmountQuarters.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Balance_TotalAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Balance_TotalAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_ID,Integer)
            If (Original_UserID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_UserID,String)
            End If
            If (Original_DateTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_DateTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_Tender_Cash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Tender_Cash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_Tender_CreditCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Tender_CreditCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_Tender_DebitCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Tender_DebitCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_Tender_FoodStamp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Tender_FoodStamp.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_Tender_HouseAccount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Tender_HouseAccount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(p2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_Tender_GiftCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Tender_GiftCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_TaxableSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Sales_TaxableSales.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_NonTaxableSales.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Sales_NonTaxableSales.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_TaxesCollected.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Sales_TaxesCollected.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_Layaway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Sales_Layaway.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_Returns.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Sales_Returns.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_Cancels.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Sales_Cancels.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_CancelsQTY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Sales_CancelsQTY.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_Sales_Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Sales_Discount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_Financial_SafeDrop.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Financial_SafeDrop.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_Financial_SafeLoan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Financial_SafeLoan.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_Financial_ARCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Financial_ARCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_Financial_PaidOut.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Financial_PaidOut.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Financial_PaidIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Financial_PaidIn.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Financial_Layaway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Financial_Layaway.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Qty1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Balance_Qty1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Qty5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Balance_Qty5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Qty10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Balance_Qty10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Qty20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Balance_Qty20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Qty50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Balance_Qty50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Qty100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Balance_Qty100.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_QtyChecks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Balance_QtyChecks.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Amount1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Balance_Amount1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Amount5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Balance_Amount5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Amount10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Balance_Amount10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Amount20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Balance_Amount20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Amount50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Balance_Amount50.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_Amount100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Balance_Amount100.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_AmountChecks.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Balance_AmountChecks.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_QtyPennies.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_Balance_QtyPennies.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_QtyNickles.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_Balance_QtyNickles.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_QtyDimes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Balance_QtyDimes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_QtyQuarters.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Balance_QtyQuarters.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_AmountPennies.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Balance_AmountPennies.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_AmountNicles.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Balance_AmountNicles.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_AmountDimes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_Balance_AmountDimes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_AmountQuarters.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_Balance_AmountQuarters.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_Balance_TotalAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Balance_TotalAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
