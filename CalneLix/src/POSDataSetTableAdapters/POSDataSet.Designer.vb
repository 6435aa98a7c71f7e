Namespace POSDataSetTableAdapters
    
    Partial Public Class InventoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ItemDescription As String, ByVal DepartmentID As String, ByVal Price As Decimal, ByVal PriceTwo As Decimal, ByVal PriceThree As Decimal, ByVal PriceFour As Decimal, ByVal PriceFive As Decimal, ByVal PriceSix As Decimal, ByVal PriceSeven As Decimal, ByVal PriceEight As Decimal, ByVal PriceNine As Decimal, ByVal PriceTen As Decimal, ByVal Taxed As Boolean, ByVal ReturnCode As String, ByVal PmtByWIC As Boolean, ByVal ManualPrice As Boolean, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Cost2 As Global.System.Nullable(Of Decimal), ByVal PackSize As String, ByVal Points As Global.System.Nullable(Of Decimal), ByVal OnHand As Double, ByVal FoodStamp As Boolean, ByVal PromDescrip As String, ByVal Units As String, ByVal Promotion As String, ByVal DistributerShip As String, ByVal MPC As String, ByVal MeasureCode As String, ByVal SKU As String, ByVal Notes As String, ByVal MSACatCode As String, ByVal PriceGroup As String, ByVal MessageID As String, ByVal TX As Boolean, ByVal Scale As Boolean, ByVal PriceEmbedded As Global.System.Nullable(Of Boolean), ByVal MSA As Boolean, ByVal MSA2 As Boolean, ByVal ImagePath As String, ByVal MinimumQty As String, ByVal SubMenu1 As Boolean, ByVal SubMenu2 As Boolean, ByVal PrintKitchen As Boolean, ByVal UsePromo As Boolean, ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal PromoStartDate As Global.System.Nullable(Of Date), ByVal PromoStartTime As String, ByVal PromoEndDate As Global.System.Nullable(Of Date), ByVal PromoEndTime As String, ByVal UseMixandMatch As Boolean, ByVal MixandMatchID As String, ByVal ItemType As String, ByVal PresetCommission As Global.System.Nullable(Of Boolean), ByVal NoCommission As Global.System.Nullable(Of Boolean), ByVal DifferentCommision As Global.System.Nullable(Of Boolean), ByVal FixedAmountCommission As Global.System.Nullable(Of Decimal), ByVal MaximumCommisionAmount As Global.System.Nullable(Of Decimal), ByVal ProfitPercentCommission As Global.System.Nullable(Of Decimal), ByVal SalePercentCommission As Global.System.Nullable(Of Decimal), ByVal Vendor1 As String, ByVal Vendor2 As String, ByVal Vendor3 As String, ByVal Vendor4 As String, ByVal DateAdded As Global.System.Nullable(Of Date), ByVal Category As String, ByVal Discontinued As Global.System.Nullable(Of Boolean), ByVal OrderItemNumber As String, ByVal LongDescription As String, ByVal MfrItemNumber As String, ByVal Image() As Byte, ByVal ShowOnSite As Global.System.Nullable(Of Boolean), ByVal SubMenuPage1 As Global.System.Nullable(Of Integer), ByVal SubMenuPage2 As Global.System.Nullable(Of Integer), ByVal SubMenuPage3 As Global.System.Nullable(Of Integer), ByVal SubMenuPage4 As Global.System.Nullable(Of Integer), ByVal PriceQty As Global.System.Nullable(Of Integer), ByVal KDSShow As Global.System.Nullable(Of Boolean), ByVal KDSCategory As String, ByVal KDSMonitor As String, ByVal KDSDescription As String, ByVal UseHappyHour As Global.System.Nullable(Of Boolean), ByVal HappyHourStartTime As String, ByVal HappyHourEndTime As String, ByVal Monday As Global.System.Nullable(Of Boolean), ByVal Tuesday As Global.System.Nullable(Of Boolean), ByVal Wednesday As Global.System.Nullable(Of Boolean), ByVal Thursday As Global.System.Nullable(Of Boolean), ByVal Friday As Global.System.Nullable(Of Boolean), ByVal Saturday As Global.System.Nullable(Of Boolean), ByVal Sunday As Global.System.Nullable(Of Boolean), ByVal AVGCost As Global.System.Nullable(Of Decimal), ByVal Discount As String, ByVal SubMenuPage5 As Global.System.Nullable(Of Integer), ByVal SubMenuPage6 As Global.System.Nullable(Of Integer), ByVal Original_UPCCode As String, ByVal Original_ItemDescription As String, ByVal Original_DepartmentID As String, ByVal Original_Price As Decimal, ByVal Original_PriceTwo As Decimal, ByVal Original_PriceThree As Decimal, ByVal Original_PriceFour As Decimal, ByVal Original_PriceFive As Decimal, ByVal Original_PriceSix As Decimal, ByVal Original_PriceSeven As Decimal, ByVal Original_PriceEight As Decimal, ByVal Original_PriceNine As Decimal, ByVal Original_PriceTen As Decimal, ByVal Original_Taxed As Boolean, ByVal Original_ReturnCode As String, ByVal Original_PmtByWIC As Boolean, ByVal Original_ManualPrice As Boolean, ByVal Original_Cost As Global.System.Nullable(Of Decimal), ByVal Original_Cost2 As Global.System.Nullable(Of Decimal), ByVal Original_PackSize As String, ByVal Original_Points As Global.System.Nullable(Of Decimal), ByVal Original_OnHand As Double, ByVal Original_FoodStamp As Boolean, ByVal Original_PromDescrip As String, ByVal Original_Units As String, ByVal Original_Promotion As String, ByVal Original_DistributerShip As String, ByVal Original_MPC As String, ByVal Original_MeasureCode As String, ByVal Original_SKU As String, ByVal Original_Notes As String, ByVal Original_MSACatCode As String, ByVal Original_PriceGroup As String, ByVal Original_MessageID As String, ByVal Original_TX As Boolean, ByVal Original_Scale As Boolean, ByVal Original_PriceEmbedded As Global.System.Nullable(Of Boolean), ByVal Original_MSA As Boolean, ByVal Original_MSA2 As Boolean, ByVal Original_ImagePath As String, ByVal Original_SubMenu1 As Boolean, ByVal Original_SubMenu2 As Boolean, ByVal Original_PrintKitchen As Boolean, ByVal Original_UsePromo As Boolean, ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal), ByVal Original_PromoStartDate As Global.System.Nullable(Of Date), ByVal Original_PromoStartTime As String, ByVal Original_PromoEndDate As Global.System.Nullable(Of Date), ByVal Original_PromoEndTime As String, ByVal Original_UseMixandMatch As Boolean, ByVal Original_MixandMatchID As String, ByVal Original_ItemType As String, ByVal Original_PresetCommission As Global.System.Nullable(Of Boolean), ByVal Original_NoCommission As Global.System.Nullable(Of Boolean), ByVal Original_DifferentCommision As Global.System.Nullable(Of Boolean), ByVal Original_FixedAmountCommission As Global.System.Nullable(Of Decimal), ByVal Original_MaximumCommisionAmount As Global.System.Nullable(Of Decimal), ByVal Original_ProfitPercentCommission As Global.System.Nullable(Of Decimal), ByVal Original_SalePercentCommission As Global.System.Nullable(Of Decimal), ByVal Original_DateAdded As Global.System.Nullable(Of Date), ByVal Original_Discontinued As Global.System.Nullable(Of Boolean), ByVal Original_ShowOnSite As Global.System.Nullable(Of Boolean), ByVal Original_SubMenuPage1 As Global.System.Nullable(Of Integer), ByVal Original_SubMenuPage2 As Global.System.Nullable(Of Integer), ByVal Original_SubMenuPage3 As Global.System.Nullable(Of Integer), ByVal Original_SubMenuPage4 As Global.System.Nullable(Of Integer), ByVal Original_PriceQty As Global.System.Nullable(Of Integer), ByVal Original_KDSShow As Global.System.Nullable(Of Boolean), ByVal Original_UseHappyHour As Global.System.Nullable(Of Boolean), ByVal Original_HappyHourStartTime As String, ByVal Original_HappyHourEndTime As String, ByVal Original_Monday As Global.System.Nullable(Of Boolean), ByVal Original_Tuesday As Global.System.Nullable(Of Boolean), ByVal Original_Wednesday As Global.System.Nullable(Of Boolean), ByVal Original_Thursday As Global.System.Nullable(Of Boolean), ByVal Original_Friday As Global.System.Nullable(Of Boolean), ByVal Original_Saturday As Global.System.Nullable(Of Boolean), ByVal Original_Sunday As Global.System.Nullable(Of Boolean), ByVal Original_AVGCost As Global.System.Nullable(Of Decimal), ByVal Original_Discount As String, ByVal Original_SubMenuPage5 As Global.System.Nullable(Of Integer), ByVal Original_SubMenuPage6 As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_UPCCode, ItemDescription, DepartmentID, Price, PriceTwo, PriceThree, PriceFour, PriceFive, PriceSix, PriceSeven, PriceEight, PriceNine, PriceTen, Taxed, ReturnCode, PmtByWIC, ManualPrice, Cost, Cost2, PackSize, Points, OnHand, FoodStamp, PromDescrip, Units, Promotion, DistributerShip, MPC, MeasureCode, SKU, Notes, MSACatCode, PriceGroup, MessageID, TX, Scale, PriceEmbedded, MSA, MSA2, ImagePath, MinimumQty, SubMenu1, SubMenu2, PrintKitchen, UsePromo, PromoPrice, PromoStartDate, PromoStartTime, PromoEndDate, PromoEndTime, UseMixandMatch, MixandMatchID, ItemType, PresetCommission, NoCommission, DifferentCommision, FixedAmountCommission, MaximumCommisionAmount, ProfitPercentCommission, SalePercentCommission, Vendor1, Vendor2, Vendor3, Vendor4, DateAdded, Category, Discontinued, OrderItemNumber, LongDescription, MfrItemNumber, Image, ShowOnSite, SubMenuPage1, SubMenuPage2, SubMenuPage3, SubMenuPage4, PriceQty, KDSShow, KDSCategory, KDSMonitor, KDSDescription, UseHappyHour, HappyHourStartTime, HappyHourEndTime, Monday, Tuesday, Wednesday, Thursday, Friday, Saturday, Sunday, AVGCost, Discount, SubMenuPage5, SubMenuPage6, Original_UPCCode, Original_ItemDescription, Original_DepartmentID, Original_Price, Original_PriceTwo, Original_PriceThree, Original_PriceFour, Original_PriceFive, Original_PriceSix, Original_PriceSeven, Original_PriceEight, Original_PriceNine, Original_PriceTen, Original_Taxed, Original_ReturnCode, Original_PmtByWIC, Original_ManualPrice, Original_Cost, Original_Cost2, Original_PackSize, Original_Points, Original_OnHand, Original_FoodStamp, Original_PromDescrip, Original_Units, Original_Promotion, Original_DistributerShip, Original_MPC, Original_MeasureCode, Original_SKU, Original_Notes, Original_MSACatCode, Original_PriceGroup, Original_MessageID, Original_TX, Original_Scale, Original_PriceEmbedded, Original_MSA, Original_MSA2, Original_ImagePath, Original_SubMenu1, Original_SubMenu2, Original_PrintKitchen, Original_UsePromo, Original_PromoPrice, Original_PromoStartDate, Original_PromoStartTime, Original_PromoEndDate, Original_PromoEndTime, Original_UseMixandMatch, Original_MixandMatchID, Original_ItemType, Original_PresetCommission, Original_NoCommission, Original_DifferentCommision, Original_FixedAmountCommission, Original_MaximumCommisionAmount, Original_ProfitPercentCommission, Original_SalePercentCommission, Original_DateAdded, Original_Discontinued, Original_ShowOnSite, Original_SubMenuPage1, Original_SubMenuPage2, Original_SubMenuPage3, Original_SubMenuPage4, Original_PriceQty, Original_KDSShow, Original_UseHappyHour, Original_HappyHourStartTime, Original_HappyHourEndTime, Original_Monday, Original_Tuesday, Original_Wednesday, Original_Thursday, Original_Friday, Original_Saturday, Original_Sunday, Original_AVGCost, Original_Discount, Original_SubMenuPage5, Original_SubMenuPage6)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CustomerHistoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CustomerHistory"
            tableMapping.ColumnMappings.Add("OrderDate", "OrderDate")
            tableMapping.ColumnMappings.Add("InvoiceID", "InvoiceID")
            tableMapping.ColumnMappings.Add("OrderSubTotal", "OrderSubTotal")
            tableMapping.ColumnMappings.Add("OrderTax", "OrderTax")
            tableMapping.ColumnMappings.Add("OrderTotal", "OrderTotal")
            tableMapping.ColumnMappings.Add("ItemQty", "ItemQty")
            tableMapping.ColumnMappings.Add("CRVQty", "CRVQty")
            tableMapping.ColumnMappings.Add("Cash", "Cash")
            tableMapping.ColumnMappings.Add("HouseAccount", "HouseAccount")
            tableMapping.ColumnMappings.Add("DebitCard", "DebitCard")
            tableMapping.ColumnMappings.Add("CreditCard", "CreditCard")
            tableMapping.ColumnMappings.Add("GiftCard", "GiftCard")
            tableMapping.ColumnMappings.Add("FoodStamp", "FoodStamp")
            tableMapping.ColumnMappings.Add("Check", "Check")
            tableMapping.ColumnMappings.Add("Discount", "Discount")
            tableMapping.ColumnMappings.Add("TenderAmount", "TenderAmount")
            tableMapping.ColumnMappings.Add("Change", "Change")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.POSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        OrderDate, InvoiceID, OrderSubTotal, OrderTax, OrderTotal, ItemQty"& _ 
                ", CRVQty, Cash, HouseAccount, DebitCard, CreditCard, GiftCard, FoodStamp, [Check]"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Discount, TenderAmount, Change"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Invoices"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                "    (CustomerID = @CustomerID) AND (OrderDate >= @StartDate) AND (OrderDate <= @En"& _ 
                "dDate)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.CustomerHistoryDataTable, ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal StartDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CustomerID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal CustomerID As Global.System.Nullable(Of Integer), ByVal StartDate As Global.System.Nullable(Of Date), ByVal EndDate As Global.System.Nullable(Of Date)) As POSDataSet.CustomerHistoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CustomerID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CustomerID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (StartDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (EndDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As POSDataSet.CustomerHistoryDataTable = New POSDataSet.CustomerHistoryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
