' Declares the callback signatures for the completion of five asynchronous web service operations,
' each taking the sender and an event-arguments object typed to its own operation.
Namespace tallebex.melvono.www
    
    ''' <summary>
    ''' These delegates return nothing, so whatever a finished call yields reaches the handler only
    ''' through its e argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRegistraionCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GetRegistraionCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUpdatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdatesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub RegisterSoftwareCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterSoftwareCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub VerifyUserPaswordCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyUserPaswordCompletedEventArgs)
    
    ''' <summary>
    ''' The arguments type matches this operation only, so handlers cannot be swapped between the
    ''' completed events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub returnServerIPCompletedEventHandler(ByVal sender As Object, ByVal e As returnServerIPCompletedEventArgs)
    
End Namespace
