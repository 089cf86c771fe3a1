' Stand-in for the remote e-invoice service: one handler per operation of EFaturaEDMPort, named
' as the operation and taking its request message. SoapHost calls them.
Partial Public Class InvoiceService
    Private ReadOnly store As Store

    Public Sub New(store As Store)
        Me.store = store
    End Sub

    Private Function Account(request As Fatura.REQUEST) As Account
        Return store.Session(request?.REQUEST_HEADER?.SESSION_ID)
    End Function

    Private Shared Function Done() As Fatura.REQUEST_RETURNType
        Return New Fatura.REQUEST_RETURNType With {.RETURN_CODE = 0}
    End Function

    Public Function Login(request As Fatura.EDM_LoginRequestMessage) As Fatura.EDM_LoginResponseMessage
        Dim id = store.Login(request.LoginRequest.USER_NAME, request.LoginRequest.PASSWORD)
        Return New Fatura.EDM_LoginResponseMessage With {.LoginResponse = New Fatura.LoginResponse With {.SESSION_ID = id}}
    End Function

    Public Function Logout(request As Fatura.EDM_LogoutRequestMessage) As Fatura.EDM_LogoutResponseMessage
        store.Logout(request.LogoutRequest?.REQUEST_HEADER?.SESSION_ID)
        Return New Fatura.EDM_LogoutResponseMessage With {.LogoutResponse = New Fatura.LogoutResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetSessionInfo(request As Fatura.EDM_GetSessionInfoRequestMessage) As Fatura.EDM_GetSessionInfoResponseMessage
        Account(request.GetSessionInfoRequest)
        Dim named = store.Session(request.GetSessionInfoRequest.SESION_ID)
        Return New Fatura.EDM_GetSessionInfoResponseMessage With {.GetSessionInfoResponse = New Fatura.GetSessionInfoResponse With {.USER_NAME = named.UserName}}
    End Function
End Class
