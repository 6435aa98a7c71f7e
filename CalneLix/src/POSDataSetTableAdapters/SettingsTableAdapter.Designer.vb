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
    Public Class SettingsTableAdapter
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
            tableMapping.DataSetTable = "Settings"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("POSNumber", "POSNumber")
            tableMapping.ColumnMappings.Add("POSDescription", "POSDescription")
            tableMapping.ColumnMappings.Add("ClassicPOS", "ClassicPOS")
            tableMapping.ColumnMappings.Add("HybridPOS", "HybridPOS")
            tableMapping.ColumnMappings.Add("ToshibaPOS", "ToshibaPOS")
            tableMapping.ColumnMappings.Add("TouchServePOS", "TouchServePOS")
            tableMapping.ColumnMappings.Add("StationTypePOS", "StationTypePOS")
            tableMapping.ColumnMappings.Add("StationTypeBackOffice", "StationTypeBackOffice")
            tableMapping.ColumnMappings.Add("UseSounds", "UseSounds")
            tableMapping.ColumnMappings.Add("LogOnEachSale", "LogOnEachSale")
            tableMapping.ColumnMappings.Add("OnScreenKeyboardSolid", "OnScreenKeyboardSolid")
            tableMapping.ColumnMappings.Add("ShoppingCartEnabled", "ShoppingCartEnabled")
            tableMapping.ColumnMappings.Add("ShowWarningonNoTOBLicense", "ShowWarningonNoTOBLicense")
            tableMapping.ColumnMappings.Add("DonotTenderonWalking", "DonotTenderonWalking")
            tableMapping.ColumnMappings.Add("AllowSalesBelowZero", "AllowSalesBelowZero")
            tableMapping.ColumnMappings.Add("ShowBelowZeroMessage", "ShowBelowZeroMessage")
            tableMapping.ColumnMappings.Add("DailyGoal", "DailyGoal")
            tableMapping.ColumnMappings.Add("QuantityCharacters", "QuantityCharacters")
            tableMapping.ColumnMappings.Add("OpenDepartmentMax", "OpenDepartmentMax")
            tableMapping.ColumnMappings.Add("AllowManageronStationPause", "AllowManageronStationPause")
            tableMapping.ColumnMappings.Add("UseXReport", "UseXReport")
            tableMapping.ColumnMappings.Add("UseSearchforInvoice", "UseSearchforInvoice")
            tableMapping.ColumnMappings.Add("PauseStationonIdle", "PauseStationonIdle")
            tableMapping.ColumnMappings.Add("UsePasswordonNoSale", "UsePasswordonNoSale")
            tableMapping.ColumnMappings.Add("UseHandheld", "UseHandheld")
            tableMapping.ColumnMappings.Add("UseBiometric", "UseBiometric")
            tableMapping.ColumnMappings.Add("ReturnReasonCode", "ReturnReasonCode")
            tableMapping.ColumnMappings.Add("DODineIN", "DODineIN")
            tableMapping.ColumnMappings.Add("DOTakeOut", "DOTakeOut")
            tableMapping.ColumnMappings.Add("DOPhone", "DOPhone")
            tableMapping.ColumnMappings.Add("DODriveThru", "DODriveThru")
            tableMapping.ColumnMappings.Add("SSDineIn", "SSDineIn")
            tableMapping.ColumnMappings.Add("SSTakeout", "SSTakeout")
            tableMapping.ColumnMappings.Add("SSPhone", "SSPhone")
            tableMapping.ColumnMappings.Add("SSDriveThru", "SSDriveThru")
            tableMapping.ColumnMappings.Add("MMFDrawerNumber", "MMFDrawerNumber")
            tableMapping.ColumnMappings.Add("UseMMFDrawer", "UseMMFDrawer")
            tableMapping.ColumnMappings.Add("LCPort", "LCPort")
            tableMapping.ColumnMappings.Add("UseLCDrawer", "UseLCDrawer")
            tableMapping.ColumnMappings.Add("UseToshibaDrawer", "UseToshibaDrawer")
            tableMapping.ColumnMappings.Add("ScaleScannerPort", "ScaleScannerPort")
            tableMapping.ColumnMappings.Add("UseScaleScanner", "UseScaleScanner")
            tableMapping.ColumnMappings.Add("UseReport1", "UseReport1")
            tableMapping.ColumnMappings.Add("UseReport2", "UseReport2")
            tableMapping.ColumnMappings.Add("UseReport3", "UseReport3")
            tableMapping.ColumnMappings.Add("UseReport4", "UseReport4")
            tableMapping.ColumnMappings.Add("UseReport5", "UseReport5")
            tableMapping.ColumnMappings.Add("UseReport6", "UseReport6")
            tableMapping.ColumnMappings.Add("UseReport7", "UseReport7")
            tableMapping.ColumnMappings.Add("UseReport8", "UseReport8")
            tableMapping.ColumnMappings.Add("UseReport9", "UseReport9")
            tableMapping.ColumnMappings.Add("UseReport10", "UseReport10")
            tableMapping.ColumnMappings.Add("UseReport11", "UseReport11")
            tableMapping.ColumnMappings.Add("UseReport12", "UseReport12")
            tableMapping.ColumnMappings.Add("UseReport13", "UseReport13")
            tableMapping.ColumnMappings.Add("UseReport14", "UseReport14")
            tableMapping.ColumnMappings.Add("UseReport15", "UseReport15")
            tableMapping.ColumnMappings.Add("UseReport16", "UseReport16")
            tableMapping.ColumnMappings.Add("UseReport17", "UseReport17")
            tableMapping.ColumnMappings.Add("UseReport18", "UseReport18")
            tableMapping.ColumnMappings.Add("UseReport19", "UseReport19")
            tableMapping.ColumnMappings.Add("Copies1", "Copies1")
            tableMapping.ColumnMappings.Add("Copies2", "Copies2")
            tableMapping.ColumnMappings.Add("Copies3", "Copies3")
            tableMapping.ColumnMappings.Add("Copies4", "Copies4")
            tableMapping.ColumnMappings.Add("Copies5", "Copies5")
            tableMapping.ColumnMappings.Add("Copies6", "Copies6")
            tableMapping.ColumnMappings.Add("Copies7", "Copies7")
            tableMapping.ColumnMappings.Add("Copies8", "Copies8")
            tableMapping.ColumnMappings.Add("Copies9", "Copies9")
            tableMapping.ColumnMappings.Add("Copies10", "Copies10")
            tableMapping.ColumnMappings.Add("Copies11", "Copies11")
            tableMapping.ColumnMappings.Add("Copies12", "Copies12")
            tableMapping.ColumnMappings.Add("Copies13", "Copies13")
            tableMapping.ColumnMappings.Add("Copies14", "Copies14")
            tableMapping.ColumnMappings.Add("Copies15", "Copies15")
            tableMapping.ColumnMappings.Add("Copies16", "Copies16")
            tableMapping.ColumnMappings.Add("Copies17", "Copies17")
            tableMapping.ColumnMappings.Add("Copies18", "Copies18")
            tableMapping.ColumnMappings.Add("Copies19", "Copies19")
            tableMapping.ColumnMappings.Add("Printer1", "Printer1")
            tableMapping.ColumnMappings.Add("Printer2", "Printer2")
            tableMapping.ColumnMappings.Add("Printer3", "Printer3")
            tableMapping.ColumnMappings.Add("Printer4", "Printer4")
            tableMapping.ColumnMappings.Add("Printer5", "Printer5")
            tableMapping.ColumnMappings.Add("Printer6", "Printer6")
            tableMapping.ColumnMappings.Add("Printer7", "Printer7")
            tableMapping.ColumnMappings.Add("Printer8", "Printer8")
            tableMapping.ColumnMappings.Add("Printer9", "Printer9")
            tableMapping.ColumnMappings.Add("Printer10", "Printer10")
            tableMapping.ColumnMappings.Add("Printer11", "Printer11")
            tableMapping.ColumnMappings.Add("Printer12", "Printer12")
            tableMapping.ColumnMappings.Add("Printer13", "Printer13")
            tableMapping.ColumnMappings.Add("Printer14", "Printer14")
            tableMapping.ColumnMappings.Add("Printer15", "Printer15")
            tableMapping.ColumnMappings.Add("Printer16", "Printer16")
            tableMapping.ColumnMappings.Add("Printer17", "Printer17")
            tableMapping.ColumnMappings.Add("Printer18", "Printer18")
            tableMapping.ColumnMappings.Add("Printer19", "Printer19")
            tableMapping.ColumnMappings.Add("InvoiceTemplate", "InvoiceTemplate")
            tableMapping.ColumnMappings.Add("UsepackingSlipOnHold", "UsepackingSlipOnHold")
            tableMapping.ColumnMappings.Add("UseDrinksPrinter", "UseDrinksPrinter")
            tableMapping.ColumnMappings.Add("UseCheckEndorse", "UseCheckEndorse")
            tableMapping.ColumnMappings.Add("ShowLogoInvoice", "ShowLogoInvoice")
            tableMapping.ColumnMappings.Add("UseDualMonitor", "UseDualMonitor")
            tableMapping.ColumnMappings.Add("DualMonitorNumber", "DualMonitorNumber")
            tableMapping.ColumnMappings.Add("UsePCCharge", "UsePCCharge")
            tableMapping.ColumnMappings.Add("UseMurcuryPay", "UseMurcuryPay")
            tableMapping.ColumnMappings.Add("UseCashBack", "UseCashBack")
            tableMapping.ColumnMappings.Add("VerifyLastFourCC", "VerifyLastFourCC")
            tableMapping.ColumnMappings.Add("PRCash", "PRCash")
            tableMapping.ColumnMappings.Add("PRCreditCard", "PRCreditCard")
            tableMapping.ColumnMappings.Add("PRCheck", "PRCheck")
            tableMapping.ColumnMappings.Add("PRDebit", "PRDebit")
            tableMapping.ColumnMappings.Add("PRFoodStamp", "PRFoodStamp")
            tableMapping.ColumnMappings.Add("PREBTCash", "PREBTCash")
            tableMapping.ColumnMappings.Add("PRGiftCard", "PRGiftCard")
            tableMapping.ColumnMappings.Add("PRHouseAccount", "PRHouseAccount")
            tableMapping.ColumnMappings.Add("ODCash", "ODCash")
            tableMapping.ColumnMappings.Add("ODCreditCard", "ODCreditCard")
            tableMapping.ColumnMappings.Add("ODCheck", "ODCheck")
            tableMapping.ColumnMappings.Add("ODDebit", "ODDebit")
            tableMapping.ColumnMappings.Add("ODFoodStamp", "ODFoodStamp")
            tableMapping.ColumnMappings.Add("ODEbtCash", "ODEbtCash")
            tableMapping.ColumnMappings.Add("ODGiftCard", "ODGiftCard")
            tableMapping.ColumnMappings.Add("ODHouseAccount", "ODHouseAccount")
            tableMapping.ColumnMappings.Add("UTCash", "UTCash")
            tableMapping.ColumnMappings.Add("UTCreditCard", "UTCreditCard")
            tableMapping.ColumnMappings.Add("UTCheck", "UTCheck")
            tableMapping.ColumnMappings.Add("UTDebit", "UTDebit")
            tableMapping.ColumnMappings.Add("UTFoodStamp", "UTFoodStamp")
            tableMapping.ColumnMappings.Add("UTEBTCash", "UTEBTCash")
            tableMapping.ColumnMappings.Add("UTGiftCard", "UTGiftCard")
            tableMapping.ColumnMappings.Add("UTHouseAccount", "UTHouseAccount")
            tableMapping.ColumnMappings.Add("UseCheckFile", "UseCheckFile")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Settings] ([ID], [POSNumber], [POSDescription], [ClassicPOS], [Hybri"& _ 
                "dPOS], [ToshibaPOS], [TouchServePOS], [StationTypePOS], [StationTypeBackOffice],"& _ 
                " [UseSounds], [LogOnEachSale], [OnScreenKeyboardSolid], [ShoppingCartEnabled], ["& _ 
                "ShowWarningonNoTOBLicense], [DonotTenderonWalking], [AllowSalesBelowZero], [Show"& _ 
                "BelowZeroMessage], [DailyGoal], [QuantityCharacters], [OpenDepartmentMax], [Allo"& _ 
                "wManageronStationPause], [UseXReport], [UseSearchforInvoice], [PauseStationonIdl"& _ 
                "e], [UsePasswordonNoSale], [UseHandheld], [UseBiometric], [ReturnReasonCode], [D"& _ 
                "ODineIN], [DOTakeOut], [DOPhone], [DODriveThru], [SSDineIn], [SSTakeout], [SSPho"& _ 
                "ne], [SSDriveThru], [MMFDrawerNumber], [UseMMFDrawer], [LCPort], [UseLCDrawer], "& _ 
                "[UseToshibaDrawer], [ScaleScannerPort], [UseScaleScanner], [UseReport1], [UseRep"& _ 
                "ort2], [UseReport3], [UseReport4], [UseReport5], [UseReport6], [UseReport7], [Us"& _ 
                "eReport8], [UseReport9], [UseReport10], [UseReport11], [UseReport12], [UseReport"& _ 
                "13], [UseReport14], [UseReport15], [UseReport16], [UseReport17], [UseReport18], ["& _ 
                "UseReport19], [Copies1], [Copies2], [Copies3], [Copies4], [Copies5], [Copies6], ["& _ 
                "Copies7], [Copies8], [Copies9], [Copies10], [Copies11], [Copies12], [Copies13], ["& _ 
                "Copies14], [Copies15], [Copies16], [Copies17], [Copies18], [Copies19], [Printer1"& _ 
                "], [Printer2], [Printer3], [Printer4], [Printer5], [Printer6], [Printer7], [Prin"& _ 
                "ter8], [Printer9], [Printer10], [Printer11], [Printer12], [Printer13], [Printer"& _ 
                "14], [Printer15], [Printer16], [Printer17], [Printer18], [Printer19], [InvoiceTe"& _ 
                "mplate], [UsepackingSlipOnHold], [UseDrinksPrinter], [UseCheckEndorse], [ShowLog"& _ 
                "oInvoice], [UseDualMonitor], [DualMonitorNumber], [UsePCCharge], [UseMurcuryPay]"& _ 
                ", [UseCashBack], [VerifyLastFourCC], [PRCash], [PRCreditCard], [PRCheck], [PRDeb"& _ 
                "it], [PRFoodStamp], [PREBTCash], [PRGiftCard], [PRHouseAccount], [ODCash], [ODCr"& _ 
                "editCard], [ODCheck], [ODDebit], [ODFoodStamp], [ODEbtCash], [ODGiftCard], [ODHo"& _ 
                "useAccount], [UTCash], [UTCreditCard], [UTCheck], [UTDebit], [UTFoodStamp], [UTE"& _ 
                "BTCash], [UTGiftCard], [UTHouseAccount], [UseCheckFile]) VALUES (@ID, @POSNumber"& _ 
                ", @POSDescription, @ClassicPOS, @HybridPOS, @ToshibaPOS, @TouchServePOS, @Statio"& _ 
                "nTypePOS, @StationTypeBackOffice, @UseSounds, @LogOnEachSale, @OnScreenKeyboardS"& _ 
                "olid, @ShoppingCartEnabled, @ShowWarningonNoTOBLicense, @DonotTenderonWalking, @"& _ 
                "AllowSalesBelowZero, @ShowBelowZeroMessage, @DailyGoal, @QuantityCharacters, @Op"& _ 
                "enDepartmentMax, @AllowManageronStationPause, @UseXReport, @UseSearchforInvoice,"& _ 
                " @PauseStationonIdle, @UsePasswordonNoSale, @UseHandheld, @UseBiometric, @Return"& _ 
                "ReasonCode, @DODineIN, @DOTakeOut, @DOPhone, @DODriveThru, @SSDineIn, @SSTakeout"& _ 
                ", @SSPhone, @SSDriveThru, @MMFDrawerNumber, @UseMMFDrawer, @LCPort, @UseLCDrawer"& _ 
                ", @UseToshibaDrawer, @ScaleScannerPort, @UseScaleScanner, @UseReport1, @UseRepor"& _ 
                "t2, @UseReport3, @UseReport4, @UseReport5, @UseReport6, @UseReport7, @UseReport8"& _ 
                ", @UseReport9, @UseReport10, @UseReport11, @UseReport12, @UseReport13, @UseRepor"& _ 
                "t14, @UseReport15, @UseReport16, @UseReport17, @UseReport18, @UseReport19, @Copi"& _ 
                "es1, @Copies2, @Copies3, @Copies4, @Copies5, @Copies6, @Copies7, @Copies8, @Copi"& _ 
                "es9, @Copies10, @Copies11, @Copies12, @Copies13, @Copies14, @Copies15, @Copies16"& _ 
                ", @Copies17, @Copies18, @Copies19, @Printer1, @Printer2, @Printer3, @Printer4, @"& _ 
                "Printer5, @Printer6, @Printer7, @Printer8, @Printer9, @Printer10, @Printer11, @Pr"& _ 
                "inter12, @Printer13, @Printer14, @Printer15, @Printer16, @Printer17, @Printer18,"& _ 
                " @Printer19, @InvoiceTemplate, @UsepackingSlipOnHold, @UseDrinksPrinter, @UseChe"& _ 
                "ckEndorse, @ShowLogoInvoice, @UseDualMonitor, @DualMonitorNumber, @UsePCCharge, "& _ 
                "@UseMurcuryPay, @UseCashBack, @VerifyLastFourCC, @PRCash, @PRCreditCard, @PRChec"& _ 
                "k, @PRDebit, @PRFoodStamp, @PREBTCash, @PRGiftCard, @PRHouseAccount, @ODCash, @O"& _ 
                "DCreditCard, @ODCheck, @ODDebit, @ODFoodStamp, @ODEbtCash, @ODGiftCard, @ODHouse"& _ 
                "Account, @UTCash, @UTCreditCard, @UTCheck, @UTDebit, @UTFoodStamp, @UTEBTCash, @"& _ 
                "UTGiftCard, @UTHouseAccount, @UseCheckFile)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSDescription", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClassicPOS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClassicPOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HybridPOS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HybridPOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToshibaPOS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToshibaPOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TouchServePOS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TouchServePOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StationTypePOS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StationTypePOS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StationTypeBackOffice", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StationTypeBackOffice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseSounds", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseSounds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogOnEachSale", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogOnEachSale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OnScreenKeyboardSolid", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OnScreenKeyboardSolid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShoppingCartEnabled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShoppingCartEnabled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowWarningonNoTOBLicense", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowWarningonNoTOBLicense", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DonotTenderonWalking", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DonotTenderonWalking", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowSalesBelowZero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowSalesBelowZero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowBelowZeroMessage", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowBelowZeroMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DailyGoal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DailyGoal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityCharacters", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityCharacters", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpenDepartmentMax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpenDepartmentMax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowManageronStationPause", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowManageronStationPause", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseXReport", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseXReport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseSearchforInvoice", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseSearchforInvoice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PauseStationonIdle", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PauseStationonIdle", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsePasswordonNoSale", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsePasswordonNoSale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseHandheld", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseHandheld", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseBiometric", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseBiometric", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReturnReasonCode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReturnReasonCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DODineIN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DODineIN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOTakeOut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOTakeOut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOPhone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DODriveThru", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DODriveThru", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSDineIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSDineIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSTakeout", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSTakeout", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSPhone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSPhone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSDriveThru", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSDriveThru", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MMFDrawerNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MMFDrawerNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseMMFDrawer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseMMFDrawer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LCPort", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LCPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseLCDrawer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseLCDrawer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseToshibaDrawer", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseToshibaDrawer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ScaleScannerPort", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ScaleScannerPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseScaleScanner", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseScaleScanner", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseReport19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseReport19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies1", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies2", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies3", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies4", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies5", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies6", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies7", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies8", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies9", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies10", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies11", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies12", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies13", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies14", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies15", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies16", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies17", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies18", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Copies19", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Copies19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceTemplate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceTemplate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsepackingSlipOnHold", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsepackingSlipOnHold", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseDrinksPrinter", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseDrinksPrinter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseCheckEndorse", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseCheckEndorse", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShowLogoInvoice", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShowLogoInvoice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseDualMonitor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseDualMonitor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DualMonitorNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DualMonitorNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsePCCharge", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsePCCharge", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseMurcuryPay", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseMurcuryPay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseCashBack", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseCashBack", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VerifyLastFourCC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VerifyLastFourCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRCash", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRCreditCard", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRCreditCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRCheck", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRCheck", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRDebit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRDebit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRFoodStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRFoodStamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREBTCash", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREBTCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRGiftCard", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRGiftCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRHouseAccount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRHouseAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODCash", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODCreditCard", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODCreditCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODCheck", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODCheck", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODDebit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODDebit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODFoodStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODFoodStamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODEbtCash", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODEbtCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODGiftCard", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODGiftCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ODHouseAccount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ODHouseAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTCash", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTCreditCard", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTCreditCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTCheck", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTCheck", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTDebit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTDebit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTFoodStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTFoodStamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTEBTCash", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTEBTCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTGiftCard", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTGiftCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UTHouseAccount", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UTHouseAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UseCheckFile", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UseCheckFile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Settings.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Settings"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As POSDataSet.SettingsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As POSDataSet.SettingsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As POSDataSet.SettingsDataTable = New POSDataSet.SettingsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As POSDataSet.SettingsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As POSDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Settings")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As Global.System.Nullable(Of Integer), ByVal POSNumber As String, ByVal POSDescription As String, ByVal ClassicPOS As Global.System.Nullable(Of Boolean), ByVal HybridPOS As Global.System.Nullable(Of Boolean), ByVal ToshibaPOS As Global.System.Nullable(Of Boolean), ByVal TouchServePOS As Global.System.Nullable(Of Boolean), ByVal StationTypePOS As Global.System.Nullable(Of Boolean), ByVal StationTypeBackOffice As Global.System.Nullable(Of Boolean), ByVal UseSounds As Global.System.Nullable(Of Boolean), ByVal LogOnEachSale As Global.System.Nullable(Of Boolean), ByVal OnScreenKeyboardSolid As Global.System.Nullable(Of Boolean), ByVal ShoppingCartEnabled As Global.System.Nullable(Of Boolean), ByVal ShowWarningonNoTOBLicense As Global.System.Nullable(Of Boolean), ByVal DonotTenderonWalking As Global.System.Nullable(Of Boolean), ByVal AllowSalesBelowZero As Global.System.Nullable(Of Boolean), ByVal ShowBelowZeroMessage As Global.System.Nullable(Of Boolean), ByVal DailyGoal As Global.System.Nullable(Of Decimal), ByVal QuantityCharacters As String, ByVal OpenDepartmentMax As Global.System.Nullable(Of Decimal), ByVal AllowManageronStationPause As Global.System.Nullable(Of Boolean), ByVal UseXReport As Global.System.Nullable(Of Boolean), ByVal UseSearchforInvoice As Global.System.Nullable(Of Boolean), ByVal PauseStationonIdle As Global.System.Nullable(Of Boolean), ByVal UsePasswordonNoSale As Global.System.Nullable(Of Boolean), ByVal UseHandheld As Global.System.Nullable(Of Boolean), ByVal UseBiometric As Global.System.Nullable(Of Boolean), ByVal ReturnReasonCode As Global.System.Nullable(Of Boolean), ByVal DODineIN As Global.System.Nullable(Of Boolean), ByVal DOTakeOut As Global.System.Nullable(Of Boolean), ByVal DOPhone As Global.System.Nullable(Of Boolean), ByVal DODriveThru As Global.System.Nullable(Of Boolean), ByVal SSDineIn As Global.System.Nullable(Of Boolean), ByVal SSTakeout As Global.System.Nullable(Of Boolean), ByVal SSPhone As Global.System.Nullable(Of Boolean), ByVal SSDriveThru As Global.System.Nullable(Of Boolean), ByVal MMFDrawerNumber As String, ByVal UseMMFDrawer As Global.System.Nullable(Of Boolean), ByVal LCPort As String, ByVal UseLCDrawer As Global.System.Nullable(Of Boolean), ByVal UseToshibaDrawer As Global.System.Nullable(Of Boolean), ByVal ScaleScannerPort As String, ByVal UseScaleScanner As Global.System.Nullable(Of Boolean), ByVal UseReport1 As Global.System.Nullable(Of Boolean), ByVal UseReport2 As Global.System.Nullable(Of Boolean), ByVal UseReport3 As Global.System.Nullable(Of Boolean), ByVal UseReport4 As Global.System.Nullable(Of Boolean), ByVal UseReport5 As Global.System.Nullable(Of Boolean), ByVal UseReport6 As Global.System.Nullable(Of Boolean), ByVal UseReport7 As Global.System.Nullable(Of Boolean), ByVal UseReport8 As Global.System.Nullable(Of Boolean), ByVal UseReport9 As Global.System.Nullable(Of Boolean), ByVal UseReport10 As Global.System.Nullable(Of Boolean), ByVal UseReport11 As Global.System.Nullable(Of Boolean), ByVal UseReport12 As Global.System.Nullable(Of Boolean), ByVal UseReport13 As Global.System.Nullable(Of Boolean), ByVal UseReport14 As Global.System.Nullable(Of Boolean), ByVal UseReport15 As Global.System.Nullable(Of Boolean), ByVal UseReport16 As Global.System.Nullable(Of Boolean), ByVal UseReport17 As Global.System.Nullable(Of Boolean), ByVal UseReport18 As Global.System.Nullable(Of Boolean), ByVal UseReport19 As Global.System.Nullable(Of Boolean), ByVal Copies1 As String, ByVal Copies2 As String, ByVal Copies3 As String, ByVal Copies4 As String, ByVal Copies5 As String, ByVal Copies6 As String, ByVal Copies7 As String, ByVal Copies8 As String, ByVal Copies9 As String, ByVal Copies10 As String, ByVal Copies11 As String, ByVal Copies12 As String, ByVal Copies13 As String, ByVal Copies14 As String, ByVal Copies15 As String, ByVal Copies16 As String, ByVal Copies17 As String, ByVal Copies18 As String, ByVal Copies19 As String, ByVal Printer1 As String, ByVal Printer2 As String, ByVal Printer3 As String, ByVal Printer4 As String, ByVal Printer5 As String, ByVal Printer6 As String, ByVal Printer7 As String, ByVal Printer8 As String, ByVal Printer9 As String, ByVal Printer10 As String, ByVal Printer11 As String, ByVal Printer12 As String, ByVal Printer13 As String, ByVal Printer14 As String, ByVal Printer15 As String, ByVal Printer16 As String, ByVal Printer17 As String, ByVal Printer18 As String, ByVal Printer19 As String, ByVal InvoiceTemplate As String, ByVal UsepackingSlipOnHold As Global.System.Nullable(Of Boolean), ByVal UseDrinksPrinter As Global.System.Nullable(Of Boolean), ByVal UseCheckEndorse As Global.System.Nullable(Of Boolean), ByVal ShowLogoInvoice As Global.System.Nullable(Of Boolean), ByVal UseDualMonitor As Global.System.Nullable(Of Boolean), ByVal DualMonitorNumber As String, ByVal UsePCCharge As Global.System.Nullable(Of Boolean), ByVal UseMurcuryPay As Global.System.Nullable(Of Boolean), ByVal UseCashBack As Global.System.Nullable(Of Boolean), ByVal VerifyLastFourCC As Global.System.Nullable(Of Boolean), ByVal PRCash As Global.System.Nullable(Of Boolean), ByVal PRCreditCard As Global.System.Nullable(Of Boolean), ByVal PRCheck As Global.System.Nullable(Of Boolean), ByVal PRDebit As Global.System.Nullable(Of Boolean), ByVal PRFoodStamp As Global.System.Nullable(Of Boolean), ByVal PREBTCash As Global.System.Nullable(Of Boolean), ByVal PRGiftCard As Global.System.Nullable(Of Boolean), ByVal PRHouseAccount As Global.System.Nullable(Of Boolean), ByVal ODCash As Global.System.Nullable(Of Boolean), ByVal ODCreditCard As Global.System.Nullable(Of Boolean), ByVal ODCheck As Global.System.Nullable(Of Boolean), ByVal ODDebit As Global.System.Nullable(Of Boolean), ByVal ODFoodStamp As Global.System.Nullable(Of Boolean), ByVal ODEbtCash As Global.System.Nullable(Of Boolean), ByVal ODGiftCard As Global.System.Nullable(Of Boolean), ByVal ODHouseAccount As Global.System.Nullable(Of Boolean), ByVal UTCash As Global.System.Nullable(Of Boolean), ByVal UTCreditCard As Global.System.Nullable(Of Boolean), ByVal UTCheck As Global.System.Nullable(Of Boolean), ByVal UTDebit As Global.System.Nullable(Of Boolean), ByVal UTFoodStamp As Global.System.Nullable(Of Boolean), ByVal UTEBTCash As Global.System.Nullable(Of Boolean), ByVal UTGiftCard As Global.System.Nullable(Of Boolean), ByVal UTHouseAccount As Global.System.Nullable(Of Boolean), ByVal UseCheckFile As Global.System.Nullable(Of Boolean)) As Integer
            If (ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (POSNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(POSNumber,String)
            End If
            If (POSDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(POSDescription,String)
            End If
            If (ClassicPOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ClassicPOS.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (HybridPOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(HybridPOS.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ToshibaPOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ToshibaPOS.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TouchServePOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TouchServePOS.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (StationTypePOS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(StationTypePOS.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (StationTypeBackOffice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(StationTypeBackOffice.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (UseSounds.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(UseSounds.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (LogOnEachSale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(LogOnEachSale.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (OnScreenKeyboardSolid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(OnScreenKeyboardSolid.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ShoppingCartEnabled.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ShoppingCartEnabled.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ShowWarningonNoTOBLicense.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ShowWarningonNoTOBLicense.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DonotTenderonWalking.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DonotTenderonWalking.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (AllowSalesBelowZero.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(AllowSalesBelowZero.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ShowBelowZeroMessage.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ShowBelowZeroMessage.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DailyGoal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DailyGoal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (QuantityCharacters Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(QuantityCharacters,String)
            End If
            If (OpenDepartmentMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(OpenDepartmentMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (AllowManageronStationPause.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AllowManageronStationPause.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (UseXReport.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(UseXReport.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (UseSearchforInvoice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(UseSearchforInvoice.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (PauseStationonIdle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(PauseStationonIdle.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (UsePasswordonNoSale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(UsePasswordonNoSale.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (UseHandheld.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(UseHandheld.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (UseBiometric.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(UseBiometric.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (ReturnReasonCode.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(ReturnReasonCode.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DODineIN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DODineIN.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (DOTakeOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(DOTakeOut.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (DOPhone.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DOPhone.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (DODriveThru.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DODriveThru.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SSDineIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SSDineIn.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SSTakeout.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SSTakeout.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SSPhone.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SSPhone.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SSDriveThru.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SSDriveThru.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MMFDrawerNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MMFDrawerNumber,String)
            End If
            If (UseMMFDrawer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(UseMMFDrawer.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LCPort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LCPort,String)
            End If
            If (UseLCDrawer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(UseLCDrawer.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (UseToshibaDrawer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(UseToshibaDrawer.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ScaleScannerPort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ScaleScannerPort,String)
            End If
            If (UseScaleScanner.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(UseScaleScanner.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (UseReport1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(UseReport1.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (UseReport2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(UseReport2.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (UseReport3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(UseReport3.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (UseReport4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(UseReport4.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (UseReport5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(UseReport5.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (UseReport6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(UseReport6.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (UseReport7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(UseReport7.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (UseReport8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(UseReport8.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (UseReport9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(UseReport9.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (UseReport10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(UseReport10.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (UseReport11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(UseReport11.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (UseReport12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(UseReport12.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (UseReport13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(UseReport13.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (UseReport14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(UseReport14.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (UseReport15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(UseReport15.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (UseReport16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(UseReport16.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (UseReport17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(UseReport17.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (UseReport18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(UseReport18.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (UseReport19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(UseReport19.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Copies1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Copies1,String)
            End If
            If (Copies2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Copies2,String)
            End If
            If (Copies3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Copies3,String)
            End If
            If (Copies4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Copies4,String)
            End If
            If (Copies5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Copies5,String)
            End If
            If (Copies6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Copies6,String)
            End If
            If (Copies7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Copies7,String)
            End If
            If (Copies8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Copies8,String)
            End If
            If (Copies9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Copies9,String)
            End If
            If (Copies10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Copies10,String)
            End If
            If (Copies11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Copies11,String)
            End If
            If (Copies12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Copies12,String)
            End If
            If (Copies13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Copies13,String)
            End If
            If (Copies14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(Copies14,String)
            End If
            If (Copies15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Copies15,String)
            End If
            If (Copies16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Copies16,String)
            End If
            If (Copies17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(Copies17,String)
            End If
            If (Copies18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Copies18,String)
            End If
            If (Copies19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Copies19,String)
            End If
            If (Printer1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Printer1,String)
            End If
            If (Printer2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(Printer2,String)
            End If
            If (Printer3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(Printer3,String)
            End If
            If (Printer4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Printer4,String)
            End If
            If (Printer5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Printer5,String)
            End If
            If (Printer6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Printer6,String)
            End If
            If (Printer7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Printer7,String)
            End If
            If (Printer8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Printer8,String)
            End If
            If (Printer9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Printer9,String)
            End If
            If (Printer10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Printer10,String)
            End If
            If (Printer11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Printer11,String)
            End If
            If (Printer12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Printer12,String)
            End If
            If (Printer13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Printer13,String)
            End If
            If (Printer14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Printer14,String)
            End If
            If (Printer15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Printer15,String)
            End If
            If (Printer16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Printer16,String)
            End If
            If (Printer17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(Printer17,String)
            End If
            If (Printer18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(Printer18,String)
            End If
            If (Printer19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(Printer19,String)
            End If
            If (InvoiceTemplate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(InvoiceTemplate,String)
            End If
            If (UsepackingSlipOnHold.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(UsepackingSlipOnHold.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (UseDrinksPrinter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(UseDrinksPrinter.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (UseCheckEndorse.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(UseCheckEndorse.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (ShowLogoInvoice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(ShowLogoInvoice.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (UseDualMonitor.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(UseDualMonitor.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (DualMonitorNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(DualMonitorNumber,String)
            End If
            If (UsePCCharge.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(UsePCCharge.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (UseMurcuryPay.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(UseMurcuryPay.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (UseCashBack.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(UseCashBack.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (VerifyLastFourCC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(VerifyLastFourCC.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (PRCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(PRCash.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (PRCreditCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(PRCreditCard.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (PRCheck.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(PRCheck.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (PRDebit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(PRDebit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (PRFoodStamp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(PRFoodStamp.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (PREBTCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(PREBTCash.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (PRGiftCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(PRGiftCard.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (PRHouseAccount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(PRHouseAccount.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (ODCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(ODCash.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (ODCreditCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(ODCreditCard.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (ODCheck.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(ODCheck.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (ODDebit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(ODDebit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (ODFoodStamp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(ODFoodStamp.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (ODEbtCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(ODEbtCash.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (ODGiftCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(ODGiftCard.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (ODHouseAccount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(ODHouseAccount.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (UTCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(UTCash.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (UTCreditCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(UTCreditCard.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (UTCheck.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(UTCheck.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (UTDebit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(UTDebit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (UTFoodStamp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(UTFoodStamp.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (UTEBTCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(UTEBTCash.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (UTGiftCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(UTGiftCard.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (UTHouseAccount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(UTHouseAccount.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (UseCheckFile.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(UseCheckFile.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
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
