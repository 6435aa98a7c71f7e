Namespace POSDataSetTableAdapters
    
    Partial Public Class QuickItemAddTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal Discontinued As Global.System.Nullable(Of Boolean)) As Integer
            If (UPCCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPCCode")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(UPCCode,String)
            End If
            If (ItemDescription Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemDescription")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemDescription,String)
            End If
            If (DepartmentID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DepartmentID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(DepartmentID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Price,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PriceTwo,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PriceThree,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PriceFour,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PriceFive,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PriceSix,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PriceSeven,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PriceEight,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PriceNine,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(PriceTen,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Taxed,Boolean)
            If (ReturnCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ReturnCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(PmtByWIC,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(ManualPrice,Boolean)
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Cost2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cost2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PackSize Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PackSize,String)
            End If
            If (Points.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Points.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(OnHand,Double)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(FoodStamp,Boolean)
            If (PromDescrip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PromDescrip,String)
            End If
            If (Units Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Units,String)
            End If
            If (Promotion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Promotion,String)
            End If
            If (DistributerShip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DistributerShip,String)
            End If
            If (MPC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MPC,String)
            End If
            If (MeasureCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MeasureCode,String)
            End If
            If (SKU Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SKU,String)
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Notes,String)
            End If
            If (MSACatCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MSACatCode,String)
            End If
            If (PriceGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PriceGroup,String)
            End If
            If (MessageID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MessageID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(TX,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Scale,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(PriceEmbedded,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(MSA,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(MSA2,Boolean)
            If (ImagePath Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(ImagePath,String)
            End If
            If (MinimumQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MinimumQty,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(SubMenu1,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(SubMenu2,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(PrintKitchen,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(UsePromo,Boolean)
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoStartDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PromoStartDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (PromoStartTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(PromoStartTime,String)
            End If
            If (PromoEndDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PromoEndDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PromoEndTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PromoEndTime,String)
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(UseMixandMatch,Boolean)
            If (MixandMatchID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MixandMatchID,String)
            End If
            If (ItemType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ItemType,String)
            End If
            If (PresetCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PresetCommission.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (NoCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(NoCommission.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (DifferentCommision.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(DifferentCommision.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (FixedAmountCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(FixedAmountCommission.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (MaximumCommisionAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(MaximumCommisionAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (ProfitPercentCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(ProfitPercentCommission.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (SalePercentCommission.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(SalePercentCommission.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Vendor1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Vendor1,String)
            End If
            If (Vendor2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Vendor2,String)
            End If
            If (Vendor3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Vendor3,String)
            End If
            If (Vendor4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Vendor4,String)
            End If
            If (DateAdded.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(DateAdded.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Category Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Category,String)
            End If
            If (Discontinued.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Discontinued.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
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
