
''' <summary>
''' Checks the invoice service's read-only lookups against the fixture's seeded data: the
''' registered-user directory, per-account stock, accountant and company lists, taxpayer and ledger
''' queries, the ERP list of received IDs, and the subscription and event calls. Each test opens its
''' own client and session, and the assertions pin exact values and their order.
''' </summary>
Public Class InvoiceLookupTests
    Implements IClassFixture(Of EdmFixture)

    Private ReadOnly edm As EdmFixture

    Public Sub New(edm As EdmFixture)
        Me.edm = edm
    End Sub

    <Fact>
    Public Sub RegisteredUsersAreListedFilteredAndChecked()
        Dim client = edm.Invoice()
        Dim header = edm.InvoiceSession("alice", "alice-pass")
        ' Only users registered inside the date window are returned. Both bounds need their
        ' Specified flags, or the serializer leaves them out of the request.
        Dim listed = client.GetUserList(New GetUserListRequest With {.REQUEST_HEADER = header, .DOCUMENTTYPE = "INVOICE",
            .REGISTER_TIME_START = #2020-01-01#, .REGISTER_TIME_STARTSpecified = True, .REGISTER_TIME_END = #2023-01-01#, .REGISTER_TIME_ENDSpecified = True})
        Assert.Equal({"urn:mail:defaultpk@bob.example"}, listed.USER.Select(Function(u) u.ALIAS))

        Dim binary = client.GetUserListBinary(New GetUserListBinaryRequest With {.REQUEST_HEADER = header})
        ' The binary listing is the whole user directory as an XML-serialized GIBUSER array, so it
        ' is read back with XmlSerializer from the returned bytes.
        Dim all = DirectCast(New System.Xml.Serialization.XmlSerializer(GetType(GIBUSER())).Deserialize(New IO.MemoryStream(binary.CONTENT.Value)), GIBUSER())
        ' The identifier "2222222222" appears twice, once for each alias, which is why the
        ' alias-less check below returns two entries.
        Assert.Equal({"1111111111", "2222222222", "2222222222", "3333333333"}, all.Select(Function(u) u.IDENTIFIER))

        Dim check = Function(id As String, [alias] As String) client.CheckUser(New CheckUserRequest With {.REQUEST_HEADER = header,
            .USER = New GIBUSER With {.IDENTIFIER = id, .ALIAS = [alias]}})
        Assert.Equal(2, check("2222222222", Nothing).Length)
        ' Supplying an alias narrows the match to that single entry, whose document type is
        ' DESPATCH.
        Assert.Equal("DESPATCH", Assert.Single(check("2222222222", "urn:mail:irsaliyepk@bob.example")).DOCUMENT_TYPE)
        Assert.Empty(check("9999999999", Nothing))
    End Sub

    <Fact>
    Public Sub EachAccountGetsItsOwnStockAccountantsAndCompanies()
        Dim client = edm.Invoice()
        ' Logs in as the given user and collects three lists as a named tuple. The accountant call
        ' takes the raw session ID as its token instead of a request header.
        Dim lists = Function(user As String)
                        Dim header = edm.InvoiceSession(user, user & "-pass")
                        Return (Stock:=client.GetStok(New GetStokRequest With {.REQUEST_HEADER = header}).STOKLIST.Select(Function(s) s.ErpStockName).ToArray(),
                                Accountants:=client.MaliMusavirList(New MaliMusavirListRequest With {.Token = header.SESSION_ID}).Select(Function(m) m.UNVAN).ToArray(),
                                Companies:=client.GetCompanyBasic(New GetCompanyRequest With {.REQUEST_HEADER = header}).Select(Function(c) c.VKN).ToArray())
                    End Function
        Dim alice = lists("alice"), bob = lists("bob")
        Assert.Equal({"Kalem", "Defter"}, alice.Stock)
        Assert.Equal({"Nakliye Hizmeti"}, bob.Stock)
        Assert.Equal({"DENIZ MALI MUSAVIRLIK"}, alice.Accountants)
        Assert.Equal({"EGE YMM BUROSU", "FIRAT MUHASEBE"}, bob.Accountants)
        Assert.Equal({"1111111111", "1111111112"}, alice.Companies)
        Assert.Equal({"2222222222"}, bob.Companies)
        ' A token that matches no session faults with "invalid session" rather than returning an
        ' empty list.
        Dim ex = Assert.Throws(Of FaultException)(Sub() client.MaliMusavirList(New MaliMusavirListRequest With {.Token = Guid.NewGuid().ToString()}))
        Assert.Contains("invalid session", ex.Message)
    End Sub

    <Fact>
    Public Sub TaxpayerRegisterAnswersByVkn()
        Dim client = edm.Invoice()
        Dim header = edm.InvoiceSession("alice", "alice-pass")
        Dim known = client.GetTurmob(New GetTurmobRequest With {.REQUEST_HEADER = header, .VKN = "2222222222"}).MUKELLEF
        ' A known VKN sets durum.sonuc and fills the name, tax office and one address. An unknown
        ' VKN clears the flag but still echoes the requested VKN.
        Assert.True(known.durum.sonuc)
        Assert.Equal(("2222222222", "BOB LOJISTIK LTD.", "KARSIYAKA"), (known.vkn, known.unvan, known.vergiDairesiAdi))
        Assert.Equal("IZMIR", Assert.Single(known.adresBilgileri).ilAdi)
        Dim unknown = client.GetTurmob(New GetTurmobRequest With {.REQUEST_HEADER = header, .VKN = "9999999999"}).MUKELLEF
        Assert.False(unknown.durum.sonuc)
        Assert.Equal("9999999999", unknown.vkn)
    End Sub

    <Fact>
    Public Sub LedgerPeriodsNeedTheRightPassword()
        Dim client = edm.Invoice()
        Dim header = edm.InvoiceSession("alice", "alice-pass")
        ' The request repeats the user name and password even though a session header is already
        ' present. A wrong password faults, while the right one returns each period with its
        ' status, in order.
        Dim periods = client.GetEDefter(New GetEDefterRequest With {.REQUEST_HEADER = header, .USER_NAME = "alice", .PASSWORD = "alice-pass", .TAXNUMBER = "1111111111"})
        Assert.Equal({"2024-11 ACCEPTED", "2024-12 SENT"}, periods.Select(Function(p) p.PERIOD & " " & p.STATUS))
        Assert.Throws(Of FaultException)(Sub() client.GetEDefter(New GetEDefterRequest With {.REQUEST_HEADER = header, .USER_NAME = "alice", .PASSWORD = "wrong", .TAXNUMBER = "1111111111"}))
    End Sub

    <Fact>
    Public Sub ErpListsTheReceivedInvoiceIds()
        Dim client = edm.Invoice()
        ' The IDs are random on each run, so they can be told apart from any other stored
        ' invoices.
        Dim ids = {"ERP" & Guid.NewGuid().ToString("N").Substring(0, 8), "ERP" & Guid.NewGuid().ToString("N").Substring(0, 8)}
        client.SendInvoice(New SendInvoiceRequest With {.REQUEST_HEADER = edm.InvoiceSession("alice", "alice-pass"),
            .SENDER = New SendInvoiceRequestSENDER With {.vkn = "1111111111"}, .RECEIVER = New SendInvoiceRequestRECEIVER With {.vkn = "2222222222"},
            .INVOICE = ids.Select(Function(id) New INVOICE With {.ID = id, .UUID = Guid.NewGuid().ToString(), .CONTENT = New base64Binary With {.Value = {60, 97, 47, 62}}}).ToArray()})
        ' The result is one comma-joined string. Comparing it exactly against the array means
        ' bob's list must hold just these two IDs, in sending order.
        Dim listed = client.GetErpsInv(New GetErpRequest With {.REQUEST_HEADER = edm.InvoiceSession("bob", "bob-pass")}).Items.Items.Split(","c)
        Assert.Equal(ids, listed)
    End Sub

    <Fact>
    Public Sub SubscriptionIsOrderedUpdatedAndTakesEvents()
        Dim client = edm.Invoice()
        Dim subscription = Guid.NewGuid().ToString()
        Dim trace As New traceIdentifiervf With {.applicationId = "partner", .referenceId = Guid.NewGuid().ToString()}
        Dim order = New orderService With {.opcoSubscriptionId = subscription, .opcoCustomerId = "cust-7", .accountData = New accountData With {.companyName = "ALICE"}}
        Dim header As New vfExtendedHeader With {.traceIdentifier = trace, .customerId = New customerIdvf With {.type = "VKN", .identifier = "cust-7"}}
        ' The same subscription is ordered twice. The first order returns result code "0" and the
        ' repeat returns a non-zero code. The header's trace reference and customer identifier
        ' must still hold the values sent.
        Assert.Equal("0", client.orderService(header, order).resultCode)
        Assert.Equal((trace.referenceId, "cust-7"), (header.traceIdentifier.referenceId, header.customerId.identifier))
        Assert.NotEqual("0", client.orderService(header, order).resultCode)
        Assert.Equal("0", client.updateService(header, New updateService With {.opcoSubscriptionId = subscription, .subscriptionUpdateAction = "SUSPEND",
            .accountData = New accountData With {.email = "a@alice.example"}}).resultCode)

        Dim answer As PostEventResponse = Nothing
        ' The answer comes back through the ByRef argument, while the return value is a header
        ' echoing the trace reference and the request body's customer ID.
        Dim echoed = client.postEvent(New vfHeader With {.traceIdentifier = trace}, New PostEventRequest With {.customerId = "cust-7"}, answer)
        Assert.Equal("0", answer.resultCode)
        Assert.Equal((trace.referenceId, "cust-7"), (echoed.traceIdentifier.referenceId, echoed.customerId.identifier))
        ' A customer with no order gives a non-zero result code.
        client.postEvent(New vfHeader With {.traceIdentifier = trace}, New PostEventRequest With {.customerId = "nobody"}, answer)
        Assert.NotEqual("0", answer.resultCode)
    End Sub
End Class
