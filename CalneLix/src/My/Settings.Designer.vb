Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub MySettingsSaving(ByVal sender As Global.System.Object, ByVal e As Global.System.ComponentModel.CancelEventArgs)
        ' Mono writes a setting that still holds its default as an empty value; reading each one
        ' and setting the value again makes it write the value itself.
        For Each p As Global.System.Configuration.SettingsProperty In defaultInstance.Properties
            Dim value As Object = defaultInstance(p.Name)
        Next
        For Each v As Global.System.Configuration.SettingsPropertyValue In defaultInstance.PropertyValues
            If v.UsingDefaultValue Then v.PropertyValue = v.PropertyValue
        Next
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler defaultInstance.SettingsSaving, AddressOf MySettingsSaving
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=POS;User ID=sa;Password=sa")>  _
        Public ReadOnly Property POSConnectionString() As String
            Get
                Return CType(Me("POSConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackDPPath() As String
            Get
                Return CType(Me("BackDPPath"),String)
            End Get
            Set
                Me("BackDPPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BackDPPath2() As String
            Get
                Return CType(Me("BackDPPath2"),String)
            End Get
            Set
                Me("BackDPPath2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2000-01-01")>  _
        Public Property BackupDate() As Date
            Get
                Return CType(Me("BackupDate"),Date)
            End Get
            Set
                Me("BackupDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPEnable() As Boolean
            Get
                Return CType(Me("BackUPEnable"),Boolean)
            End Get
            Set
                Me("BackUPEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPFri() As Boolean
            Get
                Return CType(Me("BackUPFri"),Boolean)
            End Get
            Set
                Me("BackUPFri") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPMon() As Boolean
            Get
                Return CType(Me("BackUPMon"),Boolean)
            End Get
            Set
                Me("BackUPMon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPSat() As Boolean
            Get
                Return CType(Me("BackUPSat"),Boolean)
            End Get
            Set
                Me("BackUPSat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPSun() As Boolean
            Get
                Return CType(Me("BackUPSun"),Boolean)
            End Get
            Set
                Me("BackUPSun") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPThur() As Boolean
            Get
                Return CType(Me("BackUPThur"),Boolean)
            End Get
            Set
                Me("BackUPThur") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BackUPTime() As Integer
            Get
                Return CType(Me("BackUPTime"),Integer)
            End Get
            Set
                Me("BackUPTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPTues() As Boolean
            Get
                Return CType(Me("BackUPTues"),Boolean)
            End Get
            Set
                Me("BackUPTues") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property BackUPWed() As Boolean
            Get
                Return CType(Me("BackUPWed"),Boolean)
            End Get
            Set
                Me("BackUPWed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Bank() As Boolean
            Get
                Return CType(Me("Bank"),Boolean)
            End Get
            Set
                Me("Bank") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank1() As String
            Get
                Return CType(Me("Bank1"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank2() As String
            Get
                Return CType(Me("Bank2"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank3() As String
            Get
                Return CType(Me("Bank3"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank4() As String
            Get
                Return CType(Me("Bank4"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank5() As String
            Get
                Return CType(Me("Bank5"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank6() As String
            Get
                Return CType(Me("Bank6"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property Bank7() As String
            Get
                Return CType(Me("Bank7"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property C1InventoryQAC() As String
            Get
                Return CType(Me("C1InventoryQAC"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8089/QualaTiaServices.asmx")>  _
        Public ReadOnly Property CalneLix_tallebex_melvono_www_QualaTiaServices() As String
            Get
                Return CType(Me("CalneLix_tallebex_melvono_www_QualaTiaServices"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CheckOTAmount() As String
            Get
                Return CType(Me("CheckOTAmount"),String)
            End Get
            Set
                Me("CheckOTAmount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property CheckUpdates() As Boolean
            Get
                Return CType(Me("CheckUpdates"),Boolean)
            End Get
            Set
                Me("CheckUpdates") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CloseDayWithOnHoldInvoices() As Boolean
            Get
                Return CType(Me("CloseDayWithOnHoldInvoices"),Boolean)
            End Get
            Set
                Me("CloseDayWithOnHoldInvoices") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property COMPortScale() As String
            Get
                Return CType(Me("COMPortScale"),String)
            End Get
            Set
                Me("COMPortScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CurrentUser() As String
            Get
                Return CType(Me("CurrentUser"),String)
            End Get
            Set
                Me("CurrentUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8090/dhXML/xmlDispatch")>  _
        Public Property DandHXMLUrl() As String
            Get
                Return CType(Me("DandHXMLUrl"),String)
            End Get
            Set
                Me("DandHXMLUrl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DineIn() As Boolean
            Get
                Return CType(Me("DineIn"),Boolean)
            End Get
            Set
                Me("DineIn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DownloadDB() As Boolean
            Get
                Return CType(Me("DownloadDB"),Boolean)
            End Get
            Set
                Me("DownloadDB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DownloadSQLFirstTime() As Boolean
            Get
                Return CType(Me("DownloadSQLFirstTime"),Boolean)
            End Get
            Set
                Me("DownloadSQLFirstTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DrawerA() As String
            Get
                Return CType(Me("DrawerA"),String)
            End Get
            Set
                Me("DrawerA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DrawerB() As String
            Get
                Return CType(Me("DrawerB"),String)
            End Get
            Set
                Me("DrawerB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DriveThru() As Boolean
            Get
                Return CType(Me("DriveThru"),Boolean)
            End Get
            Set
                Me("DriveThru") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Dual_UseImageSlideShow() As Boolean
            Get
                Return CType(Me("Dual_UseImageSlideShow"),Boolean)
            End Get
            Set
                Me("Dual_UseImageSlideShow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Dual_UseItemImage() As Boolean
            Get
                Return CType(Me("Dual_UseItemImage"),Boolean)
            End Get
            Set
                Me("Dual_UseItemImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Dual_UseWeather() As Boolean
            Get
                Return CType(Me("Dual_UseWeather"),Boolean)
            End Get
            Set
                Me("Dual_UseWeather") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DualScreenComments() As String
            Get
                Return CType(Me("DualScreenComments"),String)
            End Get
            Set
                Me("DualScreenComments") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Embedded5Digits() As Boolean
            Get
                Return CType(Me("Embedded5Digits"),Boolean)
            End Get
            Set
                Me("Embedded5Digits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ExitSoftware() As Boolean
            Get
                Return CType(Me("ExitSoftware"),Boolean)
            End Get
            Set
                Me("ExitSoftware") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FirstTimePassword() As Boolean
            Get
                Return CType(Me("FirstTimePassword"),Boolean)
            End Get
            Set
                Me("FirstTimePassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FirstTimeScreen() As Boolean
            Get
                Return CType(Me("FirstTimeScreen"),Boolean)
            End Get
            Set
                Me("FirstTimeScreen") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public ReadOnly Property FirstTimeSetup() As Boolean
            Get
                Return CType(Me("FirstTimeSetup"),Boolean)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HashPassword() As Boolean
            Get
                Return CType(Me("HashPassword"),Boolean)
            End Get
            Set
                Me("HashPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HideTaskBar() As Boolean
            Get
                Return CType(Me("HideTaskBar"),Boolean)
            End Get
            Set
                Me("HideTaskBar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InventoryFormExportPath() As String
            Get
                Return CType(Me("InventoryFormExportPath"),String)
            End Get
            Set
                Me("InventoryFormExportPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InventoryFormShowAllData() As Boolean
            Get
                Return CType(Me("InventoryFormShowAllData"),Boolean)
            End Get
            Set
                Me("InventoryFormShowAllData") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property InvoiceSetupLogoPath() As String
            Get
                Return CType(Me("InvoiceSetupLogoPath"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("CashReceipt40_1")>  _
        Public Property InvoiceSetupTemplate() As String
            Get
                Return CType(Me("InvoiceSetupTemplate"),String)
            End Get
            Set
                Me("InvoiceSetupTemplate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InvoiceSetupUseDrinksPrinter() As Boolean
            Get
                Return CType(Me("InvoiceSetupUseDrinksPrinter"),Boolean)
            End Get
            Set
                Me("InvoiceSetupUseDrinksPrinter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InvoiceSetupUseLogo() As Boolean
            Get
                Return CType(Me("InvoiceSetupUseLogo"),Boolean)
            End Get
            Set
                Me("InvoiceSetupUseLogo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InvoiceSetupUsePackingSlip() As Boolean
            Get
                Return CType(Me("InvoiceSetupUsePackingSlip"),Boolean)
            End Get
            Set
                Me("InvoiceSetupUsePackingSlip") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KB500Keyboard() As Boolean
            Get
                Return CType(Me("KB500Keyboard"),Boolean)
            End Get
            Set
                Me("KB500Keyboard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property KDSdumpPath() As String
            Get
                Return CType(Me("KDSdumpPath"),String)
            End Get
            Set
                Me("KDSdumpPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KeepCustomerInfoVisible() As Boolean
            Get
                Return CType(Me("KeepCustomerInfoVisible"),Boolean)
            End Get
            Set
                Me("KeepCustomerInfoVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LastDailyNumber() As String
            Get
                Return CType(Me("LastDailyNumber"),String)
            End Get
            Set
                Me("LastDailyNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LastInvoiceNumber() As String
            Get
                Return CType(Me("LastInvoiceNumber"),String)
            End Get
            Set
                Me("LastInvoiceNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastInvoicePrinter() As String
            Get
                Return CType(Me("LastInvoicePrinter"),String)
            End Get
            Set
                Me("LastInvoicePrinter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastInvoiceReport() As String
            Get
                Return CType(Me("LastInvoiceReport"),String)
            End Get
            Set
                Me("LastInvoiceReport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LastInvoiceReportName() As String
            Get
                Return CType(Me("LastInvoiceReportName"),String)
            End Get
            Set
                Me("LastInvoiceReportName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LicensedVersion() As Integer
            Get
                Return CType(Me("LicensedVersion"),Integer)
            End Get
            Set
                Me("LicensedVersion") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LocAddress1() As String
            Get
                Return CType(Me("LocAddress1"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LocationName() As String
            Get
                Return CType(Me("LocationName"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LocCity() As String
            Get
                Return CType(Me("LocCity"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LocPhone1() As String
            Get
                Return CType(Me("LocPhone1"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LocState() As String
            Get
                Return CType(Me("LocState"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public ReadOnly Property LocZip() As String
            Get
                Return CType(Me("LocZip"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property LogicControlComPort() As String
            Get
                Return CType(Me("LogicControlComPort"),String)
            End Get
            Set
                Me("LogicControlComPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Mercuryi6550_PromptCredit() As Boolean
            Get
                Return CType(Me("Mercuryi6550_PromptCredit"),Boolean)
            End Get
            Set
                Me("Mercuryi6550_PromptCredit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Mercuryi6550_PromptDebit() As Boolean
            Get
                Return CType(Me("Mercuryi6550_PromptDebit"),Boolean)
            End Get
            Set
                Me("Mercuryi6550_PromptDebit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Mercuryi6550_PromptDebitMaxCash() As Decimal
            Get
                Return CType(Me("Mercuryi6550_PromptDebitMaxCash"),Decimal)
            End Get
            Set
                Me("Mercuryi6550_PromptDebitMaxCash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Mercuryi6550_PromptEBTCash() As Boolean
            Get
                Return CType(Me("Mercuryi6550_PromptEBTCash"),Boolean)
            End Get
            Set
                Me("Mercuryi6550_PromptEBTCash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Mercuryi6550_PromptEBTFood() As Boolean
            Get
                Return CType(Me("Mercuryi6550_PromptEBTFood"),Boolean)
            End Get
            Set
                Me("Mercuryi6550_PromptEBTFood") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Mercuryi6550_PromptEBTMaxCash() As Decimal
            Get
                Return CType(Me("Mercuryi6550_PromptEBTMaxCash"),Decimal)
            End Get
            Set
                Me("Mercuryi6550_PromptEBTMaxCash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Mercuryi6550_PromptPrepaid() As Boolean
            Get
                Return CType(Me("Mercuryi6550_PromptPrepaid"),Boolean)
            End Get
            Set
                Me("Mercuryi6550_PromptPrepaid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MercuryPayPinComport() As String
            Get
                Return CType(Me("MercuryPayPinComport"),String)
            End Get
            Set
                Me("MercuryPayPinComport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MercurySetupUseI6550() As Boolean
            Get
                Return CType(Me("MercurySetupUseI6550"),Boolean)
            End Get
            Set
                Me("MercurySetupUseI6550") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MergeInvoiceItems() As Boolean
            Get
                Return CType(Me("MergeInvoiceItems"),Boolean)
            End Get
            Set
                Me("MergeInvoiceItems") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MMFDrawerID() As String
            Get
                Return CType(Me("MMFDrawerID"),String)
            End Get
            Set
                Me("MMFDrawerID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Offline() As Boolean
            Get
                Return CType(Me("Offline"),Boolean)
            End Get
            Set
                Me("Offline") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlineOrderCheckWeb() As Boolean
            Get
                Return CType(Me("OnlineOrderCheckWeb"),Boolean)
            End Get
            Set
                Me("OnlineOrderCheckWeb") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OnlineOrderLoginId() As String
            Get
                Return CType(Me("OnlineOrderLoginId"),String)
            End Get
            Set
                Me("OnlineOrderLoginId") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OnlineOrderShowOrderPOP() As Boolean
            Get
                Return CType(Me("OnlineOrderShowOrderPOP"),Boolean)
            End Get
            Set
                Me("OnlineOrderShowOrderPOP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OnlineOrderTransacKey() As String
            Get
                Return CType(Me("OnlineOrderTransacKey"),String)
            End Get
            Set
                Me("OnlineOrderTransacKey") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public ReadOnly Property OPOSDualCD() As Boolean
            Get
                Return CType(Me("OPOSDualCD"),Boolean)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OPOSEpson() As Boolean
            Get
                Return CType(Me("OPOSEpson"),Boolean)
            End Get
            Set
                Me("OPOSEpson") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PCChargePath() As String
            Get
                Return CType(Me("PCChargePath"),String)
            End Get
            Set
                Me("PCChargePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PCChargeUser() As String
            Get
                Return CType(Me("PCChargeUser"),String)
            End Get
            Set
                Me("PCChargeUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PhoneOrder() As Boolean
            Get
                Return CType(Me("PhoneOrder"),Boolean)
            End Get
            Set
                Me("PhoneOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PoleDisplayPort() As String
            Get
                Return CType(Me("PoleDisplayPort"),String)
            End Get
            Set
                Me("PoleDisplayPort") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=(localdb)\v11.0;AttachDbFilename=?\POS.mdf;Initial Catalog=POS;Integrated Security=True")>  _
        Public ReadOnly Property POSConnStringLocal() As String
            Get
                Return CType(Me("POSConnStringLocal"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter1() As String
            Get
                Return CType(Me("PrinterSetupPrinter1"),String)
            End Get
            Set
                Me("PrinterSetupPrinter1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter10() As String
            Get
                Return CType(Me("PrinterSetupPrinter10"),String)
            End Get
            Set
                Me("PrinterSetupPrinter10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter11() As String
            Get
                Return CType(Me("PrinterSetupPrinter11"),String)
            End Get
            Set
                Me("PrinterSetupPrinter11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter12() As String
            Get
                Return CType(Me("PrinterSetupPrinter12"),String)
            End Get
            Set
                Me("PrinterSetupPrinter12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter13() As String
            Get
                Return CType(Me("PrinterSetupPrinter13"),String)
            End Get
            Set
                Me("PrinterSetupPrinter13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter14() As String
            Get
                Return CType(Me("PrinterSetupPrinter14"),String)
            End Get
            Set
                Me("PrinterSetupPrinter14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter15() As String
            Get
                Return CType(Me("PrinterSetupPrinter15"),String)
            End Get
            Set
                Me("PrinterSetupPrinter15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter16() As String
            Get
                Return CType(Me("PrinterSetupPrinter16"),String)
            End Get
            Set
                Me("PrinterSetupPrinter16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter17() As String
            Get
                Return CType(Me("PrinterSetupPrinter17"),String)
            End Get
            Set
                Me("PrinterSetupPrinter17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter18() As String
            Get
                Return CType(Me("PrinterSetupPrinter18"),String)
            End Get
            Set
                Me("PrinterSetupPrinter18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter19() As String
            Get
                Return CType(Me("PrinterSetupPrinter19"),String)
            End Get
            Set
                Me("PrinterSetupPrinter19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter2() As String
            Get
                Return CType(Me("PrinterSetupPrinter2"),String)
            End Get
            Set
                Me("PrinterSetupPrinter2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter3() As String
            Get
                Return CType(Me("PrinterSetupPrinter3"),String)
            End Get
            Set
                Me("PrinterSetupPrinter3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter4() As String
            Get
                Return CType(Me("PrinterSetupPrinter4"),String)
            End Get
            Set
                Me("PrinterSetupPrinter4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter5() As String
            Get
                Return CType(Me("PrinterSetupPrinter5"),String)
            End Get
            Set
                Me("PrinterSetupPrinter5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter6() As String
            Get
                Return CType(Me("PrinterSetupPrinter6"),String)
            End Get
            Set
                Me("PrinterSetupPrinter6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter7() As String
            Get
                Return CType(Me("PrinterSetupPrinter7"),String)
            End Get
            Set
                Me("PrinterSetupPrinter7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter8() As String
            Get
                Return CType(Me("PrinterSetupPrinter8"),String)
            End Get
            Set
                Me("PrinterSetupPrinter8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrinterSetupPrinter9() As String
            Get
                Return CType(Me("PrinterSetupPrinter9"),String)
            End Get
            Set
                Me("PrinterSetupPrinter9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrintOPOSDemand() As Boolean
            Get
                Return CType(Me("PrintOPOSDemand"),Boolean)
            End Get
            Set
                Me("PrintOPOSDemand") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies1() As String
            Get
                Return CType(Me("ReceiptSetup_Copies1"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies10() As String
            Get
                Return CType(Me("ReceiptSetup_Copies10"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies11() As String
            Get
                Return CType(Me("ReceiptSetup_Copies11"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies12() As String
            Get
                Return CType(Me("ReceiptSetup_Copies12"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies13() As String
            Get
                Return CType(Me("ReceiptSetup_Copies13"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies14() As String
            Get
                Return CType(Me("ReceiptSetup_Copies14"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies15() As String
            Get
                Return CType(Me("ReceiptSetup_Copies15"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies16() As String
            Get
                Return CType(Me("ReceiptSetup_Copies16"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies17() As String
            Get
                Return CType(Me("ReceiptSetup_Copies17"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies18() As String
            Get
                Return CType(Me("ReceiptSetup_Copies18"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies19() As String
            Get
                Return CType(Me("ReceiptSetup_Copies19"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies2() As String
            Get
                Return CType(Me("ReceiptSetup_Copies2"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies3() As String
            Get
                Return CType(Me("ReceiptSetup_Copies3"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies4() As String
            Get
                Return CType(Me("ReceiptSetup_Copies4"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies5() As String
            Get
                Return CType(Me("ReceiptSetup_Copies5"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies6() As String
            Get
                Return CType(Me("ReceiptSetup_Copies6"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies7() As String
            Get
                Return CType(Me("ReceiptSetup_Copies7"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies8() As String
            Get
                Return CType(Me("ReceiptSetup_Copies8"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ReceiptSetup_Copies9() As String
            Get
                Return CType(Me("ReceiptSetup_Copies9"),String)
            End Get
            Set
                Me("ReceiptSetup_Copies9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport1() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport1"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport10() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport10"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport10") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport11() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport11"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport11") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport12() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport12"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport12") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport13() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport13"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport13") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport14() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport14"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport14") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport15() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport15"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport15") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport16() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport16"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport16") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport17() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport17"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport17") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport18() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport18"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport18") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport19() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport19"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport19") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport2() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport2"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport3() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport3"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport4() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport4"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport5() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport5"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport5") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport6() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport6"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport6") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport7() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport7"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport7") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport8() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport8"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport8") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ReceiptSetup_UseReport9() As Boolean
            Get
                Return CType(Me("ReceiptSetup_UseReport9"),Boolean)
            End Get
            Set
                Me("ReceiptSetup_UseReport9") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_AllowManageronPause() As Boolean
            Get
                Return CType(Me("RegisterSetup_AllowManageronPause"),Boolean)
            End Get
            Set
                Me("RegisterSetup_AllowManageronPause") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_ClassicV2() As Boolean
            Get
                Return CType(Me("RegisterSetup_ClassicV2"),Boolean)
            End Get
            Set
                Me("RegisterSetup_ClassicV2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_ClassicV3() As Boolean
            Get
                Return CType(Me("RegisterSetup_ClassicV3"),Boolean)
            End Get
            Set
                Me("RegisterSetup_ClassicV3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RegisterSetup_LastUserID() As String
            Get
                Return CType(Me("RegisterSetup_LastUserID"),String)
            End Get
            Set
                Me("RegisterSetup_LastUserID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RegisterSetup_LastUserName() As String
            Get
                Return CType(Me("RegisterSetup_LastUserName"),String)
            End Get
            Set
                Me("RegisterSetup_LastUserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RegisterSetup_LastUserPassword() As String
            Get
                Return CType(Me("RegisterSetup_LastUserPassword"),String)
            End Get
            Set
                Me("RegisterSetup_LastUserPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RegisterSetup_ScannerScaleCom() As String
            Get
                Return CType(Me("RegisterSetup_ScannerScaleCom"),String)
            End Get
            Set
                Me("RegisterSetup_ScannerScaleCom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UseDigitalSignature() As Boolean
            Get
                Return CType(Me("RegisterSetup_UseDigitalSignature"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UseDigitalSignature") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UseDigitalSignatureAllInvoices() As Boolean
            Get
                Return CType(Me("RegisterSetup_UseDigitalSignatureAllInvoices"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UseDigitalSignatureAllInvoices") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UsePasswordonNoSale() As Boolean
            Get
                Return CType(Me("RegisterSetup_UsePasswordonNoSale"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UsePasswordonNoSale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UsePause() As Boolean
            Get
                Return CType(Me("RegisterSetup_UsePause"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UsePause") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UseScannerScale() As Boolean
            Get
                Return CType(Me("RegisterSetup_UseScannerScale"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UseScannerScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UseSearchForInvoice() As Boolean
            Get
                Return CType(Me("RegisterSetup_UseSearchForInvoice"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UseSearchForInvoice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_UseXReport() As Boolean
            Get
                Return CType(Me("RegisterSetup_UseXReport"),Boolean)
            End Get
            Set
                Me("RegisterSetup_UseXReport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetup_VerifyLastFourCredit() As Boolean
            Get
                Return CType(Me("RegisterSetup_VerifyLastFourCredit"),Boolean)
            End Get
            Set
                Me("RegisterSetup_VerifyLastFourCredit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupAllowSalesBelowZero() As Boolean
            Get
                Return CType(Me("RegisterSetupAllowSalesBelowZero"),Boolean)
            End Get
            Set
                Me("RegisterSetupAllowSalesBelowZero") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupClassicMode() As Boolean
            Get
                Return CType(Me("RegisterSetupClassicMode"),Boolean)
            End Get
            Set
                Me("RegisterSetupClassicMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RegisterSetupDailyGoal() As String
            Get
                Return CType(Me("RegisterSetupDailyGoal"),String)
            End Get
            Set
                Me("RegisterSetupDailyGoal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupDoNotTenderonWalkin() As Boolean
            Get
                Return CType(Me("RegisterSetupDoNotTenderonWalkin"),Boolean)
            End Get
            Set
                Me("RegisterSetupDoNotTenderonWalkin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RegisterSetupDualMonitorNumber() As Integer
            Get
                Return CType(Me("RegisterSetupDualMonitorNumber"),Integer)
            End Get
            Set
                Me("RegisterSetupDualMonitorNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupGiveCashBack() As Boolean
            Get
                Return CType(Me("RegisterSetupGiveCashBack"),Boolean)
            End Get
            Set
                Me("RegisterSetupGiveCashBack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RegisterSetupLastUserIndex() As String
            Get
                Return CType(Me("RegisterSetupLastUserIndex"),String)
            End Get
            Set
                Me("RegisterSetupLastUserIndex") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupLogonForEachSale() As Boolean
            Get
                Return CType(Me("RegisterSetupLogonForEachSale"),Boolean)
            End Get
            Set
                Me("RegisterSetupLogonForEachSale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupOnScreenKeyboard() As Boolean
            Get
                Return CType(Me("RegisterSetupOnScreenKeyboard"),Boolean)
            End Get
            Set
                Me("RegisterSetupOnScreenKeyboard") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupOnScreenKeyboardSolid() As Boolean
            Get
                Return CType(Me("RegisterSetupOnScreenKeyboardSolid"),Boolean)
            End Get
            Set
                Me("RegisterSetupOnScreenKeyboardSolid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RegisterSetupOpenDeptMax() As String
            Get
                Return CType(Me("RegisterSetupOpenDeptMax"),String)
            End Get
            Set
                Me("RegisterSetupOpenDeptMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("*")>  _
        Public Property RegisterSetupQTYCharacters() As String
            Get
                Return CType(Me("RegisterSetupQTYCharacters"),String)
            End Get
            Set
                Me("RegisterSetupQTYCharacters") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupShowMsgSalesBelowZero() As Boolean
            Get
                Return CType(Me("RegisterSetupShowMsgSalesBelowZero"),Boolean)
            End Get
            Set
                Me("RegisterSetupShowMsgSalesBelowZero") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupShowWarningTOBLicense() As Boolean
            Get
                Return CType(Me("RegisterSetupShowWarningTOBLicense"),Boolean)
            End Get
            Set
                Me("RegisterSetupShowWarningTOBLicense") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupStartToBackOffice() As Boolean
            Get
                Return CType(Me("RegisterSetupStartToBackOffice"),Boolean)
            End Get
            Set
                Me("RegisterSetupStartToBackOffice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupStartToPOS() As Boolean
            Get
                Return CType(Me("RegisterSetupStartToPOS"),Boolean)
            End Get
            Set
                Me("RegisterSetupStartToPOS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RegisterSetupTerminalDescription() As String
            Get
                Return CType(Me("RegisterSetupTerminalDescription"),String)
            End Get
            Set
                Me("RegisterSetupTerminalDescription") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property RegisterSetupTerminalNumber() As String
            Get
                Return CType(Me("RegisterSetupTerminalNumber"),String)
            End Get
            Set
                Me("RegisterSetupTerminalNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupTouchServeMode() As Boolean
            Get
                Return CType(Me("RegisterSetupTouchServeMode"),Boolean)
            End Get
            Set
                Me("RegisterSetupTouchServeMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseBioMetric() As Boolean
            Get
                Return CType(Me("RegisterSetupUseBioMetric"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseBioMetric") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseCheckEndorse() As Boolean
            Get
                Return CType(Me("RegisterSetupUseCheckEndorse"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseCheckEndorse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseCheckFile() As Boolean
            Get
                Return CType(Me("RegisterSetupUseCheckFile"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseCheckFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseDualMonitor() As Boolean
            Get
                Return CType(Me("RegisterSetupUseDualMonitor"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseDualMonitor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseHandHeld() As Boolean
            Get
                Return CType(Me("RegisterSetupUseHandHeld"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseHandHeld") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseMercuryPay() As Boolean
            Get
                Return CType(Me("RegisterSetupUseMercuryPay"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseMercuryPay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUsePCCharge() As Boolean
            Get
                Return CType(Me("RegisterSetupUsePCCharge"),Boolean)
            End Get
            Set
                Me("RegisterSetupUsePCCharge") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseShoppingCart() As Boolean
            Get
                Return CType(Me("RegisterSetupUseShoppingCart"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseShoppingCart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RegisterSetupUseSounds() As Boolean
            Get
                Return CType(Me("RegisterSetupUseSounds"),Boolean)
            End Get
            Set
                Me("RegisterSetupUseSounds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ReportsCalanderView() As String
            Get
                Return CType(Me("ReportsCalanderView"),String)
            End Get
            Set
                Me("ReportsCalanderView") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowLowQtyMsg() As Boolean
            Get
                Return CType(Me("ShowLowQtyMsg"),Boolean)
            End Get
            Set
                Me("ShowLowQtyMsg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowOrderType() As Boolean
            Get
                Return CType(Me("ShowOrderType"),Boolean)
            End Get
            Set
                Me("ShowOrderType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=POS;User ID=sa;Password=fRc3QJl5kYE=")>  _
        Public Property SQLPath() As String
            Get
                Return CType(Me("SQLPath"),String)
            End Get
            Set
                Me("SQLPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TakeOut() As Boolean
            Get
                Return CType(Me("TakeOut"),Boolean)
            End Get
            Set
                Me("TakeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Cash_AllowOverTendeer() As Boolean
            Get
                Return CType(Me("TenderSetting_Cash_AllowOverTendeer"),Boolean)
            End Get
            Set
                Me("TenderSetting_Cash_AllowOverTendeer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Cash_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_Cash_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_Cash_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Cash_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_Cash_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_Cash_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Cash_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_Cash_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_Cash_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Check_AllowOverTender() As Boolean
            Get
                Return CType(Me("TenderSetting_Check_AllowOverTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_Check_AllowOverTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Check_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_Check_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_Check_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Check_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_Check_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_Check_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Check_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_Check_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_Check_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Credit_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_Credit_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_Credit_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Credit_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_Credit_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_Credit_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Credit_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_Credit_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_Credit_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Debit_AllowOverTender() As Boolean
            Get
                Return CType(Me("TenderSetting_Debit_AllowOverTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_Debit_AllowOverTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Debit_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_Debit_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_Debit_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Debit_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_Debit_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_Debit_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_Debit_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_Debit_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_Debit_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_EBTCash_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_EBTCash_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_EBTCash_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_FoodStamp_AlowOverTender() As Boolean
            Get
                Return CType(Me("TenderSetting_FoodStamp_AlowOverTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_FoodStamp_AlowOverTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_FoodStamp_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_FoodStamp_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_FoodStamp_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_FoodStamp_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_FoodStamp_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_FoodStamp_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_FoodStamp_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_FoodStamp_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_FoodStamp_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_GiftCard_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_GiftCard_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_GiftCard_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_GiftCard_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_GiftCard_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_GiftCard_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_GiftCard_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_GiftCard_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_GiftCard_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_HouseAccount_OpenDrawer() As Boolean
            Get
                Return CType(Me("TenderSetting_HouseAccount_OpenDrawer"),Boolean)
            End Get
            Set
                Me("TenderSetting_HouseAccount_OpenDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_HouseAccount_PrintReceipt() As Boolean
            Get
                Return CType(Me("TenderSetting_HouseAccount_PrintReceipt"),Boolean)
            End Get
            Set
                Me("TenderSetting_HouseAccount_PrintReceipt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TenderSetting_HouseAccount_UseTender() As Boolean
            Get
                Return CType(Me("TenderSetting_HouseAccount_UseTender"),Boolean)
            End Get
            Set
                Me("TenderSetting_HouseAccount_UseTender") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2000-01-01")>  _
        Public Property TimeClockEndDate() As Date
            Get
                Return CType(Me("TimeClockEndDate"),Date)
            End Get
            Set
                Me("TimeClockEndDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TimeClockServer() As Boolean
            Get
                Return CType(Me("TimeClockServer"),Boolean)
            End Get
            Set
                Me("TimeClockServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property TouchServe_Setup_MenuColumn() As String
            Get
                Return CType(Me("TouchServe_Setup_MenuColumn"),String)
            End Get
            Set
                Me("TouchServe_Setup_MenuColumn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property TouchServe_Setup_MenuRow() As String
            Get
                Return CType(Me("TouchServe_Setup_MenuRow"),String)
            End Get
            Set
                Me("TouchServe_Setup_MenuRow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property TouchServe_Setup_PageColumn() As String
            Get
                Return CType(Me("TouchServe_Setup_PageColumn"),String)
            End Get
            Set
                Me("TouchServe_Setup_PageColumn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property TouchServe_Setup_PageRow() As String
            Get
                Return CType(Me("TouchServe_Setup_PageRow"),String)
            End Get
            Set
                Me("TouchServe_Setup_PageRow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TouchServer_Show_DineIn() As Boolean
            Get
                Return CType(Me("TouchServer_Show_DineIn"),Boolean)
            End Get
            Set
                Me("TouchServer_Show_DineIn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TouchServer_Show_DriveThru() As Boolean
            Get
                Return CType(Me("TouchServer_Show_DriveThru"),Boolean)
            End Get
            Set
                Me("TouchServer_Show_DriveThru") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TouchServer_Show_PhoneOrder() As Boolean
            Get
                Return CType(Me("TouchServer_Show_PhoneOrder"),Boolean)
            End Get
            Set
                Me("TouchServer_Show_PhoneOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TouchServer_Show_TakeOut() As Boolean
            Get
                Return CType(Me("TouchServer_Show_TakeOut"),Boolean)
            End Get
            Set
                Me("TouchServer_Show_TakeOut") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseBackDPPath2() As Boolean
            Get
                Return CType(Me("UseBackDPPath2"),Boolean)
            End Get
            Set
                Me("UseBackDPPath2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseBematech() As Boolean
            Get
                Return CType(Me("UseBematech"),Boolean)
            End Get
            Set
                Me("UseBematech") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property USECOMPortScale() As Boolean
            Get
                Return CType(Me("USECOMPortScale"),Boolean)
            End Get
            Set
                Me("USECOMPortScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseDailyDeal() As Boolean
            Get
                Return CType(Me("UseDailyDeal"),Boolean)
            End Get
            Set
                Me("UseDailyDeal") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseDiscountCodes() As Boolean
            Get
                Return CType(Me("UseDiscountCodes"),Boolean)
            End Get
            Set
                Me("UseDiscountCodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseDriveThruSystem() As Boolean
            Get
                Return CType(Me("UseDriveThruSystem"),Boolean)
            End Get
            Set
                Me("UseDriveThruSystem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseKDS() As Boolean
            Get
                Return CType(Me("UseKDS"),Boolean)
            End Get
            Set
                Me("UseKDS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseLocalDB() As Boolean
            Get
                Return CType(Me("UseLocalDB"),Boolean)
            End Get
            Set
                Me("UseLocalDB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseLogicControlDrawer() As Boolean
            Get
                Return CType(Me("UseLogicControlDrawer"),Boolean)
            End Get
            Set
                Me("UseLogicControlDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseMMFDrawer() As Boolean
            Get
                Return CType(Me("UseMMFDrawer"),Boolean)
            End Get
            Set
                Me("UseMMFDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseOPOS() As Boolean
            Get
                Return CType(Me("UseOPOS"),Boolean)
            End Get
            Set
                Me("UseOPOS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsePoleDisplay() As Boolean
            Get
                Return CType(Me("UsePoleDisplay"),Boolean)
            End Get
            Set
                Me("UsePoleDisplay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsePrinterCashDrawer() As Boolean
            Get
                Return CType(Me("UsePrinterCashDrawer"),Boolean)
            End Get
            Set
                Me("UsePrinterCashDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UsePrintKitchenitems() As Boolean
            Get
                Return CType(Me("UsePrintKitchenitems"),Boolean)
            End Get
            Set
                Me("UsePrintKitchenitems") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseQuickCash() As Boolean
            Get
                Return CType(Me("UseQuickCash"),Boolean)
            End Get
            Set
                Me("UseQuickCash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseReasonCodes() As Boolean
            Get
                Return CType(Me("UseReasonCodes"),Boolean)
            End Get
            Set
                Me("UseReasonCodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseShiftReportBalancing() As Boolean
            Get
                Return CType(Me("UseShiftReportBalancing"),Boolean)
            End Get
            Set
                Me("UseShiftReportBalancing") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseSmallDualScreen() As Boolean
            Get
                Return CType(Me("UseSmallDualScreen"),Boolean)
            End Get
            Set
                Me("UseSmallDualScreen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseStrongLogin() As Boolean
            Get
                Return CType(Me("UseStrongLogin"),Boolean)
            End Get
            Set
                Me("UseStrongLogin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseSwipeLogin() As Boolean
            Get
                Return CType(Me("UseSwipeLogin"),Boolean)
            End Get
            Set
                Me("UseSwipeLogin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseToshibaDrawerOPOS() As Boolean
            Get
                Return CType(Me("UseToshibaDrawerOPOS"),Boolean)
            End Get
            Set
                Me("UseToshibaDrawerOPOS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseWICPrintAmount() As Boolean
            Get
                Return CType(Me("UseWICPrintAmount"),Boolean)
            End Get
            Set
                Me("UseWICPrintAmount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WICEndorse() As Boolean
            Get
                Return CType(Me("WICEndorse"),Boolean)
            End Get
            Set
                Me("WICEndorse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WICOnly() As Boolean
            Get
                Return CType(Me("WICOnly"),Boolean)
            End Get
            Set
                Me("WICOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WICRNumber() As Integer
            Get
                Return CType(Me("WICRNumber"),Integer)
            End Get
            Set
                Me("WICRNumber") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.CalneLix.My.MySettings
            Get
                Return Global.CalneLix.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
