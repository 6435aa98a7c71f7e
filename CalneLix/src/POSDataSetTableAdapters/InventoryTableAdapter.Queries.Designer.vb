Namespace POSDataSetTableAdapters
    
    Partial Public Class InventoryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.POSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        UPCCode, ItemDescription, DepartmentID, Price, PriceTwo, PriceThree, "& _ 
                "PriceFour, PriceFive, PriceSix, PriceSeven, PriceEight, PriceNine, PriceTen, Taxed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ReturnCode, PmtByWIC, ManualPrice, Cost, Cost2, PackSize, Points, OnHand, "& _ 
                "FoodStamp, PromDescrip, Units, Promotion, DistributerShip, MPC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         MeasureCode, SKU, Notes, MSACatCode, PriceGroup, MessageID, TX, Scale, "& _ 
                "PriceEmbedded, MSA, MSA2, ImagePath, MinimumQty, SubMenu1, SubMenu2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PrintKitchen, UsePromo, PromoPrice, PromoStartDate, PromoStartTime, "& _ 
                "PromoEndDate, PromoEndTime, UseMixandMatch, MixandMatchID, ItemType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PresetCommission, NoCommission, DifferentCommision, FixedAmountCommission, "& _ 
                "MaximumCommisionAmount, ProfitPercentCommission, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SalePercentCommission, Vendor1, Vendor2, Vendor3, Vendor4, DateAdded, "& _ 
                "Category, Discontinued, OrderItemNumber, LongDescription, MfrItemNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Image, ShowOnSite, SubMenuPage1, SubMenuPage2, SubMenuPage3, SubMenuPage4, "& _ 
                "PriceQty, KDSShow, KDSCategory, KDSMonitor, KDSDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         UseHappyHour, HappyHourStartTime, HappyHourEndTime, Monday, Tuesday, "& _ 
                "Wednesday, Thursday, Friday, Saturday, Sunday, AVGCost, Discount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SubMenuPage5, SubMenuPage6"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Inventory"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Discontinued = 0)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AVGCost, Category, Cost, Cost2, DateAdded, DepartmentID, DifferentCommision, "& _ 
                "Discontinued, Discount, DistributerShip, FixedAmountCommission, FoodStamp, "& _ 
                "Friday, HappyHourEndTime, HappyHourStartTime, Image, ImagePath, ItemDescription, "& _ 
                "ItemType, KDSCategory, KDSDescription, KDSMonitor, KDSShow, LongDescription, MPC, "& _ 
                "MSA, MSA2, MSACatCode, ManualPrice, MaximumCommisionAmount, MeasureCode, MessageID, "& _ 
                "MfrItemNumber, MinimumQty, MixandMatchID, Monday, NoCommission, Notes, OnHand, "& _ 
                "OrderItemNumber, PackSize, PmtByWIC, Points, PresetCommission, Price, PriceEight, "& _ 
                "PriceEmbedded, PriceFive, PriceFour, PriceGroup, PriceNine, PriceQty, PriceSeven, "& _ 
                "PriceSix, PriceTen, PriceThree, PriceTwo, PrintKitchen, ProfitPercentCommission, "& _ 
                "PromDescrip, PromoEndDate, PromoEndTime, PromoPrice, PromoStartDate, PromoStartTime, "& _ 
                "Promotion, ReturnCode, SKU, SalePercentCommission, Saturday, Scale, ShowOnSite, "& _ 
                "SubMenu1, SubMenu2, SubMenuPage1, SubMenuPage2, SubMenuPage3, SubMenuPage4, "& _ 
                "SubMenuPage5, SubMenuPage6, Sunday, TX, Taxed, Thursday, Tuesday, UPCCode, Units, "& _ 
                "UseHappyHour, UseMixandMatch, UsePromo, Vendor1, Vendor2, Vendor3, Vendor4, "& _ 
                "Wednesday FROM Inventory WHERE (Discontinued = 0) AND (UPCCode = @UPC)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "UPCCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT TOP (1000) AVGCost, Category, Cost, Cost2, DateAdded, DepartmentID, "& _ 
                "DifferentCommision, Discontinued, Discount, DistributerShip, FixedAmountCommission, "& _ 
                "FoodStamp, Friday, HappyHourEndTime, HappyHourStartTime, ImagePath, ItemDescription, "& _ 
                "ItemType, KDSCategory, KDSDescription, KDSMonitor, KDSShow, LongDescription, MPC, "& _ 
                "MSA, MSA2, MSACatCode, ManualPrice, MaximumCommisionAmount, MeasureCode, MessageID, "& _ 
                "MfrItemNumber, MinimumQty, MixandMatchID, Monday, NoCommission, Notes, OnHand, "& _ 
                "OrderItemNumber, PackSize, PmtByWIC, Points, PresetCommission, Price, PriceEight, "& _ 
                "PriceEmbedded, PriceFive, PriceFour, PriceGroup, PriceNine, PriceQty, PriceSeven, "& _ 
                "PriceSix, PriceTen, PriceThree, PriceTwo, PrintKitchen, ProfitPercentCommission, "& _ 
                "PromDescrip, PromoEndDate, PromoEndTime, PromoPrice, PromoStartDate, PromoStartTime, "& _ 
                "Promotion, ReturnCode, SKU, SalePercentCommission, Saturday, Scale, ShowOnSite, "& _ 
                "SubMenu1, SubMenu2, SubMenuPage1, SubMenuPage2, SubMenuPage3, SubMenuPage4, "& _ 
                "SubMenuPage5, SubMenuPage6, Sunday, TX, Taxed, Thursday, Tuesday, UPCCode, Units, "& _ 
                "UseHappyHour, UseMixandMatch, UsePromo, Vendor1, Vendor2, Vendor3, Vendor4, "& _ 
                "Wednesday FROM Inventory"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        UPCCode, ItemDescription, DepartmentID, Price, PriceTwo, PriceThree, "& _ 
                "PriceFour, PriceFive, PriceSix, PriceSeven, PriceEight, PriceNine, PriceTen, Taxed, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ReturnCode, PmtByWIC, ManualPrice, Cost, Cost2, PackSize, Points, OnHand, "& _ 
                "FoodStamp, PromDescrip, Units, Promotion, DistributerShip, MPC, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         MeasureCode, SKU, Notes, MSACatCode, PriceGroup, MessageID, TX, Scale, "& _ 
                "PriceEmbedded, MSA, MSA2, ImagePath, MinimumQty, SubMenu1, SubMenu2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PrintKitchen, UsePromo, PromoPrice, PromoStartDate, PromoStartTime, "& _ 
                "PromoEndDate, PromoEndTime, UseMixandMatch, MixandMatchID, ItemType, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PresetCommission, NoCommission, DifferentCommision, FixedAmountCommission, "& _ 
                "MaximumCommisionAmount, ProfitPercentCommission, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SalePercentCommission, Vendor1, Vendor2, Vendor3, Vendor4, DateAdded, "& _ 
                "Category, Discontinued, OrderItemNumber, LongDescription, MfrItemNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ShowOnSite, SubMenuPage1, SubMenuPage2, SubMenuPage3, SubMenuPage4, "& _ 
                "PriceQty, KDSShow, KDSCategory, KDSMonitor, KDSDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         UseHappyHour, HappyHourStartTime, HappyHourEndTime, Monday, Tuesday, "& _ 
                "Wednesday, Thursday, Friday, Saturday, Sunday, AVGCost, Discount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SubMenuPage5, SubMenuPage6"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Inventory"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE        (Discontinued = 0)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.InventoryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As POSDataSet.InventoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As POSDataSet.InventoryDataTable = New POSDataSet.InventoryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByUPC(ByVal dataTable As POSDataSet.InventoryDataTable, ByVal UPC As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (UPC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPC")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(UPC,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal UPC As String) As POSDataSet.InventoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (UPC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UPC")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(UPC,String)
            End If
            Dim dataTable As POSDataSet.InventoryDataTable = New POSDataSet.InventoryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillFirstThousand(ByVal dataTable As POSDataSet.InventoryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As POSDataSet.InventoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As POSDataSet.InventoryDataTable = New POSDataSet.InventoryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNoImage(ByVal dataTable As POSDataSet.InventoryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2() As POSDataSet.InventoryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As POSDataSet.InventoryDataTable = New POSDataSet.InventoryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.InventoryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Inventory")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
