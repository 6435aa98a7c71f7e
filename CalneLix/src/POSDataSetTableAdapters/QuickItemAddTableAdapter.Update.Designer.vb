Namespace POSDataSetTableAdapters
    
    Partial Public Class QuickItemAddTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal UPCCode As String, ByVal ItemDescription As String, ByVal DepartmentID As String, ByVal Price As Decimal, ByVal PriceTwo As Decimal, ByVal PriceThree As Decimal, ByVal PriceFour As Decimal, ByVal PriceFive As Decimal, ByVal PriceSix As Decimal, ByVal PriceSeven As Decimal, ByVal PriceEight As Decimal, ByVal PriceNine As Decimal, ByVal PriceTen As Decimal, ByVal Taxed As Boolean, ByVal ReturnCode As String, ByVal PmtByWIC As Boolean, ByVal ManualPrice As Boolean, ByVal Cost As Nullable(Of Decimal), ByVal Cost2 As Nullable(Of Decimal), ByVal PackSize As String, ByVal Points As Nullable(Of Decimal), ByVal OnHand As Double, ByVal FoodStamp As Boolean, ByVal PromDescrip As String, ByVal Units As String, ByVal Promotion As String, ByVal DistributerShip As String, ByVal MPC As String, ByVal MeasureCode As String, ByVal SKU As String, ByVal Notes As String, ByVal MSACatCode As String, ByVal PriceGroup As String, ByVal MessageID As String, ByVal TX As Boolean, ByVal Scale As Boolean, ByVal PriceEmbedded As Boolean, ByVal MSA As Boolean, ByVal MSA2 As Boolean, ByVal ImagePath As String, ByVal MinimumQty As String, ByVal SubMenu1 As Boolean, ByVal SubMenu2 As Boolean, ByVal PrintKitchen As Boolean, ByVal UsePromo As Boolean, ByVal PromoPrice As Nullable(Of Decimal), ByVal PromoStartDate As Nullable(Of Date), ByVal PromoStartTime As String, ByVal PromoEndDate As Nullable(Of Date), ByVal PromoEndTime As String, ByVal UseMixandMatch As Boolean, ByVal MixandMatchID As String, ByVal ItemType As String, ByVal PresetCommission As Nullable(Of Boolean), ByVal NoCommission As Nullable(Of Boolean), ByVal DifferentCommision As Nullable(Of Boolean), ByVal FixedAmountCommission As Nullable(Of Decimal), ByVal MaximumCommisionAmount As Nullable(Of Decimal), ByVal ProfitPercentCommission As Nullable(Of Decimal), ByVal SalePercentCommission As Nullable(Of Decimal), ByVal Vendor1 As String, ByVal Vendor2 As String, ByVal Vendor3 As String, ByVal Vendor4 As String, ByVal DateAdded As Nullable(Of Date), ByVal Category As String, ByVal Discontinued As Nullable(Of Boolean), ByVal Original_UPCCode As String, ByVal Original_ItemDescription As String, ByVal Original_DepartmentID As String, ByVal Original_Price As Decimal, ByVal Original_PriceTwo As Decimal, ByVal Original_PriceThree As Decimal, ByVal Original_PriceFour As Decimal, ByVal Original_PriceFive As Decimal, ByVal Original_PriceSix As Decimal, ByVal Original_PriceSeven As Decimal, ByVal Original_PriceEight As Decimal, ByVal Original_PriceNine As Decimal, ByVal Original_PriceTen As Decimal, ByVal Original_Taxed As Boolean, ByVal Original_ReturnCode As String, ByVal Original_PmtByWIC As Boolean, ByVal Original_ManualPrice As Boolean, ByVal Original_Cost As Nullable(Of Decimal), ByVal Original_Cost2 As Nullable(Of Decimal), ByVal Original_PackSize As String, ByVal Original_Points As Nullable(Of Decimal), ByVal Original_OnHand As Double, ByVal Original_FoodStamp As Boolean, ByVal Original_PromDescrip As String, ByVal Original_Units As String, ByVal Original_Promotion As String, ByVal Original_DistributerShip As String, ByVal Original_MPC As String, ByVal Original_MeasureCode As String, ByVal Original_SKU As String, ByVal Original_Notes As String, ByVal Original_MSACatCode As String, ByVal Original_PriceGroup As String, ByVal Original_MessageID As String, ByVal Original_TX As Boolean, ByVal Original_Scale As Boolean, ByVal Original_PriceEmbedded As Boolean, ByVal Original_MSA As Boolean, ByVal Original_MSA2 As Boolean, ByVal Original_ImagePath As String, ByVal Original_SubMenu1 As Boolean, ByVal Original_SubMenu2 As Boolean, ByVal Original_PrintKitchen As Boolean, ByVal Original_UsePromo As Boolean, ByVal Original_PromoPrice As Nullable(Of Decimal), ByVal Original_PromoStartDate As Nullable(Of Date), ByVal Original_PromoStartTime As String, ByVal Original_PromoEndDate As Nullable(Of Date), ByVal Original_PromoEndTime As String, ByVal Original_UseMixandMatch As Boolean, ByVal Original_MixandMatchID As String, ByVal Original_ItemType As String, ByVal Original_PresetCommission As Nullable(Of Boolean), ByVal Original_NoCommission As Nullable(Of Boolean), ByVal Original_DifferentCommision As Nullable(Of Boolean), ByVal Original_FixedAmountCommission As Nullable(Of Decimal), ByVal Original_MaximumCommisionAmount As Nullable(Of Decimal), ByVal Original_ProfitPercentCommission As Nullable(Of Decimal), ByVal Original_SalePercentCommission As Nullable(Of Decimal), ByVal Original_DateAdded As Nullable(Of Date), ByVal Original_Discontinued As Nullable(Of Boolean)) As Integer
            If (UPCCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPCCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(UPCCode,String)
            End If
            If (ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemDescription,String)
            End If
            If (DepartmentID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DepartmentID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DepartmentID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PriceTwo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PriceThree,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PriceFour,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PriceFive,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PriceSix,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PriceSeven,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PriceEight,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PriceNine,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PriceTen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Taxed,Boolean)
            If (ReturnCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ReturnCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PmtByWIC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ManualPrice,Boolean)
            If (Cost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Cost2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Cost2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PackSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PackSize,String)
            End If
            If (Points.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Points.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(OnHand,Double)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FoodStamp,Boolean)
            If (PromDescrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PromDescrip,String)
            End If
            If (Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Units,String)
            End If
            If (Promotion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Promotion,String)
            End If
            If (DistributerShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DistributerShip,String)
            End If
            If (MPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MPC,String)
            End If
            If (MeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MeasureCode,String)
            End If
            If (SKU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SKU,String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Notes,String)
            End If
            If (MSACatCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MSACatCode,String)
            End If
            If (PriceGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PriceGroup,String)
            End If
            If (MessageID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MessageID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TX,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Scale,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PriceEmbedded,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(MSA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MSA2,Boolean)
            If (ImagePath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ImagePath,String)
            End If
            If (MinimumQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MinimumQty,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SubMenu1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SubMenu2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(PrintKitchen,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(UsePromo,Boolean)
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoStartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PromoStartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PromoStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PromoStartTime,String)
            End If
            If (PromoEndDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PromoEndDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PromoEndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PromoEndTime,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(UseMixandMatch,Boolean)
            If (MixandMatchID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(MixandMatchID,String)
            End If
            If (ItemType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ItemType,String)
            End If
            If (PresetCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PresetCommission.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (NoCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(NoCommission.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DifferentCommision.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(DifferentCommision.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FixedAmountCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(FixedAmountCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (MaximumCommisionAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(MaximumCommisionAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ProfitPercentCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(ProfitPercentCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SalePercentCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(SalePercentCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Vendor1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Vendor1,String)
            End If
            If (Vendor2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Vendor2,String)
            End If
            If (Vendor3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Vendor3,String)
            End If
            If (Vendor4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Vendor4,String)
            End If
            If (DateAdded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(DateAdded.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Category Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Category,String)
            End If
            If (Discontinued.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Discontinued.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_UPCCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UPCCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_UPCCode,String)
            End If
            If (Original_ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemDescription")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_ItemDescription,String)
            End If
            If (Original_DepartmentID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DepartmentID")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_DepartmentID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_PriceTwo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_PriceThree,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_PriceFour,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_PriceFive,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_PriceSix,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_PriceSeven,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_PriceEight,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_PriceNine,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_PriceTen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Taxed,Boolean)
            If (Original_ReturnCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_ReturnCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_PmtByWIC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ManualPrice,Boolean)
            If (Original_Cost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Cost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_Cost2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Cost2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_PackSize Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_PackSize,String)
            End If
            If (Original_Points.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Points.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_OnHand,Double)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_FoodStamp,Boolean)
            If (Original_PromDescrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_PromDescrip,String)
            End If
            If (Original_Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Units,String)
            End If
            If (Original_Promotion Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Promotion,String)
            End If
            If (Original_DistributerShip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_DistributerShip,String)
            End If
            If (Original_MPC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_MPC,String)
            End If
            If (Original_MeasureCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_MeasureCode,String)
            End If
            If (Original_SKU Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_SKU,String)
            End If
            If (Original_Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Notes,String)
            End If
            If (Original_MSACatCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_MSACatCode,String)
            End If
            If (Original_PriceGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_PriceGroup,String)
            End If
            If (Original_MessageID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_MessageID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_TX,Boolean)
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_Scale,Boolean)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_PriceEmbedded,Boolean)
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_MSA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_MSA2,Boolean)
            If (Original_ImagePath Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_ImagePath,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_SubMenu1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_SubMenu2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_PrintKitchen,Boolean)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_UsePromo,Boolean)
            If (Original_PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_PromoStartDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_PromoStartDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_PromoStartTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_PromoStartTime,String)
            End If
            If (Original_PromoEndDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_PromoEndDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_PromoEndTime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_PromoEndTime,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_UseMixandMatch,Boolean)
            If (Original_MixandMatchID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_MixandMatchID,String)
            End If
            If (Original_ItemType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_ItemType,String)
            End If
            If (Original_PresetCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_PresetCommission.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_NoCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_NoCommission.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_DifferentCommision.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_DifferentCommision.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_FixedAmountCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_FixedAmountCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_MaximumCommisionAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_MaximumCommisionAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_ProfitPercentCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_ProfitPercentCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_SalePercentCommission.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_SalePercentCommission.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_DateAdded.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_DateAdded.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_Discontinued.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_Discontinued.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState8 As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState8 = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
