
''' <summary>Starts the stand-in's host in-process on a free loopback port; one per test class.</summary>
Public Class EdmFixture
    Implements IDisposable

    Public ReadOnly Url As String
    Private ReadOnly host As SoapHost

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = DirectCast(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Url = "http://127.0.0.1:" & port & "/"
        host = New SoapHost(Url, Store.Load(IO.Path.Combine(AppContext.BaseDirectory, "seed.xml")))
        host.Start()
    End Sub

    ''' <summary>An e-invoice client, made as a caller makes one.</summary>
    Public Function Invoice() As EFaturaEDMPortClient
        Return New EFaturaEDMPortClient(New BasicHttpBinding(), New EndpointAddress(Url & "EFaturaEDM"))
    End Function

    Public Function Despatch() As Irsaliye.EIrsaliyeEDMPortClient
        Return New Irsaliye.EIrsaliyeEDMPortClient(New BasicHttpBinding(), New EndpointAddress(Url & "EIrsaliyeEDM"))
    End Function

    ''' <summary>Logs in to the e-invoice service and returns the header that carries the session.</summary>
    Public Function InvoiceSession(user As String, password As String) As REQUEST_HEADERType
        Dim session = Invoice().Login(New LoginRequest With {.USER_NAME = user, .PASSWORD = password}).SESSION_ID
        Return New REQUEST_HEADERType With {.SESSION_ID = session}
    End Function

    Public Function DespatchSession(user As String, password As String) As Irsaliye.REQUEST_HEADERType
        Dim session = Despatch().Login(New Irsaliye.LoginRequest With {.USER_NAME = user, .PASSWORD = password}).SESSION_ID
        Return New Irsaliye.REQUEST_HEADERType With {.SESSION_ID = session}
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub
End Class
