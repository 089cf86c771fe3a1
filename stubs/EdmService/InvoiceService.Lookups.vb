' Stand-in for the remote e-invoice service: the look-ups (registered users, the account's seed lists, the
' taxpayer register, e-ledger periods, received invoice IDs) and the partner subscription operations.
Partial Public Class InvoiceService
    ''' <summary>Partner subscriptions by opcoSubscriptionId, as last ordered or updated.</summary>
    Private ReadOnly subscriptions As New Dictionary(Of String, Fatura.updateService)

    Private Function Users() As Fatura.GIBUSER()
        Return store.RegisteredUsers(Of Fatura.GIBUSER)(Nothing, Nothing, Nothing)
    End Function

    Private Shared Function Result(ok As Boolean) As String
        Return If(ok, "0", "1")
    End Function

    Public Function GetUserList(request As Fatura.EDM_GetUserListRequestMessage) As Fatura.EDM_GetUserListResponseMessage
        Dim r = request.GetUserListRequest
        Account(r)
        Dim users = store.RegisteredUsers(Of Fatura.GIBUSER)(If(r.REGISTER_TIME_STARTSpecified, r.REGISTER_TIME_START, New Date?),
                                                             If(r.REGISTER_TIME_ENDSpecified, r.REGISTER_TIME_END, New Date?), r.DOCUMENTTYPE)
        Return New Fatura.EDM_GetUserListResponseMessage With {.GetUserListResponse = New Fatura.GetUserListResponse With {.USER = users}}
    End Function

    Public Function GetUserListBinary(request As Fatura.EDM_GetUserListBinaryRequestMessage) As Fatura.EDM_GetUserListBinaryResponseMessage
        Account(request.GetUserListBinaryRequest)
        Return New Fatura.EDM_GetUserListBinaryResponseMessage With {.GetUserListBinaryResponse =
            New Fatura.GetUserListBinaryResponse With {.CONTENT = New Fatura.base64Binary With {.Value = Store.Xml(Users())}}}
    End Function

    Public Function CheckUser(request As Fatura.EDM_CheckUserRequestMessage) As Fatura.EDM_CheckUserResponse
        Account(request.CheckUserRequest)
        Dim wanted = request.CheckUserRequest.USER
        Return New Fatura.EDM_CheckUserResponse With {.CheckUserResponse = Users().Where(Function(u) u.IDENTIFIER = wanted.IDENTIFIER AndAlso
            (String.IsNullOrEmpty(wanted.ALIAS) OrElse u.ALIAS = wanted.ALIAS)).ToArray()}
    End Function

    Public Function GetStok(request As Fatura.EDM_GetStokRequestMessage) As Fatura.EDM_GetStokResponseMessage
        Dim items = Account(request.GetStokRequest).Seed.<STOKLIST>.Select(Function(e) Store.Read(Of Fatura.STOKLIST)(e)).ToArray()
        Return New Fatura.EDM_GetStokResponseMessage With {.GetStokResponse = New Fatura.GetStokResponse With {.STOKLIST = items}}
    End Function

    Public Function MaliMusavirList(request As Fatura.EDM_MaliMusavirListRequestMessage) As Fatura.EDM_MaliMusavirListResponseMessage
        Dim account = store.Session(request.MaliMusavirListRequest?.Token)
        Return New Fatura.EDM_MaliMusavirListResponseMessage With {
            .MaliMusavirListResponse = account.Seed.<accountant>.Select(Function(e) Store.Read(Of Fatura.MaliMusavirList)(e)).ToArray()}
    End Function

    Public Function GetCompanyBasic(request As Fatura.EDM_GetCompanyRequestMessage) As Fatura.EDM_GetCompanyBasicResponseMessage
        Return New Fatura.EDM_GetCompanyBasicResponseMessage With {
            .GetCompanyBasicResponse = Account(request.GetCompanyRequest).Seed.<company>.Select(Function(e) Store.Read(Of Fatura.GetCompanyBasicResponseList)(e)).ToArray()}
    End Function

    Public Function GetTurmob(request As Fatura.EDM_GetTurmobRequestMessage) As Fatura.EDM_GetTurmobResponseMessage
        Dim vkn = request.GetTurmobRequest.VKN
        Account(request.GetTurmobRequest)
        Dim registered = store.Seed.<mukellef>.FirstOrDefault(Function(e) e.@vkn = vkn)
        Dim taxpayer = If(registered Is Nothing, New Fatura.Mukellef With {.vkn = vkn}, Store.Read(Of Fatura.Mukellef)(registered))
        taxpayer.durum = New Fatura.Durum With {.sonuc = registered IsNot Nothing}
        Return New Fatura.EDM_GetTurmobResponseMessage With {.GetTurmobResponse = New Fatura.GetTurmobResponse With {.MUKELLEF = taxpayer}}
    End Function

    Public Function GetEDefter(request As Fatura.EDM_GetEDefterRequestMessage) As Fatura.EDM_GetEDefterResponseMessage
        Dim r = request.GetEDefterRequest
        Account(r)
        store.CheckPassword(r.USER_NAME, r.PASSWORD)
        Return New Fatura.EDM_GetEDefterResponseMessage With {.GetEDefterBasicResponse = store.Seed.<ledger>.Where(Function(e) e.@TAXNUMBER = r.TAXNUMBER).
            Elements().Select(Function(e) Store.Read(Of Fatura.GetEDefterResponseList)(e)).ToArray()}
    End Function

    Public Function GetErpsInv(request As Fatura.EDM_GetErpRequestMessage) As Fatura.EDM_GetErpResponseMessage
        Dim received = store.Search("INVOICE", Account(request.GetErpRequest), Nothing, Nothing, "IN", Nothing, True, Nothing)
        Return New Fatura.EDM_GetErpResponseMessage With {.GetErpResponse = New Fatura.GetErpResponse With {
            .Items = New Fatura.GetErpResponseX With {.Items = String.Join(",", received.Select(Function(d) d.ID))}}}
    End Function

    Public Function orderService(request As Fatura.VF_oRDERRequestMessage) As Fatura.VF_oRDERResponseMessage
        Dim o = request.orderService
        Dim fresh = Not subscriptions.ContainsKey(o.opcoSubscriptionId)
        If fresh Then subscriptions(o.opcoSubscriptionId) = New Fatura.updateService With {.partnerId = o.partnerId, .opcoId = o.opcoId,
            .opcoCustomerId = o.opcoCustomerId, .requestId = o.requestId, .opcoSubscriptionId = o.opcoSubscriptionId, .accountData = o.accountData}
        Return New Fatura.VF_oRDERResponseMessage With {.vfExtendedHeader = request.vfExtendedHeader,
            .orderServiceResponse = New Fatura.orderServiceResponse With {.resultCode = Result(fresh)}}
    End Function

    Public Function updateService(request As Fatura.VF_updateRequestMessage) As Fatura.VF_updateResponseMessage
        Dim u = request.updateService
        Dim stored As Fatura.updateService = Nothing
        Dim known = subscriptions.TryGetValue(u.opcoSubscriptionId, stored)
        If known Then
            stored.subscriptionUpdateAction = u.subscriptionUpdateAction
            stored.accountData = u.accountData
        End If
        Return New Fatura.VF_updateResponseMessage With {.vfExtendedHeader = request.vfExtendedHeader,
            .updateServiceResponse = New Fatura.updateServiceResponse With {.resultCode = Result(known)}}
    End Function

    Public Function postEvent(request As Fatura.VF_eventRequestMessage) As Fatura.VF_eventResponseMessage
        Dim customer = request.PostEventRequest.customerId
        Return New Fatura.VF_eventResponseMessage With {
            .vfExtendedHeader = New Fatura.vfExtendedHeader With {.traceIdentifier = request.vfHeader?.traceIdentifier,
                .customerId = New Fatura.customerIdvf With {.identifier = customer}},
            .PostEventResponse = New Fatura.PostEventResponse With {.resultCode = Result(subscriptions.Values.Any(Function(s) s.opcoCustomerId = customer))}}
    End Function
End Class
