' Sends requests to the operations of the EFaturaEDMPort service contract over a WCF channel,
' giving each operation both a blocking form and a Task-based form. For every operation, an
' explicit interface member hands a complete request message straight to the channel. A public
' convenience method beside it builds that message from a single body object, calls through the
' interface and returns only the body of the reply. The Task-based convenience methods wrap the
' request the same way but return the whole reply message, so callers unwrap it themselves after
' awaiting. The class declares no fields, so the only state is the endpoint, binding and channel
' kept by ClientBase. Option Strict is on, so calls into the contract go through an explicit CType
' to the interface instead of late binding.
Option Strict On
Option Explicit On


Namespace SFaturaEDM
    
    ''' <summary>
    ''' Derives from a WCF ClientBase typed to the EFaturaEDMPort contract and also implements that
    ''' contract, so an instance can be passed wherever the interface is expected; each interface
    ''' member goes straight to the underlying channel. DebuggerStepThrough makes the debugger step
    ''' over all of these members, so breakpoints belong in calling code. ClientBase builds the
    ''' channel from the endpoint chosen by the constructor when Channel is first used. Once that
    ''' channel faults, later calls through the same instance fail, so a faulted client is aborted
    ''' and replaced rather than reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EFaturaEDMPortClient
        Inherits System.ServiceModel.ClientBase(Of SFaturaEDM.EFaturaEDMPort)
        Implements SFaturaEDM.EFaturaEDMPort
        
        ''' <summary>
        ''' Takes binding, address and behaviors from the single endpoint in the application
        ''' configuration whose contract is EFaturaEDMPort. ClientBase throws if the configuration
        ''' has no such endpoint or more than one, and in that case one of the named constructors is
        ''' needed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint element by its name. Several endpoints for this contract
        ''' can therefore sit side by side in configuration, with the caller choosing one at run
        ''' time.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration element but replaces its
        ''' address with this string. The string is parsed as a URI here, so a malformed address
        ''' fails at construction rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string overload, except that the caller passes a ready EndpointAddress,
        ''' which can also carry an identity or address headers that a bare string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code and reads no configuration. Transport, security,
        ''' timeouts and message size limits all come from the binding object given here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract's Login. It hands the complete request message
        ''' to the channel unchanged, and the channel serializes it, sends it and waits for the
        ''' reply message. The member is marked Advanced so editors can keep it out of completion
        ''' lists, which leaves the unwrapping Login below as the usual entry point. Every member
        ''' whose name starts with SFaturaEDM_EFaturaEDMPort_ in this class has the same shape.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_Login(ByVal request As SFaturaEDM.EDM_LoginRequestMessage) As SFaturaEDM.EDM_LoginResponseMessage Implements SFaturaEDM.EFaturaEDMPort.Login
            ' Service faults and transport failures come back from this call as exceptions.
            ' Nothing here catches them, so they reach the caller of Login unchanged.
            Return MyBase.Channel.Login(request)
        End Function
        
        ''' <summary>
        ''' Puts the caller's LoginRequest into a new EDM_LoginRequestMessage, sends it, and returns
        ''' only the LoginResponse body of the reply. The argument is not checked: Nothing goes into
        ''' the message as it is, and whatever the service makes of it comes back as a reply or as a
        ''' fault.
        ''' </summary>
        Public Function Login(ByVal LoginRequest As SFaturaEDM.LoginRequest) As SFaturaEDM.LoginResponse
            Dim inValue As SFaturaEDM.EDM_LoginRequestMessage = New SFaturaEDM.EDM_LoginRequestMessage()
            inValue.LoginRequest = LoginRequest
            ' The cast sends the call to the explicit interface member above. A direct
            ' Login(inValue) would not compile under Option Strict, because the only Login
            ' declared on the class itself takes a LoginRequest, not a message.
            Dim retVal As SFaturaEDM.EDM_LoginResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).Login(inValue)
            ' Reaching this line means a reply message arrived, since a failed call has already
            ' thrown. Only its body is handed back, and the message wrapper is dropped.
            Return retVal.LoginResponse
        End Function
        
        ''' <summary>
        ''' Task-based form of the explicit Login member. It returns the channel's task as is,
        ''' without awaiting it, so failures of the remote call show up where the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoginAsync(ByVal request As SFaturaEDM.EDM_LoginRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoginResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.LoginAsync
            Return MyBase.Channel.LoginAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the request exactly like Login but returns the task for the whole
        ''' EDM_LoginResponseMessage, not the LoginResponse body; no continuation is attached to
        ''' unwrap it. After awaiting, read LoginResponse from the result. Every Task-based
        ''' convenience method in this class returns the full reply message in the same way.
        ''' </summary>
        Public Function LoginAsync(ByVal LoginRequest As SFaturaEDM.LoginRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoginResponseMessage)
            Dim inValue As SFaturaEDM.EDM_LoginRequestMessage = New SFaturaEDM.EDM_LoginRequestMessage()
            inValue.LoginRequest = LoginRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).LoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Passes a prepared logout message straight to the channel, in the same shape as the
        ''' explicit Login member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_Logout(ByVal request As SFaturaEDM.EDM_LogoutRequestMessage) As SFaturaEDM.EDM_LogoutResponseMessage Implements SFaturaEDM.EFaturaEDMPort.Logout
            Return MyBase.Channel.Logout(request)
        End Function
        
        ''' <summary>
        ''' Wraps a LogoutRequest in an EDM_LogoutRequestMessage and returns only the LogoutResponse
        ''' body. A fault from the service arrives as an exception instead of a return value.
        ''' </summary>
        Public Function Logout(ByVal LogoutRequest As SFaturaEDM.LogoutRequest) As SFaturaEDM.LogoutResponse
            Dim inValue As SFaturaEDM.EDM_LogoutRequestMessage = New SFaturaEDM.EDM_LogoutRequestMessage()
            inValue.LogoutRequest = LogoutRequest
            ' The interface cast dispatches to the explicit Logout member, since the Logout
            ' declared on the class accepts only a LogoutRequest.
            Dim retVal As SFaturaEDM.EDM_LogoutResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).Logout(inValue)
            Return retVal.LogoutResponse
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LogoutAsync(ByVal request As SFaturaEDM.EDM_LogoutRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LogoutResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.LogoutAsync
            Return MyBase.Channel.LogoutAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole EDM_LogoutResponseMessage, and callers read LogoutResponse
        ''' from it after awaiting.
        ''' </summary>
        Public Function LogoutAsync(ByVal LogoutRequest As SFaturaEDM.LogoutRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LogoutResponseMessage)
            Dim inValue As SFaturaEDM.EDM_LogoutRequestMessage = New SFaturaEDM.EDM_LogoutRequestMessage()
            inValue.LogoutRequest = LogoutRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).LogoutAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Sends a caller-built EDM_LoadInvoiceRequestMessage over the channel and returns the
        ''' reply message whole, for callers that assemble messages themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoadInvoice(ByVal request As SFaturaEDM.EDM_LoadInvoiceRequestMessage) As SFaturaEDM.EDM_LoadInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.LoadInvoice
            Return MyBase.Channel.LoadInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps one LoadInvoiceRequest into the message's LoadInvoiceRequest member and sends it.
        ''' It returns the LoadInvoiceResponse member of the reply, and the calling thread is held
        ''' until the reply or a fault arrives.
        ''' </summary>
        Public Function LoadInvoice(ByVal LoadInvoiceRequest As SFaturaEDM.LoadInvoiceRequest) As SFaturaEDM.LoadInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_LoadInvoiceRequestMessage = New SFaturaEDM.EDM_LoadInvoiceRequestMessage()
            inValue.LoadInvoiceRequest = LoadInvoiceRequest
            ' If the service answers with a fault, this call throws and the return below is never
            ' reached.
            Dim retVal As SFaturaEDM.EDM_LoadInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).LoadInvoice(inValue)
            Return retVal.LoadInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task form for callers holding a full load-invoice message; the returned task completes
        ''' with the reply message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoadInvoiceAsync(ByVal request As SFaturaEDM.EDM_LoadInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.LoadInvoiceAsync
            Return MyBase.Channel.LoadInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the request the same way as LoadInvoice, but the task completes with the
        ''' EDM_LoadInvoiceResponseMessage itself. LoadInvoiceResponse has to be read from it after
        ''' awaiting.
        ''' </summary>
        Public Function LoadInvoiceAsync(ByVal LoadInvoiceRequest As SFaturaEDM.LoadInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_LoadInvoiceRequestMessage = New SFaturaEDM.EDM_LoadInvoiceRequestMessage()
            inValue.LoadInvoiceRequest = LoadInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).LoadInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a prepared EDM_LoadInvoiceModelRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoadInvoiceModel(ByVal request As SFaturaEDM.EDM_LoadInvoiceModelRequestMessage) As SFaturaEDM.EDM_LoadInvoiceModelResponseMessage Implements SFaturaEDM.EFaturaEDMPort.LoadInvoiceModel
            Return MyBase.Channel.LoadInvoiceModel(request)
        End Function
        
        ''' <summary>
        ''' The parameter type is LoadInvoiceRequestModel while the message member is
        ''' LoadInvoiceModelRequest. The two names use a different word order, so a search for
        ''' either name misses the other.
        ''' </summary>
        Public Function LoadInvoiceModel(ByVal LoadInvoiceModelRequest As SFaturaEDM.LoadInvoiceRequestModel) As SFaturaEDM.LoadInvoiceModelResponse
            Dim inValue As SFaturaEDM.EDM_LoadInvoiceModelRequestMessage = New SFaturaEDM.EDM_LoadInvoiceModelRequestMessage()
            inValue.LoadInvoiceModelRequest = LoadInvoiceModelRequest
            ' Holds the caller until the reply message arrives; a service fault is thrown from
            ' this line.
            Dim retVal As SFaturaEDM.EDM_LoadInvoiceModelResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).LoadInvoiceModel(inValue)
            Return retVal.LoadInvoiceModelResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the model-load message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoadInvoiceModelAsync(ByVal request As SFaturaEDM.EDM_LoadInvoiceModelRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadInvoiceModelResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.LoadInvoiceModelAsync
            Return MyBase.Channel.LoadInvoiceModelAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the same body type, but the result is the full
        ''' EDM_LoadInvoiceModelResponseMessage, from which LoadInvoiceModelResponse is read after
        ''' awaiting.
        ''' </summary>
        Public Function LoadInvoiceModelAsync(ByVal LoadInvoiceModelRequest As SFaturaEDM.LoadInvoiceRequestModel) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadInvoiceModelResponseMessage)
            Dim inValue As SFaturaEDM.EDM_LoadInvoiceModelRequestMessage = New SFaturaEDM.EDM_LoadInvoiceModelRequestMessage()
            inValue.LoadInvoiceModelRequest = LoadInvoiceModelRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).LoadInvoiceModelAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Sends an already built EDM_SendInvoiceRequestMessage through the channel and returns its
        ''' reply message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SendInvoice(ByVal request As SFaturaEDM.EDM_SendInvoiceRequestMessage) As SFaturaEDM.EDM_SendInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.SendInvoice
            Return MyBase.Channel.SendInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps a SendInvoiceRequest in a new message on each call, sends it, and returns the
        ''' SendInvoiceResponse body. No retry is made, so after a timeout or a dropped connection
        ''' this method cannot tell whether the service received the invoice.
        ''' </summary>
        Public Function SendInvoice(ByVal SendInvoiceRequest As SFaturaEDM.SendInvoiceRequest) As SFaturaEDM.SendInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_SendInvoiceRequestMessage = New SFaturaEDM.EDM_SendInvoiceRequestMessage()
            inValue.SendInvoiceRequest = SendInvoiceRequest
            ' The cast reaches the explicit SendInvoice member, which passes the message to the
            ' channel.
            Dim retVal As SFaturaEDM.EDM_SendInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).SendInvoice(inValue)
            Return retVal.SendInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task form of the explicit SendInvoice member; failures surface when the returned task is
        ''' awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SendInvoiceAsync(ByVal request As SFaturaEDM.EDM_SendInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.SendInvoiceAsync
            Return MyBase.Channel.SendInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The result task carries the whole EDM_SendInvoiceResponseMessage, and its
        ''' SendInvoiceResponse member holds the body that the blocking form would return.
        ''' </summary>
        Public Function SendInvoiceAsync(ByVal SendInvoiceRequest As SFaturaEDM.SendInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_SendInvoiceRequestMessage = New SFaturaEDM.EDM_SendInvoiceRequestMessage()
            inValue.SendInvoiceRequest = SendInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).SendInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for GetInvoice. Its reply type is EDM_GetInvoiceResponse, without the
        ''' Message suffix that most reply types here carry, so type names cannot be derived from
        ''' the operation name alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoice(ByVal request As SFaturaEDM.EDM_GetInvoiceRequestMessage) As SFaturaEDM.EDM_GetInvoiceResponse Implements SFaturaEDM.EFaturaEDMPort.GetInvoice
            Return MyBase.Channel.GetInvoice(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of INVOICE rather than a single response object. The GetInvoiceResponse
        ''' member of the reply is handed back directly, as the same array instance the reply holds,
        ''' with no copying or filtering.
        ''' </summary>
        Public Function GetInvoice(ByVal GetInvoiceRequest As SFaturaEDM.GetInvoiceRequest) As SFaturaEDM.INVOICE()
            Dim inValue As SFaturaEDM.EDM_GetInvoiceRequestMessage = New SFaturaEDM.EDM_GetInvoiceRequestMessage()
            inValue.GetInvoiceRequest = GetInvoiceRequest
            ' Waits for the reply; if the service faults, the exception leaves from this line.
            Dim retVal As SFaturaEDM.EDM_GetInvoiceResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoice(inValue)
            Return retVal.GetInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the invoice query without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceResponse) Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceAsync
            Return MyBase.Channel.GetInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the whole EDM_GetInvoiceResponse, so the INVOICE array must be read from
        ''' its GetInvoiceResponse member after awaiting.
        ''' </summary>
        Public Function GetInvoiceAsync(ByVal GetInvoiceRequest As SFaturaEDM.GetInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceResponse)
            Dim inValue As SFaturaEDM.EDM_GetInvoiceRequestMessage = New SFaturaEDM.EDM_GetInvoiceRequestMessage()
            inValue.GetInvoiceRequest = GetInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a complete mark-invoice message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_MarkInvoice(ByVal request As SFaturaEDM.EDM_MarkInvoiceRequestMessage) As SFaturaEDM.EDM_MarkInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.MarkInvoice
            Return MyBase.Channel.MarkInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps one MarkInvoiceRequest, sends it, and returns the MarkInvoiceResponse body of the
        ''' reply.
        ''' </summary>
        Public Function MarkInvoice(ByVal MarkInvoiceRequest As SFaturaEDM.MarkInvoiceRequest) As SFaturaEDM.MarkInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_MarkInvoiceRequestMessage = New SFaturaEDM.EDM_MarkInvoiceRequestMessage()
            inValue.MarkInvoiceRequest = MarkInvoiceRequest
            ' Dispatches through the interface to the explicit MarkInvoice member; a fault from
            ' the service is thrown here.
            Dim retVal As SFaturaEDM.EDM_MarkInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).MarkInvoice(inValue)
            Return retVal.MarkInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task form; the channel's task is returned without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_MarkInvoiceAsync(ByVal request As SFaturaEDM.EDM_MarkInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MarkInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.MarkInvoiceAsync
            Return MyBase.Channel.MarkInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_MarkInvoiceResponseMessage, from which
        ''' MarkInvoiceResponse is read.
        ''' </summary>
        Public Function MarkInvoiceAsync(ByVal MarkInvoiceRequest As SFaturaEDM.MarkInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MarkInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_MarkInvoiceRequestMessage = New SFaturaEDM.EDM_MarkInvoiceRequestMessage()
            inValue.MarkInvoiceRequest = MarkInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).MarkInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Passes the user-list message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetUserList(ByVal request As SFaturaEDM.EDM_GetUserListRequestMessage) As SFaturaEDM.EDM_GetUserListResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetUserList
            Return MyBase.Channel.GetUserList(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetUserListRequest and returns the GetUserListResponse body. The binary variant
        ''' further down uses its own request and reply types even though its calls are built the
        ''' same way.
        ''' </summary>
        Public Function GetUserList(ByVal GetUserListRequest As SFaturaEDM.GetUserListRequest) As SFaturaEDM.GetUserListResponse
            Dim inValue As SFaturaEDM.EDM_GetUserListRequestMessage = New SFaturaEDM.EDM_GetUserListRequestMessage()
            inValue.GetUserListRequest = GetUserListRequest
            ' Goes through the interface because the GetUserList declared on the class takes only
            ' the body type.
            Dim retVal As SFaturaEDM.EDM_GetUserListResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetUserList(inValue)
            Return retVal.GetUserListResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the user-list message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetUserListAsync(ByVal request As SFaturaEDM.EDM_GetUserListRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetUserListResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetUserListAsync
            Return MyBase.Channel.GetUserListAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_GetUserListResponseMessage; GetUserListResponse is read from
        ''' it after awaiting.
        ''' </summary>
        Public Function GetUserListAsync(ByVal GetUserListRequest As SFaturaEDM.GetUserListRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetUserListResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetUserListRequestMessage = New SFaturaEDM.EDM_GetUserListRequestMessage()
            inValue.GetUserListRequest = GetUserListRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetUserListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for the binary user-list operation; it forwards its own message type,
        ''' EDM_GetUserListBinaryRequestMessage, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetUserListBinary(ByVal request As SFaturaEDM.EDM_GetUserListBinaryRequestMessage) As SFaturaEDM.EDM_GetUserListBinaryResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetUserListBinary
            Return MyBase.Channel.GetUserListBinary(request)
        End Function
        
        ''' <summary>
        ''' Takes a GetUserListBinaryRequest and returns a GetUserListBinaryResponse. These types
        ''' are distinct from the plain user-list ones, so the two calls cannot stand in for each
        ''' other without changing the types the caller uses.
        ''' </summary>
        Public Function GetUserListBinary(ByVal GetUserListBinaryRequest As SFaturaEDM.GetUserListBinaryRequest) As SFaturaEDM.GetUserListBinaryResponse
            Dim inValue As SFaturaEDM.EDM_GetUserListBinaryRequestMessage = New SFaturaEDM.EDM_GetUserListBinaryRequestMessage()
            inValue.GetUserListBinaryRequest = GetUserListBinaryRequest
            Dim retVal As SFaturaEDM.EDM_GetUserListBinaryResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetUserListBinary(inValue)
            Return retVal.GetUserListBinaryResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the binary user-list message as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetUserListBinaryAsync(ByVal request As SFaturaEDM.EDM_GetUserListBinaryRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetUserListBinaryResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetUserListBinaryAsync
            Return MyBase.Channel.GetUserListBinaryAsync(request)
        End Function
        
        ''' <summary>
        ''' Task result is the whole EDM_GetUserListBinaryResponseMessage, not just its
        ''' GetUserListBinaryResponse member.
        ''' </summary>
        Public Function GetUserListBinaryAsync(ByVal GetUserListBinaryRequest As SFaturaEDM.GetUserListBinaryRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetUserListBinaryResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetUserListBinaryRequestMessage = New SFaturaEDM.EDM_GetUserListBinaryRequestMessage()
            inValue.GetUserListBinaryRequest = GetUserListBinaryRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetUserListBinaryAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for CheckUser; the reply type is EDM_CheckUserResponse, again without
        ''' the Message suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_CheckUser(ByVal request As SFaturaEDM.EDM_CheckUserRequestMessage) As SFaturaEDM.EDM_CheckUserResponse Implements SFaturaEDM.EFaturaEDMPort.CheckUser
            Return MyBase.Channel.CheckUser(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of GIBUSER taken directly from the reply's CheckUserResponse member,
        ''' whatever its length, rather than a single response object.
        ''' </summary>
        Public Function CheckUser(ByVal CheckUserRequest As SFaturaEDM.CheckUserRequest) As SFaturaEDM.GIBUSER()
            Dim inValue As SFaturaEDM.EDM_CheckUserRequestMessage = New SFaturaEDM.EDM_CheckUserRequestMessage()
            inValue.CheckUserRequest = CheckUserRequest
            ' A fault from the service is thrown here, before any array is returned.
            Dim retVal As SFaturaEDM.EDM_CheckUserResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).CheckUser(inValue)
            Return retVal.CheckUserResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the user check without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_CheckUserAsync(ByVal request As SFaturaEDM.EDM_CheckUserRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CheckUserResponse) Implements SFaturaEDM.EFaturaEDMPort.CheckUserAsync
            Return MyBase.Channel.CheckUserAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_CheckUserResponse; the GIBUSER array is in its
        ''' CheckUserResponse member.
        ''' </summary>
        Public Function CheckUserAsync(ByVal CheckUserRequest As SFaturaEDM.CheckUserRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CheckUserResponse)
            Dim inValue As SFaturaEDM.EDM_CheckUserRequestMessage = New SFaturaEDM.EDM_CheckUserRequestMessage()
            inValue.CheckUserRequest = CheckUserRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).CheckUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an EDM_GetInvoiceStatusRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceStatus(ByVal request As SFaturaEDM.EDM_GetInvoiceStatusRequestMessage) As SFaturaEDM.EDM_GetInvoiceStatusResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceStatus
            Return MyBase.Channel.GetInvoiceStatus(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetInvoiceStatusRequest and returns the GetInvoiceStatusResponse body of the
        ''' reply.
        ''' </summary>
        Public Function GetInvoiceStatus(ByVal GetInvoiceStatusRequest As SFaturaEDM.GetInvoiceStatusRequest) As SFaturaEDM.GetInvoiceStatusResponse
            Dim inValue As SFaturaEDM.EDM_GetInvoiceStatusRequestMessage = New SFaturaEDM.EDM_GetInvoiceStatusRequestMessage()
            inValue.GetInvoiceStatusRequest = GetInvoiceStatusRequest
            ' Dispatches to the explicit GetInvoiceStatus member through the interface; the caller
            ' is held here until the reply arrives.
            Dim retVal As SFaturaEDM.EDM_GetInvoiceStatusResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceStatus(inValue)
            Return retVal.GetInvoiceStatusResponse
        End Function
        
        ''' <summary>
        ''' Task form of the status query; faults surface on await.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceStatusAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceStatusRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceStatusResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceStatusAsync
            Return MyBase.Channel.GetInvoiceStatusAsync(request)
        End Function
        
        ''' <summary>
        ''' Result is the whole EDM_GetInvoiceStatusResponseMessage; GetInvoiceStatusResponse is
        ''' read from it.
        ''' </summary>
        Public Function GetInvoiceStatusAsync(ByVal GetInvoiceStatusRequest As SFaturaEDM.GetInvoiceStatusRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceStatusResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetInvoiceStatusRequestMessage = New SFaturaEDM.EDM_GetInvoiceStatusRequestMessage()
            inValue.GetInvoiceStatusRequest = GetInvoiceStatusRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceStatusAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Sends a prepared set-status message through the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SetInvoiceStatus(ByVal request As SFaturaEDM.EDM_SetInvoiceStatusRequestMessage) As SFaturaEDM.EDM_SetInvoiceStatusResponseMessage Implements SFaturaEDM.EFaturaEDMPort.SetInvoiceStatus
            Return MyBase.Channel.SetInvoiceStatus(request)
        End Function
        
        ''' <summary>
        ''' Wraps a SetInvoiceStatusRequest and returns the SetInvoiceStatusResponse body. Like the
        ''' other wrappers, it does not check the request before sending it.
        ''' </summary>
        Public Function SetInvoiceStatus(ByVal SetInvoiceStatusRequest As SFaturaEDM.SetInvoiceStatusRequest) As SFaturaEDM.SetInvoiceStatusResponse
            Dim inValue As SFaturaEDM.EDM_SetInvoiceStatusRequestMessage = New SFaturaEDM.EDM_SetInvoiceStatusRequestMessage()
            inValue.SetInvoiceStatusRequest = SetInvoiceStatusRequest
            ' Goes through the interface to the explicit SetInvoiceStatus member; service faults
            ' are thrown here.
            Dim retVal As SFaturaEDM.EDM_SetInvoiceStatusResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).SetInvoiceStatus(inValue)
            Return retVal.SetInvoiceStatusResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the set-status message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SetInvoiceStatusAsync(ByVal request As SFaturaEDM.EDM_SetInvoiceStatusRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SetInvoiceStatusResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.SetInvoiceStatusAsync
            Return MyBase.Channel.SetInvoiceStatusAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the full EDM_SetInvoiceStatusResponseMessage, not the
        ''' SetInvoiceStatusResponse body.
        ''' </summary>
        Public Function SetInvoiceStatusAsync(ByVal SetInvoiceStatusRequest As SFaturaEDM.SetInvoiceStatusRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SetInvoiceStatusResponseMessage)
            Dim inValue As SFaturaEDM.EDM_SetInvoiceStatusRequestMessage = New SFaturaEDM.EDM_SetInvoiceStatusRequestMessage()
            inValue.SetInvoiceStatusRequest = SetInvoiceStatusRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).SetInvoiceStatusAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Response is part of this operation's name, so the request message is
        ''' EDM_PrepareInvoiceResponseRequestMessage and the reply is
        ''' EDM_PrepareInvoiceResponseResponse, the latter without the Message suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_PrepareInvoiceResponse(ByVal request As SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage) As SFaturaEDM.EDM_PrepareInvoiceResponseResponse Implements SFaturaEDM.EFaturaEDMPort.PrepareInvoiceResponse
            Return MyBase.Channel.PrepareInvoiceResponse(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of the base64Binary type, taken straight from the reply's
        ''' PrepareInvoiceResponseResponse member rather than a single response object.
        ''' </summary>
        Public Function PrepareInvoiceResponse(ByVal PrepareInvoiceResponseRequest As SFaturaEDM.PrepareInvoiceResponseRequest) As SFaturaEDM.base64Binary()
            Dim inValue As SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage = New SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage()
            inValue.PrepareInvoiceResponseRequest = PrepareInvoiceResponseRequest
            ' Dispatches through the interface; a fault from the service is thrown here, before
            ' anything is returned.
            Dim retVal As SFaturaEDM.EDM_PrepareInvoiceResponseResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).PrepareInvoiceResponse(inValue)
            Return retVal.PrepareInvoiceResponseResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the prepare message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_PrepareInvoiceResponseAsync(ByVal request As SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_PrepareInvoiceResponseResponse) Implements SFaturaEDM.EFaturaEDMPort.PrepareInvoiceResponseAsync
            Return MyBase.Channel.PrepareInvoiceResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_PrepareInvoiceResponseResponse; the array is in
        ''' its PrepareInvoiceResponseResponse member.
        ''' </summary>
        Public Function PrepareInvoiceResponseAsync(ByVal PrepareInvoiceResponseRequest As SFaturaEDM.PrepareInvoiceResponseRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_PrepareInvoiceResponseResponse)
            Dim inValue As SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage = New SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage()
            inValue.PrepareInvoiceResponseRequest = PrepareInvoiceResponseRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).PrepareInvoiceResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Response is again part of the operation's name, so the request is
        ''' EDM_SendInvoiceResponseRequestMessage and the reply
        ''' EDM_SendInvoiceResponseResponseMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SendInvoiceResponse(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseRequestMessage) As SFaturaEDM.EDM_SendInvoiceResponseResponseMessage Implements SFaturaEDM.EFaturaEDMPort.SendInvoiceResponse
            Return MyBase.Channel.SendInvoiceResponse(request)
        End Function
        
        ''' <summary>
        ''' Wraps a SendInvoiceResponseRequest and returns the SendInvoiceResponseResponse body of
        ''' the reply.
        ''' </summary>
        Public Function SendInvoiceResponse(ByVal SendInvoiceResponseRequest As SFaturaEDM.SendInvoiceResponseRequest) As SFaturaEDM.SendInvoiceResponseResponse
            Dim inValue As SFaturaEDM.EDM_SendInvoiceResponseRequestMessage = New SFaturaEDM.EDM_SendInvoiceResponseRequestMessage()
            inValue.SendInvoiceResponseRequest = SendInvoiceResponseRequest
            ' Reaches the explicit SendInvoiceResponse member through the interface cast.
            Dim retVal As SFaturaEDM.EDM_SendInvoiceResponseResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).SendInvoiceResponse(inValue)
            Return retVal.SendInvoiceResponseResponse
        End Function
        
        ''' <summary>
        ''' Task form; the channel's task is returned as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SendInvoiceResponseAsync(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.SendInvoiceResponseAsync
            Return MyBase.Channel.SendInvoiceResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_SendInvoiceResponseResponseMessage, whose
        ''' SendInvoiceResponseResponse member holds the body.
        ''' </summary>
        Public Function SendInvoiceResponseAsync(ByVal SendInvoiceResponseRequest As SFaturaEDM.SendInvoiceResponseRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseResponseMessage)
            Dim inValue As SFaturaEDM.EDM_SendInvoiceResponseRequestMessage = New SFaturaEDM.EDM_SendInvoiceResponseRequestMessage()
            inValue.SendInvoiceResponseRequest = SendInvoiceResponseRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).SendInvoiceResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards the server-sign variant of the send-response message to the channel. It is a
        ''' separate operation with its own message types, not an option on SendInvoiceResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SendInvoiceResponseWithServerSign(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage) As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignResponseMessage Implements SFaturaEDM.EFaturaEDMPort.SendInvoiceResponseWithServerSign
            Return MyBase.Channel.SendInvoiceResponseWithServerSign(request)
        End Function
        
        ''' <summary>
        ''' Wraps a SendInvoiceResponseWithServerSignRequest and returns the
        ''' SendInvoiceResponseWithServerSignResponse body.
        ''' </summary>
        Public Function SendInvoiceResponseWithServerSign(ByVal SendInvoiceResponseWithServerSignRequest As SFaturaEDM.SendInvoiceResponseWithServerSignRequest) As SFaturaEDM.SendInvoiceResponseWithServerSignResponse
            Dim inValue As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage = New SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage()
            inValue.SendInvoiceResponseWithServerSignRequest = SendInvoiceResponseWithServerSignRequest
            ' Dispatches to the explicit server-sign member; a fault from the service surfaces
            ' here.
            Dim retVal As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).SendInvoiceResponseWithServerSign(inValue)
            Return retVal.SendInvoiceResponseWithServerSignResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the server-sign message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SendInvoiceResponseWithServerSignAsync(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseWithServerSignResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.SendInvoiceResponseWithServerSignAsync
            Return MyBase.Channel.SendInvoiceResponseWithServerSignAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole EDM_SendInvoiceResponseWithServerSignResponseMessage rather
        ''' than the body.
        ''' </summary>
        Public Function SendInvoiceResponseWithServerSignAsync(ByVal SendInvoiceResponseWithServerSignRequest As SFaturaEDM.SendInvoiceResponseWithServerSignRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseWithServerSignResponseMessage)
            Dim inValue As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage = New SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage()
            inValue.SendInvoiceResponseWithServerSignRequest = SendInvoiceResponseWithServerSignRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).SendInvoiceResponseWithServerSignAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for GetEnvelope; its reply type is EDM_GetEnvelopeResponse, without the
        ''' Message suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetEnvelope(ByVal request As SFaturaEDM.EDM_GetEnvelopeRequestMessage) As SFaturaEDM.EDM_GetEnvelopeResponse Implements SFaturaEDM.EFaturaEDMPort.GetEnvelope
            Return MyBase.Channel.GetEnvelope(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of ENVELOPE taken directly from the reply's GetEnvelopeResponse member,
        ''' the same instance the reply holds.
        ''' </summary>
        Public Function GetEnvelope(ByVal GetEnvelopeRequest As SFaturaEDM.GetEnvelopeRequest) As SFaturaEDM.ENVELOPE()
            Dim inValue As SFaturaEDM.EDM_GetEnvelopeRequestMessage = New SFaturaEDM.EDM_GetEnvelopeRequestMessage()
            inValue.GetEnvelopeRequest = GetEnvelopeRequest
            ' The caller is held here until the envelope reply arrives or a fault is thrown.
            Dim retVal As SFaturaEDM.EDM_GetEnvelopeResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).GetEnvelope(inValue)
            Return retVal.GetEnvelopeResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the envelope query as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetEnvelopeAsync(ByVal request As SFaturaEDM.EDM_GetEnvelopeRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEnvelopeResponse) Implements SFaturaEDM.EFaturaEDMPort.GetEnvelopeAsync
            Return MyBase.Channel.GetEnvelopeAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the whole EDM_GetEnvelopeResponse; the ENVELOPE array is read from its
        ''' GetEnvelopeResponse member.
        ''' </summary>
        Public Function GetEnvelopeAsync(ByVal GetEnvelopeRequest As SFaturaEDM.GetEnvelopeRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEnvelopeResponse)
            Dim inValue As SFaturaEDM.EDM_GetEnvelopeRequestMessage = New SFaturaEDM.EDM_GetEnvelopeRequestMessage()
            inValue.GetEnvelopeRequest = GetEnvelopeRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetEnvelopeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a complete mark-envelope message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_MarkEnvelope(ByVal request As SFaturaEDM.EDM_MarkEnvelopeRequestMessage) As SFaturaEDM.EDM_MarkEnvelopeResponseMessage Implements SFaturaEDM.EFaturaEDMPort.MarkEnvelope
            Return MyBase.Channel.MarkEnvelope(request)
        End Function
        
        ''' <summary>
        ''' Wraps a MarkEnvelopeRequest and returns the MarkEnvelopeResponse body of the reply.
        ''' </summary>
        Public Function MarkEnvelope(ByVal MarkEnvelopeRequest As SFaturaEDM.MarkEnvelopeRequest) As SFaturaEDM.MarkEnvelopeResponse
            Dim inValue As SFaturaEDM.EDM_MarkEnvelopeRequestMessage = New SFaturaEDM.EDM_MarkEnvelopeRequestMessage()
            inValue.MarkEnvelopeRequest = MarkEnvelopeRequest
            ' Goes through the interface to the explicit MarkEnvelope member.
            Dim retVal As SFaturaEDM.EDM_MarkEnvelopeResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).MarkEnvelope(inValue)
            Return retVal.MarkEnvelopeResponse
        End Function
        
        ''' <summary>
        ''' Task form; faults surface when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_MarkEnvelopeAsync(ByVal request As SFaturaEDM.EDM_MarkEnvelopeRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MarkEnvelopeResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.MarkEnvelopeAsync
            Return MyBase.Channel.MarkEnvelopeAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the full EDM_MarkEnvelopeResponseMessage.
        ''' </summary>
        Public Function MarkEnvelopeAsync(ByVal MarkEnvelopeRequest As SFaturaEDM.MarkEnvelopeRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MarkEnvelopeResponseMessage)
            Dim inValue As SFaturaEDM.EDM_MarkEnvelopeRequestMessage = New SFaturaEDM.EDM_MarkEnvelopeRequestMessage()
            inValue.MarkEnvelopeRequest = MarkEnvelopeRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).MarkEnvelopeAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for GetEnvelopeStatus; the reply type EDM_GetEnvelopeStatusResponse has
        ''' no Message suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetEnvelopeStatus(ByVal request As SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage) As SFaturaEDM.EDM_GetEnvelopeStatusResponse Implements SFaturaEDM.EFaturaEDMPort.GetEnvelopeStatus
            Return MyBase.Channel.GetEnvelopeStatus(request)
        End Function
        
        ''' <summary>
        ''' Returns an ENVELOPE array, the same element type that GetEnvelope returns, so code that
        ''' handles envelopes can take either result.
        ''' </summary>
        Public Function GetEnvelopeStatus(ByVal GetEnvelopeStatusRequest As SFaturaEDM.GetEnvelopeStatusRequest) As SFaturaEDM.ENVELOPE()
            Dim inValue As SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage = New SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage()
            inValue.GetEnvelopeStatusRequest = GetEnvelopeStatusRequest
            ' A service fault is thrown here; otherwise the reply message is held in retVal.
            Dim retVal As SFaturaEDM.EDM_GetEnvelopeStatusResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).GetEnvelopeStatus(inValue)
            Return retVal.GetEnvelopeStatusResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the envelope-status query without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetEnvelopeStatusAsync(ByVal request As SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEnvelopeStatusResponse) Implements SFaturaEDM.EFaturaEDMPort.GetEnvelopeStatusAsync
            Return MyBase.Channel.GetEnvelopeStatusAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the whole EDM_GetEnvelopeStatusResponse, with the array in its
        ''' GetEnvelopeStatusResponse member.
        ''' </summary>
        Public Function GetEnvelopeStatusAsync(ByVal GetEnvelopeStatusRequest As SFaturaEDM.GetEnvelopeStatusRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEnvelopeStatusResponse)
            Dim inValue As SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage = New SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage()
            inValue.GetEnvelopeStatusRequest = GetEnvelopeStatusRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetEnvelopeStatusAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The message types for this operation lack the EDM_ prefix used elsewhere: the request is
        ''' getApplicationResponseRequest and the reply getApplicationResponseResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_getApplicationResponse(ByVal request As SFaturaEDM.getApplicationResponseRequest) As SFaturaEDM.getApplicationResponseResponse Implements SFaturaEDM.EFaturaEDMPort.getApplicationResponse
            Return MyBase.Channel.getApplicationResponse(request)
        End Function
        
        ''' <summary>
        ''' The body type is getAppRespRequestType, stored in the message member getAppRespRequest.
        ''' The method returns the getAppRespResponse member, typed getAppRespResponseType, so these
        ''' names do not follow the pattern of the other operations.
        ''' </summary>
        Public Function getApplicationResponse(ByVal getAppRespRequest As SFaturaEDM.getAppRespRequestType) As SFaturaEDM.getAppRespResponseType
            Dim inValue As SFaturaEDM.getApplicationResponseRequest = New SFaturaEDM.getApplicationResponseRequest()
            inValue.getAppRespRequest = getAppRespRequest
            ' Dispatches to the explicit getApplicationResponse member through the interface;
            ' service faults are thrown here.
            Dim retVal As SFaturaEDM.getApplicationResponseResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).getApplicationResponse(inValue)
            Return retVal.getAppRespResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the application-response query as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_getApplicationResponseAsync(ByVal request As SFaturaEDM.getApplicationResponseRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.getApplicationResponseResponse) Implements SFaturaEDM.EFaturaEDMPort.getApplicationResponseAsync
            Return MyBase.Channel.getApplicationResponseAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole getApplicationResponseResponse; getAppRespResponse is read
        ''' from it after awaiting.
        ''' </summary>
        Public Function getApplicationResponseAsync(ByVal getAppRespRequest As SFaturaEDM.getAppRespRequestType) As System.Threading.Tasks.Task(Of SFaturaEDM.getApplicationResponseResponse)
            Dim inValue As SFaturaEDM.getApplicationResponseRequest = New SFaturaEDM.getApplicationResponseRequest()
            inValue.getAppRespRequest = getAppRespRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).getApplicationResponseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a prepared cancel message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_CancelInvoice(ByVal request As SFaturaEDM.EDM_CancelInvoiceRequestMessage) As SFaturaEDM.EDM_CancelInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.CancelInvoice
            Return MyBase.Channel.CancelInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps a CancelInvoiceRequest and returns the CancelInvoiceResponse body. As with
        ''' sending, nothing is retried when the call fails.
        ''' </summary>
        Public Function CancelInvoice(ByVal CancelInvoiceRequest As SFaturaEDM.CancelInvoiceRequest) As SFaturaEDM.CancelInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_CancelInvoiceRequestMessage = New SFaturaEDM.EDM_CancelInvoiceRequestMessage()
            inValue.CancelInvoiceRequest = CancelInvoiceRequest
            ' Goes through the interface to the explicit CancelInvoice member.
            Dim retVal As SFaturaEDM.EDM_CancelInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).CancelInvoice(inValue)
            Return retVal.CancelInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task form of the cancel call; the channel's task is returned without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_CancelInvoiceAsync(ByVal request As SFaturaEDM.EDM_CancelInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CancelInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.CancelInvoiceAsync
            Return MyBase.Channel.CancelInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_CancelInvoiceResponseMessage rather than its body.
        ''' </summary>
        Public Function CancelInvoiceAsync(ByVal CancelInvoiceRequest As SFaturaEDM.CancelInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CancelInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_CancelInvoiceRequestMessage = New SFaturaEDM.EDM_CancelInvoiceRequestMessage()
            inValue.CancelInvoiceRequest = CancelInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).CancelInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The operation is named DeCanceArchivelInvoice, while its message types are named
        ''' EDM_DeCancelInvoiceRequestMessage and EDM_DeCancelInvoiceResponseMessage, so a search by
        ''' either name misses the other.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_DeCanceArchivelInvoice(ByVal request As SFaturaEDM.EDM_DeCancelInvoiceRequestMessage) As SFaturaEDM.EDM_DeCancelInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.DeCanceArchivelInvoice
            Return MyBase.Channel.DeCanceArchivelInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps a DeCancelInvoiceRequest and returns the DeCancelInvoiceResponse member of the
        ''' reply; the method name keeps the operation's spelling.
        ''' </summary>
        Public Function DeCanceArchivelInvoice(ByVal DeCancelInvoiceRequest As SFaturaEDM.DeCancelInvoiceRequest) As SFaturaEDM.DeCancelInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_DeCancelInvoiceRequestMessage = New SFaturaEDM.EDM_DeCancelInvoiceRequestMessage()
            inValue.DeCancelInvoiceRequest = DeCancelInvoiceRequest
            ' Dispatches to the explicit DeCanceArchivelInvoice member; a fault from the service
            ' surfaces here.
            Dim retVal As SFaturaEDM.EDM_DeCancelInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).DeCanceArchivelInvoice(inValue)
            Return retVal.DeCancelInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the de-cancel message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_DeCanceArchivelInvoiceAsync(ByVal request As SFaturaEDM.EDM_DeCancelInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_DeCancelInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.DeCanceArchivelInvoiceAsync
            Return MyBase.Channel.DeCanceArchivelInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_DeCancelInvoiceResponseMessage.
        ''' </summary>
        Public Function DeCanceArchivelInvoiceAsync(ByVal DeCancelInvoiceRequest As SFaturaEDM.DeCancelInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_DeCancelInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_DeCancelInvoiceRequestMessage = New SFaturaEDM.EDM_DeCancelInvoiceRequestMessage()
            inValue.DeCancelInvoiceRequest = DeCancelInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).DeCanceArchivelInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an EDM_ObjectionInvoiceRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_ObjectionInvoice(ByVal request As SFaturaEDM.EDM_ObjectionInvoiceRequestMessage) As SFaturaEDM.EDM_ObjectionInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.ObjectionInvoice
            Return MyBase.Channel.ObjectionInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps an ObjectionInvoiceRequest and returns the ObjectionInvoiceResponse body.
        ''' </summary>
        Public Function ObjectionInvoice(ByVal ObjectionInvoiceRequest As SFaturaEDM.ObjectionInvoiceRequest) As SFaturaEDM.ObjectionInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_ObjectionInvoiceRequestMessage = New SFaturaEDM.EDM_ObjectionInvoiceRequestMessage()
            inValue.ObjectionInvoiceRequest = ObjectionInvoiceRequest
            ' Goes through the interface cast to the explicit ObjectionInvoice member.
            Dim retVal As SFaturaEDM.EDM_ObjectionInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).ObjectionInvoice(inValue)
            Return retVal.ObjectionInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task form; faults surface on await.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_ObjectionInvoiceAsync(ByVal request As SFaturaEDM.EDM_ObjectionInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_ObjectionInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.ObjectionInvoiceAsync
            Return MyBase.Channel.ObjectionInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_ObjectionInvoiceResponseMessage, whose
        ''' ObjectionInvoiceResponse member holds the body.
        ''' </summary>
        Public Function ObjectionInvoiceAsync(ByVal ObjectionInvoiceRequest As SFaturaEDM.ObjectionInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_ObjectionInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_ObjectionInvoiceRequestMessage = New SFaturaEDM.EDM_ObjectionInvoiceRequestMessage()
            inValue.ObjectionInvoiceRequest = ObjectionInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).ObjectionInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a session-info message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetSessionInfo(ByVal request As SFaturaEDM.EDM_GetSessionInfoRequestMessage) As SFaturaEDM.EDM_GetSessionInfoResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetSessionInfo
            Return MyBase.Channel.GetSessionInfo(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetSessionInfoRequest and returns the GetSessionInfoResponse body of the reply.
        ''' </summary>
        Public Function GetSessionInfo(ByVal GetSessionInfoRequest As SFaturaEDM.GetSessionInfoRequest) As SFaturaEDM.GetSessionInfoResponse
            Dim inValue As SFaturaEDM.EDM_GetSessionInfoRequestMessage = New SFaturaEDM.EDM_GetSessionInfoRequestMessage()
            inValue.GetSessionInfoRequest = GetSessionInfoRequest
            ' The caller is held here until the reply arrives; a fault is thrown from this line.
            Dim retVal As SFaturaEDM.EDM_GetSessionInfoResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetSessionInfo(inValue)
            Return retVal.GetSessionInfoResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the session-info query as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetSessionInfoAsync(ByVal request As SFaturaEDM.EDM_GetSessionInfoRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetSessionInfoResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetSessionInfoAsync
            Return MyBase.Channel.GetSessionInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole EDM_GetSessionInfoResponseMessage.
        ''' </summary>
        Public Function GetSessionInfoAsync(ByVal GetSessionInfoRequest As SFaturaEDM.GetSessionInfoRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetSessionInfoResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetSessionInfoRequestMessage = New SFaturaEDM.EDM_GetSessionInfoRequestMessage()
            inValue.GetSessionInfoRequest = GetSessionInfoRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetSessionInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a complete email-invoice message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_EmailInvoice(ByVal request As SFaturaEDM.EDM_EmailInvoiceRequestMessage) As SFaturaEDM.EDM_EmailInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.EmailInvoice
            Return MyBase.Channel.EmailInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps an EmailInvoiceRequest and returns the EmailInvoiceResponse body. The request is
        ''' sent as given, with no check on its contents.
        ''' </summary>
        Public Function EmailInvoice(ByVal EmailInvoiceRequest As SFaturaEDM.EmailInvoiceRequest) As SFaturaEDM.EmailInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_EmailInvoiceRequestMessage = New SFaturaEDM.EDM_EmailInvoiceRequestMessage()
            inValue.EmailInvoiceRequest = EmailInvoiceRequest
            ' Dispatches to the explicit EmailInvoice member through the interface.
            Dim retVal As SFaturaEDM.EDM_EmailInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).EmailInvoice(inValue)
            Return retVal.EmailInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the email message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_EmailInvoiceAsync(ByVal request As SFaturaEDM.EDM_EmailInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_EmailInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.EmailInvoiceAsync
            Return MyBase.Channel.EmailInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_EmailInvoiceResponseMessage rather than the
        ''' EmailInvoiceResponse body.
        ''' </summary>
        Public Function EmailInvoiceAsync(ByVal EmailInvoiceRequest As SFaturaEDM.EmailInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_EmailInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_EmailInvoiceRequestMessage = New SFaturaEDM.EDM_EmailInvoiceRequestMessage()
            inValue.EmailInvoiceRequest = EmailInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).EmailInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a prepared archive message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_ArchiveInvoice(ByVal request As SFaturaEDM.EDM_ArchiveInvoiceRequestMessage) As SFaturaEDM.EDM_ArchiveInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.ArchiveInvoice
            Return MyBase.Channel.ArchiveInvoice(request)
        End Function
        
        ''' <summary>
        ''' Wraps an ArchiveInvoiceRequest and returns the ArchiveInvoiceResponse body of the reply.
        ''' </summary>
        Public Function ArchiveInvoice(ByVal ArchiveInvoiceRequest As SFaturaEDM.ArchiveInvoiceRequest) As SFaturaEDM.ArchiveInvoiceResponse
            Dim inValue As SFaturaEDM.EDM_ArchiveInvoiceRequestMessage = New SFaturaEDM.EDM_ArchiveInvoiceRequestMessage()
            inValue.ArchiveInvoiceRequest = ArchiveInvoiceRequest
            ' Goes through the interface to the explicit ArchiveInvoice member; service faults are
            ' thrown here.
            Dim retVal As SFaturaEDM.EDM_ArchiveInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).ArchiveInvoice(inValue)
            Return retVal.ArchiveInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Task form of the archive call; failures surface when awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_ArchiveInvoiceAsync(ByVal request As SFaturaEDM.EDM_ArchiveInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_ArchiveInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.ArchiveInvoiceAsync
            Return MyBase.Channel.ArchiveInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_ArchiveInvoiceResponseMessage.
        ''' </summary>
        Public Function ArchiveInvoiceAsync(ByVal ArchiveInvoiceRequest As SFaturaEDM.ArchiveInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_ArchiveInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_ArchiveInvoiceRequestMessage = New SFaturaEDM.EDM_ArchiveInvoiceRequestMessage()
            inValue.ArchiveInvoiceRequest = ArchiveInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).ArchiveInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a set-archive message to the channel; this operation is separate from
        ''' ArchiveInvoice, with its own message types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SetArchiveInvoice(ByVal request As SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage) As SFaturaEDM.EDM_SetArchiveInvoiceResponseMessage Implements SFaturaEDM.EFaturaEDMPort.SetArchiveInvoice
            Return MyBase.Channel.SetArchiveInvoice(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of SetArchiveInvoiceResponseList taken straight from the reply's
        ''' SetArchiveInvoiceResponse member, not a single response object.
        ''' </summary>
        Public Function SetArchiveInvoice(ByVal SetArchiveInvoiceRequest As SFaturaEDM.SetArchiveInvoiceRequest) As SFaturaEDM.SetArchiveInvoiceResponseList()
            Dim inValue As SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage = New SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage()
            inValue.SetArchiveInvoiceRequest = SetArchiveInvoiceRequest
            ' Dispatches through the interface; if the service faults, no array is returned.
            Dim retVal As SFaturaEDM.EDM_SetArchiveInvoiceResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).SetArchiveInvoice(inValue)
            Return retVal.SetArchiveInvoiceResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the set-archive message as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_SetArchiveInvoiceAsync(ByVal request As SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SetArchiveInvoiceResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.SetArchiveInvoiceAsync
            Return MyBase.Channel.SetArchiveInvoiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_SetArchiveInvoiceResponseMessage; the array is in its
        ''' SetArchiveInvoiceResponse member.
        ''' </summary>
        Public Function SetArchiveInvoiceAsync(ByVal SetArchiveInvoiceRequest As SFaturaEDM.SetArchiveInvoiceRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SetArchiveInvoiceResponseMessage)
            Dim inValue As SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage = New SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage()
            inValue.SetArchiveInvoiceRequest = SetArchiveInvoiceRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).SetArchiveInvoiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for CheckCounter; its reply type EDM_CheckCounterResponse lacks the
        ''' Message suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_CheckCounter(ByVal request As SFaturaEDM.EDM_CheckCounterRequestMessage) As SFaturaEDM.EDM_CheckCounterResponse Implements SFaturaEDM.EFaturaEDMPort.CheckCounter
            Return MyBase.Channel.CheckCounter(request)
        End Function
        
        ''' <summary>
        ''' Wraps a CheckCounterRequest and returns the CheckCounterResponse member of the reply.
        ''' </summary>
        Public Function CheckCounter(ByVal CheckCounterRequest As SFaturaEDM.CheckCounterRequest) As SFaturaEDM.CheckCounterResponse
            Dim inValue As SFaturaEDM.EDM_CheckCounterRequestMessage = New SFaturaEDM.EDM_CheckCounterRequestMessage()
            inValue.CheckCounterRequest = CheckCounterRequest
            ' The caller is held here until the counter reply arrives or a fault is thrown.
            Dim retVal As SFaturaEDM.EDM_CheckCounterResponse = CType(Me,SFaturaEDM.EFaturaEDMPort).CheckCounter(inValue)
            Return retVal.CheckCounterResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the counter query without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_CheckCounterAsync(ByVal request As SFaturaEDM.EDM_CheckCounterRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CheckCounterResponse) Implements SFaturaEDM.EFaturaEDMPort.CheckCounterAsync
            Return MyBase.Channel.CheckCounterAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole EDM_CheckCounterResponse, not its CheckCounterResponse body.
        ''' </summary>
        Public Function CheckCounterAsync(ByVal CheckCounterRequest As SFaturaEDM.CheckCounterRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CheckCounterResponse)
            Dim inValue As SFaturaEDM.EDM_CheckCounterRequestMessage = New SFaturaEDM.EDM_CheckCounterRequestMessage()
            inValue.CheckCounterRequest = CheckCounterRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).CheckCounterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an invoice-serial message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceSerial(ByVal request As SFaturaEDM.EDM_GetInvoiceSerialRequestMessage) As SFaturaEDM.EDM_GetInvoiceSerialResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceSerial
            Return MyBase.Channel.GetInvoiceSerial(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetInvoiceSerialRequest and returns the GetInvoiceSerialResponse body.
        ''' </summary>
        Public Function GetInvoiceSerial(ByVal GetInvoiceSerialRequest As SFaturaEDM.GetInvoiceSerialRequest) As SFaturaEDM.GetInvoiceSerialResponse
            Dim inValue As SFaturaEDM.EDM_GetInvoiceSerialRequestMessage = New SFaturaEDM.EDM_GetInvoiceSerialRequestMessage()
            inValue.GetInvoiceSerialRequest = GetInvoiceSerialRequest
            ' Goes through the interface cast to the explicit GetInvoiceSerial member.
            Dim retVal As SFaturaEDM.EDM_GetInvoiceSerialResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceSerial(inValue)
            Return retVal.GetInvoiceSerialResponse
        End Function
        
        ''' <summary>
        ''' Task form; the channel's task is returned without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceSerialAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceSerialRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceSerialResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceSerialAsync
            Return MyBase.Channel.GetInvoiceSerialAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_GetInvoiceSerialResponseMessage.
        ''' </summary>
        Public Function GetInvoiceSerialAsync(ByVal GetInvoiceSerialRequest As SFaturaEDM.GetInvoiceSerialRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceSerialResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetInvoiceSerialRequestMessage = New SFaturaEDM.EDM_GetInvoiceSerialRequestMessage()
            inValue.GetInvoiceSerialRequest = GetInvoiceSerialRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceSerialAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a response-date query message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceResponseDate(ByVal request As SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage) As SFaturaEDM.EDM_GetInvoiceResponseDateResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceResponseDate
            Return MyBase.Channel.GetInvoiceResponseDate(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetInvoiceResponseDateRequest and returns the GetInvoiceResponseDateResponse
        ''' body of the reply.
        ''' </summary>
        Public Function GetInvoiceResponseDate(ByVal GetInvoiceResponseDateRequest As SFaturaEDM.GetInvoiceResponseDateRequest) As SFaturaEDM.GetInvoiceResponseDateResponse
            Dim inValue As SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage = New SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage()
            inValue.GetInvoiceResponseDateRequest = GetInvoiceResponseDateRequest
            ' Dispatches to the explicit GetInvoiceResponseDate member; a fault is thrown here.
            Dim retVal As SFaturaEDM.EDM_GetInvoiceResponseDateResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceResponseDate(inValue)
            Return retVal.GetInvoiceResponseDateResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the response-date query as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetInvoiceResponseDateAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceResponseDateResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetInvoiceResponseDateAsync
            Return MyBase.Channel.GetInvoiceResponseDateAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_GetInvoiceResponseDateResponseMessage.
        ''' </summary>
        Public Function GetInvoiceResponseDateAsync(ByVal GetInvoiceResponseDateRequest As SFaturaEDM.GetInvoiceResponseDateRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceResponseDateResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage = New SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage()
            inValue.GetInvoiceResponseDateRequest = GetInvoiceResponseDateRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetInvoiceResponseDateAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an EDM_GetStokRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetStok(ByVal request As SFaturaEDM.EDM_GetStokRequestMessage) As SFaturaEDM.EDM_GetStokResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetStok
            Return MyBase.Channel.GetStok(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetStokRequest and returns the GetStokResponse body of the reply.
        ''' </summary>
        Public Function GetStok(ByVal GetStokRequest As SFaturaEDM.GetStokRequest) As SFaturaEDM.GetStokResponse
            Dim inValue As SFaturaEDM.EDM_GetStokRequestMessage = New SFaturaEDM.EDM_GetStokRequestMessage()
            inValue.GetStokRequest = GetStokRequest
            ' Goes through the interface to the explicit GetStok member.
            Dim retVal As SFaturaEDM.EDM_GetStokResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetStok(inValue)
            Return retVal.GetStokResponse
        End Function
        
        ''' <summary>
        ''' Task form; faults surface on await.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetStokAsync(ByVal request As SFaturaEDM.EDM_GetStokRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetStokResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetStokAsync
            Return MyBase.Channel.GetStokAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_GetStokResponseMessage, whose GetStokResponse member holds
        ''' the body.
        ''' </summary>
        Public Function GetStokAsync(ByVal GetStokRequest As SFaturaEDM.GetStokRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetStokResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetStokRequestMessage = New SFaturaEDM.EDM_GetStokRequestMessage()
            inValue.GetStokRequest = GetStokRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetStokAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an EDM_GetTurmobRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetTurmob(ByVal request As SFaturaEDM.EDM_GetTurmobRequestMessage) As SFaturaEDM.EDM_GetTurmobResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetTurmob
            Return MyBase.Channel.GetTurmob(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetTurmobRequest and returns the GetTurmobResponse body.
        ''' </summary>
        Public Function GetTurmob(ByVal GetTurmobRequest As SFaturaEDM.GetTurmobRequest) As SFaturaEDM.GetTurmobResponse
            Dim inValue As SFaturaEDM.EDM_GetTurmobRequestMessage = New SFaturaEDM.EDM_GetTurmobRequestMessage()
            inValue.GetTurmobRequest = GetTurmobRequest
            ' Dispatches through the interface; the caller is held here until the reply arrives.
            Dim retVal As SFaturaEDM.EDM_GetTurmobResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetTurmob(inValue)
            Return retVal.GetTurmobResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for this message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetTurmobAsync(ByVal request As SFaturaEDM.EDM_GetTurmobRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetTurmobResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetTurmobAsync
            Return MyBase.Channel.GetTurmobAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole EDM_GetTurmobResponseMessage.
        ''' </summary>
        Public Function GetTurmobAsync(ByVal GetTurmobRequest As SFaturaEDM.GetTurmobRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetTurmobResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetTurmobRequestMessage = New SFaturaEDM.EDM_GetTurmobRequestMessage()
            inValue.GetTurmobRequest = GetTurmobRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetTurmobAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The operation is named GetErpsInv, but its message types are EDM_GetErpRequestMessage
        ''' and EDM_GetErpResponseMessage, so the names do not match when searching.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetErpsInv(ByVal request As SFaturaEDM.EDM_GetErpRequestMessage) As SFaturaEDM.EDM_GetErpResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetErpsInv
            Return MyBase.Channel.GetErpsInv(request)
        End Function
        
        ''' <summary>
        ''' Wraps a GetErpRequest and returns the GetErpResponse member of the reply.
        ''' </summary>
        Public Function GetErpsInv(ByVal GetErpRequest As SFaturaEDM.GetErpRequest) As SFaturaEDM.GetErpResponse
            Dim inValue As SFaturaEDM.EDM_GetErpRequestMessage = New SFaturaEDM.EDM_GetErpRequestMessage()
            inValue.GetErpRequest = GetErpRequest
            ' Reaches the explicit GetErpsInv member through the interface; service faults are
            ' thrown here.
            Dim retVal As SFaturaEDM.EDM_GetErpResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetErpsInv(inValue)
            Return retVal.GetErpResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetErpsInvAsync(ByVal request As SFaturaEDM.EDM_GetErpRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetErpResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetErpsInvAsync
            Return MyBase.Channel.GetErpsInvAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the full EDM_GetErpResponseMessage; GetErpResponse is read from it after
        ''' awaiting.
        ''' </summary>
        Public Function GetErpsInvAsync(ByVal GetErpRequest As SFaturaEDM.GetErpRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetErpResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetErpRequestMessage = New SFaturaEDM.EDM_GetErpRequestMessage()
            inValue.GetErpRequest = GetErpRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetErpsInvAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The explicit member here is named orderService, the same name as the convenience method
        ''' below, rather than taking the SFaturaEDM_EFaturaEDMPort_ prefix. The two overloads
        ''' differ only in parameters: this one takes the whole VF_oRDERRequestMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function orderService(ByVal request As SFaturaEDM.VF_oRDERRequestMessage) As SFaturaEDM.VF_oRDERResponseMessage Implements SFaturaEDM.EFaturaEDMPort.orderService
            Return MyBase.Channel.orderService(request)
        End Function
        
        ''' <summary>
        ''' Sends the caller's header and body together in one message. The header is ByRef, so on
        ''' success the caller's variable is replaced by the header from the reply, and the body of
        ''' the reply is returned.
        ''' </summary>
        Public Function orderService(ByRef vfExtendedHeader As SFaturaEDM.vfExtendedHeader, ByVal orderService1 As SFaturaEDM.orderService) As SFaturaEDM.orderServiceResponse
            Dim inValue As SFaturaEDM.VF_oRDERRequestMessage = New SFaturaEDM.VF_oRDERRequestMessage()
            inValue.vfExtendedHeader = vfExtendedHeader
            inValue.orderService = orderService1
            ' The cast is still needed: it selects the interface member rather than this overload,
            ' whose parameters do not fit a single message argument.
            Dim retVal As SFaturaEDM.VF_oRDERResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).orderService(inValue)
            ' Overwrites the caller's header with whatever the reply message holds, Nothing
            ' included. If the call above threw, this line never runs and the caller's header
            ' keeps its old value.
            vfExtendedHeader = retVal.vfExtendedHeader
            Return retVal.orderServiceResponse
        End Function
        
        ''' <summary>
        ''' Task form of the explicit orderService member, named like the convenience overload below
        ''' and told apart only by its single message parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function orderServiceAsync(ByVal request As SFaturaEDM.VF_oRDERRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_oRDERResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.orderServiceAsync
            Return MyBase.Channel.orderServiceAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking form, the header is taken ByVal and nothing is written back. The
        ''' updated header is only available as the vfExtendedHeader of the awaited reply message.
        ''' </summary>
        Public Function orderServiceAsync(ByVal vfExtendedHeader As SFaturaEDM.vfExtendedHeader, ByVal orderService As SFaturaEDM.orderService) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_oRDERResponseMessage)
            Dim inValue As SFaturaEDM.VF_oRDERRequestMessage = New SFaturaEDM.VF_oRDERRequestMessage()
            inValue.vfExtendedHeader = vfExtendedHeader
            inValue.orderService = orderService
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).orderServiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Like orderService, this explicit member shares its name, updateService, with the
        ''' convenience overload and takes the whole VF_updateRequestMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateService(ByVal request As SFaturaEDM.VF_updateRequestMessage) As SFaturaEDM.VF_updateResponseMessage Implements SFaturaEDM.EFaturaEDMPort.updateService
            Return MyBase.Channel.updateService(request)
        End Function
        
        ''' <summary>
        ''' Takes the header ByRef and the body by value, sends both, replaces the caller's header
        ''' with the one from the reply, and returns the updateServiceResponse body.
        ''' </summary>
        Public Function updateService(ByRef vfExtendedHeader As SFaturaEDM.vfExtendedHeader, ByVal updateService1 As SFaturaEDM.updateService) As SFaturaEDM.updateServiceResponse
            Dim inValue As SFaturaEDM.VF_updateRequestMessage = New SFaturaEDM.VF_updateRequestMessage()
            inValue.vfExtendedHeader = vfExtendedHeader
            inValue.updateService = updateService1
            Dim retVal As SFaturaEDM.VF_updateResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).updateService(inValue)
            ' Runs only after a successful call, so on a fault the caller's header stays as it
            ' was. On success it is overwritten even when the reply carries no header.
            vfExtendedHeader = retVal.vfExtendedHeader
            Return retVal.updateServiceResponse
        End Function
        
        ''' <summary>
        ''' Task form of updateService over a whole message; faults surface when the task is
        ''' awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function updateServiceAsync(ByVal request As SFaturaEDM.VF_updateRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_updateResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.updateServiceAsync
            Return MyBase.Channel.updateServiceAsync(request)
        End Function
        
        ''' <summary>
        ''' The header is passed ByVal here; read the returned header from the vfExtendedHeader of
        ''' the awaited VF_updateResponseMessage.
        ''' </summary>
        Public Function updateServiceAsync(ByVal vfExtendedHeader As SFaturaEDM.vfExtendedHeader, ByVal updateService As SFaturaEDM.updateService) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_updateResponseMessage)
            Dim inValue As SFaturaEDM.VF_updateRequestMessage = New SFaturaEDM.VF_updateRequestMessage()
            inValue.vfExtendedHeader = vfExtendedHeader
            inValue.updateService = updateService
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).updateServiceAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Explicit member for postEvent, named like its convenience overload and taking the whole
        ''' VF_eventRequestMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function postEvent(ByVal request As SFaturaEDM.VF_eventRequestMessage) As SFaturaEDM.VF_eventResponseMessage Implements SFaturaEDM.EFaturaEDMPort.postEvent
            Return MyBase.Channel.postEvent(request)
        End Function
        
        ''' <summary>
        ''' Reverses the usual shape: the function value is the vfExtendedHeader from the reply, and
        ''' the body comes back through the PostEventResponse output parameter. The request carries
        ''' a vfHeader, a different type from the returned header.
        ''' </summary>
        Public Function postEvent(ByVal vfHeader As SFaturaEDM.vfHeader, ByVal PostEventRequest As SFaturaEDM.PostEventRequest, <System.Runtime.InteropServices.OutAttribute()> ByRef PostEventResponse As SFaturaEDM.PostEventResponse) As SFaturaEDM.vfExtendedHeader
            Dim inValue As SFaturaEDM.VF_eventRequestMessage = New SFaturaEDM.VF_eventRequestMessage()
            inValue.vfHeader = vfHeader
            inValue.PostEventRequest = PostEventRequest
            Dim retVal As SFaturaEDM.VF_eventResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).postEvent(inValue)
            ' The output parameter is assigned only after a successful call; if the call throws,
            ' the caller's variable keeps whatever it held before.
            PostEventResponse = retVal.PostEventResponse
            ' The reply header is returned as the function result even when the reply holds none.
            Return retVal.vfExtendedHeader
        End Function
        
        ''' <summary>
        ''' Task form of postEvent over a whole message, returned without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function postEventAsync(ByVal request As SFaturaEDM.VF_eventRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_eventResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.postEventAsync
            Return MyBase.Channel.postEventAsync(request)
        End Function
        
        ''' <summary>
        ''' There is no output parameter here; both the PostEventResponse body and the
        ''' vfExtendedHeader are read from the awaited VF_eventResponseMessage.
        ''' </summary>
        Public Function postEventAsync(ByVal vfHeader As SFaturaEDM.vfHeader, ByVal PostEventRequest As SFaturaEDM.PostEventRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_eventResponseMessage)
            Dim inValue As SFaturaEDM.VF_eventRequestMessage = New SFaturaEDM.VF_eventRequestMessage()
            inValue.vfHeader = vfHeader
            inValue.PostEventRequest = PostEventRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).postEventAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an EDM_MaliMusavirListRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_MaliMusavirList(ByVal request As SFaturaEDM.EDM_MaliMusavirListRequestMessage) As SFaturaEDM.EDM_MaliMusavirListResponseMessage Implements SFaturaEDM.EFaturaEDMPort.MaliMusavirList
            Return MyBase.Channel.MaliMusavirList(request)
        End Function
        
        ''' <summary>
        ''' Returns an array whose element type is also named MaliMusavirList. The fully qualified
        ''' SFaturaEDM.MaliMusavirList in the signature names that type, not this method, and the
        ''' array is the reply's MaliMusavirListResponse member as is.
        ''' </summary>
        Public Function MaliMusavirList(ByVal MaliMusavirListRequest As SFaturaEDM.MaliMusavirListRequest) As SFaturaEDM.MaliMusavirList()
            Dim inValue As SFaturaEDM.EDM_MaliMusavirListRequestMessage = New SFaturaEDM.EDM_MaliMusavirListRequestMessage()
            inValue.MaliMusavirListRequest = MaliMusavirListRequest
            ' Dispatches through the interface; a fault from the service is thrown here.
            Dim retVal As SFaturaEDM.EDM_MaliMusavirListResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).MaliMusavirList(inValue)
            Return retVal.MaliMusavirListResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the list query without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_MaliMusavirListAsync(ByVal request As SFaturaEDM.EDM_MaliMusavirListRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MaliMusavirListResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.MaliMusavirListAsync
            Return MyBase.Channel.MaliMusavirListAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the whole EDM_MaliMusavirListResponseMessage; the array is in its
        ''' MaliMusavirListResponse member.
        ''' </summary>
        Public Function MaliMusavirListAsync(ByVal MaliMusavirListRequest As SFaturaEDM.MaliMusavirListRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MaliMusavirListResponseMessage)
            Dim inValue As SFaturaEDM.EDM_MaliMusavirListRequestMessage = New SFaturaEDM.EDM_MaliMusavirListRequestMessage()
            inValue.MaliMusavirListRequest = MaliMusavirListRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).MaliMusavirListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request message here is EDM_GetCompanyRequestMessage, while the reply is
        ''' EDM_GetCompanyBasicResponseMessage, so the Basic part of the operation name appears only
        ''' on the reply side.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetCompanyBasic(ByVal request As SFaturaEDM.EDM_GetCompanyRequestMessage) As SFaturaEDM.EDM_GetCompanyBasicResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetCompanyBasic
            Return MyBase.Channel.GetCompanyBasic(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of GetCompanyBasicResponseList straight from the reply's
        ''' GetCompanyBasicResponse member rather than a single response object.
        ''' </summary>
        Public Function GetCompanyBasic(ByVal GetCompanyRequest As SFaturaEDM.GetCompanyRequest) As SFaturaEDM.GetCompanyBasicResponseList()
            Dim inValue As SFaturaEDM.EDM_GetCompanyRequestMessage = New SFaturaEDM.EDM_GetCompanyRequestMessage()
            inValue.GetCompanyRequest = GetCompanyRequest
            ' The caller is held here until the company reply arrives or a fault is thrown.
            Dim retVal As SFaturaEDM.EDM_GetCompanyBasicResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetCompanyBasic(inValue)
            Return retVal.GetCompanyBasicResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the company query as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetCompanyBasicAsync(ByVal request As SFaturaEDM.EDM_GetCompanyRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetCompanyBasicResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetCompanyBasicAsync
            Return MyBase.Channel.GetCompanyBasicAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the whole EDM_GetCompanyBasicResponseMessage, from which the
        ''' array is read.
        ''' </summary>
        Public Function GetCompanyBasicAsync(ByVal GetCompanyRequest As SFaturaEDM.GetCompanyRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetCompanyBasicResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetCompanyRequestMessage = New SFaturaEDM.EDM_GetCompanyRequestMessage()
            inValue.GetCompanyRequest = GetCompanyRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetCompanyBasicAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards an EDM_GetEDefterRequestMessage to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetEDefter(ByVal request As SFaturaEDM.EDM_GetEDefterRequestMessage) As SFaturaEDM.EDM_GetEDefterResponseMessage Implements SFaturaEDM.EFaturaEDMPort.GetEDefter
            Return MyBase.Channel.GetEDefter(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of GetEDefterResponseList taken from the reply rather than a single
        ''' response object.
        ''' </summary>
        Public Function GetEDefter(ByVal GetEDefterRequest As SFaturaEDM.GetEDefterRequest) As SFaturaEDM.GetEDefterResponseList()
            Dim inValue As SFaturaEDM.EDM_GetEDefterRequestMessage = New SFaturaEDM.EDM_GetEDefterRequestMessage()
            inValue.GetEDefterRequest = GetEDefterRequest
            Dim retVal As SFaturaEDM.EDM_GetEDefterResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).GetEDefter(inValue)
            ' The reply member read here is GetEDefterBasicResponse, not GetEDefterResponse; code
            ' that reads the awaited message from GetEDefterAsync must use the same member name.
            Return retVal.GetEDefterBasicResponse
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for this message without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_GetEDefterAsync(ByVal request As SFaturaEDM.EDM_GetEDefterRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEDefterResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.GetEDefterAsync
            Return MyBase.Channel.GetEDefterAsync(request)
        End Function
        
        ''' <summary>
        ''' The result is the whole EDM_GetEDefterResponseMessage rather than the array.
        ''' </summary>
        Public Function GetEDefterAsync(ByVal GetEDefterRequest As SFaturaEDM.GetEDefterRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEDefterResponseMessage)
            Dim inValue As SFaturaEDM.EDM_GetEDefterRequestMessage = New SFaturaEDM.EDM_GetEDefterRequestMessage()
            inValue.GetEDefterRequest = GetEDefterRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).GetEDefterAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a prepared expense-slip message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoadExpenseSlip(ByVal request As SFaturaEDM.EDM_LoadExpenseSlipRequestMessage) As SFaturaEDM.EDM_LoadExpenseSlipResponseMessage Implements SFaturaEDM.EFaturaEDMPort.LoadExpenseSlip
            Return MyBase.Channel.LoadExpenseSlip(request)
        End Function
        
        ''' <summary>
        ''' Wraps a LoadExpenseSlipRequest and returns the LoadExpenseSlipResponse body of the
        ''' reply, holding the caller until it arrives.
        ''' </summary>
        Public Function LoadExpenseSlip(ByVal LoadExpenseSlipRequest As SFaturaEDM.LoadExpenseSlipRequest) As SFaturaEDM.LoadExpenseSlipResponse
            Dim inValue As SFaturaEDM.EDM_LoadExpenseSlipRequestMessage = New SFaturaEDM.EDM_LoadExpenseSlipRequestMessage()
            inValue.LoadExpenseSlipRequest = LoadExpenseSlipRequest
            ' Goes through the interface to the explicit LoadExpenseSlip member; a service fault
            ' is thrown here.
            Dim retVal As SFaturaEDM.EDM_LoadExpenseSlipResponseMessage = CType(Me,SFaturaEDM.EFaturaEDMPort).LoadExpenseSlip(inValue)
            Return retVal.LoadExpenseSlipResponse
        End Function
        
        ''' <summary>
        ''' Task form of the expense-slip call; failures surface when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SFaturaEDM_EFaturaEDMPort_LoadExpenseSlipAsync(ByVal request As SFaturaEDM.EDM_LoadExpenseSlipRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadExpenseSlipResponseMessage) Implements SFaturaEDM.EFaturaEDMPort.LoadExpenseSlipAsync
            Return MyBase.Channel.LoadExpenseSlipAsync(request)
        End Function
        
        ''' <summary>
        ''' The task completes with the full EDM_LoadExpenseSlipResponseMessage, whose
        ''' LoadExpenseSlipResponse member holds the body.
        ''' </summary>
        Public Function LoadExpenseSlipAsync(ByVal LoadExpenseSlipRequest As SFaturaEDM.LoadExpenseSlipRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadExpenseSlipResponseMessage)
            Dim inValue As SFaturaEDM.EDM_LoadExpenseSlipRequestMessage = New SFaturaEDM.EDM_LoadExpenseSlipRequestMessage()
            inValue.LoadExpenseSlipRequest = LoadExpenseSlipRequest
            Return CType(Me,SFaturaEDM.EFaturaEDMPort).LoadExpenseSlipAsync(inValue)
        End Function
    End Class
End Namespace
