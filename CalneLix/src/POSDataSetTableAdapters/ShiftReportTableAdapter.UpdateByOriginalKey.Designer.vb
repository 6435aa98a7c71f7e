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
                    ByVal Original_Balance_TotalAmount As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(UserID, DateTime, Tender_Cash, Tender_CreditCard, Tender_DebitCard, Tender_FoodStamp, Tender_HouseAccount, p1, Tender_GiftCard, Sales_TaxableSales, Sales_NonTaxableSales, Sales_TaxesCollected, Sales_Layaway, Sales_Returns, Sales_Cancels, Sales_CancelsQTY, Sales_Discount, Financial_SafeDrop, Financial_SafeLoan, Financial_ARCollect, Financial_PaidOut, Financial_PaidIn, Financial_Layaway, Balance_Qty1, Balance_Qty5, Balance_Qty10, Balance_Qty20, Balance_Qty50, Balance_Qty100, Balance_QtyChecks, Balance_Amount1, Balance_Amount5, Balance_Amount10, Balance_Amount20, Balance_Amount50, Balance_Amount100, Balance_AmountChecks, Balance_QtyPennies, Balance_QtyNickles, Balance_QtyDimes, Balance_QtyQuarters, Balance_AmountPennies, Balance_AmountNicles, Balance_AmountDimes, Balance_AmountQuarters, Balance_TotalAmount, Original_ID, Original_UserID, Original_DateTime, Original_Tender_Cash, Original_Tender_CreditCard, Original_Tender_DebitCard, Original_Tender_FoodStamp, Original_Tender_HouseAccount, p2, Original_Tender_GiftCard, Original_Sales_TaxableSales, Original_Sales_NonTaxableSales, Original_Sales_TaxesCollected, Original_Sales_Layaway, Original_Sales_Returns, Original_Sales_Cancels, Original_Sales_CancelsQTY, Original_Sales_Discount, Original_Financial_SafeDrop, Original_Financial_SafeLoan, Original_Financial_ARCollect, Original_Financial_PaidOut, Original_Financial_PaidIn, Original_Financial_Layaway, Original_Balance_Qty1, Original_Balance_Qty5, Original_Balance_Qty10, Original_Balance_Qty20, Original_Balance_Qty50, Original_Balance_Qty100, Original_Balance_QtyChecks, Original_Balance_Amount1, Original_Balance_Amount5, Original_Balance_Amount10, Original_Balance_Amount20, Original_Balance_Amount50, Original_Balance_Amount100, Original_Balance_AmountChecks, Original_Balance_QtyPennies, Original_Balance_QtyNickles, Original_Balance_QtyDimes, Original_Balance_QtyQuarters, Original_Balance_AmountPennies, Original_Balance_AmountNicles, Original_Balance_AmountDimes, Original_Balance_AmountQuarters, Original_Balance_TotalAmount, Original_ID)
        End Function
    End Class
    
End Namespace
