Namespace POSDataSetTableAdapters
    
    Partial Public Class InventoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal UPCCode As String,  _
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
                    ByVal PriceEmbedded As Global.System.Nullable(Of Boolean),  _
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
                    ByVal OrderItemNumber As String,  _
                    ByVal LongDescription As String,  _
                    ByVal MfrItemNumber As String,  _
                    ByVal Image() As Byte,  _
                    ByVal ShowOnSite As Global.System.Nullable(Of Boolean),  _
                    ByVal SubMenuPage1 As Global.System.Nullable(Of Integer),  _
                    ByVal SubMenuPage2 As Global.System.Nullable(Of Integer),  _
                    ByVal SubMenuPage3 As Global.System.Nullable(Of Integer),  _
                    ByVal SubMenuPage4 As Global.System.Nullable(Of Integer),  _
                    ByVal PriceQty As Global.System.Nullable(Of Integer),  _
                    ByVal KDSShow As Global.System.Nullable(Of Boolean),  _
                    ByVal KDSCategory As String,  _
                    ByVal KDSMonitor As String,  _
                    ByVal KDSDescription As String,  _
                    ByVal UseHappyHour As Global.System.Nullable(Of Boolean),  _
                    ByVal HappyHourStartTime As String,  _
                    ByVal HappyHourEndTime As String,  _
                    ByVal Monday As Global.System.Nullable(Of Boolean),  _
                    ByVal Tuesday As Global.System.Nullable(Of Boolean),  _
                    ByVal Wednesday As Global.System.Nullable(Of Boolean),  _
                    ByVal Thursday As Global.System.Nullable(Of Boolean),  _
                    ByVal Friday As Global.System.Nullable(Of Boolean),  _
                    ByVal Saturday As Global.System.Nullable(Of Boolean),  _
                    ByVal Sunday As Global.System.Nullable(Of Boolean),  _
                    ByVal AVGCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As String,  _
                    ByVal SubMenuPage5 As Global.System.Nullable(Of Integer),  _
                    ByVal SubMenuPage6 As Global.System.Nullable(Of Integer),  _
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
                    ByVal Original_PriceEmbedded As Global.System.Nullable(Of Boolean),  _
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
                    ByVal Original_Discontinued As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ShowOnSite As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_SubMenuPage1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SubMenuPage2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SubMenuPage3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SubMenuPage4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PriceQty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_KDSShow As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_UseHappyHour As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_HappyHourStartTime As String,  _
                    ByVal Original_HappyHourEndTime As String,  _
                    ByVal Original_Monday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Tuesday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Wednesday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Thursday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Friday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Saturday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Sunday As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_AVGCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As String,  _
                    ByVal Original_SubMenuPage5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SubMenuPage6 As Global.System.Nullable(Of Integer)) As Integer
            If (UPCCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPCCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(UPCCode, String)
            End If
            If (ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemDescription, String)
            End If
            If (DepartmentID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DepartmentID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DepartmentID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Price, Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PriceTwo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PriceThree, Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PriceFour, Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PriceFive, Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PriceSix, Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PriceSeven, Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PriceEight, Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PriceNine, Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PriceTen, Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Taxed, Boolean)
            If (ReturnCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ReturnCode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PmtByWIC, Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ManualPrice, Boolean)
            If (Cost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Cost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Cost2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Cost2.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PackSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PackSize, String)
            End If
            If (Points.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Points.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(OnHand, Double)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FoodStamp, Boolean)
            If (PromDescrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PromDescrip, String)
            End If
            If (Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Units, String)
            End If
            If (Promotion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Promotion, String)
            End If
            If (DistributerShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DistributerShip, String)
            End If
            If (MPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MPC, String)
            End If
            If (MeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MeasureCode, String)
            End If
            If (SKU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SKU, String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Notes, String)
            End If
            If (MSACatCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MSACatCode, String)
            End If
            If (PriceGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PriceGroup, String)
            End If
            If (MessageID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MessageID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TX, Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Scale, Boolean)
            If (PriceEmbedded.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PriceEmbedded.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(MSA, Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MSA2, Boolean)
            If (ImagePath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ImagePath, String)
            End If
            If (MinimumQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MinimumQty, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SubMenu1, Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SubMenu2, Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(PrintKitchen, Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UsePromo, Boolean)
            If (PromoPrice.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(PromoPrice.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PromoStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PromoStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PromoStartTime, String)
            End If
            If (PromoEndDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PromoEndDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PromoEndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PromoEndTime, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(UseMixandMatch, Boolean)
            If (MixandMatchID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(MixandMatchID, String)
            End If
            If (ItemType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ItemType, String)
            End If
            If (PresetCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PresetCommission.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (NoCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(NoCommission.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DifferentCommision.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DifferentCommision.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FixedAmountCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(FixedAmountCommission.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (MaximumCommisionAmount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(MaximumCommisionAmount.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ProfitPercentCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ProfitPercentCommission.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SalePercentCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(SalePercentCommission.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Vendor1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Vendor1, String)
            End If
            If (Vendor2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Vendor2, String)
            End If
            If (Vendor3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Vendor3, String)
            End If
            If (Vendor4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Vendor4, String)
            End If
            If (DateAdded.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(DateAdded.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Category Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Category, String)
            End If
            If (Discontinued.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Discontinued.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OrderItemNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(OrderItemNumber, String)
            End If
            If (LongDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(LongDescription, String)
            End If
            If (MfrItemNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(MfrItemNumber, String)
            End If
            If (Image Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Image, Byte())
            End If
            If (ShowOnSite.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ShowOnSite.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(SubMenuPage1.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(SubMenuPage2.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(SubMenuPage3.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(SubMenuPage4.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PriceQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(PriceQty.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (KDSShow.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(KDSShow.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (KDSCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(KDSCategory, String)
            End If
            If (KDSMonitor Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(KDSMonitor, String)
            End If
            If (KDSDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(KDSDescription, String)
            End If
            If (UseHappyHour.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(UseHappyHour.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (HappyHourStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(HappyHourStartTime, String)
            End If
            If (HappyHourEndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(HappyHourEndTime, String)
            End If
            If (Monday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Monday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Tuesday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Tuesday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Wednesday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Wednesday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Thursday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Thursday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Friday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Friday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Saturday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Saturday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Sunday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Sunday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (AVGCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(AVGCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Discount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Discount, String)
            End If
            If (SubMenuPage5.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(SubMenuPage5.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage6.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(SubMenuPage6.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_UPCCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UPCCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_UPCCode, String)
            End If
            If (Original_ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_ItemDescription, String)
            End If
            If (Original_DepartmentID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DepartmentID")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_DepartmentID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Price, Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_PriceTwo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_PriceThree, Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_PriceFour, Decimal)
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_PriceFive, Decimal)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_PriceSix, Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_PriceSeven, Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_PriceEight, Decimal)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_PriceNine, Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_PriceTen, Decimal)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Taxed, Boolean)
            If (Original_ReturnCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_ReturnCode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_PmtByWIC, Boolean)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_ManualPrice, Boolean)
            If (Original_Cost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Cost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_Cost2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Cost2.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_PackSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_PackSize, String)
            End If
            If (Original_Points.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_Points.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_OnHand, Double)
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_FoodStamp, Boolean)
            If (Original_PromDescrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_PromDescrip, String)
            End If
            If (Original_Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_Units, String)
            End If
            If (Original_Promotion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_Promotion, String)
            End If
            If (Original_DistributerShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_DistributerShip, String)
            End If
            If (Original_MPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_MPC, String)
            End If
            If (Original_MeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_MeasureCode, String)
            End If
            If (Original_SKU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_SKU, String)
            End If
            If (Original_Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_Notes, String)
            End If
            If (Original_MSACatCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_MSACatCode, String)
            End If
            If (Original_PriceGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_PriceGroup, String)
            End If
            If (Original_MessageID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_MessageID, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_TX, Boolean)
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Scale, Boolean)
            If (Original_PriceEmbedded.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_PriceEmbedded.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_MSA, Boolean)
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_MSA2, Boolean)
            If (Original_ImagePath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_ImagePath, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_SubMenu1, Boolean)
            Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_SubMenu2, Boolean)
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_PrintKitchen, Boolean)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_UsePromo, Boolean)
            If (Original_PromoPrice.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_PromoPrice.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_PromoStartDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_PromoStartDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_PromoStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_PromoStartTime, String)
            End If
            If (Original_PromoEndDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_PromoEndDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_PromoEndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_PromoEndTime, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_UseMixandMatch, Boolean)
            If (Original_MixandMatchID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_MixandMatchID, String)
            End If
            If (Original_ItemType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_ItemType, String)
            End If
            If (Original_PresetCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_PresetCommission.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_NoCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_NoCommission.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_DifferentCommision.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_DifferentCommision.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_FixedAmountCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_FixedAmountCommission.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_MaximumCommisionAmount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_MaximumCommisionAmount.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_ProfitPercentCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_ProfitPercentCommission.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_SalePercentCommission.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_SalePercentCommission.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_DateAdded.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_DateAdded.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_Discontinued.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Discontinued.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_ShowOnSite.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_ShowOnSite.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_SubMenuPage1.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_SubMenuPage1.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_SubMenuPage2.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_SubMenuPage2.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_SubMenuPage3.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_SubMenuPage3.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_SubMenuPage4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_SubMenuPage4.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_PriceQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_PriceQty.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_KDSShow.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_KDSShow.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_UseHappyHour.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_UseHappyHour.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_HappyHourStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_HappyHourStartTime, String)
            End If
            If (Original_HappyHourEndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_HappyHourEndTime, String)
            End If
            If (Original_Monday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Monday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_Tuesday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Tuesday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_Wednesday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Wednesday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_Thursday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Thursday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_Friday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Friday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_Saturday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Saturday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_Sunday.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Sunday.Value, Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_AVGCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_AVGCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_Discount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Discount, String)
            End If
            If (Original_SubMenuPage5.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_SubMenuPage5.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_SubMenuPage6.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_SubMenuPage6.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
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
