' Stand-in for the remote e-invoice service: the handlers of the invoice documents, their answers,
' envelopes, archive, counter and serials, kept in the Store.
Partial Public Class InvoiceService
    Private Function Invoice(account As Account, sender As String, receiver As String, i As Fatura.INVOICE, status As String) As Document
        Return New Document With {.Kind = "INVOICE", .ID = i.ID, .UUID = i.UUID, .Sender = If(sender, account.Vkn), .Receiver = receiver,
                                  .Status = status, .Content = i.CONTENT?.Value}
    End Function

    Private Function Invoices(items As IEnumerable(Of Fatura.INVOICE)) As List(Of Document)
        Return store.FindAll("INVOICE", items.Select(Function(i) i.UUID))
    End Function

    Private Shared Function Envelope(d As Document) As Fatura.ENVELOPE
        Return New Fatura.ENVELOPE With {.UUID = d.UUID, .SENDER = d.Sender, .RECEIVER = d.Receiver, .STATUS = d.Status, .STATUS_DESCRIPTION = d.StatusDescription}
    End Function

    Private Function NewEnvelope(sender As String, receiver As String) As Document
        Dim made As New Document With {.Kind = "ENVELOPE", .UUID = Guid.NewGuid().ToString(), .Sender = sender, .Receiver = receiver, .Status = "SENT"}
        store.Add(made)
        Return made
    End Function

    ''' <summary>Applies an answer: the invoice is answered, the answer kept for getApplicationResponse and sent in a new envelope.</summary>
    Private Sub Answer(account As Account, answer As Byte())
        Dim invoice = store.Apply("INVOICE", account, answer)
        store.Add(New Document With {.Kind = "APPRESPONSE", .UUID = Guid.NewGuid().ToString(), .Parent = invoice.UUID, .Sender = account.Vkn,
                                     .Receiver = invoice.Sender, .Status = invoice.Status, .Content = answer})
        NewEnvelope(account.Vkn, invoice.Sender)
    End Sub

    Public Function LoadInvoice(request As Fatura.EDM_LoadInvoiceRequestMessage) As Fatura.EDM_LoadInvoiceResponseMessage
        Dim r = request.LoadInvoiceRequest
        Dim account = Me.Account(r)
        For Each i In r.INVOICE
            store.Add(Invoice(account, r.SENDER?.vkn, r.RECEIVER?.vkn, i, "LOADED"))
        Next
        Return New Fatura.EDM_LoadInvoiceResponseMessage With {.LoadInvoiceResponse = New Fatura.LoadInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function LoadInvoiceModel(request As Fatura.EDM_LoadInvoiceModelRequestMessage) As Fatura.EDM_LoadInvoiceModelResponseMessage
        Dim model = request.LoadInvoiceModelRequest.INVOICE
        Dim account = Me.Account(request.LoadInvoiceModelRequest)
        store.Add(New Document With {.Kind = "INVOICE", .ID = model.ID, .UUID = model.UUID, .Sender = If(model.SENDER, account.Vkn),
                                     .Receiver = model.RECEIVER, .Status = "LOADED", .Content = Store.Xml(model)})
        Return New Fatura.EDM_LoadInvoiceModelResponseMessage With {.LoadInvoiceModelResponse = New Fatura.LoadInvoiceModelResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function SendInvoice(request As Fatura.EDM_SendInvoiceRequestMessage) As Fatura.EDM_SendInvoiceResponseMessage
        Dim r = request.SendInvoiceRequest
        Dim account = Me.Account(r)
        Dim sender = If(r.SENDER?.vkn, account.Vkn)
        Dim sent = r.INVOICE.Select(Function(i) store.Add(Invoice(account, sender, r.RECEIVER?.vkn, i, "SENT"))).ToList()
        Dim made = NewEnvelope(sender, r.RECEIVER?.vkn)
        sent.ForEach(Sub(d) d.Parent = made.UUID)
        Return New Fatura.EDM_SendInvoiceResponseMessage With {.SendInvoiceResponse = New Fatura.SendInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetInvoice(request As Fatura.EDM_GetInvoiceRequestMessage) As Fatura.EDM_GetInvoiceResponse
        Dim r = request.GetInvoiceRequest
        Dim account = Me.Account(r)
        Dim key = If(r.INVOICE_SEARCH_KEY, New Fatura.GetInvoiceRequestINVOICE_SEARCH_KEY())
        Dim found = store.Search("INVOICE", account, key.ID, key.UUID, key.DIRECTION, If(key.LIMITSpecified, key.LIMIT, New Integer?()),
                                 key.READ_INCLUDEDSpecified AndAlso key.READ_INCLUDED, If(key.ISARCHIVEDSpecified, key.ISARCHIVED, New Boolean?()))
        Return New Fatura.EDM_GetInvoiceResponse With {.GetInvoiceResponse = found.Select(
            Function(d) New Fatura.INVOICE With {.ID = d.ID, .UUID = d.UUID,
                .HEADER = New Fatura.INVOICEHEADER With {.SENDER = d.Sender, .RECEIVER = d.Receiver, .STATUS = d.Status, .STATUS_DESCRIPTION = d.StatusDescription,
                                                         .DIRECTION = d.Direction(account), .ENVELOPE_IDENTIFIER = d.Parent},
                .CONTENT = If(r.HEADER_ONLY = "Y", Nothing, New Fatura.base64Binary With {.Value = d.Content})}).ToArray()}
    End Function

    Public Function MarkInvoice(request As Fatura.EDM_MarkInvoiceRequestMessage) As Fatura.EDM_MarkInvoiceResponseMessage
        Dim mark = request.MarkInvoiceRequest.MARK
        store.Mark("INVOICE", Account(request.MarkInvoiceRequest), mark.INVOICE.Select(Function(i) i.UUID), Function(d) d.ReadBy,
                   mark.value = Fatura.MarkInvoiceRequestMARKValue.READ)
        Return New Fatura.EDM_MarkInvoiceResponseMessage With {.MarkInvoiceResponse = New Fatura.MarkInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetInvoiceStatus(request As Fatura.EDM_GetInvoiceStatusRequestMessage) As Fatura.EDM_GetInvoiceStatusResponseMessage
        Account(request.GetInvoiceStatusRequest)
        Dim d = store.Find("INVOICE", request.GetInvoiceStatusRequest.INVOICE.UUID)
        Return New Fatura.EDM_GetInvoiceStatusResponseMessage With {
            .GetInvoiceStatusResponse = New Fatura.GetInvoiceStatusResponse With {.STATUS = d.Status, .STATUS_DESCRIPTION = d.StatusDescription}}
    End Function

    Public Function SetInvoiceStatus(request As Fatura.EDM_SetInvoiceStatusRequestMessage) As Fatura.EDM_SetInvoiceStatusResponseMessage
        Account(request.SetInvoiceStatusRequest)
        Dim i = request.SetInvoiceStatusRequest.INVOICE
        Dim d = store.Find("INVOICE", i.UUID)
        d.Status = i.HEADER.STATUS
        d.StatusDescription = i.HEADER.STATUS_DESCRIPTION
        Return New Fatura.EDM_SetInvoiceStatusResponseMessage With {.SetInvoiceStatusResponse = New Fatura.SetInvoiceStatusResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function PrepareInvoiceResponse(request As Fatura.EDM_PrepareInvoiceResponseRequestMessage) As Fatura.EDM_PrepareInvoiceResponseResponse
        Dim r = request.PrepareInvoiceResponseRequest
        Dim answers = store.Prepare("INVOICE", Account(r), r.STATUS, r.INVOICE.Select(Function(i) i.UUID).ToList(), r.DESCRIPTION)
        Return New Fatura.EDM_PrepareInvoiceResponseResponse With {
            .PrepareInvoiceResponseResponse = answers.Select(Function(a) New Fatura.base64Binary With {.Value = a}).ToArray()}
    End Function

    Public Function SendInvoiceResponse(request As Fatura.EDM_SendInvoiceResponseRequestMessage) As Fatura.EDM_SendInvoiceResponseResponseMessage
        Dim account = Me.Account(request.SendInvoiceResponseRequest)
        For Each a In request.SendInvoiceResponseRequest.APPRESPONSE
            Answer(account, a.Value)
        Next
        Return New Fatura.EDM_SendInvoiceResponseResponseMessage With {.SendInvoiceResponseResponse = New Fatura.SendInvoiceResponseResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function SendInvoiceResponseWithServerSign(request As Fatura.EDM_SendInvoiceResponseWithServerSignRequestMessage) As Fatura.EDM_SendInvoiceResponseWithServerSignResponseMessage
        Dim r = request.SendInvoiceResponseWithServerSignRequest
        Dim account = Me.Account(r)
        store.Prepare("INVOICE", account, r.STATUS, r.INVOICE.Select(Function(i) i.UUID).ToList(), r.DESCRIPTION).ForEach(Sub(a) Answer(account, a))
        Return New Fatura.EDM_SendInvoiceResponseWithServerSignResponseMessage With {
            .SendInvoiceResponseWithServerSignResponse = New Fatura.SendInvoiceResponseWithServerSignResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function getApplicationResponse(request As Fatura.getApplicationResponseRequest) As Fatura.getApplicationResponseResponse
        Dim uuid = store.Find("INVOICE", request.getAppRespRequest.UUID).UUID
        Return New Fatura.getApplicationResponseResponse With {.getAppRespResponse = New Fatura.getAppRespResponseType With {
            .APPRESPONSE = store.Documents.Where(Function(d) d.Kind = "APPRESPONSE" AndAlso d.Parent = uuid).
                Select(Function(d) New Fatura.base64Binary With {.Value = d.Content}).ToArray()}}
    End Function

    Public Function GetInvoiceResponseDate(request As Fatura.EDM_GetInvoiceResponseDateRequestMessage) As Fatura.EDM_GetInvoiceResponseDateResponseMessage
        Dim account = Me.Account(request.GetInvoiceResponseDateRequest)
        Dim key = request.GetInvoiceResponseDateRequest.INVOICERESPONSEDATE_SEARCH_KEY
        Dim answered = store.Documents.Where(Function(d) d.Kind = "INVOICE" AndAlso d.Sender = account.Vkn AndAlso d.AnsweredAt.HasValue AndAlso
            d.AnsweredAt.Value >= key.INVOICERESPONSESTARTDATE AndAlso d.AnsweredAt.Value <= key.INVOICERESPONSEENDDATE AndAlso
            (String.IsNullOrEmpty(key.INVOICENUMBER) OrElse d.ID = key.INVOICENUMBER) AndAlso
            (String.IsNullOrEmpty(key.COMPANYTAXNUMBER) OrElse d.Receiver = key.COMPANYTAXNUMBER))
        Return New Fatura.EDM_GetInvoiceResponseDateResponseMessage With {.GetInvoiceResponseDateResponse = New Fatura.GetInvoiceResponseDateResponse With {
            .INVOICERESPONSEDATE = answered.Select(Function(d) New Fatura.GetInvoiceResponseDateResponseINVOICERESPONSEDATE With {
                .INVOICENUMBER = d.ID, .RESPONSEDATE = d.AnsweredAt.Value}).ToArray()}}
    End Function

    Public Function GetEnvelope(request As Fatura.EDM_GetEnvelopeRequestMessage) As Fatura.EDM_GetEnvelopeResponse
        Dim r = request.GetEnvelopeRequest
        Dim found = store.Search("ENVELOPE", Account(r), Nothing, Nothing, Nothing, Nothing, r.READ_INCLUDEDSpecified AndAlso r.READ_INCLUDED, Nothing)
        Return New Fatura.EDM_GetEnvelopeResponse With {.GetEnvelopeResponse = found.Select(AddressOf Envelope).ToArray()}
    End Function

    Public Function MarkEnvelope(request As Fatura.EDM_MarkEnvelopeRequestMessage) As Fatura.EDM_MarkEnvelopeResponseMessage
        Dim mark = request.MarkEnvelopeRequest.MARK
        store.Mark("ENVELOPE", Account(request.MarkEnvelopeRequest), mark.ENVELOPE.Select(Function(e) e.UUID), Function(d) d.ReadBy,
                   mark.value = Fatura.MarkEnvelopeRequestMARKValue.READ)
        Return New Fatura.EDM_MarkEnvelopeResponseMessage With {.MarkEnvelopeResponse = New Fatura.MarkEnvelopeResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetEnvelopeStatus(request As Fatura.EDM_GetEnvelopeStatusRequestMessage) As Fatura.EDM_GetEnvelopeStatusResponse
        Account(request.GetEnvelopeStatusRequest)
        Return New Fatura.EDM_GetEnvelopeStatusResponse With {
            .GetEnvelopeStatusResponse = request.GetEnvelopeStatusRequest.ENVELOPE.Select(Function(e) Envelope(store.Find("ENVELOPE", e.UUID))).ToArray()}
    End Function

    Public Function CancelInvoice(request As Fatura.EDM_CancelInvoiceRequestMessage) As Fatura.EDM_CancelInvoiceResponseMessage
        Account(request.CancelInvoiceRequest)
        Invoices(request.CancelInvoiceRequest.INVOICE).ForEach(Sub(d) d.Status = "CANCELLED")
        Return New Fatura.EDM_CancelInvoiceResponseMessage With {.CancelInvoiceResponse = New Fatura.CancelInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function DeCanceArchivelInvoice(request As Fatura.EDM_DeCancelInvoiceRequestMessage) As Fatura.EDM_DeCancelInvoiceResponseMessage
        Account(request.DeCancelInvoiceRequest)
        Dim found = Invoices(request.DeCancelInvoiceRequest.INVOICE)
        Dim other = found.FirstOrDefault(Function(d) d.Status <> "CANCELLED")
        If other IsNot Nothing Then Throw New FaultException(other.UUID & " is " & other.Status & ", not CANCELLED")
        found.ForEach(Sub(d) d.Status = "SENT")
        Return New Fatura.EDM_DeCancelInvoiceResponseMessage With {.DeCancelInvoiceResponse = New Fatura.DeCancelInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function ObjectionInvoice(request As Fatura.EDM_ObjectionInvoiceRequestMessage) As Fatura.EDM_ObjectionInvoiceResponseMessage
        Dim r = request.ObjectionInvoiceRequest
        Account(r)
        Dim d = store.Find("INVOICE", r.INVOICE.UUID)
        d.Status = "OBJECTED"
        d.StatusDescription = r.OBJECTION_METHOD & " " & r.OBJECTION_DOCUMENT_NO & ": " & r.OBJECTION_DESCRIPTION
        Return New Fatura.EDM_ObjectionInvoiceResponseMessage With {.ObjectionInvoiceResponse = New Fatura.ObjectionInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function EmailInvoice(request As Fatura.EDM_EmailInvoiceRequestMessage) As Fatura.EDM_EmailInvoiceResponseMessage
        Dim r = request.EmailInvoiceRequest
        Account(r)
        store.Mail("INVOICE", r.INVOICE.Select(Function(i) i.UUID), r.EMAILS)
        Return New Fatura.EDM_EmailInvoiceResponseMessage With {.EmailInvoiceResponse = New Fatura.EmailInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function ArchiveInvoice(request As Fatura.EDM_ArchiveInvoiceRequestMessage) As Fatura.EDM_ArchiveInvoiceResponseMessage
        Dim archive = request.ArchiveInvoiceRequest.ARCHIVE
        store.Mark("INVOICE", Account(request.ArchiveInvoiceRequest), archive.INVOICE.Select(Function(i) i.UUID), Function(d) d.ArchivedBy,
                   archive.value = Fatura.ArchiveInvoiceRequestARCHIVEValue.ARCHIVE)
        Return New Fatura.EDM_ArchiveInvoiceResponseMessage With {.ArchiveInvoiceResponse = New Fatura.ArchiveInvoiceResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function SetArchiveInvoice(request As Fatura.EDM_SetArchiveInvoiceRequestMessage) As Fatura.EDM_SetArchiveInvoiceResponseMessage
        Dim account = Me.Account(request.SetArchiveInvoiceRequest)
        Return New Fatura.EDM_SetArchiveInvoiceResponseMessage With {.SetArchiveInvoiceResponse = request.SetArchiveInvoiceRequest.INVOICE.Select(
            Function(i)
                If store.Stored("INVOICE", i.UUID) IsNot Nothing Then
                    Return New Fatura.SetArchiveInvoiceResponseList With {.UUID = i.UUID, .STATUS = "ERROR", .STATUS_DESCRIPTION = i.UUID & " is already stored"}
                End If
                store.Add(Invoice(account, Nothing, i.HEADER?.RECEIVER, i, "SENT"))
                Return New Fatura.SetArchiveInvoiceResponseList With {.UUID = i.UUID, .STATUS = "SENT"}
            End Function).ToArray()}
    End Function

    Public Function CheckCounter(request As Fatura.EDM_CheckCounterRequestMessage) As Fatura.EDM_CheckCounterResponse
        Dim left = store.CounterLeft(Account(request.CheckCounterRequest))
        Return New Fatura.EDM_CheckCounterResponse With {.CheckCounterResponse = New Fatura.CheckCounterResponse With {.COUNTER_LEFT = left}}
    End Function

    Public Function GetInvoiceSerial(request As Fatura.EDM_GetInvoiceSerialRequestMessage) As Fatura.EDM_GetInvoiceSerialResponseMessage
        Dim key = request.GetInvoiceSerialRequest.INVOICESERIAL_SEARCH_KEY
        Dim serial = store.NextSerial("INVOICE", Account(request.GetInvoiceSerialRequest), key.INVOICESERIALCODE, key.YEAR)
        Return New Fatura.EDM_GetInvoiceSerialResponseMessage With {.GetInvoiceSerialResponse = New Fatura.GetInvoiceSerialResponse With {.SERIAL_NUMBER = serial}}
    End Function

    Public Function LoadExpenseSlip(request As Fatura.EDM_LoadExpenseSlipRequestMessage) As Fatura.EDM_LoadExpenseSlipResponseMessage
        Dim slip = request.LoadExpenseSlipRequest.ExpenseSlip
        store.Add(New Document With {.Kind = "SLIP", .ID = slip.ID, .UUID = slip.UUID, .Sender = Account(request.LoadExpenseSlipRequest).Vkn,
                                     .Status = "SENT", .Content = slip.CONTENT?.Value})
        Return New Fatura.EDM_LoadExpenseSlipResponseMessage With {.LoadExpenseSlipResponse = New Fatura.LoadExpenseSlipResponse With {.REQUEST_RETURN = Done()}}
    End Function
End Class
