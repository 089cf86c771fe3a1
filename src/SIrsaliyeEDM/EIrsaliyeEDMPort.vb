Option Strict On
Option Explicit On


Namespace SIrsaliyeEDM
    
    ''' <summary>
    ''' Every operation below uses an Action made of the contract namespace plus the operation name.
    ''' For example, Login is sent with that base followed by Login. ConfigurationName is the
    ''' contract name an endpoint in the application configuration must quote, so changing it
    ''' detaches that endpoint configuration from this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="SIrsaliyeEDM.EIrsaliyeEDMPort")>  _
    Public Interface EIrsaliyeEDMPort
        
        ''' <summary>
        ''' Login is serialized with XmlSerializer instead of the data contract serializer, so the
        ''' XML attributes on LoginRequest decide its shape on the wire. SupportFaults makes fault
        ''' details use XmlSerializer as well. A ReplyAction of "*" means the reply is not checked
        ''' against a fixed action name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Login(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LoginResponseMessage
        
        ''' <summary>
        ''' LoginAsync has the same Action as Login, so WCF folds the pair into one Login operation
        ''' rather than two. The task completes with the same response message, or faults with the
        ''' exception the blocking call would have thrown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*")>  _
        Function LoginAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoginRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoginResponseMessage)
        
        ''' <summary>
        ''' Logout is a blocking call that waits for the reply or the binding's send timeout. The
        ''' request and reply bodies are read and written by XmlSerializer, exactly as for every
        ''' other synchronous operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Logout", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Logout(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LogoutResponseMessage
        
        ''' <summary>
        ''' LogoutAsync is the task-based form of Logout. Because the Action is shared, both map to
        ''' one operation description, and the two names must stay exactly Logout and LogoutAsync
        ''' for WCF to pair them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Logout", ReplyAction:="*")>  _
        Function LogoutAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LogoutRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LogoutResponseMessage)
        
        ''' <summary>
        ''' LoadDespatch takes the message carrying a LoadDespatchRequest body element. The response
        ''' comes back in an EDM_LoadDespatchResponseMessage whose single body element is bound to
        ''' its LoadDespatchResponse field.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchResponseMessage
        
        ''' <summary>
        ''' LoadDespatchAsync shares LoadDespatch's Action, so a service that answers LoadDespatch
        ''' also answers this call. Awaiting the task throws any fault returned by the service
        ''' instead of returning a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadDespatch", ReplyAction:="*")>  _
        Function LoadDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoadDespatchResponseMessage)
        
        ''' <summary>
        ''' LoadDespatchModel differs from LoadDespatch only in its message types. Its request body
        ''' member is typed LoadDespatchRequestModel but is still sent under the element name
        ''' LoadDespatchModelRequest, which comes from the field name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadDespatchModel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadDespatchModel(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelResponseMessage
        
        ''' <summary>
        ''' LoadDespatchModelAsync is the awaitable pair of LoadDespatchModel. It has no
        ''' XmlSerializerFormat attribute of its own, but sits in the same operation as the
        ''' synchronous method because both carry the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoadDespatchModel", ReplyAction:="*")>  _
        Function LoadDespatchModelAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_LoadDespatchModelResponseMessage)
        
        ''' <summary>
        ''' SendDespatch sends an EDM_SendDespatchRequestMessage. The request object goes into the
        ''' SOAP body as one unwrapped element, so its XML serialization attributes decide every
        ''' child element the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseMessage
        
        ''' <summary>
        ''' SendDespatchAsync is the task-returning form of SendDespatch. Concurrent calls on the
        ''' same channel are possible, but each call still produces one request message and waits
        ''' for its own reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatch", ReplyAction:="*")>  _
        Function SendDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseMessage)
        
        ''' <summary>
        ''' SendDespatchModel carries a SendDespatchRequestModel in the body element
        ''' SendDespatchModelRequest. The reply type binds its single body element to a field named
        ''' LoadInvoiceResponse, so the response element must bear that name to be read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatchModel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendDespatchModel(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelResponseMessage
        
        ''' <summary>
        ''' SendDespatchModelAsync shares the SendDespatchModel Action and message types. Renaming
        ''' either method without the other would stop WCF from pairing them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatchModel", ReplyAction:="*")>  _
        Function SendDespatchModelAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchModelResponseMessage)
        
        ''' <summary>
        ''' GetDespatch returns EDM_GetDespatchResponse. Its body is a list of DESPATCH items rather
        ''' than a single object, so callers read the result as an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponse
        
        ''' <summary>
        ''' GetDespatchAsync is the task-based pair of GetDespatch. The task result is the same
        ''' message object whose array field may be Nothing or empty, so consumers must check both
        ''' before indexing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatch", ReplyAction:="*")>  _
        Function GetDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponse)
        
        ''' <summary>
        ''' MarkDespatch wraps a MarkDespatchRequest in its request message. The reply is bound
        ''' through the single MarkDespatchResponse field of EDM_MarkDespatchResponseMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MarkDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseMessage
        
        ''' <summary>
        ''' MarkDespatchAsync carries the same Action as MarkDespatch, so both reach the same
        ''' service operation. Only the calling style differs: this method returns a task and does
        ''' not block the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkDespatch", ReplyAction:="*")>  _
        Function MarkDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseMessage)
        
        ''' <summary>
        ''' GetUserList exchanges one GetUserListRequest element for one GetUserListResponse
        ''' element. Both elements are qualified by the contract namespace given on the body member
        ''' attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserList(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetUserListResponseMessage
        
        ''' <summary>
        ''' GetUserListAsync is the awaitable form of GetUserList. Faults and timeouts surface when
        ''' the task is awaited, not when the method returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserList", ReplyAction:="*")>  _
        Function GetUserListAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetUserListResponseMessage)
        
        ''' <summary>
        ''' GetUserListBinary is a separate operation from GetUserList, with its own Action and
        ''' message types. Sending one request type to the other operation's Action is not possible
        ''' through this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserListBinary", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserListBinary(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryResponseMessage
        
        ''' <summary>
        ''' GetUserListBinaryAsync is the task-returning pair of GetUserListBinary and is bound to
        ''' the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetUserListBinary", ReplyAction:="*")>  _
        Function GetUserListBinaryAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetUserListBinaryResponseMessage)
        
        ''' <summary>
        ''' CheckUser returns EDM_CheckUserResponse, whose body is an array of GIBUSER items. No
        ''' match is therefore represented by an absent or empty list, not by a null single object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckUser(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_CheckUserResponse
        
        ''' <summary>
        ''' CheckUserAsync shares the CheckUser Action. The awaited result is the same array-bearing
        ''' message, so the Nothing and empty checks apply here too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckUser", ReplyAction:="*")>  _
        Function CheckUserAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckUserRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CheckUserResponse)
        
        ''' <summary>
        ''' GetDespatchStatus sends a GetDespatchStatusRequest. It reads the reply's single
        ''' GetDespatchStatusResponse element into EDM_GetDespatchStatusResponseMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatchStatus", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDespatchStatus(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusResponseMessage
        
        ''' <summary>
        ''' GetDespatchStatusAsync is the task-based pair of GetDespatchStatus. Both methods must
        ''' keep the same Action string for WCF to treat them as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatchStatus", ReplyAction:="*")>  _
        Function GetDespatchStatusAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchStatusResponseMessage)
        
        ''' <summary>
        ''' PrepareDespatchResponse answers with EDM_PrepareDespatchResponseResponse. That message
        ''' holds an array of items typed base64Binary, not a single response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PrepareDespatchResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrepareDespatchResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseResponse
        
        ''' <summary>
        ''' PrepareDespatchResponseAsync is the awaitable form of PrepareDespatchResponse. It
        ''' returns the same array-bearing reply message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PrepareDespatchResponse", ReplyAction:="*")>  _
        Function PrepareDespatchResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_PrepareDespatchResponseResponse)
        
        ''' <summary>
        ''' The operation name SendDespatchUblResponse differs from the member name inside its
        ''' request message, which is SendDespatchResponseRequest. What goes on the wire follows the
        ''' member name, so that element name must not be changed to match the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatchUblResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendDespatchUblResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseResponseMessage
        
        ''' <summary>
        ''' SendDespatchUblResponseAsync is the task-returning pair of SendDespatchUblResponse and
        ''' is bound to the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatchUblResponse", ReplyAction:="*")>  _
        Function SendDespatchUblResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchUblResponseResponseMessage)
        
        ''' <summary>
        ''' SendDespatchResponseWithServerSign is a distinct operation from SendDespatchUblResponse.
        ''' It uses its own Action and its own request and response message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatchResponseWithServerSign", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SendDespatchResponseWithServerSign(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignResponseMessage
        
        ''' <summary>
        ''' SendDespatchResponseWithServerSignAsync shares the Action of
        ''' SendDespatchResponseWithServerSign. Awaiting it yields the same response message type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/SendDespatchResponseWithServerSign", ReplyAction:="*")>  _
        Function SendDespatchResponseWithServerSignAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_SendDespatchResponseWithServerSignResponseMessage)
        
        ''' <summary>
        ''' CancelDespatch sends a CancelDespatchRequest as the only element in the SOAP body. The
        ''' outcome comes back in the CancelDespatchResponse field of the reply message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CancelDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchResponseMessage
        
        ''' <summary>
        ''' CancelDespatchAsync is the task-based pair of CancelDespatch. A fault returned by the
        ''' service is raised when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CancelDespatch", ReplyAction:="*")>  _
        Function CancelDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CancelDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CancelDespatchResponseMessage)
        
        ''' <summary>
        ''' GetSessionInfo exchanges a GetSessionInfoRequest for a GetSessionInfoResponse. Each is
        ''' carried unwrapped in its own message type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSessionInfo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSessionInfo(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoResponseMessage
        
        ''' <summary>
        ''' GetSessionInfoAsync is bound to the GetSessionInfo Action and therefore reaches the same
        ''' operation without blocking the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetSessionInfo", ReplyAction:="*")>  _
        Function GetSessionInfoAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetSessionInfoResponseMessage)
        
        ''' <summary>
        ''' EmailDespatch sends an EmailDespatchRequest. The reply arrives in the
        ''' EmailDespatchResponse field of EDM_EmailDespatchResponseMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmailDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchResponseMessage
        
        ''' <summary>
        ''' EmailDespatchAsync is the awaitable pair of EmailDespatch and shares its Action and
        ''' message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/EmailDespatch", ReplyAction:="*")>  _
        Function EmailDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_EmailDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_EmailDespatchResponseMessage)
        
        ''' <summary>
        ''' ArchiveDespatch sends an ArchiveDespatchRequest body element. The reply's
        ''' ArchiveDespatchResponse element is deserialized by XmlSerializer into the response
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ArchiveDespatch", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArchiveDespatch(ByVal request As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchResponseMessage
        
        ''' <summary>
        ''' ArchiveDespatchAsync is the task-returning form of ArchiveDespatch. Both names must stay
        ''' paired as X and XAsync for WCF to merge them into one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ArchiveDespatch", ReplyAction:="*")>  _
        Function ArchiveDespatchAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_ArchiveDespatchResponseMessage)
        
        ''' <summary>
        ''' CheckCounter returns EDM_CheckCounterResponse, which carries one CheckCounterResponse
        ''' object rather than an array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckCounter", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckCounter(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_CheckCounterResponse
        
        ''' <summary>
        ''' CheckCounterAsync shares the CheckCounter Action. The task's result is the same
        ''' single-object response message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CheckCounter", ReplyAction:="*")>  _
        Function CheckCounterAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_CheckCounterRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_CheckCounterResponse)
        
        ''' <summary>
        ''' GetDespatchResponse returns EDM_GetDespatchResponseResponse, whose body is a list of
        ''' DESPATCHRESPONSE items. The result may hold zero, one or many entries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatchResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDespatchResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseResponse
        
        ''' <summary>
        ''' GetDespatchResponseAsync is the awaitable form of GetDespatchResponse. The array in its
        ''' result needs the same Nothing and length checks as the synchronous result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatchResponse", ReplyAction:="*")>  _
        Function GetDespatchResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchResponseResponse)
        
        ''' <summary>
        ''' MarkDespatchResponse is separate from MarkDespatch: it has its own Action and its own
        ''' request and response messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkDespatchResponse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MarkDespatchResponse(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseResponseMessage
        
        ''' <summary>
        ''' MarkDespatchResponseAsync is the task-based pair of MarkDespatchResponse and is bound to
        ''' the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/MarkDespatchResponse", ReplyAction:="*")>  _
        Function MarkDespatchResponseAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_MarkDespatchResponseResponseMessage)
        
        ''' <summary>
        ''' GetDespatchSerial sends a GetDespatchSerialRequest. It reads the single
        ''' GetDespatchSerialResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatchSerial", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDespatchSerial(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage) As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialResponseMessage
        
        ''' <summary>
        ''' GetDespatchSerialAsync shares the GetDespatchSerial Action. It is the last task-based
        ''' pair in the contract, and like every other pair it must keep its name matched to the
        ''' synchronous method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetDespatchSerial", ReplyAction:="*")>  _
        Function GetDespatchSerialAsync(ByVal request As DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialRequestMessage) As System.Threading.Tasks.Task(Of DordeNor.SIrsaliyeEDM.EDM_GetDespatchSerialResponseMessage)
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoginRequestMessage
        
        ''' <summary>
        ''' Because the message contract is unwrapped, this field's element sits directly in the
        ''' SOAP body, named LoginRequest and qualified by the contract namespace. Renaming the
        ''' field changes the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginRequest As DordeNor.SIrsaliyeEDM.LoginRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoginResponseMessage
        
        ''' <summary>
        ''' This field is filled from the LoginResponse element of the reply body. If the reply
        ''' lacks that element, the field stays Nothing instead of raising an error here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoginResponse As DordeNor.SIrsaliyeEDM.LoginResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LogoutRequestMessage
        
        ''' <summary>
        ''' This is the only body member of the Logout request, so Order 0 makes it the whole body.
        ''' Any extra body member added later would need a distinct Order to fix its position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LogoutRequest As DordeNor.SIrsaliyeEDM.LogoutRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LogoutResponseMessage
        
        ''' <summary>
        ''' This field binds the LogoutResponse element of the reply. Its name must match what the
        ''' service sends for the value to be read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LogoutResponse As DordeNor.SIrsaliyeEDM.LogoutResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadDespatchRequestMessage
        
        ''' <summary>
        ''' This single unwrapped element carries the LoadDespatch request. It is serialized with
        ''' the XML attributes of the LoadDespatchRequest type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadDespatchRequest As DordeNor.SIrsaliyeEDM.LoadDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadDespatchResponseMessage
        
        ''' <summary>
        ''' This field receives the LoadDespatchResponse element. Code reading it should allow for
        ''' Nothing when the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadDespatchResponse As DordeNor.SIrsaliyeEDM.LoadDespatchResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadDespatchModelRequestMessage
        
        ''' <summary>
        ''' The element name LoadDespatchModelRequest comes from this field's name, not from its
        ''' type LoadDespatchRequestModel. Changing the type alone leaves the wire name unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadDespatchModelRequest As DordeNor.SIrsaliyeEDM.LoadDespatchRequestModel
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_LoadDespatchModelResponseMessage
        
        ''' <summary>
        ''' This field binds the LoadDespatchModelResponse element of the reply body, qualified by
        ''' the contract namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadDespatchModelResponse As DordeNor.SIrsaliyeEDM.LoadDespatchModelResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchRequestMessage
        
        ''' <summary>
        ''' This field is the entire SOAP body of a SendDespatch call. Leaving it Nothing sends a
        ''' body without the request element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchRequest As DordeNor.SIrsaliyeEDM.SendDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchResponseMessage
        
        ''' <summary>
        ''' This field receives the SendDespatchResponse element from the reply of SendDespatch.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchResponse As DordeNor.SIrsaliyeEDM.SendDespatchResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchModelRequestMessage
        
        ''' <summary>
        ''' The element is named SendDespatchModelRequest after this field, while its content is
        ''' shaped by the SendDespatchRequestModel type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchModelRequest As DordeNor.SIrsaliyeEDM.SendDespatchRequestModel
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchModelResponseMessage
        
        ''' <summary>
        ''' The reply of SendDespatchModel is read from an element named LoadInvoiceResponse,
        ''' because that is this field's name. Its content is deserialized as
        ''' SendDespatchModelResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public LoadInvoiceResponse As DordeNor.SIrsaliyeEDM.SendDespatchModelResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchRequestMessage
        
        ''' <summary>
        ''' This single body element carries the GetDespatch query. It is qualified by the contract
        ''' namespace and sent without a wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDespatchRequest As DordeNor.SIrsaliyeEDM.GetDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchResponse
        
        ''' <summary>
        ''' XmlArrayItem makes the GetDespatchResponse element a container of repeated DESPATCH
        ''' children. Those children are written unqualified, and non-nillable, so a Nothing entry
        ''' is not sent as a nil element. For example, a reply holding two DESPATCH children yields
        ''' an array of length 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DESPATCH", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetDespatchResponse() As DordeNor.SIrsaliyeEDM.DESPATCH
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkDespatchRequestMessage
        
        ''' <summary>
        ''' This field carries the MarkDespatch request. It is the only member of the message body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkDespatchRequest As DordeNor.SIrsaliyeEDM.MarkDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkDespatchResponseMessage
        
        ''' <summary>
        ''' This field binds the MarkDespatchResponse element of the reply, deserialized by
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkDespatchResponse As DordeNor.SIrsaliyeEDM.MarkDespatchResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListRequestMessage
        
        ''' <summary>
        ''' This single unwrapped element holds the GetUserList query. Its element name is
        ''' GetUserListRequest, taken from the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListRequest As DordeNor.SIrsaliyeEDM.GetUserListRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListResponseMessage
        
        ''' <summary>
        ''' This field receives the GetUserListResponse element. It is a single object, unlike the
        ''' array replies of CheckUser and GetDespatch.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListResponse As DordeNor.SIrsaliyeEDM.GetUserListResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListBinaryRequestMessage
        
        ''' <summary>
        ''' This field carries the request for the binary user list. It is sent as the
        ''' GetUserListBinaryRequest element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListBinaryRequest As DordeNor.SIrsaliyeEDM.GetUserListBinaryRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetUserListBinaryResponseMessage
        
        ''' <summary>
        ''' This field binds the GetUserListBinaryResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetUserListBinaryResponse As DordeNor.SIrsaliyeEDM.GetUserListBinaryResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckUserRequestMessage
        
        ''' <summary>
        ''' This field is the only body element of a CheckUser call. It is named CheckUserRequest
        ''' and qualified by the contract namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckUserRequest As DordeNor.SIrsaliyeEDM.CheckUserRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckUserResponse
        
        ''' <summary>
        ''' The CheckUserResponse element holds repeated unqualified GIBUSER children that are not
        ''' nillable. For example, a reply listing three users becomes an array of three GIBUSER
        ''' objects, while no children leaves the field Nothing or gives an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("GIBUSER", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public CheckUserResponse() As DordeNor.SIrsaliyeEDM.GIBUSER
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchStatusRequestMessage
        
        ''' <summary>
        ''' This field carries the status query as the GetDespatchStatusRequest element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDespatchStatusRequest As DordeNor.SIrsaliyeEDM.GetDespatchStatusRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchStatusResponseMessage
        
        ''' <summary>
        ''' This field binds the GetDespatchStatusResponse element of the reply, which holds a
        ''' single object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDespatchStatusResponse As DordeNor.SIrsaliyeEDM.GetDespatchStatusResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_PrepareDespatchResponseRequestMessage
        
        ''' <summary>
        ''' This field is the sole body member of the PrepareDespatchResponse request, so it makes
        ''' up the entire SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public PrepareDespatchResponseRequest As DordeNor.SIrsaliyeEDM.PrepareDespatchResponseRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_PrepareDespatchResponseResponse
        
        ''' <summary>
        ''' The reply element holds repeated unqualified children named base64Binary, each read into
        ''' the base64Binary type of this namespace. Each entry becomes one element of this array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("base64Binary", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public PrepareDespatchResponseResponse() As DordeNor.SIrsaliyeEDM.base64Binary
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchUblResponseRequestMessage
        
        ''' <summary>
        ''' The element is named SendDespatchResponseRequest after this field, even though the
        ''' operation is SendDespatchUblResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchResponseRequest As DordeNor.SIrsaliyeEDM.SendDespatchResponseRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchUblResponseResponseMessage
        
        ''' <summary>
        ''' This field binds the SendDespatchResponseResponse element of the reply to
        ''' SendDespatchUblResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchResponseResponse As DordeNor.SIrsaliyeEDM.SendDespatchResponseResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchResponseWithServerSignRequestMessage
        
        ''' <summary>
        ''' This field carries the server-sign request as a single unwrapped body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchResponseWithServerSignRequest As DordeNor.SIrsaliyeEDM.SendDespatchResponseWithServerSignRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_SendDespatchResponseWithServerSignResponseMessage
        
        ''' <summary>
        ''' This field receives the SendDespatchResponseWithServerSignResponse element. Its name
        ''' must match the element the service returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public SendDespatchResponseWithServerSignResponse As DordeNor.SIrsaliyeEDM.SendDespatchResponseWithServerSignResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CancelDespatchRequestMessage
        
        ''' <summary>
        ''' This field is the whole body of a CancelDespatch request, serialized from
        ''' CancelDespatchRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CancelDespatchRequest As DordeNor.SIrsaliyeEDM.CancelDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CancelDespatchResponseMessage
        
        ''' <summary>
        ''' This field binds the CancelDespatchResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CancelDespatchResponse As DordeNor.SIrsaliyeEDM.CancelDespatchResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetSessionInfoRequestMessage
        
        ''' <summary>
        ''' This field carries the GetSessionInfo request as the only element in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSessionInfoRequest As DordeNor.SIrsaliyeEDM.GetSessionInfoRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetSessionInfoResponseMessage
        
        ''' <summary>
        ''' This field binds the GetSessionInfoResponse element, qualified by the contract
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetSessionInfoResponse As DordeNor.SIrsaliyeEDM.GetSessionInfoResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_EmailDespatchRequestMessage
        
        ''' <summary>
        ''' This field carries the EmailDespatch request, named after the field, as a single
        ''' unwrapped element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EmailDespatchRequest As DordeNor.SIrsaliyeEDM.EmailDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_EmailDespatchResponseMessage
        
        ''' <summary>
        ''' This field receives the EmailDespatchResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public EmailDespatchResponse As DordeNor.SIrsaliyeEDM.EmailDespatchResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_ArchiveDespatchRequestMessage
        
        ''' <summary>
        ''' This field is the only body member of the ArchiveDespatch request, placed first by Order
        ''' 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ArchiveDespatchRequest As DordeNor.SIrsaliyeEDM.ArchiveDespatchRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_ArchiveDespatchResponseMessage
        
        ''' <summary>
        ''' This field binds the ArchiveDespatchResponse element returned by ArchiveDespatch.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ArchiveDespatchResponse As DordeNor.SIrsaliyeEDM.ArchiveDespatchResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckCounterRequestMessage
        
        ''' <summary>
        ''' This field carries the CheckCounter query as the CheckCounterRequest element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckCounterRequest As DordeNor.SIrsaliyeEDM.CheckCounterRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_CheckCounterResponse
        
        ''' <summary>
        ''' This field is a single CheckCounterResponse object, not an array, even though the
        ''' enclosing type's name lacks the Message suffix used by most replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public CheckCounterResponse As DordeNor.SIrsaliyeEDM.CheckCounterResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchResponseRequestMessage
        
        ''' <summary>
        ''' This field carries the query for despatch responses as the GetDespatchResponseRequest
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDespatchResponseRequest As DordeNor.SIrsaliyeEDM.GetDespatchResponseRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchResponseResponse
        
        ''' <summary>
        ''' The GetDespatchResponseResponse element holds repeated unqualified DESPATCHRESPONSE
        ''' children that are not nillable. Each child becomes one array entry, so a reply with one
        ''' child gives an array of length 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DESPATCHRESPONSE", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public GetDespatchResponseResponse() As DordeNor.SIrsaliyeEDM.DESPATCHRESPONSE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkDespatchResponseRequestMessage
        
        ''' <summary>
        ''' This field carries the MarkDespatchResponse request as a single body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkDespatchResponseRequest As DordeNor.SIrsaliyeEDM.MarkDespatchResponseRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_MarkDespatchResponseResponseMessage
        
        ''' <summary>
        ''' This field binds the MarkDespatchResponseResponse element of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public MarkDespatchResponseResponse As DordeNor.SIrsaliyeEDM.MarkDespatchResponseResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchSerialRequestMessage
        
        ''' <summary>
        ''' This field carries the GetDespatchSerial request. It is the sole body member of its
        ''' message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDespatchSerialRequest As DordeNor.SIrsaliyeEDM.GetDespatchSerialRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EDM_GetDespatchSerialResponseMessage
        
        ''' <summary>
        ''' This field receives the GetDespatchSerialResponse element. If the reply omits that
        ''' element, the field is left as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public GetDespatchSerialResponse As DordeNor.SIrsaliyeEDM.GetDespatchSerialResponse
    End Class
End Namespace
