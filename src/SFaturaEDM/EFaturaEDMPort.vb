Option Strict On
Option Explicit On


Namespace SFaturaEDM
    
    ''' <summary>
    ''' Declares the SOAP contract the client calls through. Every operation appears twice, once as
    ''' a blocking method and once as a Task-returning method ending in Async with the same Action,
    ''' and each method takes one request message class and returns one response message class
    ''' declared further down. The Namespace argument sets the contract's XML namespace.
    ''' ConfigurationName is the contract name an endpoint entry in configuration must give to be
    ''' matched to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="SFaturaEDM.EFaturaEDMPort")>  _
    Public Interface EFaturaEDMPort
        
        ''' <summary>
        ''' The Action is the contract namespace followed by the operation name, and it is sent as
        ''' the SOAP action of each Login request. An asterisk for ReplyAction means the reply's
        ''' action header is not matched against a fixed value. XmlSerializerFormat makes the
        ''' XmlSerializer read and write the messages instead of the data contract serializer, and
        ''' SupportFaults extends that to fault details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Login(ByVal request As SFaturaEDM.EDM_LoginRequestMessage) As SFaturaEDM.EDM_LoginResponseMessage
        
        ''' <summary>
        ''' Awaitable twin of Login. Its name is Login plus the Async suffix and its Action and
        ''' ReplyAction are identical, which lets the runtime join the two methods into one
        ''' operation, so a change to either attribute must be made on both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*")>  _
        Function LoginAsync(ByVal request As SFaturaEDM.EDM_LoginRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoginResponseMessage)
        
        ''' <summary>
        ''' Logout sends only the LogoutRequest element as its body, and nothing in the contract
        ''' ties it to an earlier Login. The caller must put the session data into the request
        ''' itself, as the example program does with the header it built from Login's reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Logout", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Logout(ByVal request As SFaturaEDM.EDM_LogoutRequestMessage) As SFaturaEDM.EDM_LogoutResponseMessage
        
        ''' <summary>
        ''' Task form of Logout, bound to it by name and matching Action; awaiting it yields the
        ''' same EDM_LogoutResponseMessage the blocking call returns, and a failed call surfaces
        ''' when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Logout", ReplyAction:="*")>  _
        Function LogoutAsync(ByVal request As SFaturaEDM.EDM_LogoutRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LogoutResponseMessage)
        
        ''' <summary>
        ''' LoadInvoice exchanges one LoadInvoiceRequest element for one LoadInvoiceResponse
        ''' element; its reply is a single object, unlike the array replies of GetInvoice or
        ''' GetEnvelope.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadInvoice(ByVal request As SFaturaEDM.EDM_LoadInvoiceRequestMessage) As SFaturaEDM.EDM_LoadInvoiceResponseMessage
        
        ''' <summary>
        ''' Asynchronous LoadInvoice; it uses the very same message classes, so editing either class
        ''' changes the messages of both methods at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadInvoice", ReplyAction:="*")>  _
        Function LoadInvoiceAsync(ByVal request As SFaturaEDM.EDM_LoadInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadInvoiceResponseMessage)
        
        ''' <summary>
        ''' LoadInvoiceModel's payload type is LoadInvoiceRequestModel, but the body element takes
        ''' the field name LoadInvoiceModelRequest, so the VB type name and the wire name differ
        ''' here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadInvoiceModel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadInvoiceModel(ByVal request As SFaturaEDM.EDM_LoadInvoiceModelRequestMessage) As SFaturaEDM.EDM_LoadInvoiceModelResponseMessage
        
        ''' <summary>
        ''' Asynchronous LoadInvoiceModel with the identical Action; the returned task completes
        ''' with the same response class as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadInvoiceModel", ReplyAction:="*")>  _
        Function LoadInvoiceModelAsync(ByVal request As SFaturaEDM.EDM_LoadInvoiceModelRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadInvoiceModelResponseMessage)
        
        ''' <summary>
        ''' SendInvoice carries a SendInvoiceRequest as its whole body. The example fills that with
        ''' the session header, a receiver and an INVOICE array whose CONTENT holds the UTF-8 bytes
        ''' of an XML document, and it ignores the single SendInvoiceResponse element that comes
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendInvoice(ByVal request As SFaturaEDM.EDM_SendInvoiceRequestMessage) As SFaturaEDM.EDM_SendInvoiceResponseMessage
        
        ''' <summary>
        ''' Task-returning SendInvoice; same Action text and same message classes, so the bytes on
        ''' the wire do not depend on which of the two methods is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendInvoice", ReplyAction:="*")>  _
        Function SendInvoiceAsync(ByVal request As SFaturaEDM.EDM_SendInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseMessage)
        
        ''' <summary>
        ''' GetInvoice answers with EDM_GetInvoiceResponse, whose body is an array of INVOICE items,
        ''' so one search can return several invoices or none. The example searches by UUID with
        ''' HEADER_ONLY set to Y and DIRECTION set to OUT, and prints each result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvoice(ByVal request As SFaturaEDM.EDM_GetInvoiceRequestMessage) As SFaturaEDM.EDM_GetInvoiceResponse
        
        ''' <summary>
        ''' Awaitable GetInvoice; the task's result holds the same INVOICE array as the blocking
        ''' reply, so callers still have to loop over it rather than expect one invoice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoice", ReplyAction:="*")>  _
        Function GetInvoiceAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceResponse)
        
        ''' <summary>
        ''' MarkInvoice trades one MarkInvoiceRequest element for one MarkInvoiceResponse element,
        ''' each carried by its own unwrapped message class below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MarkInvoice(ByVal request As SFaturaEDM.EDM_MarkInvoiceRequestMessage) As SFaturaEDM.EDM_MarkInvoiceResponseMessage
        
        ''' <summary>
        ''' Async form of MarkInvoice, paired with it by its Async-suffixed name and identical
        ''' Action; renaming one of the two without the other breaks that pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkInvoice", ReplyAction:="*")>  _
        Function MarkInvoiceAsync(ByVal request As SFaturaEDM.EDM_MarkInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MarkInvoiceResponseMessage)
        
        ''' <summary>
        ''' GetUserList sends a GetUserListRequest and reads one GetUserListResponse object, not an
        ''' array at this level; any list inside it is defined by that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserList(ByVal request As SFaturaEDM.EDM_GetUserListRequestMessage) As SFaturaEDM.EDM_GetUserListResponseMessage
        
        ''' <summary>
        ''' Task form of GetUserList with the same Action and message classes, so both produce
        ''' identical request bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserList", ReplyAction:="*")>  _
        Function GetUserListAsync(ByVal request As SFaturaEDM.EDM_GetUserListRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetUserListResponseMessage)
        
        ''' <summary>
        ''' GetUserListBinary is its own operation with its own Action and its own request and
        ''' response types. It shares no message class with GetUserList, so changes to one leave the
        ''' other as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserListBinary", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserListBinary(ByVal request As SFaturaEDM.EDM_GetUserListBinaryRequestMessage) As SFaturaEDM.EDM_GetUserListBinaryResponseMessage
        
        ''' <summary>
        ''' Awaitable GetUserListBinary; the Action string must stay identical to the blocking
        ''' method's for the two to remain one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserListBinary", ReplyAction:="*")>  _
        Function GetUserListBinaryAsync(ByVal request As SFaturaEDM.EDM_GetUserListBinaryRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetUserListBinaryResponseMessage)
        
        ''' <summary>
        ''' CheckUser's reply body is an array of GIBUSER items, so a single check can produce
        ''' several matches or an empty result; the request is one CheckUserRequest element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckUser(ByVal request As SFaturaEDM.EDM_CheckUserRequestMessage) As SFaturaEDM.EDM_CheckUserResponse
        
        ''' <summary>
        ''' Asynchronous CheckUser; its task result is the same EDM_CheckUserResponse holding the
        ''' GIBUSER array, read the same way as the blocking reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckUser", ReplyAction:="*")>  _
        Function CheckUserAsync(ByVal request As SFaturaEDM.EDM_CheckUserRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CheckUserResponse)
        
        ''' <summary>
        ''' GetInvoiceStatus exchanges one GetInvoiceStatusRequest element for one
        ''' GetInvoiceStatusResponse element, both in the contract namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoiceStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvoiceStatus(ByVal request As SFaturaEDM.EDM_GetInvoiceStatusRequestMessage) As SFaturaEDM.EDM_GetInvoiceStatusResponseMessage
        
        ''' <summary>
        ''' Task form of GetInvoiceStatus, bound to it by the Async name and the matching Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoiceStatus", ReplyAction:="*")>  _
        Function GetInvoiceStatusAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceStatusRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceStatusResponseMessage)
        
        ''' <summary>
        ''' SetInvoiceStatus uses the same single-element request and reply shape as
        ''' GetInvoiceStatus, but with its own Action and its own message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetInvoiceStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetInvoiceStatus(ByVal request As SFaturaEDM.EDM_SetInvoiceStatusRequestMessage) As SFaturaEDM.EDM_SetInvoiceStatusResponseMessage
        
        ''' <summary>
        ''' Awaitable SetInvoiceStatus; identical Action and ReplyAction keep it joined to the
        ''' blocking method as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetInvoiceStatus", ReplyAction:="*")>  _
        Function SetInvoiceStatusAsync(ByVal request As SFaturaEDM.EDM_SetInvoiceStatusRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SetInvoiceStatusResponseMessage)
        
        ''' <summary>
        ''' PrepareInvoiceResponse returns an array of base64Binary items instead of one object; its
        ''' class names repeat Response because the operation name already ends in Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PrepareInvoiceResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrepareInvoiceResponse(ByVal request As SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage) As SFaturaEDM.EDM_PrepareInvoiceResponseResponse
        
        ''' <summary>
        ''' Async PrepareInvoiceResponse; the task yields the same base64Binary array as the
        ''' blocking call, including the case where it is empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PrepareInvoiceResponse", ReplyAction:="*")>  _
        Function PrepareInvoiceResponseAsync(ByVal request As SFaturaEDM.EDM_PrepareInvoiceResponseRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_PrepareInvoiceResponseResponse)
        
        ''' <summary>
        ''' SendInvoiceResponse posts one SendInvoiceResponseRequest element and reads one
        ''' SendInvoiceResponseResponse element; the doubled Response in these names is easy to mix
        ''' up with PrepareInvoiceResponse's types when picking a class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendInvoiceResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendInvoiceResponse(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseRequestMessage) As SFaturaEDM.EDM_SendInvoiceResponseResponseMessage
        
        ''' <summary>
        ''' Task form of SendInvoiceResponse with the matching Action and the same two message
        ''' classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendInvoiceResponse", ReplyAction:="*")>  _
        Function SendInvoiceResponseAsync(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseResponseMessage)
        
        ''' <summary>
        ''' SendInvoiceResponseWithServerSign has an Action and message classes of its own; the
        ''' shared prefix with SendInvoiceResponse does not make them one operation or let their
        ''' messages be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendInvoiceResponseWithServerSign", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendInvoiceResponseWithServerSign(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage) As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignResponseMessage
        
        ''' <summary>
        ''' Awaitable SendInvoiceResponseWithServerSign, joined to the blocking method by its Async
        ''' name and identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendInvoiceResponseWithServerSign", ReplyAction:="*")>  _
        Function SendInvoiceResponseWithServerSignAsync(ByVal request As SFaturaEDM.EDM_SendInvoiceResponseWithServerSignRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SendInvoiceResponseWithServerSignResponseMessage)
        
        ''' <summary>
        ''' GetEnvelope's reply is an array of ENVELOPE items, so several envelopes or none may come
        ''' back for one request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEnvelope", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEnvelope(ByVal request As SFaturaEDM.EDM_GetEnvelopeRequestMessage) As SFaturaEDM.EDM_GetEnvelopeResponse
        
        ''' <summary>
        ''' Async GetEnvelope; the result is the same ENVELOPE array, and faults arrive when the
        ''' task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEnvelope", ReplyAction:="*")>  _
        Function GetEnvelopeAsync(ByVal request As SFaturaEDM.EDM_GetEnvelopeRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEnvelopeResponse)
        
        ''' <summary>
        ''' MarkEnvelope exchanges single MarkEnvelopeRequest and MarkEnvelopeResponse elements, the
        ''' same shape MarkInvoice uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkEnvelope", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MarkEnvelope(ByVal request As SFaturaEDM.EDM_MarkEnvelopeRequestMessage) As SFaturaEDM.EDM_MarkEnvelopeResponseMessage
        
        ''' <summary>
        ''' Task form of MarkEnvelope with the same Action and message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkEnvelope", ReplyAction:="*")>  _
        Function MarkEnvelopeAsync(ByVal request As SFaturaEDM.EDM_MarkEnvelopeRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MarkEnvelopeResponseMessage)
        
        ''' <summary>
        ''' GetEnvelopeStatus also replies with an ENVELOPE array, the same item type GetEnvelope
        ''' uses, so both results can be handled by one routine.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEnvelopeStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEnvelopeStatus(ByVal request As SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage) As SFaturaEDM.EDM_GetEnvelopeStatusResponse
        
        ''' <summary>
        ''' Awaitable GetEnvelopeStatus; same Action, same ENVELOPE array result as the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEnvelopeStatus", ReplyAction:="*")>  _
        Function GetEnvelopeStatusAsync(ByVal request As SFaturaEDM.EDM_GetEnvelopeStatusRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEnvelopeStatusResponse)
        
        ''' <summary>
        ''' getApplicationResponse starts with a lowercase letter in both the method name and the
        ''' Action, and its message classes drop the EDM_ prefix. Action matching compares the exact
        ''' text, so the case must be kept as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/getApplicationResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function getApplicationResponse(ByVal request As SFaturaEDM.getApplicationResponseRequest) As SFaturaEDM.getApplicationResponseResponse
        
        ''' <summary>
        ''' Async getApplicationResponse, paired by name with the lowercase operation above; the
        ''' Async suffix is appended to that exact name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/getApplicationResponse", ReplyAction:="*")>  _
        Function getApplicationResponseAsync(ByVal request As SFaturaEDM.getApplicationResponseRequest) As System.Threading.Tasks.Task(Of SFaturaEDM.getApplicationResponseResponse)
        
        ''' <summary>
        ''' CancelInvoice exchanges one CancelInvoiceRequest element for one CancelInvoiceResponse
        ''' element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CancelInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelInvoice(ByVal request As SFaturaEDM.EDM_CancelInvoiceRequestMessage) As SFaturaEDM.EDM_CancelInvoiceResponseMessage
        
        ''' <summary>
        ''' Task form of CancelInvoice with the same Action and messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CancelInvoice", ReplyAction:="*")>  _
        Function CancelInvoiceAsync(ByVal request As SFaturaEDM.EDM_CancelInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CancelInvoiceResponseMessage)
        
        ''' <summary>
        ''' The method and its Action are spelled DeCanceArchivelInvoice, while the messages are the
        ''' EDM_DeCancelInvoice classes. Because the Action is stated explicitly, the wire text
        ''' comes from the attribute and not from the method name. The async method pairs with this
        ''' one by name, so any rename must touch both methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeCanceArchivelInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeCanceArchivelInvoice(ByVal request As SFaturaEDM.EDM_DeCancelInvoiceRequestMessage) As SFaturaEDM.EDM_DeCancelInvoiceResponseMessage
        
        ''' <summary>
        ''' Asynchronous DeCanceArchivelInvoice; its name must stay the blocking name plus Async for
        ''' the pairing to hold.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/DeCanceArchivelInvoice", ReplyAction:="*")>  _
        Function DeCanceArchivelInvoiceAsync(ByVal request As SFaturaEDM.EDM_DeCancelInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_DeCancelInvoiceResponseMessage)
        
        ''' <summary>
        ''' ObjectionInvoice sends one ObjectionInvoiceRequest element and reads one
        ''' ObjectionInvoiceResponse element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ObjectionInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ObjectionInvoice(ByVal request As SFaturaEDM.EDM_ObjectionInvoiceRequestMessage) As SFaturaEDM.EDM_ObjectionInvoiceResponseMessage
        
        ''' <summary>
        ''' Task form of ObjectionInvoice with the matching Action and the same message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ObjectionInvoice", ReplyAction:="*")>  _
        Function ObjectionInvoiceAsync(ByVal request As SFaturaEDM.EDM_ObjectionInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_ObjectionInvoiceResponseMessage)
        
        ''' <summary>
        ''' GetSessionInfo exchanges single GetSessionInfoRequest and GetSessionInfoResponse
        ''' elements; its message classes declare no header member, so any session data has to
        ''' travel inside those elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSessionInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSessionInfo(ByVal request As SFaturaEDM.EDM_GetSessionInfoRequestMessage) As SFaturaEDM.EDM_GetSessionInfoResponseMessage
        
        ''' <summary>
        ''' Awaitable GetSessionInfo with the same Action, returning the same response class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSessionInfo", ReplyAction:="*")>  _
        Function GetSessionInfoAsync(ByVal request As SFaturaEDM.EDM_GetSessionInfoRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetSessionInfoResponseMessage)
        
        ''' <summary>
        ''' EmailInvoice exchanges single EmailInvoiceRequest and EmailInvoiceResponse elements in
        ''' the contract namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailInvoice(ByVal request As SFaturaEDM.EDM_EmailInvoiceRequestMessage) As SFaturaEDM.EDM_EmailInvoiceResponseMessage
        
        ''' <summary>
        ''' Task form of EmailInvoice, paired by name and identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailInvoice", ReplyAction:="*")>  _
        Function EmailInvoiceAsync(ByVal request As SFaturaEDM.EDM_EmailInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_EmailInvoiceResponseMessage)
        
        ''' <summary>
        ''' ArchiveInvoice replies with one ArchiveInvoiceResponse object, whereas SetArchiveInvoice
        ''' below replies with an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ArchiveInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArchiveInvoice(ByVal request As SFaturaEDM.EDM_ArchiveInvoiceRequestMessage) As SFaturaEDM.EDM_ArchiveInvoiceResponseMessage
        
        ''' <summary>
        ''' Async ArchiveInvoice with the same Action and message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ArchiveInvoice", ReplyAction:="*")>  _
        Function ArchiveInvoiceAsync(ByVal request As SFaturaEDM.EDM_ArchiveInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_ArchiveInvoiceResponseMessage)
        
        ''' <summary>
        ''' SetArchiveInvoice's reply body is an array of SetArchiveInvoiceResponseList items, so
        ''' one call can report several results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetArchiveInvoice", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SetArchiveInvoice(ByVal request As SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage) As SFaturaEDM.EDM_SetArchiveInvoiceResponseMessage
        
        ''' <summary>
        ''' Awaitable SetArchiveInvoice; the task yields the same array as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SetArchiveInvoice", ReplyAction:="*")>  _
        Function SetArchiveInvoiceAsync(ByVal request As SFaturaEDM.EDM_SetArchiveInvoiceRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_SetArchiveInvoiceResponseMessage)
        
        ''' <summary>
        ''' CheckCounter's response class, like GetInvoice's, lacks the Message suffix, yet it holds
        ''' one CheckCounterResponse object rather than an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckCounter", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckCounter(ByVal request As SFaturaEDM.EDM_CheckCounterRequestMessage) As SFaturaEDM.EDM_CheckCounterResponse
        
        ''' <summary>
        ''' Task form of CheckCounter, bound by name and matching Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckCounter", ReplyAction:="*")>  _
        Function CheckCounterAsync(ByVal request As SFaturaEDM.EDM_CheckCounterRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_CheckCounterResponse)
        
        ''' <summary>
        ''' GetInvoiceSerial exchanges single GetInvoiceSerialRequest and GetInvoiceSerialResponse
        ''' elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoiceSerial", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvoiceSerial(ByVal request As SFaturaEDM.EDM_GetInvoiceSerialRequestMessage) As SFaturaEDM.EDM_GetInvoiceSerialResponseMessage
        
        ''' <summary>
        ''' Async GetInvoiceSerial with the matching Action and the same message classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoiceSerial", ReplyAction:="*")>  _
        Function GetInvoiceSerialAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceSerialRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceSerialResponseMessage)
        
        ''' <summary>
        ''' GetInvoiceResponseDate exchanges single request and response elements named after its
        ''' own message fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoiceResponseDate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvoiceResponseDate(ByVal request As SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage) As SFaturaEDM.EDM_GetInvoiceResponseDateResponseMessage
        
        ''' <summary>
        ''' Task form of GetInvoiceResponseDate, joined to it by name and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetInvoiceResponseDate", ReplyAction:="*")>  _
        Function GetInvoiceResponseDateAsync(ByVal request As SFaturaEDM.EDM_GetInvoiceResponseDateRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetInvoiceResponseDateResponseMessage)
        
        ''' <summary>
        ''' GetStok follows the single-element request and reply pattern with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStok", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStok(ByVal request As SFaturaEDM.EDM_GetStokRequestMessage) As SFaturaEDM.EDM_GetStokResponseMessage
        
        ''' <summary>
        ''' Async GetStok, paired with the blocking method by the Async suffix and identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetStok", ReplyAction:="*")>  _
        Function GetStokAsync(ByVal request As SFaturaEDM.EDM_GetStokRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetStokResponseMessage)
        
        ''' <summary>
        ''' GetTurmob follows the same single-element pattern with its own request and response
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTurmob", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTurmob(ByVal request As SFaturaEDM.EDM_GetTurmobRequestMessage) As SFaturaEDM.EDM_GetTurmobResponseMessage
        
        ''' <summary>
        ''' Async GetTurmob, paired by name and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetTurmob", ReplyAction:="*")>  _
        Function GetTurmobAsync(ByVal request As SFaturaEDM.EDM_GetTurmobRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetTurmobResponseMessage)
        
        ''' <summary>
        ''' The operation is named GetErpsInv, but its messages are the EDM_GetErp classes and its
        ''' body elements are GetErpRequest and GetErpResponse, so search by those names, not by the
        ''' operation's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetErpsInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetErpsInv(ByVal request As SFaturaEDM.EDM_GetErpRequestMessage) As SFaturaEDM.EDM_GetErpResponseMessage
        
        ''' <summary>
        ''' Task form of GetErpsInv; the pairing follows the method name GetErpsInv, not the message
        ''' names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetErpsInv", ReplyAction:="*")>  _
        Function GetErpsInvAsync(ByVal request As SFaturaEDM.EDM_GetErpRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetErpResponseMessage)
        
        ''' <summary>
        ''' orderService is one of the operations whose messages carry a SOAP header: both VF_oRDER
        ''' classes put a vfExtendedHeader in the header, and the orderService or
        ''' orderServiceResponse element in the body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/orderService", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function orderService(ByVal request As SFaturaEDM.VF_oRDERRequestMessage) As SFaturaEDM.VF_oRDERResponseMessage
        
        ''' <summary>
        ''' Asynchronous orderService; the header member travels the same way when called through
        ''' the task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/orderService", ReplyAction:="*")>  _
        Function orderServiceAsync(ByVal request As SFaturaEDM.VF_oRDERRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_oRDERResponseMessage)
        
        ''' <summary>
        ''' updateService uses the same header plus body shape as orderService, with a
        ''' vfExtendedHeader in both directions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/updateService", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateService(ByVal request As SFaturaEDM.VF_updateRequestMessage) As SFaturaEDM.VF_updateResponseMessage
        
        ''' <summary>
        ''' Task form of updateService with the same Action and header-bearing messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/updateService", ReplyAction:="*")>  _
        Function updateServiceAsync(ByVal request As SFaturaEDM.VF_updateRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_updateResponseMessage)
        
        ''' <summary>
        ''' postEvent differs from the other header-carrying operations: its request sends a
        ''' vfHeader, while its reply carries a vfExtendedHeader.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/postEvent", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function postEvent(ByVal request As SFaturaEDM.VF_eventRequestMessage) As SFaturaEDM.VF_eventResponseMessage
        
        ''' <summary>
        ''' Awaitable postEvent with the same Action; the two differing header types apply here as
        ''' well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/postEvent", ReplyAction:="*")>  _
        Function postEventAsync(ByVal request As SFaturaEDM.VF_eventRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.VF_eventResponseMessage)
        
        ''' <summary>
        ''' MaliMusavirList answers with an array of MaliMusavirList items; the item type shares the
        ''' operation's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MaliMusavirList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MaliMusavirList(ByVal request As SFaturaEDM.EDM_MaliMusavirListRequestMessage) As SFaturaEDM.EDM_MaliMusavirListResponseMessage
        
        ''' <summary>
        ''' Task form of MaliMusavirList, returning the same array-bearing response class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MaliMusavirList", ReplyAction:="*")>  _
        Function MaliMusavirListAsync(ByVal request As SFaturaEDM.EDM_MaliMusavirListRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_MaliMusavirListResponseMessage)
        
        ''' <summary>
        ''' GetCompanyBasic takes EDM_GetCompanyRequestMessage, whose name lacks Basic, and answers
        ''' with an array of GetCompanyBasicResponseList items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCompanyBasic", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanyBasic(ByVal request As SFaturaEDM.EDM_GetCompanyRequestMessage) As SFaturaEDM.EDM_GetCompanyBasicResponseMessage
        
        ''' <summary>
        ''' Async GetCompanyBasic with the same request class and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetCompanyBasic", ReplyAction:="*")>  _
        Function GetCompanyBasicAsync(ByVal request As SFaturaEDM.EDM_GetCompanyRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetCompanyBasicResponseMessage)
        
        ''' <summary>
        ''' GetEDefter's reply is an array of GetEDefterResponseList items carried in an element
        ''' named GetEDefterBasicResponse, not GetEDefterResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEDefter", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEDefter(ByVal request As SFaturaEDM.EDM_GetEDefterRequestMessage) As SFaturaEDM.EDM_GetEDefterResponseMessage
        
        ''' <summary>
        ''' Task form of GetEDefter, returning the same array-bearing response class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetEDefter", ReplyAction:="*")>  _
        Function GetEDefterAsync(ByVal request As SFaturaEDM.EDM_GetEDefterRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_GetEDefterResponseMessage)
        
        ''' <summary>
        ''' LoadExpenseSlip exchanges single LoadExpenseSlipRequest and LoadExpenseSlipResponse
        ''' elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadExpenseSlip", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadExpenseSlip(ByVal request As SFaturaEDM.EDM_LoadExpenseSlipRequestMessage) As SFaturaEDM.EDM_LoadExpenseSlipResponseMessage
        
        ''' <summary>
        ''' Asynchronous LoadExpenseSlip, the last pair in the contract, joined to the blocking
        ''' method by name and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadExpenseSlip", ReplyAction:="*")>  _
        Function LoadExpenseSlipAsync(ByVal request As SFaturaEDM.EDM_LoadExpenseSlipRequestMessage) As System.Threading.Tasks.Task(Of SFaturaEDM.EDM_LoadExpenseSlipResponseMessage)
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoginRequestMessage
        
        ''' <summary>
        ''' IsWrapped false on this class means no wrapper element is added, so this field's element
        ''' is the entire SOAP body of a Login call. The element is named LoginRequest after the
        ''' field and qualified by the contract namespace. The class is Partial, and EditorBrowsable
        ''' Advanced hides it from default code-completion lists.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginRequest As SFaturaEDM.LoginRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoginResponseMessage
        
        ''' <summary>
        ''' The whole Login reply body maps onto this one field; with a single body member, Order 0
        ''' only fixes its position and has nothing to sort against.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginResponse As SFaturaEDM.LoginResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LogoutRequestMessage
        
        ''' <summary>
        ''' Carries the LogoutRequest element as the full request body; every message class in this
        ''' namespace uses this same unwrapped layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LogoutRequest As SFaturaEDM.LogoutRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LogoutResponseMessage
        
        ''' <summary>
        ''' Receives the LogoutResponse element of the reply. The attribute gives no Name, so
        ''' renaming this field would change the element name the reply is read by.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LogoutResponse As SFaturaEDM.LogoutResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadInvoiceRequestMessage
        
        ''' <summary>
        ''' The field name LoadInvoiceRequest is also the body element name, so it has to match the
        ''' element the service expects, letter for letter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadInvoiceRequest As SFaturaEDM.LoadInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadInvoiceResponseMessage
        
        ''' <summary>
        ''' Holds the single LoadInvoiceResponse object read from the reply body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadInvoiceResponse As SFaturaEDM.LoadInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadInvoiceModelRequestMessage
        
        ''' <summary>
        ''' The element is named LoadInvoiceModelRequest after this field even though its type is
        ''' LoadInvoiceRequestModel; the serializer writes the type's members inside that element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadInvoiceModelRequest As SFaturaEDM.LoadInvoiceRequestModel
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadInvoiceModelResponseMessage
        
        ''' <summary>
        ''' Single LoadInvoiceModelResponse object from the reply; the element must be in the
        ''' contract namespace to be matched to this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadInvoiceModelResponse As SFaturaEDM.LoadInvoiceModelResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendInvoiceRequestMessage
        
        ''' <summary>
        ''' Body of a SendInvoice call: the SendInvoiceRequest holding the header, receiver and
        ''' invoices is written out as the only element of the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendInvoiceRequest As SFaturaEDM.SendInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendInvoiceResponseMessage
        
        ''' <summary>
        ''' Holds the SendInvoiceResponse element read back after a send.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendInvoiceResponse As SFaturaEDM.SendInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceRequestMessage
        
        ''' <summary>
        ''' The GetInvoiceRequest, with the search key and HEADER_ONLY flag the example sets, is the
        ''' sole body element of a GetInvoice call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceRequest As SFaturaEDM.GetInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceResponse
        
        ''' <summary>
        ''' Because of XmlArrayItem, the body element is GetInvoiceResponse and each INVOICE child
        ''' becomes one array entry. The Unqualified form means those children carry no namespace. A
        ''' reply with two INVOICE children gives an array of length two. IsNullable false means a
        ''' null entry is not written as a nil element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("INVOICE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetInvoiceResponse() As SFaturaEDM.INVOICE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkInvoiceRequestMessage
        
        ''' <summary>
        ''' Sole body element of MarkInvoice, named MarkInvoiceRequest after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkInvoiceRequest As SFaturaEDM.MarkInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkInvoiceResponseMessage
        
        ''' <summary>
        ''' One MarkInvoiceResponse object from the reply body; no array handling applies here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkInvoiceResponse As SFaturaEDM.MarkInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListRequestMessage
        
        ''' <summary>
        ''' GetUserListRequest is written as the whole request body, in the contract namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListRequest As SFaturaEDM.GetUserListRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListResponseMessage
        
        ''' <summary>
        ''' Receives one GetUserListResponse object; any collection of users lies inside that type,
        ''' not in this message class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListResponse As SFaturaEDM.GetUserListResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListBinaryRequestMessage
        
        ''' <summary>
        ''' Request body for GetUserListBinary, under an element name separate from GetUserList's.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListBinaryRequest As SFaturaEDM.GetUserListBinaryRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListBinaryResponseMessage
        
        ''' <summary>
        ''' Holds the GetUserListBinaryResponse object read from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListBinaryResponse As SFaturaEDM.GetUserListBinaryResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckUserRequestMessage
        
        ''' <summary>
        ''' CheckUserRequest is the entire request body of CheckUser.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckUserRequest As SFaturaEDM.CheckUserRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckUserResponse
        
        ''' <summary>
        ''' The reply body is a CheckUserResponse element whose unqualified GIBUSER children fill
        ''' this array one by one; three GIBUSER children yield three entries, in document order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("GIBUSER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public CheckUserResponse() As SFaturaEDM.GIBUSER
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceStatusRequestMessage
        
        ''' <summary>
        ''' GetInvoiceStatusRequest is written as the only body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceStatusRequest As SFaturaEDM.GetInvoiceStatusRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceStatusResponseMessage
        
        ''' <summary>
        ''' Holds the single GetInvoiceStatusResponse object of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceStatusResponse As SFaturaEDM.GetInvoiceStatusResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SetInvoiceStatusRequestMessage
        
        ''' <summary>
        ''' SetInvoiceStatusRequest forms the whole body of a SetInvoiceStatus call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetInvoiceStatusRequest As SFaturaEDM.SetInvoiceStatusRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SetInvoiceStatusResponseMessage
        
        ''' <summary>
        ''' Single SetInvoiceStatusResponse object from the reply body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetInvoiceStatusResponse As SFaturaEDM.SetInvoiceStatusResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_PrepareInvoiceResponseRequestMessage
        
        ''' <summary>
        ''' PrepareInvoiceResponseRequest is the entire body of the PrepareInvoiceResponse call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PrepareInvoiceResponseRequest As SFaturaEDM.PrepareInvoiceResponseRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_PrepareInvoiceResponseResponse
        
        ''' <summary>
        ''' Each unqualified base64Binary child of the PrepareInvoiceResponseResponse element
        ''' becomes one entry of this array; those items are the same base64Binary type the example
        ''' uses to carry invoice content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("base64Binary", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public PrepareInvoiceResponseResponse() As SFaturaEDM.base64Binary
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendInvoiceResponseRequestMessage
        
        ''' <summary>
        ''' SendInvoiceResponseRequest is written as the only body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendInvoiceResponseRequest As SFaturaEDM.SendInvoiceResponseRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendInvoiceResponseResponseMessage
        
        ''' <summary>
        ''' Holds the SendInvoiceResponseResponse object; the doubled Response in the element name
        ''' comes from this field's name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendInvoiceResponseResponse As SFaturaEDM.SendInvoiceResponseResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendInvoiceResponseWithServerSignRequestMessage
        
        ''' <summary>
        ''' Request body for the server-signed variant, under an element named after this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendInvoiceResponseWithServerSignRequest As SFaturaEDM.SendInvoiceResponseWithServerSignRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendInvoiceResponseWithServerSignResponseMessage
        
        ''' <summary>
        ''' Single SendInvoiceResponseWithServerSignResponse object from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendInvoiceResponseWithServerSignResponse As SFaturaEDM.SendInvoiceResponseWithServerSignResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetEnvelopeRequestMessage
        
        ''' <summary>
        ''' GetEnvelopeRequest is the only element of the request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetEnvelopeRequest As SFaturaEDM.GetEnvelopeRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetEnvelopeResponse
        
        ''' <summary>
        ''' ENVELOPE children of the GetEnvelopeResponse element fill this array; they are
        ''' unqualified, so they carry no namespace even though the wrapper element is in the
        ''' contract namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("ENVELOPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetEnvelopeResponse() As SFaturaEDM.ENVELOPE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkEnvelopeRequestMessage
        
        ''' <summary>
        ''' MarkEnvelopeRequest is the entire body of MarkEnvelope.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkEnvelopeRequest As SFaturaEDM.MarkEnvelopeRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkEnvelopeResponseMessage
        
        ''' <summary>
        ''' Holds the single MarkEnvelopeResponse object of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkEnvelopeResponse As SFaturaEDM.MarkEnvelopeResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetEnvelopeStatusRequestMessage
        
        ''' <summary>
        ''' GetEnvelopeStatusRequest forms the whole request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetEnvelopeStatusRequest As SFaturaEDM.GetEnvelopeStatusRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetEnvelopeStatusResponse
        
        ''' <summary>
        ''' Same ENVELOPE item type and unqualified form as GetEnvelope's reply, but read from an
        ''' element named GetEnvelopeStatusResponse after this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("ENVELOPE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetEnvelopeStatusResponse() As SFaturaEDM.ENVELOPE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getApplicationResponseRequest
        
        ''' <summary>
        ''' The body element is getAppRespRequest, shorter than the operation name, with type
        ''' getAppRespRequestType; the wire name follows the field, not the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getAppRespRequest As SFaturaEDM.getAppRespRequestType
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getApplicationResponseResponse
        
        ''' <summary>
        ''' The reply element getAppRespResponse maps onto one getAppRespResponseType object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public getAppRespResponse As SFaturaEDM.getAppRespResponseType
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CancelInvoiceRequestMessage
        
        ''' <summary>
        ''' CancelInvoiceRequest is the entire request body of CancelInvoice.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CancelInvoiceRequest As SFaturaEDM.CancelInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CancelInvoiceResponseMessage
        
        ''' <summary>
        ''' Holds the single CancelInvoiceResponse object from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CancelInvoiceResponse As SFaturaEDM.CancelInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_DeCancelInvoiceRequestMessage
        
        ''' <summary>
        ''' The body element here is DeCancelInvoiceRequest, named after the field and independent
        ''' of the DeCanceArchivelInvoice operation name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeCancelInvoiceRequest As SFaturaEDM.DeCancelInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_DeCancelInvoiceResponseMessage
        
        ''' <summary>
        ''' Single DeCancelInvoiceResponse object read from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public DeCancelInvoiceResponse As SFaturaEDM.DeCancelInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_ObjectionInvoiceRequestMessage
        
        ''' <summary>
        ''' ObjectionInvoiceRequest is the whole request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ObjectionInvoiceRequest As SFaturaEDM.ObjectionInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_ObjectionInvoiceResponseMessage
        
        ''' <summary>
        ''' Holds the ObjectionInvoiceResponse object of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ObjectionInvoiceResponse As SFaturaEDM.ObjectionInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetSessionInfoRequestMessage
        
        ''' <summary>
        ''' GetSessionInfoRequest is the only element in the body; this message declares no header
        ''' members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSessionInfoRequest As SFaturaEDM.GetSessionInfoRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetSessionInfoResponseMessage
        
        ''' <summary>
        ''' Single GetSessionInfoResponse object from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSessionInfoResponse As SFaturaEDM.GetSessionInfoResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_EmailInvoiceRequestMessage
        
        ''' <summary>
        ''' EmailInvoiceRequest is written as the entire request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EmailInvoiceRequest As SFaturaEDM.EmailInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_EmailInvoiceResponseMessage
        
        ''' <summary>
        ''' Holds the EmailInvoiceResponse object read back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EmailInvoiceResponse As SFaturaEDM.EmailInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_ArchiveInvoiceRequestMessage
        
        ''' <summary>
        ''' ArchiveInvoiceRequest forms the whole body of ArchiveInvoice.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ArchiveInvoiceRequest As SFaturaEDM.ArchiveInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_ArchiveInvoiceResponseMessage
        
        ''' <summary>
        ''' Single ArchiveInvoiceResponse object, unlike SetArchiveInvoice's array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ArchiveInvoiceResponse As SFaturaEDM.ArchiveInvoiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SetArchiveInvoiceRequestMessage
        
        ''' <summary>
        ''' SetArchiveInvoiceRequest is the only body element of the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SetArchiveInvoiceRequest As SFaturaEDM.SetArchiveInvoiceRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SetArchiveInvoiceResponseMessage
        
        ''' <summary>
        ''' Unqualified SetArchiveInvoiceResponseList children of the SetArchiveInvoiceResponse
        ''' element fill this array, one entry per child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("SetArchiveInvoiceResponseList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public SetArchiveInvoiceResponse() As SFaturaEDM.SetArchiveInvoiceResponseList
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckCounterRequestMessage
        
        ''' <summary>
        ''' CheckCounterRequest is written as the whole request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckCounterRequest As SFaturaEDM.CheckCounterRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckCounterResponse
        
        ''' <summary>
        ''' One CheckCounterResponse object, not an array, though the class name has the same form
        ''' as the array replies above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckCounterResponse As SFaturaEDM.CheckCounterResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceSerialRequestMessage
        
        ''' <summary>
        ''' GetInvoiceSerialRequest is the entire request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceSerialRequest As SFaturaEDM.GetInvoiceSerialRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceSerialResponseMessage
        
        ''' <summary>
        ''' Holds the single GetInvoiceSerialResponse object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceSerialResponse As SFaturaEDM.GetInvoiceSerialResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceResponseDateRequestMessage
        
        ''' <summary>
        ''' GetInvoiceResponseDateRequest is the only body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceResponseDateRequest As SFaturaEDM.GetInvoiceResponseDateRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetInvoiceResponseDateResponseMessage
        
        ''' <summary>
        ''' Single GetInvoiceResponseDateResponse object from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetInvoiceResponseDateResponse As SFaturaEDM.GetInvoiceResponseDateResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetStokRequestMessage
        
        ''' <summary>
        ''' GetStokRequest forms the whole request body of GetStok.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetStokRequest As SFaturaEDM.GetStokRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetStokResponseMessage
        
        ''' <summary>
        ''' Holds the GetStokResponse object of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetStokResponse As SFaturaEDM.GetStokResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetTurmobRequestMessage
        
        ''' <summary>
        ''' GetTurmobRequest is the entire request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetTurmobRequest As SFaturaEDM.GetTurmobRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetTurmobResponseMessage
        
        ''' <summary>
        ''' Single GetTurmobResponse object from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetTurmobResponse As SFaturaEDM.GetTurmobResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetErpRequestMessage
        
        ''' <summary>
        ''' GetErpRequest is the body element GetErpsInv sends; its name comes from this field, not
        ''' from the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetErpRequest As SFaturaEDM.GetErpRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetErpResponseMessage
        
        ''' <summary>
        ''' Holds the GetErpResponse object returned by GetErpsInv.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetErpResponse As SFaturaEDM.GetErpResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VF_oRDERRequestMessage
        
        ''' <summary>
        ''' MessageHeader puts vfExtendedHeader into the SOAP header, in the contract namespace,
        ''' rather than into the body; the body still holds only the orderService element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public vfExtendedHeader As SFaturaEDM.vfExtendedHeader
        
        ''' <summary>
        ''' orderService is the sole body element; Order 0 ranks it among body members only, since
        ''' header members are placed separately.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public orderService As SFaturaEDM.orderService
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VF_oRDERResponseMessage
        
        ''' <summary>
        ''' The reply also carries a vfExtendedHeader in its SOAP header, read into this field
        ''' alongside the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public vfExtendedHeader As SFaturaEDM.vfExtendedHeader
        
        ''' <summary>
        ''' orderServiceResponse is the only body element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public orderServiceResponse As SFaturaEDM.orderServiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VF_updateRequestMessage
        
        ''' <summary>
        ''' Header member of updateService's request: vfExtendedHeader goes in the SOAP header,
        ''' apart from the body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public vfExtendedHeader As SFaturaEDM.vfExtendedHeader
        
        ''' <summary>
        ''' updateService is the request's single body element, named after this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public updateService As SFaturaEDM.updateService
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VF_updateResponseMessage
        
        ''' <summary>
        ''' vfExtendedHeader read from the reply's SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public vfExtendedHeader As SFaturaEDM.vfExtendedHeader
        
        ''' <summary>
        ''' updateServiceResponse is the single body element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public updateServiceResponse As SFaturaEDM.updateServiceResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VF_eventRequestMessage
        
        ''' <summary>
        ''' Unlike the other request messages with headers, postEvent's request sends a vfHeader,
        ''' not a vfExtendedHeader, in the SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public vfHeader As SFaturaEDM.vfHeader
        
        ''' <summary>
        ''' PostEventRequest is the body element; it is capitalised, unlike the operation name
        ''' postEvent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PostEventRequest As SFaturaEDM.PostEventRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class VF_eventResponseMessage
        
        ''' <summary>
        ''' PostEventResponse is the body of the reply. It is declared before the header here, which
        ''' does not matter because headers and body go into separate parts of the envelope.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PostEventResponse As SFaturaEDM.PostEventResponse
        
        ''' <summary>
        ''' The reply's SOAP header carries a vfExtendedHeader, so postEvent's two directions use
        ''' different header types.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public vfExtendedHeader As SFaturaEDM.vfExtendedHeader
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MaliMusavirListRequestMessage
        
        ''' <summary>
        ''' MaliMusavirListRequest is the whole request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MaliMusavirListRequest As SFaturaEDM.MaliMusavirListRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MaliMusavirListResponseMessage
        
        ''' <summary>
        ''' Unqualified MaliMusavirList children of the MaliMusavirListResponse element fill this
        ''' array, one per child.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("MaliMusavirList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public MaliMusavirListResponse() As SFaturaEDM.MaliMusavirList
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetCompanyRequestMessage
        
        ''' <summary>
        ''' GetCompanyRequest is the body GetCompanyBasic sends; the element name comes from the
        ''' field and has no Basic in it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetCompanyRequest As SFaturaEDM.GetCompanyRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetCompanyBasicResponseMessage
        
        ''' <summary>
        ''' Each unqualified GetCompanyBasicResponseList child of the GetCompanyBasicResponse
        ''' element becomes one array entry.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("GetCompanyBasicResponseList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetCompanyBasicResponse() As SFaturaEDM.GetCompanyBasicResponseList
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetEDefterRequestMessage
        
        ''' <summary>
        ''' GetEDefterRequest is the whole body of the GetEDefter call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetEDefterRequest As SFaturaEDM.GetEDefterRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetEDefterResponseMessage
        
        ''' <summary>
        ''' The reply element is read as GetEDefterBasicResponse because that is this field's name;
        ''' its unqualified GetEDefterResponseList children fill the array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("GetEDefterResponseList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetEDefterBasicResponse() As SFaturaEDM.GetEDefterResponseList
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadExpenseSlipRequestMessage
        
        ''' <summary>
        ''' LoadExpenseSlipRequest is written as the entire request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadExpenseSlipRequest As SFaturaEDM.LoadExpenseSlipRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadExpenseSlipResponseMessage
        
        ''' <summary>
        ''' Holds the single LoadExpenseSlipResponse object, the last message class of the contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadExpenseSlipResponse As SFaturaEDM.LoadExpenseSlipResponse
    End Class
End Namespace
