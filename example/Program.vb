' Example: logs in to the e-invoice service, sends one invoice to a receiver, lists it back and logs out.
' dotnet run --project example -- <service-url> <user> <password> <receiver-vkn>
Module Program
    ''' <summary>
    ''' Calls run in a fixed order, Login, SendInvoice, GetInvoice, Logout, and every call after
    ''' Login reuses one header carrying its session ID.
    ''' </summary>
    Sub Main(args As String())
        ' Fewer than four arguments prints usage and exits with code 2 before any network call.
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: example <service-url> <user> <password> <receiver-vkn>")
            Environment.Exit(2)
        End If
        Dim client As New EFaturaEDMPortClient(New BasicHttpBinding(), New EndpointAddress(args(0)))
        Dim header As New REQUEST_HEADERType With {
            .SESSION_ID = client.Login(New LoginRequest With {.USER_NAME = args(1), .PASSWORD = args(2)}).SESSION_ID}
        ' A fresh GUID per run ties the sent invoice to the later UUID search.
        Dim uuid = Guid.NewGuid().ToString()
        ' The XML literal escapes embedded values; the ID is fixed, so only the UUID differs
        ' between runs.
        Dim content = <Invoice><ID>EXA2026000000001</ID><UUID><%= uuid %></UUID><Receiver><%= args(3) %></Receiver></Invoice>
        client.SendInvoice(New SendInvoiceRequest With {.REQUEST_HEADER = header,
            .RECEIVER = New SendInvoiceRequestRECEIVER With {.vkn = args(3)},
            .INVOICE = {New INVOICE With {.ID = "EXA2026000000001", .UUID = uuid,
                .CONTENT = New base64Binary With {.Value = Text.Encoding.UTF8.GetBytes(content.ToString())}}}})
        Dim found = client.GetInvoice(New GetInvoiceRequest With {.REQUEST_HEADER = header, .HEADER_ONLY = "Y",
            .INVOICE_SEARCH_KEY = New GetInvoiceRequestINVOICE_SEARCH_KEY With {.UUID = uuid, .DIRECTION = "OUT"}})
        For Each invoice In found
            Console.WriteLine("ID " & invoice.ID & "  UUID " & invoice.UUID & "  STATUS " & invoice.HEADER.STATUS)
        Next
        ' Logout runs only when every earlier call returned without throwing.
        client.Logout(New LogoutRequest With {.REQUEST_HEADER = header})
    End Sub
End Module
