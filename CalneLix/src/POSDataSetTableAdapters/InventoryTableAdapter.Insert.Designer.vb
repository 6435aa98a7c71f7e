Namespace POSDataSetTableAdapters
    
    Partial Public Class InventoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal UPCCode As String, ByVal ItemDescription As String, ByVal DepartmentID As String, ByVal Price As Decimal, ByVal PriceTwo As Decimal, ByVal PriceThree As Decimal, ByVal PriceFour As Decimal, ByVal PriceFive As Decimal, ByVal PriceSix As Decimal, ByVal PriceSeven As Decimal, ByVal PriceEight As Decimal, ByVal PriceNine As Decimal, ByVal PriceTen As Decimal, ByVal Taxed As Boolean, ByVal ReturnCode As String, ByVal PmtByWIC As Boolean, ByVal ManualPrice As Boolean, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Cost2 As Global.System.Nullable(Of Decimal), ByVal PackSize As String, ByVal Points As Global.System.Nullable(Of Decimal), ByVal OnHand As Double, ByVal FoodStamp As Boolean, ByVal PromDescrip As String, ByVal Units As String, ByVal Promotion As String, ByVal DistributerShip As String, ByVal MPC As String, ByVal MeasureCode As String, ByVal SKU As String, ByVal Notes As String, ByVal MSACatCode As String, ByVal PriceGroup As String, ByVal MessageID As String, ByVal TX As Boolean, ByVal Scale As Boolean, ByVal PriceEmbedded As Global.System.Nullable(Of Boolean), ByVal MSA As Boolean, ByVal MSA2 As Boolean, ByVal ImagePath As String, ByVal MinimumQty As String, ByVal SubMenu1 As Boolean, ByVal SubMenu2 As Boolean, ByVal PrintKitchen As Boolean, ByVal UsePromo As Boolean, ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal PromoStartDate As Global.System.Nullable(Of Date), ByVal PromoStartTime As String, ByVal PromoEndDate As Global.System.Nullable(Of Date), ByVal PromoEndTime As String, ByVal UseMixandMatch As Boolean, ByVal MixandMatchID As String, ByVal ItemType As String, ByVal PresetCommission As Global.System.Nullable(Of Boolean), ByVal NoCommission As Global.System.Nullable(Of Boolean), ByVal DifferentCommision As Global.System.Nullable(Of Boolean), ByVal FixedAmountCommission As Global.System.Nullable(Of Decimal), ByVal MaximumCommisionAmount As Global.System.Nullable(Of Decimal), ByVal ProfitPercentCommission As Global.System.Nullable(Of Decimal), ByVal SalePercentCommission As Global.System.Nullable(Of Decimal), ByVal Vendor1 As String, ByVal Vendor2 As String, ByVal Vendor3 As String, ByVal Vendor4 As String, ByVal DateAdded As Global.System.Nullable(Of Date), ByVal Category As String, ByVal Discontinued As Global.System.Nullable(Of Boolean), ByVal OrderItemNumber As String, ByVal LongDescription As String, ByVal MfrItemNumber As String, ByVal Image() As Byte, ByVal ShowOnSite As Global.System.Nullable(Of Boolean), ByVal SubMenuPage1 As Global.System.Nullable(Of Integer), ByVal SubMenuPage2 As Global.System.Nullable(Of Integer), ByVal SubMenuPage3 As Global.System.Nullable(Of Integer), ByVal SubMenuPage4 As Global.System.Nullable(Of Integer), ByVal PriceQty As Global.System.Nullable(Of Integer), ByVal KDSShow As Global.System.Nullable(Of Boolean), ByVal KDSCategory As String, ByVal KDSMonitor As String, ByVal KDSDescription As String, ByVal UseHappyHour As Global.System.Nullable(Of Boolean), ByVal HappyHourStartTime As String, ByVal HappyHourEndTime As String, ByVal Monday As Global.System.Nullable(Of Boolean), ByVal Tuesday As Global.System.Nullable(Of Boolean), ByVal Wednesday As Global.System.Nullable(Of Boolean), ByVal Thursday As Global.System.Nullable(Of Boolean), ByVal Friday As Global.System.Nullable(Of Boolean), ByVal Saturday As Global.System.Nullable(Of Boolean), ByVal Sunday As Global.System.Nullable(Of Boolean), ByVal AVGCost As Global.System.Nullable(Of Decimal), ByVal Discount As String, ByVal SubMenuPage5 As Global.System.Nullable(Of Integer), ByVal SubMenuPage6 As Global.System.Nullable(Of Integer)) As Integer
            If (UPCCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPCCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(UPCCode, String)
            End If
            If (ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemDescription")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemDescription, String)
            End If
            If (DepartmentID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DepartmentID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DepartmentID, String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Price, Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PriceTwo, Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PriceThree, Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PriceFour, Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PriceFive, Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PriceSix, Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PriceSeven, Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PriceEight, Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PriceNine, Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(PriceTen, Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Taxed, Boolean)
            If (ReturnCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ReturnCode, String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(PmtByWIC, Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(ManualPrice, Boolean)
            If (Cost.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Cost.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Cost2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cost2.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PackSize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PackSize, String)
            End If
            If (Points.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Points.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(OnHand, Double)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(FoodStamp, Boolean)
            If (PromDescrip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PromDescrip, String)
            End If
            If (Units Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Units, String)
            End If
            If (Promotion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Promotion, String)
            End If
            If (DistributerShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DistributerShip, String)
            End If
            If (MPC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MPC, String)
            End If
            If (MeasureCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MeasureCode, String)
            End If
            If (SKU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SKU, String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Notes, String)
            End If
            If (MSACatCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MSACatCode, String)
            End If
            If (PriceGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PriceGroup, String)
            End If
            If (MessageID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MessageID, String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(TX, Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Scale, Boolean)
            If (PriceEmbedded.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PriceEmbedded.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(MSA, Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(MSA2, Boolean)
            If (ImagePath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ImagePath, String)
            End If
            If (MinimumQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MinimumQty, String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(SubMenu1, Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(SubMenu2, Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(PrintKitchen, Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(UsePromo, Boolean)
            If (PromoPrice.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(PromoPrice.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoStartDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PromoStartDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PromoStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PromoStartTime, String)
            End If
            If (PromoEndDate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PromoEndDate.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PromoEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PromoEndTime, String)
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(UseMixandMatch, Boolean)
            If (MixandMatchID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MixandMatchID, String)
            End If
            If (ItemType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ItemType, String)
            End If
            If (PresetCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PresetCommission.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (NoCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(NoCommission.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DifferentCommision.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DifferentCommision.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FixedAmountCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FixedAmountCommission.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (MaximumCommisionAmount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(MaximumCommisionAmount.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ProfitPercentCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ProfitPercentCommission.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SalePercentCommission.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(SalePercentCommission.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Vendor1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Vendor1, String)
            End If
            If (Vendor2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Vendor2, String)
            End If
            If (Vendor3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Vendor3, String)
            End If
            If (Vendor4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Vendor4, String)
            End If
            If (DateAdded.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(DateAdded.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Category Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Category, String)
            End If
            If (Discontinued.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Discontinued.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (OrderItemNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(OrderItemNumber, String)
            End If
            If (LongDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(LongDescription, String)
            End If
            If (MfrItemNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(MfrItemNumber, String)
            End If
            If (Image Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Image, Byte())
            End If
            If (ShowOnSite.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ShowOnSite.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage1.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(SubMenuPage1.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage2.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(SubMenuPage2.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage3.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(SubMenuPage3.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage4.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(SubMenuPage4.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PriceQty.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(PriceQty.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (KDSShow.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(KDSShow.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (KDSCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(KDSCategory, String)
            End If
            If (KDSMonitor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(KDSMonitor, String)
            End If
            If (KDSDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(KDSDescription, String)
            End If
            If (UseHappyHour.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(UseHappyHour.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (HappyHourStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(HappyHourStartTime, String)
            End If
            If (HappyHourEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(HappyHourEndTime, String)
            End If
            If (Monday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Monday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Tuesday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Tuesday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Wednesday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Wednesday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Thursday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Thursday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Friday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Friday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Saturday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Saturday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Sunday.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Sunday.Value, Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (AVGCost.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(AVGCost.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Discount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Discount, String)
            End If
            If (SubMenuPage5.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(SubMenuPage5.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (SubMenuPage6.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(SubMenuPage6.Value, Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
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
