Option Strict Off
Option Explicit On

Namespace POSDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CashReceiptTableAdapter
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
            tableMapping.DataSetTable = "CashReceipt"
            tableMapping.ColumnMappings.Add("ItemDescription", "ItemDescription")
            tableMapping.ColumnMappings.Add("WicSerial", "WicSerial")
            tableMapping.ColumnMappings.Add("TenderC", "TenderC")
            tableMapping.ColumnMappings.Add("OrderTime", "OrderTime")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("WIC", "WIC")
            tableMapping.ColumnMappings.Add("cart_order_id", "cart_order_id")
            tableMapping.ColumnMappings.Add("PCCHARGE_Result", "PCCHARGE_Result")
            tableMapping.ColumnMappings.Add("PCCHARGE_Response", "PCCHARGE_Response")
            tableMapping.ColumnMappings.Add("PCCHARGE_Reference", "PCCHARGE_Reference")
            tableMapping.ColumnMappings.Add("PCCHARGE_TroutID", "PCCHARGE_TroutID")
            tableMapping.ColumnMappings.Add("InvoiceDetailID", "InvoiceDetailID")
            tableMapping.ColumnMappings.Add("OrderID", "OrderID")
            tableMapping.ColumnMappings.Add("ProductID", "ProductID")
            tableMapping.ColumnMappings.Add("Qty", "Qty")
            tableMapping.ColumnMappings.Add("UnitPrice", "UnitPrice")
            tableMapping.ColumnMappings.Add("Tax", "Tax")
            tableMapping.ColumnMappings.Add("DeptID", "DeptID")
            tableMapping.ColumnMappings.Add("PriceLevel", "PriceLevel")
            tableMapping.ColumnMappings.Add("ReturnItem", "ReturnItem")
            tableMapping.ColumnMappings.Add("LocationName", "LocationName")
            tableMapping.ColumnMappings.Add("AddressOne", "AddressOne")
            tableMapping.ColumnMappings.Add("AddressTwo", "AddressTwo")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("ZipCode", "ZipCode")
            tableMapping.ColumnMappings.Add("Country", "Country")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("CommentsOne", "CommentsOne")
            tableMapping.ColumnMappings.Add("CommentsTwo", "CommentsTwo")
            tableMapping.ColumnMappings.Add("CommentsThree", "CommentsThree")
            tableMapping.ColumnMappings.Add("CommentsFour", "CommentsFour")
            tableMapping.ColumnMappings.Add("CustomerNumber", "CustomerNumber")
            tableMapping.ColumnMappings.Add("CompanyName", "CompanyName")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("Contact", "Contact")
            tableMapping.ColumnMappings.Add("Workphone", "Workphone")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("CreditLimit", "CreditLimit")
            tableMapping.ColumnMappings.Add("CreditCardNumber", "CreditCardNumber")
            tableMapping.ColumnMappings.Add("ExpirationDate", "ExpirationDate")
            tableMapping.ColumnMappings.Add("CardType", "CardType")
            tableMapping.ColumnMappings.Add("CardNo", "CardNo")
            tableMapping.ColumnMappings.Add("ExpirationDateTwo", "ExpirationDateTwo")
            tableMapping.ColumnMappings.Add("FirstNameOnCard", "FirstNameOnCard")
            tableMapping.ColumnMappings.Add("LastNameOnCard", "LastNameOnCard")
            tableMapping.ColumnMappings.Add("StreetNumber", "StreetNumber")
            tableMapping.ColumnMappings.Add("ZipCodeOnCard", "ZipCodeOnCard")
            tableMapping.ColumnMappings.Add("CVVTwo", "CVVTwo")
            tableMapping.ColumnMappings.Add("LastStatementDate", "LastStatementDate")
            tableMapping.ColumnMappings.Add("LastStatementBalance", "LastStatementBalance")
            tableMapping.ColumnMappings.Add("CustomerBalance", "CustomerBalance")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Taxable", "Taxable")
            tableMapping.ColumnMappings.Add("StreetBill", "StreetBill")
            tableMapping.ColumnMappings.Add("ZipCodeBill", "ZipCodeBill")
            tableMapping.ColumnMappings.Add("CityBill", "CityBill")
            tableMapping.ColumnMappings.Add("StateBill", "StateBill")
            tableMapping.ColumnMappings.Add("CountyBill", "CountyBill")
            tableMapping.ColumnMappings.Add("CountryBill", "CountryBill")
            tableMapping.ColumnMappings.Add("NameShip", "NameShip")
            tableMapping.ColumnMappings.Add("StreetShip", "StreetShip")
            tableMapping.ColumnMappings.Add("ZipCodeShip", "ZipCodeShip")
            tableMapping.ColumnMappings.Add("CityShip", "CityShip")
            tableMapping.ColumnMappings.Add("StateShip", "StateShip")
            tableMapping.ColumnMappings.Add("CountyShip", "CountyShip")
            tableMapping.ColumnMappings.Add("CountryShip", "CountryShip")
            tableMapping.ColumnMappings.Add("AttentionShip", "AttentionShip")
            tableMapping.ColumnMappings.Add("StateLicense", "StateLicense")
            tableMapping.ColumnMappings.Add("TobaccoLicense", "TobaccoLicense")
            tableMapping.ColumnMappings.Add("Balance", "Balance")
            tableMapping.ColumnMappings.Add("LastPaymentAmount", "LastPaymentAmount")
            tableMapping.ColumnMappings.Add("LastPaymentDate", "LastPaymentDate")
            tableMapping.ColumnMappings.Add("Ship", "Ship")
            tableMapping.ColumnMappings.Add("Payment", "Payment")
            tableMapping.ColumnMappings.Add("shiptonumber", "shiptonumber")
            tableMapping.ColumnMappings.Add("MSA", "MSA")
            tableMapping.ColumnMappings.Add("AcceptPromo", "AcceptPromo")
            tableMapping.ColumnMappings.Add("ClassofTrade", "ClassofTrade")
            tableMapping.ColumnMappings.Add("UPCCode", "UPCCode")
            tableMapping.ColumnMappings.Add("DepartmentID", "DepartmentID")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("PriceTwo", "PriceTwo")
            tableMapping.ColumnMappings.Add("PriceThree", "PriceThree")
            tableMapping.ColumnMappings.Add("PriceFour", "PriceFour")
            tableMapping.ColumnMappings.Add("PriceFive", "PriceFive")
            tableMapping.ColumnMappings.Add("PriceSix", "PriceSix")
            tableMapping.ColumnMappings.Add("PriceSeven", "PriceSeven")
            tableMapping.ColumnMappings.Add("PriceEight", "PriceEight")
            tableMapping.ColumnMappings.Add("PriceNine", "PriceNine")
            tableMapping.ColumnMappings.Add("PriceTen", "PriceTen")
            tableMapping.ColumnMappings.Add("Taxed", "Taxed")
            tableMapping.ColumnMappings.Add("ReturnCode", "ReturnCode")
            tableMapping.ColumnMappings.Add("PmtByWIC", "PmtByWIC")
            tableMapping.ColumnMappings.Add("ManualPrice", "ManualPrice")
            tableMapping.ColumnMappings.Add("Cost", "Cost")
            tableMapping.ColumnMappings.Add("Cost2", "Cost2")
            tableMapping.ColumnMappings.Add("OnHand", "OnHand")
            tableMapping.ColumnMappings.Add("PromDescrip", "PromDescrip")
            tableMapping.ColumnMappings.Add("Units", "Units")
            tableMapping.ColumnMappings.Add("Promotion", "Promotion")
            tableMapping.ColumnMappings.Add("DistributerShip", "DistributerShip")
            tableMapping.ColumnMappings.Add("MPC", "MPC")
            tableMapping.ColumnMappings.Add("MeasureCode", "MeasureCode")
            tableMapping.ColumnMappings.Add("SKU", "SKU")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("MSACatCode", "MSACatCode")
            tableMapping.ColumnMappings.Add("IDCategory", "IDCategory")
            tableMapping.ColumnMappings.Add("MessageID", "MessageID")
            tableMapping.ColumnMappings.Add("TX", "TX")
            tableMapping.ColumnMappings.Add("Scale", "Scale")
            tableMapping.ColumnMappings.Add("PriceEmbedded", "PriceEmbedded")
            tableMapping.ColumnMappings.Add("MSA2", "MSA2")
            tableMapping.ColumnMappings.Add("ImagePath", "ImagePath")
            tableMapping.ColumnMappings.Add("MinimumQty", "MinimumQty")
            tableMapping.ColumnMappings.Add("SubMenu1", "SubMenu1")
            tableMapping.ColumnMappings.Add("SubMenu2", "SubMenu2")
            tableMapping.ColumnMappings.Add("PrintKitchen", "PrintKitchen")
            tableMapping.ColumnMappings.Add("Number", "Number")
            tableMapping.ColumnMappings.Add("PhoneMSA", "PhoneMSA")
            tableMapping.ColumnMappings.Add("FaxMSA", "FaxMSA")
            tableMapping.ColumnMappings.Add("VendorID", "VendorID")
            tableMapping.ColumnMappings.Add("ProjID", "ProjID")
            tableMapping.ColumnMappings.Add("ContactFirst", "ContactFirst")
            tableMapping.ColumnMappings.Add("ContactLast", "ContactLast")
            tableMapping.ColumnMappings.Add("ContactNumber", "ContactNumber")
            tableMapping.ColumnMappings.Add("MeasuresPur", "MeasuresPur")
            tableMapping.ColumnMappings.Add("MeasuresBid", "MeasuresBid")
            tableMapping.ColumnMappings.Add("MeasuresSid", "MeasuresSid")
            tableMapping.ColumnMappings.Add("InventoryResubmission", "InventoryResubmission")
            tableMapping.ColumnMappings.Add("MeasureCodeOne", "MeasureCodeOne")
            tableMapping.ColumnMappings.Add("MeasureCodeTwo", "MeasureCodeTwo")
            tableMapping.ColumnMappings.Add("IDNumber", "IDNumber")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("Supervisor", "Supervisor")
            tableMapping.ColumnMappings.Add("DateLastLogged", "DateLastLogged")
            tableMapping.ColumnMappings.Add("TimeLastLogged", "TimeLastLogged")
            tableMapping.ColumnMappings.Add("SignedOn", "SignedOn")
            tableMapping.ColumnMappings.Add("POSNumber", "POSNumber")
            tableMapping.ColumnMappings.Add("Level", "Level")
            tableMapping.ColumnMappings.Add("Adress", "Adress")
            tableMapping.ColumnMappings.Add("Telephone Number", "Telephone Number")
            tableMapping.ColumnMappings.Add("Date of Birth", "Date of Birth")
            tableMapping.ColumnMappings.Add("Date Hired", "Date Hired")
            tableMapping.ColumnMappings.Add("Remarks", "Remarks")
            tableMapping.ColumnMappings.Add("TaxRate1", "TaxRate1")
            tableMapping.ColumnMappings.Add("TaxRate2", "TaxRate2")
            tableMapping.ColumnMappings.Add("TaxRate3", "TaxRate3")
            tableMapping.ColumnMappings.Add("TaxRate4", "TaxRate4")
            tableMapping.ColumnMappings.Add("Serial", "Serial")
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("PackSize", "PackSize")
            tableMapping.ColumnMappings.Add("Points", "Points")
            tableMapping.ColumnMappings.Add("UsePromo", "UsePromo")
            tableMapping.ColumnMappings.Add("PromoPrice", "PromoPrice")
            tableMapping.ColumnMappings.Add("PromoStartDate", "PromoStartDate")
            tableMapping.ColumnMappings.Add("PromoStartTime", "PromoStartTime")
            tableMapping.ColumnMappings.Add("PromoEndDate", "PromoEndDate")
            tableMapping.ColumnMappings.Add("PromoEndTime", "PromoEndTime")
            tableMapping.ColumnMappings.Add("UseMixandMatch", "UseMixandMatch")
            tableMapping.ColumnMappings.Add("MixandMatchID", "MixandMatchID")
            tableMapping.ColumnMappings.Add("ItemType", "ItemType")
            tableMapping.ColumnMappings.Add("PresetCommission", "PresetCommission")
            tableMapping.ColumnMappings.Add("NoCommission", "NoCommission")
            tableMapping.ColumnMappings.Add("DifferentCommision", "DifferentCommision")
            tableMapping.ColumnMappings.Add("FixedAmountCommission", "FixedAmountCommission")
            tableMapping.ColumnMappings.Add("MaximumCommisionAmount", "MaximumCommisionAmount")
            tableMapping.ColumnMappings.Add("ProfitPercentCommission", "ProfitPercentCommission")
            tableMapping.ColumnMappings.Add("SalePercentCommission", "SalePercentCommission")
            tableMapping.ColumnMappings.Add("PointsEarned", "PointsEarned")
            tableMapping.ColumnMappings.Add("DeleteFiles", "DeleteFiles")
            tableMapping.ColumnMappings.Add("PowerSupply", "PowerSupply")
            tableMapping.ColumnMappings.Add("Warranty", "Warranty")
            tableMapping.ColumnMappings.Add("AntiVirus", "AntiVirus")
            tableMapping.ColumnMappings.Add("Operational", "Operational")
            tableMapping.ColumnMappings.Add("SoftwareError", "SoftwareError")
            tableMapping.ColumnMappings.Add("Conflicts", "Conflicts")
            tableMapping.ColumnMappings.Add("BackupFiles", "BackupFiles")
            tableMapping.ColumnMappings.Add("CustomerRepaired", "CustomerRepaired")
            tableMapping.ColumnMappings.Add("List1", "List1")
            tableMapping.ColumnMappings.Add("List2", "List2")
            tableMapping.ColumnMappings.Add("List3", "List3")
            tableMapping.ColumnMappings.Add("List4", "List4")
            tableMapping.ColumnMappings.Add("List5", "List5")
            tableMapping.ColumnMappings.Add("FoodStamp", "FoodStamp")
            tableMapping.ColumnMappings.Add("MSA1", "MSA1")
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("InvoiceID", "InvoiceID")
            tableMapping.ColumnMappings.Add("PriceLevel1", "PriceLevel1")
            tableMapping.ColumnMappings.Add("Phone1", "Phone1")
            tableMapping.ColumnMappings.Add("Fax1", "Fax1")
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
            Me._commandCollection(0).CommandText = "SELECT     Customers.*, Users.*, Invoices.TaxRate2 AS Expr1, Inventory.*, Se"& _ 
                "rviceDept.*, InvoiceDetails.*, LocationInfo.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         "& _ 
                "Inventory INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      InvoiceDetails INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Users INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                  Invoices ON Users.IDNumber = Invoices.UserID ON InvoiceDetails.O"& _ 
                "rderID = Invoices.InvoiceID ON "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Inventory.UPCCode"& _ 
                " = InvoiceDetails.ProductID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Serv"& _ 
                "iceDept ON Invoices.InvoiceID = ServiceDept.InvoiceID INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                    Customers ON Invoices.CustomerID = Customers.CustomerID CROSS J"& _ 
                "OIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LocationInfo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.CashReceiptDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As POSDataSet.CashReceiptDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As POSDataSet.CashReceiptDataTable = New POSDataSet.CashReceiptDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
