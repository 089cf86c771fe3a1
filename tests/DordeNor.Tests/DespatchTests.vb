
Public Class DespatchTests
    Implements IClassFixture(Of EdmFixture)

    Private ReadOnly client As Irsaliye.EIrsaliyeEDMPortClient
    Private ReadOnly alice, bob As Irsaliye.REQUEST_HEADERType

    Public Sub New(edm As EdmFixture)
        client = edm.Despatch()
        alice = edm.DespatchSession("alice", "alice-pass")
        bob = edm.DespatchSession("bob", "bob-pass")
    End Sub

    ''' <summary>
    ''' The content {1, 2} is what GetDespatchFiltersBySearchKey expects back. With only a UUID set,
    ''' these objects also serve as the despatch lists of the mark, answer, cancel, mail and archive
    ''' requests.
    ''' </summary>
    Private Shared Function Despatches(ParamArray uuids As String()) As Irsaliye.DESPATCH()
        Return uuids.Select(Function(u) New Irsaliye.DESPATCH With {.UUID = u, .CONTENT = New Irsaliye.base64Binary With {.Value = {1, 2}}}).ToArray()
    End Function

    ''' <summary>Alice sends despatches to bob and returns their UUIDs (ID of each: the given one, if any).</summary>
    Private Function Send(ParamArray ids As String()) As String()
        ' Each given ID gets a fresh GUID, so no despatch collides with one stored by another test
        ' in the shared store; the IDs are set afterwards because Despatches only takes UUIDs.
        Dim sent = Despatches(ids.Select(Function(i) Guid.NewGuid().ToString()).ToArray())
        For i = 0 To ids.Length - 1
            sent(i).ID = ids(i)
        Next
        ' This sends without a LoadDespatch first, so bob can find and answer these despatches at
        ' once; Store.Search and FindReceived both pass over LOADED documents for the receiver.
        client.SendDespatch(New Irsaliye.SendDespatchRequest With {.REQUEST_HEADER = alice, .RECEIVER = New Irsaliye.SendDespatchRequestRECEIVER With {.vkn = "2222222222"}, .DESPATCH = sent})
        Return sent.Select(Function(d) d.UUID).ToArray()
    End Function

    ''' <summary>
    ''' headerOnly goes out as HEADER_ONLY; with "Y" the despatch is expected back without CONTENT.
    ''' </summary>
    Private Function [Get](header As Irsaliye.REQUEST_HEADERType, key As Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY, Optional headerOnly As String = Nothing) As Irsaliye.DESPATCH()
        Return client.GetDespatch(New Irsaliye.GetDespatchRequest With {.REQUEST_HEADER = header, .DESPATCH_SEARCH_KEY = key, .HEADER_ONLY = headerOnly})
    End Function

    Private Shared Function Key(uuid As String, Optional readIncluded As Boolean = False) As Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY
        ' XmlSerializer leaves READ_INCLUDED out of the request unless READ_INCLUDEDSpecified is
        ' True; the same holds below for LIMIT, the dates, ISARCHIVED and the mark values.
        Return New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuid, .READ_INCLUDED = readIncluded, .READ_INCLUDEDSpecified = True}
    End Function

    Private Function Status(uuid As String) As String
        ' This always asks as alice, the sender, so every status in these tests is read from the
        ' sender's side.
        Return client.GetDespatchStatus(New Irsaliye.GetDespatchStatusRequest With {.REQUEST_HEADER = alice, .DESPATCH = New Irsaliye.DESPATCH With {.UUID = uuid}}).STATUS
    End Function

    <Fact>
    Public Sub LoadAndSendStoreDespatchesFromSenderToReceiver()
        Dim loaded = Despatches(Guid.NewGuid().ToString())
        ' LoadDespatch stores the despatch as LOADED without sending it, so bob must not find it,
        ' and an answer from him must fault.
        client.LoadDespatch(New Irsaliye.LoadDespatchRequest With {.REQUEST_HEADER = alice, .RECEIVER = New Irsaliye.LoadDespatchRequestRECEIVER With {.vkn = "2222222222"}, .DESPATCH = loaded})
        Assert.Equal("LOADED", Status(loaded(0).UUID))
        Assert.Empty([Get](bob, Key(loaded(0).UUID)))
        Assert.Throws(Of FaultException)(Sub() client.PrepareDespatchResponse(New Irsaliye.PrepareDespatchResponseRequest With {.REQUEST_HEADER = bob, .STATUS = "KABUL", .DESPATCH = loaded}))
        ' Sending the loaded UUID turns the same stored document from LOADED to SENT instead of
        ' adding another, so bob gets exactly one, seen as IN.
        client.SendDespatch(New Irsaliye.SendDespatchRequest With {.REQUEST_HEADER = alice, .RECEIVER = New Irsaliye.SendDespatchRequestRECEIVER With {.vkn = "2222222222"}, .DESPATCH = loaded})
        Dim received = [Get](bob, Key(loaded(0).UUID)).Single()
        Assert.Equal(("SENT", "1111111111", "IN"), (received.HEADER.STATUS, received.HEADER.SENDER, received.HEADER.DIRECTION))
        ' Sending the now SENT despatch again must fault; Store.Add lets a stored UUID in again
        ' only as a move from LOADED to SENT.
        Dim again = New Irsaliye.SendDespatchRequest With {.REQUEST_HEADER = alice, .DESPATCH = loaded}
        Assert.Throws(Of FaultException)(Sub() client.SendDespatch(again))

        ' The model calls mirror the raw ones: LoadDespatchModel leaves the despatch LOADED, and
        ' SendDespatchModel stores it as SENT, which alice sees as OUT.
        Dim model = New Irsaliye.DESPATCHNEWMODEL With {.ID = "M1", .UUID = Guid.NewGuid().ToString(), .RECEIVER = "2222222222"}
        client.LoadDespatchModel(New Irsaliye.LoadDespatchRequestModel With {.REQUEST_HEADER = alice, .DESPATCH = model})
        Assert.Equal("LOADED", Status(model.UUID))
        Dim sent = New Irsaliye.DESPATCHMODEL With {.ID = "M2", .UUID = Guid.NewGuid().ToString(), .RECEIVER = "2222222222"}
        client.SendDespatchModel(New Irsaliye.SendDespatchRequestModel With {.REQUEST_HEADER = alice, .DESPATCH = sent})
        Dim stored = [Get](alice, Key(sent.UUID)).Single()
        Assert.Equal(("SENT", "OUT"), (stored.HEADER.STATUS, stored.HEADER.DIRECTION))
        ' The stored CONTENT is the model written as XML; the UUID child is matched by local name,
        ' so its namespace does not matter.
        Assert.Equal(sent.UUID, XElement.Parse(Text.Encoding.UTF8.GetString(stored.CONTENT.Value)).Elements().Single(Function(e) e.Name.LocalName = "UUID").Value)
        Dim modelAgain = New Irsaliye.SendDespatchRequestModel With {.REQUEST_HEADER = alice, .DESPATCH = sent}
        Assert.Throws(Of FaultException)(Sub() client.SendDespatchModel(modelAgain))
    End Sub

    <Fact>
    Public Sub GetDespatchFiltersBySearchKey()
        Dim uuids = Send("F-1", "F-2")
        ' No other test of the class uses ID F-1, so exactly one despatch must match.
        Assert.Equal(uuids(0), [Get](alice, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.ID = "F-1"}).Single().UUID)
        ' Alice has at least the two despatches just sent as OUT, so a single result shows that
        ' LIMIT caps the list.
        Assert.Single([Get](alice, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.DIRECTION = "OUT", .LIMIT = 1, .LIMITSpecified = True}))
        ' Direction is relative to the asker: uuids(1) is OUT for alice and IN for bob.
        Assert.Empty([Get](alice, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuids(1), .DIRECTION = "IN"}))
        Assert.Single([Get](bob, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuids(1), .DIRECTION = "IN"}))
        Assert.Empty([Get](bob, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuids(1), .SENDER = "9999999999"}))
        Assert.Single([Get](bob, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuids(1), .SENDER = "1111111111", .RECEIVER = "2222222222"}))
        Assert.Empty([Get](bob, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuids(1), .START_DATE = New Date(2090, 1, 1), .START_DATESpecified = True}))
        Assert.Single([Get](bob, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuids(1), .START_DATE = Date.Today, .START_DATESpecified = True,
            .END_DATE = Date.Today, .END_DATESpecified = True}))
        Assert.Equal({CByte(1), CByte(2)}, [Get](bob, Key(uuids(1))).Single().CONTENT.Value)
        Assert.Null([Get](bob, Key(uuids(1)), "Y").Single().CONTENT)
    End Sub

    <Fact>
    Public Sub MarkDespatchHidesReadOnesAndStatusNamesTheUuid()
        Dim uuid = Send("R-1")(0)
        Dim mark = Sub(value As Irsaliye.MarkDespatchRequestMARKValue) client.MarkDespatch(New Irsaliye.MarkDespatchRequest With {.REQUEST_HEADER = bob,
            .MARK = New Irsaliye.MarkDespatchRequestMARK With {.DESPATCH = Despatches(uuid), .value = value, .valueSpecified = True}})
        ' The READ mark is kept per account, so bob's mark hides the despatch only from bob's own
        ' searches that leave READ_INCLUDED false.
        mark(Irsaliye.MarkDespatchRequestMARKValue.READ)
        Assert.Empty([Get](bob, Key(uuid)))
        Assert.Single([Get](bob, Key(uuid, True)))
        mark(Irsaliye.MarkDespatchRequestMARKValue.UNREAD)
        Assert.Single([Get](bob, Key(uuid)))
        ' Marking leaves the status alone; it stays SENT.
        Assert.Equal("SENT", Status(uuid))
        Dim unknown = Guid.NewGuid().ToString()
        ' A fault is expected for an unknown UUID, and its reason must name that UUID.
        Assert.Contains(unknown, Assert.Throws(Of FaultException)(Sub() Status(unknown)).Message)
    End Sub

    <Fact>
    Public Sub ReceiverAnswersAndSenderSeesTheReceiptAdvice()
        Dim uuids = Send("A-1", "A-2")
        ' PrepareDespatchResponse makes one answer per despatch, pairing the i-th DESCRIPTION with
        ' the i-th despatch, and SendDespatchUblResponse hands those answers back. The
        ' server-signed call takes STATUS directly instead.
        Dim answers = client.PrepareDespatchResponse(New Irsaliye.PrepareDespatchResponseRequest With {.REQUEST_HEADER = bob, .STATUS = "KABUL", .DESPATCH = Despatches(uuids(0)), .DESCRIPTION = {"ok"}})
        client.SendDespatchUblResponse(New Irsaliye.SendDespatchResponseRequest With {.REQUEST_HEADER = bob, .APPRESPONSE = answers})
        client.SendDespatchResponseWithServerSign(New Irsaliye.SendDespatchResponseWithServerSignRequest With {.REQUEST_HEADER = bob, .STATUS = "RED", .DESPATCH = Despatches(uuids(1))})
        ' KABUL ends as ACCEPTED and RED as REJECTED, as alice sees them.
        Assert.Equal({"ACCEPTED", "REJECTED"}, uuids.Select(AddressOf Status))
        ' The receipt advice is what alice, the sender, gets back about uuids(0); once she marks
        ' it READ, it shows only when READ_INCLUDED is true.
        Dim advice = Function(readIncluded As Boolean) client.GetDespatchResponse(New Irsaliye.GetDespatchResponseRequest With {.REQUEST_HEADER = alice, .DESPATCH_UUID = uuids(0),
            .READ_INCLUDED = readIncluded, .READ_INCLUDEDSpecified = True})
        Dim received = advice(False).Single()
        Assert.Equal((uuids(0), "ACCEPTED"), (received.DESPATCH_UUID, received.STATUS))
        client.MarkDespatchResponse(New Irsaliye.MarkDespatchResponseRequest With {.REQUEST_HEADER = alice, .MARK = New Irsaliye.MarkDespatchResponseRequestMARK With {
            .DESPATCHRESPONSE = {received}, .value = Irsaliye.MarkDespatchResponseRequestMARKValue.READ, .valueSpecified = True}})
        Assert.Empty(advice(False))
        Assert.Single(advice(True))
        ' Only KABUL and RED are accepted as answers, so IADE must fault.
        Assert.Throws(Of FaultException)(Sub() client.PrepareDespatchResponse(New Irsaliye.PrepareDespatchResponseRequest With {.REQUEST_HEADER = bob, .STATUS = "IADE", .DESPATCH = Despatches(uuids(0))}))
    End Sub

    <Fact>
    Public Sub CancelEmailAndArchiveDespatch()
        Dim uuid = Send("C-1")(0)
        client.CancelDespatch(New Irsaliye.CancelDespatchRequest With {.REQUEST_HEADER = alice, .DESPATCH = Despatches(uuid)})
        Assert.Equal("CANCELLED", Status(uuid))
        Dim email = Function(emails As String) client.EmailDespatch(New Irsaliye.EmailDespatchRequest With {.REQUEST_HEADER = alice, .DESPATCH = Despatches(uuid), .EMAILS = emails})
        ' Store.Mail splits EMAILS at commas, semicolons and spaces and faults when no address is
        ' left, which is what the empty string must trigger.
        Assert.Equal(0, email("a@example.com,b@example.com").REQUEST_RETURN.RETURN_CODE)
        Assert.Throws(Of FaultException)(Sub() email(""))
        Dim archive = Sub(value As Irsaliye.ArchiveDespatchRequestARCHIVEValue) client.ArchiveDespatch(New Irsaliye.ArchiveDespatchRequest With {.REQUEST_HEADER = alice,
            .ARCHIVE = New Irsaliye.ArchiveDespatchRequestARCHIVE With {.DESPATCH = Despatches(uuid), .value = value, .valueSpecified = True}})
        Dim archived = Function(isArchived As Boolean) [Get](alice, New Irsaliye.GetDespatchRequestDESPATCH_SEARCH_KEY With {.UUID = uuid, .ISARCHIVED = isArchived, .ISARCHIVEDSpecified = True})
        ' Archive marks are per account, and ISARCHIVED filters on alice's mark: once archived,
        ' the despatch shows with true and not with false, and unarchiving reverses that.
        archive(Irsaliye.ArchiveDespatchRequestARCHIVEValue.ARCHIVE)
        Assert.Single(archived(True))
        Assert.Empty(archived(False))
        archive(Irsaliye.ArchiveDespatchRequestARCHIVEValue.UNARCHIVE)
        Assert.Empty(archived(True))
    End Sub

    <Fact>
    Public Sub CounterFallsAndSerialFollowsTheHighestId()
        Dim counter = Function() client.CheckCounter(New Irsaliye.CheckCounterRequest With {.REQUEST_HEADER = alice}).COUNTER_LEFT
        ' The store is shared, so the counter is checked as a difference: four sends by alice must
        ' leave exactly four fewer.
        Dim before = counter()
        ' For code IRS and year 2031, only IDs made of IRS2031 plus nine digits count. 000000041
        ' and 000000007 qualify, IRS2030 has another year, and ABCDEFGHI is not digits, so the
        ' highest is 41 and the next serial is IRS2031000000042. Sending 41 before 7 shows it is
        ' the highest ID that is followed, not the latest.
        Send("IRS2031000000041", "IRS2031000000007", "IRS2030000000099", "IRS2031ABCDEFGHI")
        Assert.Equal(before - 4, counter())
        Dim serial = client.GetDespatchSerial(New Irsaliye.GetDespatchSerialRequest With {.REQUEST_HEADER = alice,
            .DESPATCHSERIAL_SEARCH_KEY = New Irsaliye.GetDespatchSerialRequestDESPATCHSERIAL_SEARCH_KEY With {.DESPATCHSERIALCODE = "IRS", .YEAR = 2031}})
        Assert.Equal("IRS2031000000042", serial.SERIAL_NUMBER)
    End Sub

    <Fact>
    Public Sub RegisteredUsersAreListedFilteredAndChecked()
        ' The user entries come from seed.xml: two identifiers take DESPATCH, while the unfiltered
        ' binary list holds four elements.
        Dim despatchUsers = client.GetUserList(New Irsaliye.GetUserListRequest With {.REQUEST_HEADER = alice, .DOCUMENTTYPE = "DESPATCH"}).USER
        Assert.Equal({"2222222222", "3333333333"}, despatchUsers.Select(Function(u) u.IDENTIFIER))
        Dim binary = client.GetUserListBinary(New Irsaliye.GetUserListBinaryRequest With {.REQUEST_HEADER = alice}).CONTENT.Value
        Assert.Equal(4, XElement.Parse(Text.Encoding.UTF8.GetString(binary)).Elements().Count())
        ' Without an alias, 2222222222 is expected to have two entries; its irsaliyepk alias picks
        ' out the one for DESPATCH.
        Dim check = Function(aliasName As String) client.CheckUser(New Irsaliye.CheckUserRequest With {.REQUEST_HEADER = alice,
            .USER = New Irsaliye.GIBUSER With {.IDENTIFIER = "2222222222", .ALIAS = aliasName}})
        Assert.Equal(2, check(Nothing).Length)
        Assert.Equal("DESPATCH", check("urn:mail:irsaliyepk@bob.example").Single().DOCUMENT_TYPE)
    End Sub
End Class
