' Stand-in for the remote e-despatch service: the despatch, answer, counter, serial and registered-user
' operations. The document logic itself lives in Store, shared with the e-invoice service.
Partial Public Class DespatchService

    ''' <summary>Stores each despatch from sender (else the account's VKN) to receiver with the given status.</summary>
    Private Sub Add(account As Account, status As String, sender As String, receiver As String, despatches As IEnumerable(Of Irsaliye.DESPATCH))
        For Each d In despatches
            store.Add(New Document With {.Kind = "DESPATCH", .ID = d.ID, .UUID = d.UUID, .Sender = If(String.IsNullOrEmpty(sender), account.Vkn, sender),
                                         .Receiver = receiver, .Status = status, .Content = d.CONTENT?.Value})
        Next
    End Sub

    ''' <summary>A model form as one despatch whose CONTENT is the model serialized as XML.</summary>
    Private Shared Function FromModel(id As String, uuid As String, model As Object) As Irsaliye.DESPATCH()
        Return {New Irsaliye.DESPATCH With {.ID = id, .UUID = uuid, .CONTENT = New Irsaliye.base64Binary With {.Value = Store.Xml(model)}}}
    End Function

    Private Shared Function Uuids(despatches As IEnumerable(Of Irsaliye.DESPATCH)) As List(Of String)
        Return despatches.Select(Function(d) d.UUID).ToList()
    End Function

    Public Function LoadDespatch(request As Irsaliye.EDM_LoadDespatchRequestMessage) As Irsaliye.EDM_LoadDespatchResponseMessage
        Dim r = request.LoadDespatchRequest
        Add(Account(r), "LOADED", r.SENDER?.vkn, r.RECEIVER?.vkn, r.DESPATCH)
        Return New Irsaliye.EDM_LoadDespatchResponseMessage With {.LoadDespatchResponse = New Irsaliye.LoadDespatchResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function SendDespatch(request As Irsaliye.EDM_SendDespatchRequestMessage) As Irsaliye.EDM_SendDespatchResponseMessage
        Dim r = request.SendDespatchRequest
        Add(Account(r), "SENT", r.SENDER?.vkn, r.RECEIVER?.vkn, r.DESPATCH)
        Return New Irsaliye.EDM_SendDespatchResponseMessage With {.SendDespatchResponse = New Irsaliye.SendDespatchResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function LoadDespatchModel(request As Irsaliye.EDM_LoadDespatchModelRequestMessage) As Irsaliye.EDM_LoadDespatchModelResponseMessage
        Dim m = request.LoadDespatchModelRequest.DESPATCH
        Add(Account(request.LoadDespatchModelRequest), "LOADED", m.SENDER, m.RECEIVER, FromModel(m.ID, m.UUID, m))
        Return New Irsaliye.EDM_LoadDespatchModelResponseMessage With {.LoadDespatchModelResponse = New Irsaliye.LoadDespatchModelResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function SendDespatchModel(request As Irsaliye.EDM_SendDespatchModelRequestMessage) As Irsaliye.EDM_SendDespatchModelResponseMessage
        Dim m = request.SendDespatchModelRequest.DESPATCH
        Add(Account(request.SendDespatchModelRequest), "SENT", m.SENDER, m.RECEIVER, FromModel(m.ID, m.UUID, m))
        Return New Irsaliye.EDM_SendDespatchModelResponseMessage With {.LoadInvoiceResponse = New Irsaliye.SendDespatchModelResponse With {.REQUEST_RETURN = Done()}}
    End Function

    ''' <summary>Whether the time lies in the range, inclusive; a side that is not specified is open.</summary>
    Private Shared Function Within(time As Date, hasStart As Boolean, start As Date, hasEnd As Boolean, [end] As Date) As Boolean
        Return (Not hasStart OrElse time >= start) AndAlso (Not hasEnd OrElse time <= [end])
    End Function

    Public Function GetDespatch(request As Irsaliye.EDM_GetDespatchRequestMessage) As Irsaliye.EDM_GetDespatchResponse
        Dim r = request.GetDespatchRequest
        Dim account = Me.Account(r)
        Dim key = If(r.DESPATCH_SEARCH_KEY, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY())
        Dim found = store.Search("DESPATCH", account, key.ID, key.UUID, key.DIRECTION, If(key.LIMITSpecified, key.LIMIT, New Integer?()),
                                 key.READ_INCLUDEDSpecified AndAlso key.READ_INCLUDED, If(key.ISARCHIVEDSpecified, key.ISARCHIVED, New Boolean?()),
            Function(d) (String.IsNullOrEmpty(key.SENDER) OrElse d.Sender = key.SENDER) AndAlso (String.IsNullOrEmpty(key.RECEIVER) OrElse d.Receiver = key.RECEIVER) AndAlso
                Within(d.StoredAt.Date, key.START_DATESpecified, key.START_DATE, key.END_DATESpecified, key.END_DATE) AndAlso
                Within(d.StoredAt, key.CR_START_DATESpecified, key.CR_START_DATE, key.CR_END_DATESpecified, key.CR_END_DATE))
        Return New Irsaliye.EDM_GetDespatchResponse With {.GetDespatchResponse = found.Select(Function(d) New Irsaliye.DESPATCH With {
            .ID = d.ID, .UUID = d.UUID,
            .HEADER = New Irsaliye.DESPATCHHEADER With {.SENDER = d.Sender, .RECEIVER = d.Receiver, .STATUS = d.Status, .STATUS_DESCRIPTION = d.StatusDescription, .DIRECTION = d.Direction(account)},
            .CONTENT = If(r.HEADER_ONLY = "Y", Nothing, New Irsaliye.base64Binary With {.Value = d.Content})}).ToArray()}
    End Function

    Public Function MarkDespatch(request As Irsaliye.EDM_MarkDespatchRequestMessage) As Irsaliye.EDM_MarkDespatchResponseMessage
        Dim mark = request.MarkDespatchRequest.MARK
        store.Mark("DESPATCH", Account(request.MarkDespatchRequest), Uuids(mark.DESPATCH), Function(d) d.ReadBy, mark.value = Irsaliye.MarkDespatchRequestMARKValue.READ)
        Return New Irsaliye.EDM_MarkDespatchResponseMessage With {.MarkDespatchResponse = New Irsaliye.MarkDespatchResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetDespatchStatus(request As Irsaliye.EDM_GetDespatchStatusRequestMessage) As Irsaliye.EDM_GetDespatchStatusResponseMessage
        Account(request.GetDespatchStatusRequest)
        Dim d = store.Find("DESPATCH", request.GetDespatchStatusRequest.DESPATCH?.UUID)
        Return New Irsaliye.EDM_GetDespatchStatusResponseMessage With {.GetDespatchStatusResponse = New Irsaliye.GetDespatchStatusResponse With {.STATUS = d.Status, .STATUS_DESCRIPTION = d.StatusDescription}}
    End Function

    Public Function PrepareDespatchResponse(request As Irsaliye.EDM_PrepareDespatchResponseRequestMessage) As Irsaliye.EDM_PrepareDespatchResponseResponse
        Dim r = request.PrepareDespatchResponseRequest
        Dim answers = store.Prepare("DESPATCH", Account(r), r.STATUS, Uuids(r.DESPATCH), r.DESCRIPTION)
        Return New Irsaliye.EDM_PrepareDespatchResponseResponse With {.PrepareDespatchResponseResponse = answers.Select(Function(a) New Irsaliye.base64Binary With {.Value = a}).ToArray()}
    End Function

    ''' <summary>Applies each answer to its despatch and stores it as that despatch's DESPATCHRESPONSE.</summary>
    Private Sub SendAnswers(account As Account, answers As IEnumerable(Of Byte()))
        For Each answer In answers.ToList()
            Dim despatch = store.Apply("DESPATCH", account, answer)
            store.Add(New Document With {.Kind = "DESPATCHRESPONSE", .UUID = Guid.NewGuid().ToString(), .Parent = despatch.UUID, .Sender = account.Vkn,
                                         .Receiver = despatch.Sender, .Status = despatch.Status, .Content = answer})
        Next
    End Sub

    Public Function SendDespatchUblResponse(request As Irsaliye.EDM_SendDespatchUblResponseRequestMessage) As Irsaliye.EDM_SendDespatchUblResponseResponseMessage
        Dim r = request.SendDespatchResponseRequest
        SendAnswers(Account(r), r.APPRESPONSE.Select(Function(a) a.Value))
        Return New Irsaliye.EDM_SendDespatchUblResponseResponseMessage With {.SendDespatchResponseResponse = New Irsaliye.SendDespatchResponseResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function SendDespatchResponseWithServerSign(request As Irsaliye.EDM_SendDespatchResponseWithServerSignRequestMessage) As Irsaliye.EDM_SendDespatchResponseWithServerSignResponseMessage
        Dim r = request.SendDespatchResponseWithServerSignRequest
        Dim account = Me.Account(r)
        SendAnswers(account, store.Prepare("DESPATCH", account, r.STATUS, Uuids(r.DESPATCH), r.DESCRIPTION))
        Return New Irsaliye.EDM_SendDespatchResponseWithServerSignResponseMessage With {
            .SendDespatchResponseWithServerSignResponse = New Irsaliye.SendDespatchResponseWithServerSignResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetDespatchResponse(request As Irsaliye.EDM_GetDespatchResponseRequestMessage) As Irsaliye.EDM_GetDespatchResponseResponse
        Dim r = request.GetDespatchResponseRequest
        Dim account = Me.Account(r)
        Dim despatch = store.Find("DESPATCH", r.DESPATCH_UUID)
        Dim found = store.Search("DESPATCHRESPONSE", account, Nothing, Nothing, Nothing, Nothing, r.READ_INCLUDEDSpecified AndAlso r.READ_INCLUDED, Nothing)
        Return New Irsaliye.EDM_GetDespatchResponseResponse With {.GetDespatchResponseResponse = found.Where(Function(d) d.Parent = despatch.UUID).Select(
            Function(d) New Irsaliye.DESPATCHRESPONSE With {.UUID = d.UUID, .DESPATCH_UUID = d.Parent, .STATUS = d.Status, .CONTENT = New Irsaliye.base64Binary With {.Value = d.Content}}).ToArray()}
    End Function

    Public Function MarkDespatchResponse(request As Irsaliye.EDM_MarkDespatchResponseRequestMessage) As Irsaliye.EDM_MarkDespatchResponseResponseMessage
        Dim mark = request.MarkDespatchResponseRequest.MARK
        store.Mark("DESPATCHRESPONSE", Account(request.MarkDespatchResponseRequest), mark.DESPATCHRESPONSE.Select(Function(d) d.UUID), Function(d) d.ReadBy,
                   mark.value = Irsaliye.MarkDespatchResponseRequestMARKValue.READ)
        Return New Irsaliye.EDM_MarkDespatchResponseResponseMessage With {.MarkDespatchResponseResponse = New Irsaliye.MarkDespatchResponseResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function CancelDespatch(request As Irsaliye.EDM_CancelDespatchRequestMessage) As Irsaliye.EDM_CancelDespatchResponseMessage
        Account(request.CancelDespatchRequest)
        For Each d In store.FindAll("DESPATCH", Uuids(request.CancelDespatchRequest.DESPATCH))
            d.Status = "CANCELLED"
        Next
        Return New Irsaliye.EDM_CancelDespatchResponseMessage With {.CancelDespatchResponse = New Irsaliye.CancelDespatchResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function EmailDespatch(request As Irsaliye.EDM_EmailDespatchRequestMessage) As Irsaliye.EDM_EmailDespatchResponseMessage
        Dim r = request.EmailDespatchRequest
        Account(r)
        store.Mail("DESPATCH", Uuids(r.DESPATCH), r.EMAILS)
        Return New Irsaliye.EDM_EmailDespatchResponseMessage With {.EmailDespatchResponse = New Irsaliye.EmailDespatchResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function ArchiveDespatch(request As Irsaliye.EDM_ArchiveDespatchRequestMessage) As Irsaliye.EDM_ArchiveDespatchResponseMessage
        Dim archive = request.ArchiveDespatchRequest.ARCHIVE
        store.Mark("DESPATCH", Account(request.ArchiveDespatchRequest), Uuids(archive.DESPATCH), Function(d) d.ArchivedBy, archive.value = Irsaliye.ArchiveDespatchRequestARCHIVEValue.ARCHIVE)
        Return New Irsaliye.EDM_ArchiveDespatchResponseMessage With {.ArchiveDespatchResponse = New Irsaliye.ArchiveDespatchResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function CheckCounter(request As Irsaliye.EDM_CheckCounterRequestMessage) As Irsaliye.EDM_CheckCounterResponse
        Dim left = store.CounterLeft(Account(request.CheckCounterRequest))
        Return New Irsaliye.EDM_CheckCounterResponse With {.CheckCounterResponse = New Irsaliye.CheckCounterResponse With {.COUNTER_LEFT = left}}
    End Function

    Public Function GetDespatchSerial(request As Irsaliye.EDM_GetDespatchSerialRequestMessage) As Irsaliye.EDM_GetDespatchSerialResponseMessage
        Dim key = request.GetDespatchSerialRequest.DESPATCHSERIAL_SEARCH_KEY
        Dim serial = store.NextSerial("DESPATCH", Account(request.GetDespatchSerialRequest), key.DESPATCHSERIALCODE, key.YEAR)
        Return New Irsaliye.EDM_GetDespatchSerialResponseMessage With {.GetDespatchSerialResponse = New Irsaliye.GetDespatchSerialResponse With {.SERIAL_NUMBER = serial}}
    End Function

    Public Function GetUserList(request As Irsaliye.EDM_GetUserListRequestMessage) As Irsaliye.EDM_GetUserListResponseMessage
        Dim r = request.GetUserListRequest
        Account(r)
        Dim users = store.RegisteredUsers(Of Irsaliye.GIBUSER)(If(r.REGISTER_TIME_STARTSpecified, r.REGISTER_TIME_START, New Date?()),
                                                                If(r.REGISTER_TIME_ENDSpecified, r.REGISTER_TIME_END, New Date?()), r.DOCUMENTTYPE)
        Return New Irsaliye.EDM_GetUserListResponseMessage With {.GetUserListResponse = New Irsaliye.GetUserListResponse With {.USER = users}}
    End Function

    Public Function GetUserListBinary(request As Irsaliye.EDM_GetUserListBinaryRequestMessage) As Irsaliye.EDM_GetUserListBinaryResponseMessage
        Account(request.GetUserListBinaryRequest)
        Dim content = Store.Xml(store.RegisteredUsers(Of Irsaliye.GIBUSER)(Nothing, Nothing, Nothing))
        Return New Irsaliye.EDM_GetUserListBinaryResponseMessage With {
            .GetUserListBinaryResponse = New Irsaliye.GetUserListBinaryResponse With {.CONTENT = New Irsaliye.base64Binary With {.Value = content}}}
    End Function

    Public Function CheckUser(request As Irsaliye.EDM_CheckUserRequestMessage) As Irsaliye.EDM_CheckUserResponse
        Dim user = request.CheckUserRequest.USER
        Account(request.CheckUserRequest)
        Return New Irsaliye.EDM_CheckUserResponse With {.CheckUserResponse = store.RegisteredUsers(Of Irsaliye.GIBUSER)(Nothing, Nothing, Nothing).Where(
            Function(u) u.IDENTIFIER = user.IDENTIFIER AndAlso (String.IsNullOrEmpty(user.ALIAS) OrElse u.ALIAS = user.ALIAS)).ToArray()}
    End Function
End Class
