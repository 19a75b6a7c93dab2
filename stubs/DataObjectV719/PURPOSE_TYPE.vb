' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719:
' the type under which plugin 004's user check (Define/Valid/UserAuth/AuthUserSetting.vb) holds an
' administrator's detail mode (EmpowermentAuthority.AdminEx.DetailMode).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
    Public Interface PURPOSE_TYPE
    End Interface

    Partial Public Class CDetailMode
        Implements PURPOSE_TYPE
    End Class
End Namespace
