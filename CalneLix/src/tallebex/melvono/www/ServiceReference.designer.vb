Namespace tallebex.melvono.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="QualaTiaServicesSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class QualaTiaServices
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private returnServerIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterSoftwareOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifyUserPaswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRegistraionCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.CalneLix_tallebex_melvono_www_QualaTiaServices
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event returnServerIPCompleted As returnServerIPCompletedEventHandler
        
        Public Event GetUpdatesCompleted As GetUpdatesCompletedEventHandler
        
        Public Event RegisterSoftwareCompleted As RegisterSoftwareCompletedEventHandler
        
        Public Event VerifyUserPaswordCompleted As VerifyUserPaswordCompletedEventHandler
        
        Public Event GetRegistraionCodeCompleted As GetRegistraionCodeCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/returnServerIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function returnServerIP(ByVal custID As String, ByVal Filter As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("returnServerIP", New Object() {custID, Filter})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub returnServerIPAsync(ByVal custID As String, ByVal Filter As String)
            Me.returnServerIPAsync(custID, Filter, Nothing)
        End Sub
        
        Public Overloads Sub returnServerIPAsync(ByVal custID As String, ByVal Filter As String, ByVal userState As Object)
            If (Me.returnServerIPOperationCompleted Is Nothing) Then
                Me.returnServerIPOperationCompleted = AddressOf Me.OnreturnServerIPOperationCompleted
            End If
            Me.InvokeAsync("returnServerIP", New Object() {custID, Filter}, Me.returnServerIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnreturnServerIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.returnServerIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent returnServerIPCompleted(Me, New returnServerIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUpdates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdates(ByVal MachineID As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("GetUpdates", New Object() {MachineID})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub GetUpdatesAsync(ByVal MachineID As String)
            Me.GetUpdatesAsync(MachineID, Nothing)
        End Sub
        
        Public Overloads Sub GetUpdatesAsync(ByVal MachineID As String, ByVal userState As Object)
            If (Me.GetUpdatesOperationCompleted Is Nothing) Then
                Me.GetUpdatesOperationCompleted = AddressOf Me.OnGetUpdatesOperationCompleted
            End If
            Me.InvokeAsync("GetUpdates", New Object() {MachineID}, Me.GetUpdatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUpdatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdatesCompleted(Me, New GetUpdatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterSoftware", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterSoftware(ByVal CompanyName As String, ByVal MachineCode As String, ByVal MachineName As String, ByVal CustomerId As String, ByVal AllowUpgrads As Integer, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal UserPassword As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("RegisterSoftware", New Object() {CompanyName, MachineCode, MachineName, CustomerId, AllowUpgrads, Address, City, State, Zip, Phone, UserPassword})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub RegisterSoftwareAsync(ByVal CompanyName As String, ByVal MachineCode As String, ByVal MachineName As String, ByVal CustomerId As String, ByVal AllowUpgrads As Integer, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal UserPassword As String)
            Me.RegisterSoftwareAsync(CompanyName, MachineCode, MachineName, CustomerId, AllowUpgrads, Address, City, State, Zip, Phone, UserPassword, Nothing)
        End Sub
        
        Public Overloads Sub RegisterSoftwareAsync(ByVal CompanyName As String, ByVal MachineCode As String, ByVal MachineName As String, ByVal CustomerId As String, ByVal AllowUpgrads As Integer, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal UserPassword As String, ByVal userState As Object)
            If (Me.RegisterSoftwareOperationCompleted Is Nothing) Then
                Me.RegisterSoftwareOperationCompleted = AddressOf Me.OnRegisterSoftwareOperationCompleted
            End If
            Me.InvokeAsync("RegisterSoftware", New Object() {CompanyName, MachineCode, MachineName, CustomerId, AllowUpgrads, Address, City, State, Zip, Phone, UserPassword}, Me.RegisterSoftwareOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterSoftwareOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterSoftwareCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterSoftwareCompleted(Me, New RegisterSoftwareCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyUserPasword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyUserPasword(ByVal UserPassword As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("VerifyUserPasword", New Object() {UserPassword})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub VerifyUserPaswordAsync(ByVal UserPassword As String)
            Me.VerifyUserPaswordAsync(UserPassword, Nothing)
        End Sub
        
        Public Overloads Sub VerifyUserPaswordAsync(ByVal UserPassword As String, ByVal userState As Object)
            If (Me.VerifyUserPaswordOperationCompleted Is Nothing) Then
                Me.VerifyUserPaswordOperationCompleted = AddressOf Me.OnVerifyUserPaswordOperationCompleted
            End If
            Me.InvokeAsync("VerifyUserPasword", New Object() {UserPassword}, Me.VerifyUserPaswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerifyUserPaswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.VerifyUserPaswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifyUserPaswordCompleted(Me, New VerifyUserPaswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRegistraionCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRegistraionCode(ByVal Userpassword As String, ByVal Feature As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("GetRegistraionCode", New Object() {Userpassword, Feature})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Overloads Sub GetRegistraionCodeAsync(ByVal Userpassword As String, ByVal Feature As String)
            Me.GetRegistraionCodeAsync(Userpassword, Feature, Nothing)
        End Sub
        
        Public Overloads Sub GetRegistraionCodeAsync(ByVal Userpassword As String, ByVal Feature As String, ByVal userState As Object)
            If (Me.GetRegistraionCodeOperationCompleted Is Nothing) Then
                Me.GetRegistraionCodeOperationCompleted = AddressOf Me.OnGetRegistraionCodeOperationCompleted
            End If
            Me.InvokeAsync("GetRegistraionCode", New Object() {Userpassword, Feature}, Me.GetRegistraionCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRegistraionCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRegistraionCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRegistraionCodeCompleted(Me, New GetRegistraionCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024) AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class returnServerIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUpdatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterSoftwareCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerifyUserPaswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRegistraionCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
End Namespace
