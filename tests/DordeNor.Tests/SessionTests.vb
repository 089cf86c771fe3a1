
''' <summary>
''' Checks login and logout on both the invoice and despatch services through the fixture's session
''' helpers: a session reports its user until logout, after which the server rejects it, and a wrong
''' password faults at login.
''' </summary>
Public Class SessionTests
    Implements IClassFixture(Of EdmFixture)

    Private ReadOnly edm As EdmFixture

    Public Sub New(edm As EdmFixture)
        Me.edm = edm
    End Sub

    <Fact>
    Public Sub InvoiceSessionLivesFromLoginToLogout()
        Dim client = edm.Invoice()
        Dim header = edm.InvoiceSession("alice", "alice-pass")
        Dim info = client.GetSessionInfo(New GetSessionInfoRequest With {.REQUEST_HEADER = header, .SESION_ID = header.SESSION_ID})
        Assert.Equal("alice", info.USER_NAME)
        ' Logout returns code 0. The later query uses a fresh client carrying no state from this
        ' one, so the fault can only come from the server dropping the session.
        Assert.Equal(0, client.Logout(New LogoutRequest With {.REQUEST_HEADER = header}).REQUEST_RETURN.RETURN_CODE)
        Dim ex = Assert.Throws(Of FaultException)(Sub() edm.Invoice().GetSessionInfo(New GetSessionInfoRequest With {.REQUEST_HEADER = header, .SESION_ID = header.SESSION_ID}))
        Assert.Contains("invalid session", ex.Message)
    End Sub

    <Fact>
    Public Sub DespatchSessionLivesFromLoginToLogout()
        Dim client = edm.Despatch()
        Dim header = edm.DespatchSession("bob", "bob-pass")
        Dim info = client.GetSessionInfo(New Irsaliye.GetSessionInfoRequest With {.REQUEST_HEADER = header, .SESION_ID = header.SESSION_ID})
        Assert.Equal("bob", info.USER_NAME)
        client.Logout(New Irsaliye.LogoutRequest With {.REQUEST_HEADER = header})
        Assert.Throws(Of FaultException)(Sub() edm.Despatch().GetSessionInfo(New Irsaliye.GetSessionInfoRequest With {.REQUEST_HEADER = header, .SESION_ID = header.SESSION_ID}))
    End Sub

    <Fact>
    Public Sub WrongPasswordFaultsOnBothServices()
        Assert.Throws(Of FaultException)(Sub() edm.InvoiceSession("alice", "wrong"))
        Assert.Throws(Of FaultException)(Sub() edm.DespatchSession("alice", "wrong"))
    End Sub

    <Fact>
    Public Async Function AsyncMembersReturnTheWholeMessage() As Task
        ' The Async members return the full response message, so the session ID is read through
        ' its LoginResponse wrapper.
        Dim invoice = Await edm.Invoice().LoginAsync(New LoginRequest With {.USER_NAME = "alice", .PASSWORD = "alice-pass"})
        Assert.False(String.IsNullOrEmpty(invoice.LoginResponse.SESSION_ID))
        Dim despatch = Await edm.Despatch().LoginAsync(New Irsaliye.LoginRequest With {.USER_NAME = "bob", .PASSWORD = "bob-pass"})
        Assert.False(String.IsNullOrEmpty(despatch.LoginResponse.SESSION_ID))
    End Function
End Class
