
''' <summary>
''' Runs the invoice SOAP client against the shared fixture and checks each document operation's
''' observable effect: sending, loading, searching, read and archive marks, statuses, answers,
''' envelopes, cancellation and counters. Each test creates its own documents with fresh GUID UUIDs
''' through the helpers, so tests do not depend on each other's data. Alice is always the sender and
''' bob the receiver. Most checks read state back through GetInvoice or GetInvoiceStatus after a
''' change.
''' </summary>
Public Class InvoiceDocumentTests
    Implements IClassFixture(Of EdmFixture)

    Private ReadOnly edm As EdmFixture
    ''' <summary>
    ''' xUnit builds a new class instance for every test, so the client and both sessions are
    ''' created again for each test while the fixture is shared.
    ''' </summary>
    Private ReadOnly client As EFaturaEDMPortClient
    Private ReadOnly alice As REQUEST_HEADERType
    Private ReadOnly bob As REQUEST_HEADERType

    Public Sub New(edm As EdmFixture)
        Me.edm = edm
        client = edm.Invoice()
        alice = edm.InvoiceSession("alice", "alice-pass")
        bob = edm.InvoiceSession("bob", "bob-pass")
    End Sub

    Private Shared Function Inv(uuid As String, Optional id As String = Nothing) As INVOICE
        ' The content is a fixed function of the UUID, so a test can rebuild the expected bytes
        ' from a returned UUID alone, as the content check after the OUT search does.
        Return New INVOICE With {.UUID = uuid, .ID = id, .CONTENT = New base64Binary With {.Value = Text.Encoding.UTF8.GetBytes("<Invoice>" & uuid & "</Invoice>")}}
    End Function

    Private Shared Function Refs(ParamArray uuids As String()) As INVOICE()
        ' Gives UUID-only invoices for calls that refer to documents already stored, with no
        ' content or header.
        Return uuids.Select(Function(u) New INVOICE With {.UUID = u}).ToArray()
    End Function

    ''' <summary>Alice sends one invoice per UUID to bob; returns the UUIDs.</summary>
    Private Function Send(count As Integer, Optional id As String = Nothing) As String()
        ' The UUIDs are fresh each call, so UUID checks never collide with other tests. The
        ' optional ID is shared by every invoice in the batch, which lets the search-key test
        ' match several documents by one ID.
        Dim uuids = Enumerable.Range(0, count).Select(Function(i) Guid.NewGuid().ToString()).ToArray()
        client.SendInvoice(New SendInvoiceRequest With {.REQUEST_HEADER = alice, .RECEIVER = New SendInvoiceRequestRECEIVER With {.vkn = "2222222222"},
                                                        .INVOICE = uuids.Select(Function(u) Inv(u, id)).ToArray()})
        Return uuids
    End Function

    Private Function Find(header As REQUEST_HEADERType, key As GetInvoiceRequestINVOICE_SEARCH_KEY, Optional headerOnly As String = Nothing) As INVOICE()
        Return client.GetInvoice(New GetInvoiceRequest With {.REQUEST_HEADER = header, .INVOICE_SEARCH_KEY = key, .HEADER_ONLY = headerOnly})
    End Function

    Private Function Status(uuid As String) As String
        ' Always queries as alice, the sender, so it reports the sender-side status.
        Return client.GetInvoiceStatus(New GetInvoiceStatusRequest With {.REQUEST_HEADER = alice, .INVOICE = New INVOICE With {.UUID = uuid}}).STATUS
    End Function

    <Fact>
    Public Sub LoadedAndSentInvoicesReachTheReceiver()
        Dim sent = Send(2)
        Dim ins = Find(bob, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.DIRECTION = "IN"}).Select(Function(i) i.UUID)
        ' Assert.Subset takes the superset first, so this checks that every sent UUID is in bob's
        ' incoming list; other tests' invoices may also be there.
        Assert.Subset(ins.ToHashSet(), sent.ToHashSet())
        Dim outs = Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.DIRECTION = "OUT"}).Where(Function(i) sent.Contains(i.UUID)).ToList()
        Assert.Equal(2, outs.Count)
        ' Rebuilding through Inv yields the bytes originally sent for that UUID, so this proves
        ' the stored content round-trips unchanged.
        Assert.All(outs, Sub(i) Assert.Equal(Inv(i.UUID).CONTENT.Value, i.CONTENT.Value))

        Dim loaded = Guid.NewGuid().ToString()
        client.LoadInvoice(New LoadInvoiceRequest With {.REQUEST_HEADER = alice, .RECEIVER = New LoadInvoiceRequestRECEIVER With {.vkn = "2222222222"}, .INVOICE = {Inv(loaded)}})
        Assert.Equal("LOADED", Status(loaded))
        ' Sending a loaded invoice by UUID with no receiver moves it from LOADED to SENT. The
        ' receiver comes from the earlier load.
        client.SendInvoice(New SendInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = {Inv(loaded)}})
        Assert.Equal("SENT", Status(loaded))
        Dim model = Guid.NewGuid().ToString()
        ' A model carries only header fields and no content. Until it is sent, bob cannot see it
        ' or answer it, while alice sees it as LOADED.
        client.LoadInvoiceModel(New LoadInvoiceRequestModel With {.REQUEST_HEADER = alice, .INVOICE = New INVOICEMODEL With {.UUID = model, .ID = "MOD2026000000001", .RECEIVER = "2222222222"}})
        Dim draftKey As New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = model}
        Assert.Empty(Find(bob, draftKey))
        Assert.Equal("LOADED", Find(alice, draftKey).Single().HEADER.STATUS)
        Assert.Throws(Of FaultException)(Sub() client.PrepareInvoiceResponse(New PrepareInvoiceResponseRequest With {.REQUEST_HEADER = bob, .STATUS = "KABUL", .INVOICE = Refs(model)}))
        client.SendInvoice(New SendInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = {New INVOICE With {.UUID = model}}})
        ' The content bob receives must contain the model's ID, so sending a model produces a
        ' document built from its fields.
        Assert.Contains("MOD2026000000001", Text.Encoding.UTF8.GetString(Find(bob, draftKey).Single().CONTENT.Value))

        ' Resending a UUID that is already sent must fault, and the fault message names that UUID.
        Dim ex = Assert.Throws(Of FaultException)(Sub() client.SendInvoice(New SendInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = {Inv(sent(0))}}))
        Assert.Contains(sent(0), ex.Message)
    End Sub

    <Fact>
    Public Sub GetInvoiceFiltersBySearchKey()
        Dim sent = Send(2, "FLT2026000000001")
        Assert.Equal(2, Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.ID = "FLT2026000000001"}).Length)
        ' LIMIT is a value type, so it only reaches the request when LIMITSpecified is also set.
        ' Otherwise the serializer omits it and both matches come back.
        Assert.Single(Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.ID = "FLT2026000000001", .LIMIT = 1, .LIMITSpecified = True}))
        ' Alice's own sent invoice is OUT, so restricting the search to IN finds nothing.
        Assert.Empty(Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = sent(0), .DIRECTION = "IN"}))
        ' HEADER_ONLY "Y" returns the header with the direction filled in and the content left
        ' null.
        Dim header = Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = sent(0)}, "Y").Single()
        Assert.Equal("OUT", header.HEADER.DIRECTION)
        Assert.Null(header.CONTENT)
        ' A request with no search key returns every document alice can see, which must include
        ' both sent UUIDs.
        Assert.Subset(client.GetInvoice(New GetInvoiceRequest With {.REQUEST_HEADER = alice}).Select(Function(i) i.UUID).ToHashSet(), sent.ToHashSet())
    End Sub

    <Fact>
    Public Sub MarkInvoiceReadHidesItUntilUnread()
        Dim uuid = Send(1)(0)
        Dim key As New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = uuid}
        Dim mark = Sub(value As MarkInvoiceRequestMARKValue) client.MarkInvoice(New MarkInvoiceRequest With {.REQUEST_HEADER = bob,
            .MARK = New MarkInvoiceRequestMARK With {.INVOICE = Refs(uuid), .value = value, .valueSpecified = True}})
        ' The read mark belongs to bob alone. Bob's default search then hides the invoice, alice
        ' still finds it, and READ_INCLUDED brings it back for bob.
        mark(MarkInvoiceRequestMARKValue.READ)
        Assert.Empty(Find(bob, key))
        Assert.Single(Find(alice, key))
        Assert.Single(Find(bob, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = uuid, .READ_INCLUDED = True, .READ_INCLUDEDSpecified = True}))
        mark(MarkInvoiceRequestMARKValue.UNREAD)
        Assert.Single(Find(bob, key))
    End Sub

    <Fact>
    Public Sub InvoiceStatusIsSetAndRead()
        Dim uuid = Send(1)(0)
        client.SetInvoiceStatus(New SetInvoiceStatusRequest With {.REQUEST_HEADER = alice,
            .INVOICE = New INVOICE With {.UUID = uuid, .HEADER = New INVOICEHEADER With {.STATUS = "REJECTED", .STATUS_DESCRIPTION = "wrong amount"}}})
        Dim read = client.GetInvoiceStatus(New GetInvoiceStatusRequest With {.REQUEST_HEADER = alice, .INVOICE = New INVOICE With {.UUID = uuid}})
        ' The status and free-text description set by alice are read back as one pair.
        Assert.Equal(("REJECTED", "wrong amount"), (read.STATUS, read.STATUS_DESCRIPTION))
        Dim unknown = Guid.NewGuid().ToString()
        ' An unknown UUID faults, and the message contains the requested UUID.
        Assert.Contains(unknown, Assert.Throws(Of FaultException)(Sub() Status(unknown)).Message)
    End Sub

    <Fact>
    Public Sub ReceiverAnswersAcceptAndReject()
        Dim sent = Send(2, "ANS2026000000001")
        ' KABUL builds answer documents that the second call submits. The server-sign call
        ' prepares and submits a RED answer in one step. The assertions expect KABUL to give
        ' ACCEPTED and RED to give REJECTED.
        Dim answers = client.PrepareInvoiceResponse(New PrepareInvoiceResponseRequest With {.REQUEST_HEADER = bob, .STATUS = "KABUL", .INVOICE = Refs(sent(0)), .DESCRIPTION = {"ok"}})
        client.SendInvoiceResponse(New SendInvoiceResponseRequest With {.REQUEST_HEADER = bob, .APPRESPONSE = answers})
        client.SendInvoiceResponseWithServerSign(New SendInvoiceResponseWithServerSignRequest With {.REQUEST_HEADER = bob, .STATUS = "RED", .INVOICE = Refs(sent(1)), .DESCRIPTION = {"no"}})
        Assert.Equal({"ACCEPTED", "REJECTED"}, sent.Select(AddressOf Status))

        ' The stored application response is fetched by invoice UUID alone, and its bytes must
        ' equal the ones prepared above.
        Dim kept = client.getApplicationResponse(New getAppRespRequestType With {.UUID = sent(0)}).APPRESPONSE
        Assert.Equal(answers(0).Value, kept.Single().Value)
        Dim dates = client.GetInvoiceResponseDate(New GetInvoiceResponseDateRequest With {.REQUEST_HEADER = alice,
            .INVOICERESPONSEDATE_SEARCH_KEY = New GetInvoiceResponseDateRequestINVOICERESPONSEDATE_SEARCH_KEY With {
                .INVOICERESPONSESTARTDATE = Date.Today, .INVOICERESPONSEENDDATE = Date.Today.AddDays(1), .INVOICENUMBER = "ANS2026000000001", .COMPANYTAXNUMBER = "2222222222"}})
        Assert.Equal(2, dates.INVOICERESPONSEDATE.Length)
        Assert.All(dates.INVOICERESPONSEDATE, Sub(d) Assert.Equal(Date.Today, d.RESPONSEDATE.Date))

        ' A status other than those used above is refused with a fault.
        Assert.Throws(Of FaultException)(Sub() client.PrepareInvoiceResponse(New PrepareInvoiceResponseRequest With {.REQUEST_HEADER = bob, .STATUS = "MAYBE", .INVOICE = Refs(sent(0))}))
    End Sub

    <Fact>
    Public Sub SentEnvelopeIsListedReadAndMarked()
        Dim uuid = Send(1)(0)
        ' The envelope UUID is read from the sent invoice's header, because Send does not return
        ' it.
        Dim envelope = Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = uuid}).Single().HEADER.ENVELOPE_IDENTIFIER
        Dim listed = Function(readIncluded As Boolean) client.GetEnvelope(New GetEnvelopeRequest With {.REQUEST_HEADER = bob,
            .READ_INCLUDED = readIncluded, .READ_INCLUDEDSpecified = True}).Select(Function(e) e.UUID)
        ' With READ_INCLUDED set to false, the envelope stays listed only until bob marks it read.
        ' After that it appears only when read envelopes are included.
        Assert.Contains(envelope, listed(False))
        Dim read = client.GetEnvelopeStatus(New GetEnvelopeStatusRequest With {.REQUEST_HEADER = bob, .ENVELOPE = {New GetEnvelopeStatusRequestENVELOPE With {.UUID = envelope}}}).Single()
        ' The envelope status query expects SENT and the sender's identifier "1111111111", which
        ' is the value the envelope test assumes for alice.
        Assert.Equal(("SENT", "1111111111"), (read.STATUS, read.SENDER))
        client.MarkEnvelope(New MarkEnvelopeRequest With {.REQUEST_HEADER = bob, .MARK = New MarkEnvelopeRequestMARK With {
            .ENVELOPE = {New ENVELOPE With {.UUID = envelope}}, .value = MarkEnvelopeRequestMARKValue.READ, .valueSpecified = True}})
        Assert.DoesNotContain(envelope, listed(False))
        Assert.Contains(envelope, listed(True))
    End Sub

    <Fact>
    Public Sub CancelDeCancelAndObjection()
        Dim sent = Send(2)
        client.CancelInvoice(New CancelInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = Refs(sent(0))})
        Assert.Equal("CANCELLED", Status(sent(0)))
        ' The same action runs twice. The first call restores the cancelled invoice to SENT. The
        ' second faults because the invoice is no longer cancelled.
        Dim deCancel As Action = Sub() client.DeCanceArchivelInvoice(New DeCancelInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = Refs(sent(0))})
        deCancel()
        Assert.Equal("SENT", Status(sent(0)))
        Assert.Throws(Of FaultException)(deCancel)
        ' The objection comes from the receiver. Its status description must carry both the
        ' description text and the objection document number.
        client.ObjectionInvoice(New ObjectionInvoiceRequest With {.REQUEST_HEADER = bob, .INVOICE = New INVOICE With {.UUID = sent(1)},
            .OBJECTION_METHOD = "NOTER", .OBJECTION_DOCUMENT_NO = "Y-12", .OBJECTION_DESCRIPTION = "not ordered"})
        Dim read = client.GetInvoiceStatus(New GetInvoiceStatusRequest With {.REQUEST_HEADER = bob, .INVOICE = New INVOICE With {.UUID = sent(1)}})
        Assert.Equal("OBJECTED", read.STATUS)
        Assert.Contains("not ordered", read.STATUS_DESCRIPTION)
        Assert.Contains("Y-12", read.STATUS_DESCRIPTION)
    End Sub

    <Fact>
    Public Sub EmailInvoiceNeedsAddresses()
        Dim uuid = Send(1)(0)
        Dim email = Function(emails As String) client.EmailInvoice(New EmailInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = Refs(uuid), .EMAILS = emails})
        ' A comma-separated address list is accepted with return code 0, and an empty list faults.
        Assert.Equal(0, email("a@example.com,b@example.com").REQUEST_RETURN.RETURN_CODE)
        Assert.Throws(Of FaultException)(Sub() email(""))
    End Sub

    <Fact>
    Public Sub ArchiveMarksAndArchiveInvoicesAreStored()
        Dim uuid = Send(1)(0)
        ' Returns how many documents match the UUID under the given archive flag. The flag needs
        ' ISARCHIVEDSpecified to take effect, so a pair such as (1, 0) means the document is
        ' currently archived.
        Dim archived = Function(value As Boolean) Find(alice, New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = uuid, .ISARCHIVED = value, .ISARCHIVEDSpecified = True}).Length
        Dim archive = Sub(value As ArchiveInvoiceRequestARCHIVEValue) client.ArchiveInvoice(New ArchiveInvoiceRequest With {.REQUEST_HEADER = alice,
            .ARCHIVE = New ArchiveInvoiceRequestARCHIVE With {.INVOICE = Refs(uuid), .value = value, .valueSpecified = True}})
        archive(ArchiveInvoiceRequestARCHIVEValue.ARCHIVE)
        Assert.Equal((1, 0), (archived(True), archived(False)))
        archive(ArchiveInvoiceRequestARCHIVEValue.UNARCHIVE)
        Assert.Equal((0, 1), (archived(True), archived(False)))

        Dim fresh = Guid.NewGuid().ToString()
        Dim items = client.SetArchiveInvoice(New SetArchiveInvoiceRequest With {.REQUEST_HEADER = alice, .INVOICE = {Inv(fresh), Inv(uuid)}})
        ' Results come back per item in request order. The new UUID is stored as SENT, while the
        ' UUID that already exists gets ERROR instead of being replaced.
        Assert.Equal({(fresh, "SENT"), (uuid, "ERROR")}, items.Select(Function(i) (i.UUID, i.STATUS)))
        Assert.Equal("SENT", Status(fresh))
    End Sub

    <Fact>
    Public Sub CounterSerialAndExpenseSlip()
        Dim counter = Function() client.CheckCounter(New CheckCounterRequest With {.REQUEST_HEADER = alice}).COUNTER_LEFT
        Dim before = counter()
        Send(1, "ABC2026000000002")
        Dim slipUuid = Guid.NewGuid().ToString()
        Dim slip As Action = Sub() client.LoadExpenseSlip(New LoadExpenseSlipRequest With {.REQUEST_HEADER = alice,
            .ExpenseSlip = New GiderPusulasi With {.ID = "GP2026000000001", .UUID = slipUuid}})
        slip()
        ' One sent invoice plus one expense slip must consume two units of the counter.
        Assert.Equal(before - 2, counter())
        Dim serial = client.GetInvoiceSerial(New GetInvoiceSerialRequest With {.REQUEST_HEADER = alice,
            .INVOICESERIAL_SEARCH_KEY = New GetInvoiceSerialRequestINVOICESERIAL_SEARCH_KEY With {.INVOICESERIALCODE = "ABC", .YEAR = 2026}})
        ' After ABC2026000000002 is used, the serial query for code ABC and year 2026 is expected
        ' to give the next number, ending in 003.
        Assert.Equal("ABC2026000000003", serial.SERIAL_NUMBER)
        ' Loading the slip a second time with the same UUID faults.
        Assert.Throws(Of FaultException)(slip)
    End Sub
End Class
