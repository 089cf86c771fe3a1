' Stand-in for the remote e-despatch service: one handler per operation of EIrsaliyeEDMPort, named
' as the operation and taking its request message. SoapHost calls them.
Partial Public Class DespatchService
    Private ReadOnly store As Store

    Public Sub New(store As Store)
        Me.store = store
    End Sub

    Private Function Account(request As Irsaliye.REQUEST) As Account
        Return store.Session(request?.REQUEST_HEADER?.SESSION_ID)
    End Function

    Private Shared Function Done() As Irsaliye.REQUEST_RETURNType
        Return New Irsaliye.REQUEST_RETURNType With {.RETURN_CODE = 0}
    End Function

    Public Function Login(request As Irsaliye.EDM_LoginRequestMessage) As Irsaliye.EDM_LoginResponseMessage
        Dim id = store.Login(request.LoginRequest.USER_NAME, request.LoginRequest.PASSWORD)
        Return New Irsaliye.EDM_LoginResponseMessage With {.LoginResponse = New Irsaliye.LoginResponse With {.SESSION_ID = id}}
    End Function

    Public Function Logout(request As Irsaliye.EDM_LogoutRequestMessage) As Irsaliye.EDM_LogoutResponseMessage
        store.Logout(request.LogoutRequest?.REQUEST_HEADER?.SESSION_ID)
        Return New Irsaliye.EDM_LogoutResponseMessage With {.LogoutResponse = New Irsaliye.LogoutResponse With {.REQUEST_RETURN = Done()}}
    End Function

    Public Function GetSessionInfo(request As Irsaliye.EDM_GetSessionInfoRequestMessage) As Irsaliye.EDM_GetSessionInfoResponseMessage
        Account(request.GetSessionInfoRequest)
        Dim named = store.Session(request.GetSessionInfoRequest.SESION_ID)
        Return New Irsaliye.EDM_GetSessionInfoResponseMessage With {.GetSessionInfoResponse = New Irsaliye.GetSessionInfoResponse With {.USER_NAME = named.UserName}}
    End Function
End Class
