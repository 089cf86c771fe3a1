' Gives callers a WCF client for the EIrsaliyeEDMPort contract. Each remote operation appears as
' four members: two rarely shown ones that implement the contract's synchronous and Async forms by
' passing a full request message to the channel ClientBase owns, and two public methods that take
' only the request body. Control runs from a public method, which wraps the body in a new message
' object, through a cast of Me to the contract interface, into the matching implementing member,
' and out over MyBase.Channel. Synchronous methods unwrap the reply to its body, while Async
' methods return the whole reply message. The only shared state is the channel and its factory
' inside ClientBase, so endpoint and credential setup must be done before the first call.
Option Strict On
Option Explicit On


Namespace SIrsaliyeEDM
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them. The
    ''' class inherits ClientBase(Of EIrsaliyeEDMPort), which creates and owns the channel, and also
    ''' implements that same interface, so an instance can be passed to code that only knows the
    ''' contract. It declares no fields, so nothing returned by one call is kept for the next. Any
    ''' value a later request needs from an earlier reply has to be copied into that later request
    ''' object by the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EIrsaliyeEDMPortClient
        Inherits System.ServiceModel.ClientBase(Of DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort)
        Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort
        
        ''' <summary>
        ''' Uses this contract's client endpoint from the application configuration. ClientBase
        ''' throws when the configuration has no such endpoint or more than one, so use the named
        ''' overload when several are configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint element whose name equals endpointConfigurationName. The
        ''' binding, address and behaviors all come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration element but replaces its
        ''' address with remoteAddress. That string must form a valid absolute URI, or building the
        ''' EndpointAddress throws before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, but the caller supplies a ready EndpointAddress, which
        ''' can carry identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration: the given binding and address fully
        ''' define the endpoint. This suits callers that set transport, timeouts and message size
        ''' limits in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's Login under another name, so the public Login below can take
        ''' the bare body without a signature clash. EditorBrowsable Advanced only hides it from
        ''' ordinary IntelliSense; it remains reachable, and the interface dispatches to it.
        ''' MyBase.Channel is created on its first access by any operation. Credential or endpoint
        ''' changes made on this client after that first call therefore come too late.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_Login(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LoginResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.Login
            Return MyBase.Channel.Login(request)
        End Function
        
        ''' <summary>
        ''' Synchronous round trip for Login: the caller supplies only the LoginRequest body and
        ''' gets back only the LoginResponse body. Nothing here catches exceptions, so a failure
        ''' raised by the channel reaches the caller unchanged.
        ''' </summary>
        Public Function Login(ByVal LoginRequest As DordeNor.SIrsaliyeEDM.LoginRequest) As DordeNor.SIrsaliyeEDM.LoginResponse
            ' A new wrapper is built on every call and never reused, so two calls on this client
            ' share no request object at this level.
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage()
            inValue.LoginRequest = LoginRequest
            ' The cast makes Login bind to the interface member implemented by the function above.
            ' Written as Me.Login, the name would bind to this public method, whose parameter type
            ' does not accept the wrapper.
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_LoginResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).Login(inValue)
            ' Only the LoginResponse member of the reply message is passed on to the caller.
            Return retVal.LoginResponse
        End Function
        
        ''' <summary>
        ''' Task-returning form of the contract's Login. It hands the message to the channel and
        ''' returns the channel's task directly, without awaiting it or adding a continuation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_LoginAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoginResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.LoginAsync
            Return MyBase.Channel.LoginAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike Login, this returns a task of the full EDM_LoginResponseMessage rather than the
        ''' unwrapped body, so after awaiting, read its LoginResponse member. The task comes
        ''' straight from the channel, so its completion and errors are those of the remote call.
        ''' </summary>
        Public Function LoginAsync(ByVal LoginRequest As DordeNor.SIrsaliyeEDM.LoginRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoginResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage()
            inValue.LoginRequest = LoginRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).LoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for Logout. The message goes unchanged to MyBase.Channel, and whatever
        ''' the channel returns or throws comes straight back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_Logout(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LogoutResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.Logout
            Return MyBase.Channel.Logout(request)
        End Function
        
        ''' <summary>
        ''' Wraps the LogoutRequest body in a new EDM_LogoutRequestMessage, sends it through the
        ''' contract interface and returns only the LogoutResponse body of the reply.
        ''' </summary>
        Public Function Logout(ByVal LogoutRequest As DordeNor.SIrsaliyeEDM.LogoutRequest) As DordeNor.SIrsaliyeEDM.LogoutResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage()
            inValue.LogoutRequest = LogoutRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_LogoutResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).Logout(inValue)
            Return retVal.LogoutResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for Logout; it returns the task created by the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_LogoutAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LogoutResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.LogoutAsync
            Return MyBase.Channel.LogoutAsync(request)
        End Function
        
        ''' <summary>
        ''' The awaited result is the EDM_LogoutResponseMessage wrapper, not the LogoutResponse that
        ''' synchronous Logout returns. Read its LogoutResponse member after awaiting.
        ''' </summary>
        Public Function LogoutAsync(ByVal LogoutRequest As DordeNor.SIrsaliyeEDM.LogoutRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LogoutResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage()
            inValue.LogoutRequest = LogoutRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).LogoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for LoadDespatch. The public methods reach it through the interface
        ''' cast, not by its own name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_LoadDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.LoadDespatch
            Return MyBase.Channel.LoadDespatch(request)
        End Function
        
        ''' <summary>
        ''' Sends a LoadDespatchRequest body and returns the LoadDespatchResponse member of the
        ''' reply. The EDM_LoadDespatchRequestMessage built here exists only for this call.
        ''' </summary>
        Public Function LoadDespatch(ByVal LoadDespatchRequest As DordeNor.SIrsaliyeEDM.LoadDespatchRequest) As DordeNor.SIrsaliyeEDM.LoadDespatchResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage()
            inValue.LoadDespatchRequest = LoadDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).LoadDespatch(inValue)
            Return retVal.LoadDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for LoadDespatch. Like each Async implementing member in this
        ''' class, it adds no continuation, so no code in this client runs after the channel's task
        ''' completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_LoadDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoadDespatchResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.LoadDespatchAsync
            Return MyBase.Channel.LoadDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting yields the whole EDM_LoadDespatchResponseMessage. Callers who want the same
        ''' value as synchronous LoadDespatch read its LoadDespatchResponse member.
        ''' </summary>
        Public Function LoadDespatchAsync(ByVal LoadDespatchRequest As DordeNor.SIrsaliyeEDM.LoadDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoadDespatchResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage()
            inValue.LoadDespatchRequest = LoadDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).LoadDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for LoadDespatchModel. It forwards the message to the channel without
        ''' inspecting or changing it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_LoadDespatchModel(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.LoadDespatchModel
            Return MyBase.Channel.LoadDespatchModel(request)
        End Function
        
        ''' <summary>
        ''' The parameter's type is LoadDespatchRequestModel, but it is stored in the wrapper's
        ''' LoadDespatchModelRequest property; search for both names when tracing this operation.
        ''' The result is the LoadDespatchModelResponse member of the reply.
        ''' </summary>
        Public Function LoadDespatchModel(ByVal LoadDespatchModelRequest As DordeNor.SIrsaliyeEDM.LoadDespatchRequestModel) As DordeNor.SIrsaliyeEDM.LoadDespatchModelResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage()
            inValue.LoadDespatchModelRequest = LoadDespatchModelRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).LoadDespatchModel(inValue)
            Return retVal.LoadDespatchModelResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for LoadDespatchModel; it passes the channel's task through
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_LoadDespatchModelAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.LoadDespatchModelAsync
            Return MyBase.Channel.LoadDespatchModelAsync(request)
        End Function
        
        ''' <summary>
        ''' Takes the same LoadDespatchRequestModel body as LoadDespatchModel, but the task resolves
        ''' to the full EDM_LoadDespatchModelResponseMessage wrapper instead of its body.
        ''' </summary>
        Public Function LoadDespatchModelAsync(ByVal LoadDespatchModelRequest As DordeNor.SIrsaliyeEDM.LoadDespatchRequestModel) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage()
            inValue.LoadDespatchModelRequest = LoadDespatchModelRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).LoadDespatchModelAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for SendDespatch: one request message goes in and one reply message
        ''' comes out, and the channel handles both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatch
            Return MyBase.Channel.SendDespatch(request)
        End Function
        
        ''' <summary>
        ''' Synchronous SendDespatch wraps the SendDespatchRequest body, sends it through the
        ''' interface and returns the SendDespatchResponse member of the reply. Channel exceptions
        ''' are not caught, so a failed send surfaces to the caller as an exception.
        ''' </summary>
        Public Function SendDespatch(ByVal SendDespatchRequest As DordeNor.SIrsaliyeEDM.SendDespatchRequest) As DordeNor.SIrsaliyeEDM.SendDespatchResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage()
            inValue.SendDespatchRequest = SendDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatch(inValue)
            Return retVal.SendDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for SendDespatch. Its only result is the task from
        ''' MyBase.Channel.SendDespatchAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchAsync
            Return MyBase.Channel.SendDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the SendDespatchRequest and starts the send. The task's result is the
        ''' EDM_SendDespatchResponseMessage wrapper, whose SendDespatchResponse member matches what
        ''' SendDespatch returns.
        ''' </summary>
        Public Function SendDespatchAsync(ByVal SendDespatchRequest As DordeNor.SIrsaliyeEDM.SendDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage()
            inValue.SendDespatchRequest = SendDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for SendDespatchModel. It forwards its
        ''' EDM_SendDespatchModelRequestMessage to the channel as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchModel(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchModel
            Return MyBase.Channel.SendDespatchModel(request)
        End Function
        
        ''' <summary>
        ''' Takes a SendDespatchRequestModel body, stores it in the wrapper's
        ''' SendDespatchModelRequest property and returns a SendDespatchModelResponse.
        ''' </summary>
        Public Function SendDespatchModel(ByVal SendDespatchModelRequest As DordeNor.SIrsaliyeEDM.SendDespatchRequestModel) As DordeNor.SIrsaliyeEDM.SendDespatchModelResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage()
            inValue.SendDespatchModelRequest = SendDespatchModelRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchModel(inValue)
            ' The body is read from the reply's LoadInvoiceResponse member, not from a member
            ' named after this operation. Because the function returns SendDespatchModelResponse
            ' under Option Strict, that member's type has to convert to it without narrowing.
            Return retVal.LoadInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for SendDespatchModel; the task comes straight from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchModelAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchModelAsync
            Return MyBase.Channel.SendDespatchModelAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting gives the EDM_SendDespatchModelResponseMessage wrapper. Its LoadInvoiceResponse
        ''' member holds what synchronous SendDespatchModel would return.
        ''' </summary>
        Public Function SendDespatchModelAsync(ByVal SendDespatchModelRequest As DordeNor.SIrsaliyeEDM.SendDespatchRequestModel) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage()
            inValue.SendDespatchModelRequest = SendDespatchModelRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchModelAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetDespatch. Its reply type is EDM_GetDespatchResponse, not the
        ''' ResponseMessage naming that most operations in this client use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponse Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatch
            Return MyBase.Channel.GetDespatch(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of DESPATCH read directly from the reply's GetDespatchResponse member.
        ''' The method does no length or Nothing check, so any such check is left to the caller.
        ''' </summary>
        Public Function GetDespatch(ByVal GetDespatchRequest As DordeNor.SIrsaliyeEDM.GetDespatchRequest) As DordeNor.SIrsaliyeEDM.DESPATCH()
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage()
            inValue.GetDespatchRequest = GetDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponse = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatch(inValue)
            Return retVal.GetDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetDespatch; it returns the channel's task of
        ''' EDM_GetDespatchResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponse) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchAsync
            Return MyBase.Channel.GetDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Resolves to the EDM_GetDespatchResponse wrapper. The DESPATCH array that GetDespatch
        ''' returns is its GetDespatchResponse member.
        ''' </summary>
        Public Function GetDespatchAsync(ByVal GetDespatchRequest As DordeNor.SIrsaliyeEDM.GetDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponse)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage()
            inValue.GetDespatchRequest = GetDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for MarkDespatch; it forwards to the channel and adds no logic of its
        ''' own.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_MarkDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.MarkDespatch
            Return MyBase.Channel.MarkDespatch(request)
        End Function
        
        ''' <summary>
        ''' Sends a MarkDespatchRequest and returns the MarkDespatchResponse body of the reply.
        ''' </summary>
        Public Function MarkDespatch(ByVal MarkDespatchRequest As DordeNor.SIrsaliyeEDM.MarkDespatchRequest) As DordeNor.SIrsaliyeEDM.MarkDespatchResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage()
            inValue.MarkDespatchRequest = MarkDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).MarkDespatch(inValue)
            Return retVal.MarkDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for MarkDespatch. Code that holds this client as EIrsaliyeEDMPort
        ''' calls this member directly, with a full message instead of a body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_MarkDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.MarkDespatchAsync
            Return MyBase.Channel.MarkDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the MarkDespatchRequest. The returned task yields the
        ''' EDM_MarkDespatchResponseMessage wrapper rather than MarkDespatchResponse.
        ''' </summary>
        Public Function MarkDespatchAsync(ByVal MarkDespatchRequest As DordeNor.SIrsaliyeEDM.MarkDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage()
            inValue.MarkDespatchRequest = MarkDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).MarkDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetUserList; it forwards the full request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetUserList(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetUserListResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetUserList
            Return MyBase.Channel.GetUserList(request)
        End Function
        
        ''' <summary>
        ''' Wraps GetUserListRequest, sends it and returns the GetUserListResponse body.
        ''' </summary>
        Public Function GetUserList(ByVal GetUserListRequest As DordeNor.SIrsaliyeEDM.GetUserListRequest) As DordeNor.SIrsaliyeEDM.GetUserListResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage()
            inValue.GetUserListRequest = GetUserListRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetUserListResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetUserList(inValue)
            Return retVal.GetUserListResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetUserList; it returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetUserListAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetUserListResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetUserListAsync
            Return MyBase.Channel.GetUserListAsync(request)
        End Function
        
        ''' <summary>
        ''' Starts GetUserList and returns a task of the EDM_GetUserListResponseMessage wrapper.
        ''' After awaiting, read GetUserListResponse to get the body that the synchronous method
        ''' returns.
        ''' </summary>
        Public Function GetUserListAsync(ByVal GetUserListRequest As DordeNor.SIrsaliyeEDM.GetUserListRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetUserListResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage()
            inValue.GetUserListRequest = GetUserListRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetUserListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetUserListBinary. It uses its own request and reply message types,
        ''' separate from those of GetUserList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetUserListBinary(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetUserListBinary
            Return MyBase.Channel.GetUserListBinary(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetUserListBinaryRequest and returns the GetUserListBinaryResponse body of the
        ''' reply.
        ''' </summary>
        Public Function GetUserListBinary(ByVal GetUserListBinaryRequest As DordeNor.SIrsaliyeEDM.GetUserListBinaryRequest) As DordeNor.SIrsaliyeEDM.GetUserListBinaryResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage()
            inValue.GetUserListBinaryRequest = GetUserListBinaryRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetUserListBinary(inValue)
            Return retVal.GetUserListBinaryResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetUserListBinary; it hands back the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetUserListBinaryAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetUserListBinaryAsync
            Return MyBase.Channel.GetUserListBinaryAsync(request)
        End Function
        
        ''' <summary>
        ''' The task's result is the EDM_GetUserListBinaryResponseMessage wrapper, whose
        ''' GetUserListBinaryResponse member is the body.
        ''' </summary>
        Public Function GetUserListBinaryAsync(ByVal GetUserListBinaryRequest As DordeNor.SIrsaliyeEDM.GetUserListBinaryRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage()
            inValue.GetUserListBinaryRequest = GetUserListBinaryRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetUserListBinaryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for CheckUser. Its reply type is EDM_CheckUserResponse rather than a
        ''' ResponseMessage name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_CheckUser(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_CheckUserResponse Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.CheckUser
            Return MyBase.Channel.CheckUser(request)
        End Function
        
        ''' <summary>
        ''' Returns a GIBUSER array read directly from the reply's CheckUserResponse member. Its
        ''' length and contents are exactly what the reply carried; nothing here checks them.
        ''' </summary>
        Public Function CheckUser(ByVal CheckUserRequest As DordeNor.SIrsaliyeEDM.CheckUserRequest) As DordeNor.SIrsaliyeEDM.GIBUSER()
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage()
            inValue.CheckUserRequest = CheckUserRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_CheckUserResponse = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).CheckUser(inValue)
            Return retVal.CheckUserResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for CheckUser; it passes the channel's task straight through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_CheckUserAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CheckUserResponse) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.CheckUserAsync
            Return MyBase.Channel.CheckUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting gives the EDM_CheckUserResponse wrapper, not the GIBUSER array. Take its
        ''' CheckUserResponse member to get the array.
        ''' </summary>
        Public Function CheckUserAsync(ByVal CheckUserRequest As DordeNor.SIrsaliyeEDM.CheckUserRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CheckUserResponse)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage()
            inValue.CheckUserRequest = CheckUserRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).CheckUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetDespatchStatus; it forwards the message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchStatus(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchStatus
            Return MyBase.Channel.GetDespatchStatus(request)
        End Function
        
        ''' <summary>
        ''' Wraps GetDespatchStatusRequest, calls through the interface and returns the
        ''' GetDespatchStatusResponse body.
        ''' </summary>
        Public Function GetDespatchStatus(ByVal GetDespatchStatusRequest As DordeNor.SIrsaliyeEDM.GetDespatchStatusRequest) As DordeNor.SIrsaliyeEDM.GetDespatchStatusResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage()
            inValue.GetDespatchStatusRequest = GetDespatchStatusRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchStatus(inValue)
            Return retVal.GetDespatchStatusResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetDespatchStatus; its return value is the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchStatusAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchStatusAsync
            Return MyBase.Channel.GetDespatchStatusAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the EDM_GetDespatchStatusResponseMessage wrapper, so the
        ''' GetDespatchStatusResponse body has to be read from it after awaiting.
        ''' </summary>
        Public Function GetDespatchStatusAsync(ByVal GetDespatchStatusRequest As DordeNor.SIrsaliyeEDM.GetDespatchStatusRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage()
            inValue.GetDespatchStatusRequest = GetDespatchStatusRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchStatusAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for PrepareDespatchResponse. Its reply type is
        ''' EDM_PrepareDespatchResponseResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_PrepareDespatchResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseResponse Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.PrepareDespatchResponse
            Return MyBase.Channel.PrepareDespatchResponse(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of base64Binary, a type of this namespace rather than Byte, taken from
        ''' the reply's PrepareDespatchResponseResponse member without any check.
        ''' </summary>
        Public Function PrepareDespatchResponse(ByVal PrepareDespatchResponseRequest As DordeNor.SIrsaliyeEDM.PrepareDespatchResponseRequest) As DordeNor.SIrsaliyeEDM.base64Binary()
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage()
            inValue.PrepareDespatchResponseRequest = PrepareDespatchResponseRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseResponse = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).PrepareDespatchResponse(inValue)
            Return retVal.PrepareDespatchResponseResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for PrepareDespatchResponse; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_PrepareDespatchResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseResponse) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.PrepareDespatchResponseAsync
            Return MyBase.Channel.PrepareDespatchResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the EDM_PrepareDespatchResponseResponse wrapper. Its
        ''' PrepareDespatchResponseResponse member is the base64Binary array.
        ''' </summary>
        Public Function PrepareDespatchResponseAsync(ByVal PrepareDespatchResponseRequest As DordeNor.SIrsaliyeEDM.PrepareDespatchResponseRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseResponse)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage()
            inValue.PrepareDespatchResponseRequest = PrepareDespatchResponseRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).PrepareDespatchResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for SendDespatchUblResponse; it forwards the message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchUblResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchUblResponse
            Return MyBase.Channel.SendDespatchUblResponse(request)
        End Function
        
        ''' <summary>
        ''' The operation is SendDespatchUblResponse, but the body types are
        ''' SendDespatchResponseRequest and SendDespatchResponseResponse, which lack Ubl in their
        ''' names. Search by those names when tracing this call.
        ''' </summary>
        Public Function SendDespatchUblResponse(ByVal SendDespatchResponseRequest As DordeNor.SIrsaliyeEDM.SendDespatchResponseRequest) As DordeNor.SIrsaliyeEDM.SendDespatchResponseResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage()
            ' The wrapper's property is named SendDespatchResponseRequest, the same name as its
            ' type and as this parameter.
            inValue.SendDespatchResponseRequest = SendDespatchResponseRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchUblResponse(inValue)
            Return retVal.SendDespatchResponseResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for SendDespatchUblResponse; the channel's task is returned as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchUblResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchUblResponseAsync
            Return MyBase.Channel.SendDespatchUblResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' Starts SendDespatchUblResponse. The awaited result is
        ''' EDM_SendDespatchUblResponseResponseMessage, whose SendDespatchResponseResponse member
        ''' matches the synchronous result.
        ''' </summary>
        Public Function SendDespatchUblResponseAsync(ByVal SendDespatchResponseRequest As DordeNor.SIrsaliyeEDM.SendDespatchResponseRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage()
            inValue.SendDespatchResponseRequest = SendDespatchResponseRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchUblResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for SendDespatchResponseWithServerSign. It is a separate operation, with
        ''' message types of its own, from SendDespatchUblResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchResponseWithServerSign(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchResponseWithServerSign
            Return MyBase.Channel.SendDespatchResponseWithServerSign(request)
        End Function
        
        ''' <summary>
        ''' Wraps SendDespatchResponseWithServerSignRequest, sends it and returns the
        ''' SendDespatchResponseWithServerSignResponse body.
        ''' </summary>
        Public Function SendDespatchResponseWithServerSign(ByVal SendDespatchResponseWithServerSignRequest As DordeNor.SIrsaliyeEDM.SendDespatchResponseWithServerSignRequest) As DordeNor.SIrsaliyeEDM.SendDespatchResponseWithServerSignResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage()
            inValue.SendDespatchResponseWithServerSignRequest = SendDespatchResponseWithServerSignRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchResponseWithServerSign(inValue)
            Return retVal.SendDespatchResponseWithServerSignResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for SendDespatchResponseWithServerSign; it returns the channel's
        ''' task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_SendDespatchResponseWithServerSignAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.SendDespatchResponseWithServerSignAsync
            Return MyBase.Channel.SendDespatchResponseWithServerSignAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the EDM_SendDespatchResponseWithServerSignResponseMessage wrapper, not
        ''' the body that the synchronous method returns.
        ''' </summary>
        Public Function SendDespatchResponseWithServerSignAsync(ByVal SendDespatchResponseWithServerSignRequest As DordeNor.SIrsaliyeEDM.SendDespatchResponseWithServerSignRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage()
            inValue.SendDespatchResponseWithServerSignRequest = SendDespatchResponseWithServerSignRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).SendDespatchResponseWithServerSignAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for CancelDespatch; it forwards the message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_CancelDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.CancelDespatch
            Return MyBase.Channel.CancelDespatch(request)
        End Function
        
        ''' <summary>
        ''' Sends a CancelDespatchRequest and returns the CancelDespatchResponse body. As elsewhere,
        ''' a channel exception propagates instead of being turned into a return value.
        ''' </summary>
        Public Function CancelDespatch(ByVal CancelDespatchRequest As DordeNor.SIrsaliyeEDM.CancelDespatchRequest) As DordeNor.SIrsaliyeEDM.CancelDespatchResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage()
            inValue.CancelDespatchRequest = CancelDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).CancelDespatch(inValue)
            Return retVal.CancelDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for CancelDespatch; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_CancelDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CancelDespatchResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.CancelDespatchAsync
            Return MyBase.Channel.CancelDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of EDM_CancelDespatchResponseMessage. Read its CancelDespatchResponse
        ''' member for the body.
        ''' </summary>
        Public Function CancelDespatchAsync(ByVal CancelDespatchRequest As DordeNor.SIrsaliyeEDM.CancelDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CancelDespatchResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage()
            inValue.CancelDespatchRequest = CancelDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).CancelDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetSessionInfo; it forwards the message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetSessionInfo(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetSessionInfo
            Return MyBase.Channel.GetSessionInfo(request)
        End Function
        
        ''' <summary>
        ''' Wraps GetSessionInfoRequest and returns GetSessionInfoResponse. This client stores
        ''' nothing from the reply, so a caller that needs the result later has to keep it.
        ''' </summary>
        Public Function GetSessionInfo(ByVal GetSessionInfoRequest As DordeNor.SIrsaliyeEDM.GetSessionInfoRequest) As DordeNor.SIrsaliyeEDM.GetSessionInfoResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage()
            inValue.GetSessionInfoRequest = GetSessionInfoRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetSessionInfo(inValue)
            Return retVal.GetSessionInfoResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetSessionInfo; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetSessionInfoAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetSessionInfoAsync
            Return MyBase.Channel.GetSessionInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The task resolves to EDM_GetSessionInfoResponseMessage, whose GetSessionInfoResponse
        ''' member is the body.
        ''' </summary>
        Public Function GetSessionInfoAsync(ByVal GetSessionInfoRequest As DordeNor.SIrsaliyeEDM.GetSessionInfoRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage()
            inValue.GetSessionInfoRequest = GetSessionInfoRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetSessionInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for EmailDespatch; it forwards the message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_EmailDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.EmailDespatch
            Return MyBase.Channel.EmailDespatch(request)
        End Function
        
        ''' <summary>
        ''' Wraps EmailDespatchRequest, sends it through the interface and returns the
        ''' EmailDespatchResponse body.
        ''' </summary>
        Public Function EmailDespatch(ByVal EmailDespatchRequest As DordeNor.SIrsaliyeEDM.EmailDespatchRequest) As DordeNor.SIrsaliyeEDM.EmailDespatchResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage()
            inValue.EmailDespatchRequest = EmailDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).EmailDespatch(inValue)
            Return retVal.EmailDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for EmailDespatch; it returns the channel's task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_EmailDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_EmailDespatchResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.EmailDespatchAsync
            Return MyBase.Channel.EmailDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the EDM_EmailDespatchResponseMessage wrapper rather than
        ''' EmailDespatchResponse.
        ''' </summary>
        Public Function EmailDespatchAsync(ByVal EmailDespatchRequest As DordeNor.SIrsaliyeEDM.EmailDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_EmailDespatchResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage()
            inValue.EmailDespatchRequest = EmailDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).EmailDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for ArchiveDespatch; it forwards the message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_ArchiveDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.ArchiveDespatch
            Return MyBase.Channel.ArchiveDespatch(request)
        End Function
        
        ''' <summary>
        ''' Sends an ArchiveDespatchRequest and returns the ArchiveDespatchResponse body of the
        ''' reply.
        ''' </summary>
        Public Function ArchiveDespatch(ByVal ArchiveDespatchRequest As DordeNor.SIrsaliyeEDM.ArchiveDespatchRequest) As DordeNor.SIrsaliyeEDM.ArchiveDespatchResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage()
            inValue.ArchiveDespatchRequest = ArchiveDespatchRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).ArchiveDespatch(inValue)
            Return retVal.ArchiveDespatchResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for ArchiveDespatch; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_ArchiveDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.ArchiveDespatchAsync
            Return MyBase.Channel.ArchiveDespatchAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields EDM_ArchiveDespatchResponseMessage. Its ArchiveDespatchResponse member
        ''' is what the synchronous form returns.
        ''' </summary>
        Public Function ArchiveDespatchAsync(ByVal ArchiveDespatchRequest As DordeNor.SIrsaliyeEDM.ArchiveDespatchRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage()
            inValue.ArchiveDespatchRequest = ArchiveDespatchRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).ArchiveDespatchAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for CheckCounter. Its reply type is EDM_CheckCounterResponse, not a
        ''' ResponseMessage name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_CheckCounter(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_CheckCounterResponse Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.CheckCounter
            Return MyBase.Channel.CheckCounter(request)
        End Function
        
        ''' <summary>
        ''' Wraps CheckCounterRequest and returns the CheckCounterResponse member of the
        ''' EDM_CheckCounterResponse reply.
        ''' </summary>
        Public Function CheckCounter(ByVal CheckCounterRequest As DordeNor.SIrsaliyeEDM.CheckCounterRequest) As DordeNor.SIrsaliyeEDM.CheckCounterResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage()
            inValue.CheckCounterRequest = CheckCounterRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_CheckCounterResponse = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).CheckCounter(inValue)
            Return retVal.CheckCounterResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for CheckCounter; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_CheckCounterAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CheckCounterResponse) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.CheckCounterAsync
            Return MyBase.Channel.CheckCounterAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting gives the EDM_CheckCounterResponse wrapper. Read its CheckCounterResponse
        ''' member for the body.
        ''' </summary>
        Public Function CheckCounterAsync(ByVal CheckCounterRequest As DordeNor.SIrsaliyeEDM.CheckCounterRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CheckCounterResponse)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage()
            inValue.CheckCounterRequest = CheckCounterRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).CheckCounterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetDespatchResponse. Its reply type is
        ''' EDM_GetDespatchResponseResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseResponse Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchResponse
            Return MyBase.Channel.GetDespatchResponse(request)
        End Function
        
        ''' <summary>
        ''' Returns a DESPATCHRESPONSE array read directly from the reply's
        ''' GetDespatchResponseResponse member, with no check on its length or on Nothing.
        ''' </summary>
        Public Function GetDespatchResponse(ByVal GetDespatchResponseRequest As DordeNor.SIrsaliyeEDM.GetDespatchResponseRequest) As DordeNor.SIrsaliyeEDM.DESPATCHRESPONSE()
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage()
            inValue.GetDespatchResponseRequest = GetDespatchResponseRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseResponse = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchResponse(inValue)
            Return retVal.GetDespatchResponseResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetDespatchResponse; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseResponse) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchResponseAsync
            Return MyBase.Channel.GetDespatchResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the EDM_GetDespatchResponseResponse wrapper. The DESPATCHRESPONSE array
        ''' is its GetDespatchResponseResponse member.
        ''' </summary>
        Public Function GetDespatchResponseAsync(ByVal GetDespatchResponseRequest As DordeNor.SIrsaliyeEDM.GetDespatchResponseRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseResponse)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage()
            inValue.GetDespatchResponseRequest = GetDespatchResponseRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for MarkDespatchResponse, an operation separate from MarkDespatch with
        ''' its own message types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_MarkDespatchResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.MarkDespatchResponse
            Return MyBase.Channel.MarkDespatchResponse(request)
        End Function
        
        ''' <summary>
        ''' Sends a MarkDespatchResponseRequest and returns the MarkDespatchResponseResponse body of
        ''' the reply.
        ''' </summary>
        Public Function MarkDespatchResponse(ByVal MarkDespatchResponseRequest As DordeNor.SIrsaliyeEDM.MarkDespatchResponseRequest) As DordeNor.SIrsaliyeEDM.MarkDespatchResponseResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage()
            inValue.MarkDespatchResponseRequest = MarkDespatchResponseRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).MarkDespatchResponse(inValue)
            Return retVal.MarkDespatchResponseResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for MarkDespatchResponse; it returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_MarkDespatchResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.MarkDespatchResponseAsync
            Return MyBase.Channel.MarkDespatchResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the EDM_MarkDespatchResponseResponseMessage wrapper. Its
        ''' MarkDespatchResponseResponse member is the body.
        ''' </summary>
        Public Function MarkDespatchResponseAsync(ByVal MarkDespatchResponseRequest As DordeNor.SIrsaliyeEDM.MarkDespatchResponseRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage()
            inValue.MarkDespatchResponseRequest = MarkDespatchResponseRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).MarkDespatchResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for GetDespatchSerial; it forwards the message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchSerial(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialResponseMessage Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchSerial
            Return MyBase.Channel.GetDespatchSerial(request)
        End Function
        
        ''' <summary>
        ''' Wraps GetDespatchSerialRequest, calls through the interface and returns the
        ''' GetDespatchSerialResponse body.
        ''' </summary>
        Public Function GetDespatchSerial(ByVal GetDespatchSerialRequest As DordeNor.SIrsaliyeEDM.GetDespatchSerialRequest) As DordeNor.SIrsaliyeEDM.GetDespatchSerialResponse
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage()
            inValue.GetDespatchSerialRequest = GetDespatchSerialRequest
            Dim retVal As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialResponseMessage = CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchSerial(inValue)
            Return retVal.GetDespatchSerialResponse
        End Function
        
        ''' <summary>
        ''' Async contract member for GetDespatchSerial, the last operation in this client; it
        ''' returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SIrsaliyeEDM_EIrsaliyeEDMPort_GetDespatchSerialAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialResponseMessage) Implements DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort.GetDespatchSerialAsync
            Return MyBase.Channel.GetDespatchSerialAsync(request)
        End Function
        
        ''' <summary>
        ''' The task resolves to EDM_GetDespatchSerialResponseMessage, so read
        ''' GetDespatchSerialResponse after awaiting to get the body that the synchronous method
        ''' returns.
        ''' </summary>
        Public Function GetDespatchSerialAsync(ByVal GetDespatchSerialRequest As DordeNor.SIrsaliyeEDM.GetDespatchSerialRequest) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialResponseMessage)
            Dim inValue As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage = New DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage()
            inValue.GetDespatchSerialRequest = GetDespatchSerialRequest
            Return CType(Me,DordeNor.SIrsaliyeEDM.EIrsaliyeEDMPort).GetDespatchSerialAsync(inValue)
        End Function
    End Class
End Namespace
