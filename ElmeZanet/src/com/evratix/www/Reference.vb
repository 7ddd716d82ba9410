Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.evratix.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for SystemLoadedAsync, created on first use and then reused by every
        ''' later async call to that operation.
        ''' </summary>
        Private SystemLoadedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reused completion callback for CheckRegistrationAsync, created on its first call.
        ''' </summary>
        Private CheckRegistrationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reused completion callback for InstalledInvExpAsync, created on its first call.
        ''' </summary>
        Private InstalledInvExpOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reused completion callback for CreateAccountAsync, created on its first call.
        ''' </summary>
        Private CreateAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as the caller's choice rather than
        ''' something switched on automatically for a local endpoint. The Url setter reads it and
        ''' only undoes the automatic setting, never one the caller made.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowing Url setter below, so the local-endpoint
            ' check also runs on the base class's starting Url.
            Me.Url = Global.ElmeZa.net.My.MySettings.Default.EvraTix_com_evratix_www_Service
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowing UseDefaultCredentials setter sets the flag to true as a side
                ' effect. The next line must therefore come after it to mark the value as
                ' automatic again.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting endpoint, the flag is pinned to true, so later Url
                ' changes never clear UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides, so this credential logic runs only when the object is
        ''' used through this class's type. Code holding a SoapHttpClientProtocol reference reaches
        ''' the base Url directly and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays false and the value is
                    ' still treated as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property counts as the caller's choice. It pins the value so
        ''' that later Url changes will not reset it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per finished SystemLoadedAsync call, including failed or cancelled ones, but
        ''' only if a handler is attached.
        ''' </summary>
        Public Event SystemLoadedCompleted As SystemLoadedCompletedEventHandler
        
        Public Event CheckRegistrationCompleted As CheckRegistrationCompletedEventHandler
        
        Public Event InstalledInvExpCompleted As InstalledInvExpCompletedEventHandler
        
        Public Event CreateAccountCompleted As CreateAccountCompletedEventHandler
        
        ''' <summary>
        ''' Blocking call. Invoke serializes the arguments in array order as the wrapped request
        ''' elements and returns the response values as an array whose element 0 is the return
        ''' value. A SOAP fault surfaces as an exception here rather than as a result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLoaded", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemLoaded(ByVal sComp As String, ByVal sLicense As String) As String
            Dim results() As Object = Me.Invoke("SystemLoaded", New Object() {sComp, sLicense})
            ' CType passes Nothing through and throws InvalidCastException if the response element
            ' is not a String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no user state, so the call cannot be singled out later through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub SystemLoadedAsync(ByVal sComp As String, ByVal sLicense As String)
            Me.SystemLoadedAsync(sComp, sLicense, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and returns at once. The outcome arrives later through
        ''' OnSystemLoadedOperationCompleted. userState comes back unchanged in the event args and
        ''' is the key CancelAsync uses.
        ''' </summary>
        Public Overloads Sub SystemLoadedAsync(ByVal sComp As String, ByVal sLicense As String, ByVal userState As Object)
            If (Me.SystemLoadedOperationCompleted Is Nothing) Then
                Me.SystemLoadedOperationCompleted = AddressOf Me.OnSystemLoadedOperationCompleted
            End If
            Me.InvokeAsync("SystemLoaded", New Object() {sComp, sLicense}, Me.SystemLoadedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs when the call ends.
        ''' SystemLoadedCompletedEvent is the backing field Visual Basic creates for the event. When
        ''' it is Nothing, the result is dropped without any notice.
        ''' </summary>
        Private Sub OnSystemLoadedOperationCompleted(ByVal arg As Object)
            If (Not (Me.SystemLoadedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results, error and cancel flag through unread. Checking them is
                ' left to the Result property, so handlers must look at Error or Cancelled before
                ' reading Result.
                RaiseEvent SystemLoadedCompleted(Me, New SystemLoadedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable built from the response. The table's schema and rows depend entirely
        ''' on what the service sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckRegistration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckRegistration(ByVal sLicense As String, ByVal sUserName As String, ByVal sPassword As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("CheckRegistration", New Object() {sLicense, sUserName, sPassword})
            ' A response that does not deserialize to a DataTable fails this cast with
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub CheckRegistrationAsync(ByVal sLicense As String, ByVal sUserName As String, ByVal sPassword As String)
            Me.CheckRegistrationAsync(sLicense, sUserName, sPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as SystemLoadedAsync: the callback is created lazily and the three
        ''' arguments are sent in the declared order.
        ''' </summary>
        Public Overloads Sub CheckRegistrationAsync(ByVal sLicense As String, ByVal sUserName As String, ByVal sPassword As String, ByVal userState As Object)
            If (Me.CheckRegistrationOperationCompleted Is Nothing) Then
                Me.CheckRegistrationOperationCompleted = AddressOf Me.OnCheckRegistrationOperationCompleted
            End If
            Me.InvokeAsync("CheckRegistration", New Object() {sLicense, sUserName, sPassword}, Me.CheckRegistrationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion to CheckRegistrationCompleted only when at least one handler is
        ''' attached.
        ''' </summary>
        Private Sub OnCheckRegistrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckRegistrationCompleted(Me, New CheckRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the licence, IP and computer strings as-is, with no formatting or checks, and
        ''' returns the service's string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InstalledInvExp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InstalledInvExp(ByVal sLicense As String, ByVal sIP As String, ByVal sComputer As String) As String
            Dim results() As Object = Me.Invoke("InstalledInvExp", New Object() {sLicense, sIP, sComputer})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub InstalledInvExpAsync(ByVal sLicense As String, ByVal sIP As String, ByVal sComputer As String)
            Me.InstalledInvExpAsync(sLicense, sIP, sComputer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of InstalledInvExp; the result is delivered through
        ''' InstalledInvExpCompleted.
        ''' </summary>
        Public Overloads Sub InstalledInvExpAsync(ByVal sLicense As String, ByVal sIP As String, ByVal sComputer As String, ByVal userState As Object)
            If (Me.InstalledInvExpOperationCompleted Is Nothing) Then
                Me.InstalledInvExpOperationCompleted = AddressOf Me.OnInstalledInvExpOperationCompleted
            End If
            Me.InvokeAsync("InstalledInvExp", New Object() {sLicense, sIP, sComputer}, Me.InstalledInvExpOperationCompleted, userState)
        End Sub
        
        Private Sub OnInstalledInvExpOperationCompleted(ByVal arg As Object)
            If (Not (Me.InstalledInvExpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InstalledInvExpCompleted(Me, New InstalledInvExpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the four strings in the order licence, user name, password, email. The service
        ''' matches them by element name, so this order must stay in step with the service's
        ''' definition.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateAccount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateAccount(ByVal sLicense As String, ByVal sUserName As String, ByVal sPassword As String, ByVal sEmail As String) As String
            Dim results() As Object = Me.Invoke("CreateAccount", New Object() {sLicense, sUserName, sPassword, sEmail})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CreateAccountAsync(ByVal sLicense As String, ByVal sUserName As String, ByVal sPassword As String, ByVal sEmail As String)
            Me.CreateAccountAsync(sLicense, sUserName, sPassword, sEmail, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of CreateAccount; the result is delivered through
        ''' CreateAccountCompleted.
        ''' </summary>
        Public Overloads Sub CreateAccountAsync(ByVal sLicense As String, ByVal sUserName As String, ByVal sPassword As String, ByVal sEmail As String, ByVal userState As Object)
            If (Me.CreateAccountOperationCompleted Is Nothing) Then
                Me.CreateAccountOperationCompleted = AddressOf Me.OnCreateAccountOperationCompleted
            End If
            Me.InvokeAsync("CreateAccount", New Object() {sLicense, sUserName, sPassword, sEmail}, Me.CreateAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateAccountCompleted(Me, New CreateAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base class, which cancels the pending call that was started with
        ''' this same userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Returns early so that Nothing or an empty string never reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for relative or malformed text, so a
            ' bad Url fails here, in the constructor or in the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SystemLoadedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response array from the service, where element 0 holds the operation's return value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
                ' cancelled. If it failed, it throws TargetInvocationException with the original
                ' error as the inner exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for CreateAccount; only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a cancelled or failed call instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Handler signature for SystemLoadedCompleted; sender is the Service instance that made the
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SystemLoadedCompletedEventHandler(ByVal sender As Object, ByVal e As SystemLoadedCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for CheckRegistrationCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CheckRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As CheckRegistrationCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for InstalledInvExpCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub InstalledInvExpCompletedEventHandler(ByVal sender As Object, ByVal e As InstalledInvExpCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for CreateAccountCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CreateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for CheckRegistration, where element 0 holds the DataTable.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' Reading Result on a failed or cancelled call throws, so handlers should check
                ' Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class InstalledInvExpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for InstalledInvExp, where element 0 holds the reply string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a cancelled or failed call before the array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
