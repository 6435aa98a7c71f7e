Namespace POSDataSetTableAdapters
    
    Partial Public Class QuickItemAddTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal ItemDescription As String,  _
                    ByVal DepartmentID As String,  _
                    ByVal Price As Decimal,  _
                    ByVal PriceTwo As Decimal,  _
                    ByVal PriceThree As Decimal,  _
                    ByVal PriceFour As Decimal,  _
                    ByVal PriceFive As Decimal,  _
                    ByVal PriceSix As Decimal,  _
                    ByVal PriceSeven As Decimal,  _
                    ByVal PriceEight As Decimal,  _
                    ByVal PriceNine As Decimal,  _
                    ByVal PriceTen As Decimal,  _
                    ByVal Taxed As Boolean,  _
                    ByVal ReturnCode As String,  _
                    ByVal PmtByWIC As Boolean,  _
                    ByVal ManualPrice As Boolean,  _
                    ByVal Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Cost2 As Global.System.Nullable(Of Decimal),  _
                    ByVal PackSize As String,  _
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal OnHand As Double,  _
                    ByVal FoodStamp As Boolean,  _
                    ByVal PromDescrip As String,  _
                    ByVal Units As String,  _
                    ByVal Promotion As String,  _
                    ByVal DistributerShip As String,  _
                    ByVal MPC As String,  _
                    ByVal MeasureCode As String,  _
                    ByVal SKU As String,  _
                    ByVal Notes As String,  _
                    ByVal MSACatCode As String,  _
                    ByVal PriceGroup As String,  _
                    ByVal MessageID As String,  _
                    ByVal TX As Boolean,  _
                    ByVal Scale As Boolean,  _
                    ByVal PriceEmbedded As Boolean,  _
                    ByVal MSA As Boolean,  _
                    ByVal MSA2 As Boolean,  _
                    ByVal ImagePath As String,  _
                    ByVal MinimumQty As String,  _
                    ByVal SubMenu1 As Boolean,  _
                    ByVal SubMenu2 As Boolean,  _
                    ByVal PrintKitchen As Boolean,  _
                    ByVal UsePromo As Boolean,  _
                    ByVal PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PromoStartDate As Global.System.Nullable(Of Date),  _
                    ByVal PromoStartTime As String,  _
                    ByVal PromoEndDate As Global.System.Nullable(Of Date),  _
                    ByVal PromoEndTime As String,  _
                    ByVal UseMixandMatch As Boolean,  _
                    ByVal MixandMatchID As String,  _
                    ByVal ItemType As String,  _
                    ByVal PresetCommission As Global.System.Nullable(Of Boolean),  _
                    ByVal NoCommission As Global.System.Nullable(Of Boolean),  _
                    ByVal DifferentCommision As Global.System.Nullable(Of Boolean),  _
                    ByVal FixedAmountCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal MaximumCommisionAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ProfitPercentCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal SalePercentCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal Vendor1 As String,  _
                    ByVal Vendor2 As String,  _
                    ByVal Vendor3 As String,  _
                    ByVal Vendor4 As String,  _
                    ByVal DateAdded As Global.System.Nullable(Of Date),  _
                    ByVal Category As String,  _
                    ByVal Discontinued As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UPCCode As String,  _
                    ByVal Original_ItemDescription As String,  _
                    ByVal Original_DepartmentID As String,  _
                    ByVal Original_Price As Decimal,  _
                    ByVal Original_PriceTwo As Decimal,  _
                    ByVal Original_PriceThree As Decimal,  _
                    ByVal Original_PriceFour As Decimal,  _
                    ByVal Original_PriceFive As Decimal,  _
                    ByVal Original_PriceSix As Decimal,  _
                    ByVal Original_PriceSeven As Decimal,  _
                    ByVal Original_PriceEight As Decimal,  _
                    ByVal Original_PriceNine As Decimal,  _
                    ByVal Original_PriceTen As Decimal,  _
                    ByVal Original_Taxed As Boolean,  _
                    ByVal Original_ReturnCode As String,  _
                    ByVal Original_PmtByWIC As Boolean,  _
                    ByVal Original_ManualPrice As Boolean,  _
                    ByVal Original_Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cost2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PackSize As String,  _
                    ByVal Original_Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_OnHand As Double,  _
                    ByVal Original_FoodStamp As Boolean,  _
                    ByVal Original_PromDescrip As String,  _
                    ByVal Original_Units As String,  _
                    ByVal Original_Promotion As String,  _
                    ByVal Original_DistributerShip As String,  _
                    ByVal Original_MPC As String,  _
                    ByVal Original_MeasureCode As String,  _
                    ByVal Original_SKU As String,  _
                    ByVal Original_Notes As String,  _
                    ByVal Original_MSACatCode As String,  _
                    ByVal Original_PriceGroup As String,  _
                    ByVal Original_MessageID As String,  _
                    ByVal Original_TX As Boolean,  _
                    ByVal Original_Scale As Boolean,  _
                    ByVal Original_PriceEmbedded As Boolean,  _
                    ByVal Original_MSA As Boolean,  _
                    ByVal Original_MSA2 As Boolean,  _
                    ByVal Original_ImagePath As String,  _
                    ByVal Original_SubMenu1 As Boolean,  _
                    ByVal Original_SubMenu2 As Boolean,  _
                    ByVal Original_PrintKitchen As Boolean,  _
                    ByVal Original_UsePromo As Boolean,  _
                    ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PromoStartDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PromoStartTime As String,  _
                    ByVal Original_PromoEndDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PromoEndTime As String,  _
                    ByVal Original_UseMixandMatch As Boolean,  _
                    ByVal Original_MixandMatchID As String,  _
                    ByVal Original_ItemType As String,  _
                    ByVal Original_PresetCommission As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_NoCommission As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_DifferentCommision As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_FixedAmountCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MaximumCommisionAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ProfitPercentCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SalePercentCommission As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DateAdded As Global.System.Nullable(Of Date),  _
                    ByVal Original_Discontinued As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(Original_UPCCode, ItemDescription, DepartmentID, Price, PriceTwo, PriceThree, PriceFour, PriceFive, PriceSix, PriceSeven, PriceEight, PriceNine, PriceTen, Taxed, ReturnCode, PmtByWIC, ManualPrice, Cost, Cost2, PackSize, Points, OnHand, FoodStamp, PromDescrip, Units, Promotion, DistributerShip, MPC, MeasureCode, SKU, Notes, MSACatCode, PriceGroup, MessageID, TX, Scale, PriceEmbedded, MSA, MSA2, ImagePath, MinimumQty, _
                        SubMenu1, SubMenu2, PrintKitchen, UsePromo, PromoPrice, PromoStartDate, PromoStartTime, PromoEndDate, PromoEndTime, UseMixandMatch, MixandMatchID, ItemType, PresetCommission, NoCommission, DifferentCommision, FixedAmountCommission, MaximumCommisionAmount, ProfitPercentCommission, SalePercentCommission, Vendor1, Vendor2, Vendor3, Vendor4, DateAdded, Category, Discontinued, Original_UPCCode, Original_ItemDescription, Original_DepartmentID, Original_Price, Original_PriceTwo, Original_PriceThree, Original_PriceFour, Original_PriceFive, Original_PriceSix, Original_PriceSeven, Original_PriceEight, Original_PriceNine, Original_PriceTen, Original_Taxed, Original_ReturnCode, Original_PmtByWIC, Original_ManualPrice, Original_Cost, Original_Cost2, _
                        Original_PackSize, Original_Points, Original_OnHand, Original_FoodStamp, Original_PromDescrip, Original_Units, Original_Promotion, Original_DistributerShip, Original_MPC, Original_MeasureCode, Original_SKU, Original_Notes, Original_MSACatCode, Original_PriceGroup, Original_MessageID, Original_TX, Original_Scale, Original_PriceEmbedded, Original_MSA, Original_MSA2, Original_ImagePath, Original_SubMenu1, _
                        Original_SubMenu2, Original_PrintKitchen, Original_UsePromo, Original_PromoPrice, Original_PromoStartDate, Original_PromoStartTime, Original_PromoEndDate, Original_PromoEndTime, Original_UseMixandMatch, Original_MixandMatchID, Original_ItemType, Original_PresetCommission, Original_NoCommission, Original_DifferentCommision, Original_FixedAmountCommission, _
                        Original_MaximumCommisionAmount, Original_ProfitPercentCommission, Original_SalePercentCommission, Original_DateAdded, Original_Discontinued)
        End Function
    End Class
    
End Namespace
