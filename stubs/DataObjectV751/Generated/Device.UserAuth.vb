' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
    <Serializable()> Partial Public Class CActiveDirectoryTicket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ReusableTimeV2 As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthAndPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsAuthAndPrintEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthAndPrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthAndPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthAndPrintSetting()
        Public Property AuthDataSearch As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch()
        Public Property AuthMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthMode()
        Public Property AuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthMode
        Public Property BoxOperation As String = ""
        Public Property CommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CCommonMode()
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEdited As Boolean
        Public Property IsError As Boolean
        Public Property IsExtensionServerEdited As Boolean
        Public Property IsExtensionServerError As Boolean
        Public Property IsJobExecutionEdited As Boolean
        Public Property IsJobExecutionError As Boolean
        Public Property IsServerDetailEdited As Boolean
        Public Property IsServerDetailError As Boolean
        Public Property IsServerDownEdited As Boolean
        Public Property IsServerDownError As Boolean
        Public Property IsServerEdited As Boolean
        Public Property IsServerError As Boolean
        Public Property IsTrackWithAuthentication As Boolean
        Public Property PrintEasyAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintEasyAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintEasyAuthentication()
        Public Property PublicUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CPublicUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CPublicUserSetting()
        Public Property ServerEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property ServerGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting()
        Public Property SimpleAuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple
        Public Property SimpleAuthenticateMode_ZusBK As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK
        Public Property StrengthenAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CStrengthenAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CStrengthenAuthSetting()
        Public Property TrackMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackMode()
        Public Property UserAndTrack As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAndTrack = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAndTrack()
        Public Enum EAuthMode
            [NDS_Server] = 0
        End Enum
        Public Enum EAuthModeSimple
            [AccessManageAdaptor] = 0
            [AuthOff] = 1
            [AuthTrackOnly] = 2
            [AuthUserAndTrack] = 3
            [AuthUserOnly] = 4
            [Disable] = 5
            [ExternalAuth] = 6
            [MiddleServer] = 7
            [None] = 8
            [Password] = 9
            [SECURITY_PRT] = 10
            [SoftwareAuth] = 11
            [TrackAccount] = 12
            [TrackPasswordOnly] = 13
            [UserAuth] = 14
            [UserAuthAndTrack] = 15
            [UserAuth_Device] = 16
        End Enum
        Public Enum EAuthModeSimple_ZusBK
            [AMAAuth] = 0
            [AUTO] = 1
            [Disable] = 2
            [ExtentionServerAllocation] = 3
            [ExtentionServerAuthADAll] = 4
            [ExtentionServerAuthDefault] = 5
            [ExtentionServerAuthDefaultUSER] = 6
            [LocalDeviceAuth_ZUS_BC] = 7
            [LocalDeviceAuth_ZUS_BK] = 8
            [MiddleServer] = 9
            [NONE] = 10
            [PUBLIC] = 11
            [Server] = 12
            [ServerAuth] = 13
            [ServerAuthADAll] = 14
            [ServerAuthADDefault] = 15
            [ServerAuthADDefaultUSER] = 16
            [ServerAuthADUSER] = 17
            [TrackAccount] = 18
            [TrackAccountUserAuth] = 19
            [TrackAccountUserAuth_Temp] = 20
            [TrackAndServer] = 21
            [TrackPasswordOnly] = 22
            [TrackPasswordUserAuth] = 23
            [USER] = 24
            [UserAndTrackAuth] = 25
            [UserAndTrackAuth_Temp] = 26
            [UserAndTrackPasswordAuth_Temp] = 27
            [UserAuth] = 28
            [UserAuthAndExtServer] = 29
            [UserAuthAndServer] = 30
            [UserAuthAndTrack] = 31
            [UserAuthAndTrackAndExtServer] = 32
            [UserAuthAndTrackAndServer] = 33
            [UserAuth_Device] = 34
            [UserAuth_Temp] = 35
        End Enum
    End Class
    <Serializable()> Partial Public Class CCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IPAddressRangeSettings As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CIPAddressRangeSettings = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CIPAddressRangeSettings()
        Public Property IsLogoutDisplaySetting As Boolean
        Public Property IsNoAuthPrintOn As Boolean
        Public Property LimitAction As String = ""
        Public Property NoAuthPrintOn As String = ""
    End Class
    <Serializable()> Partial Public Class CIPAddressRangeSettings
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IPFilterAllow As String = ""
        Public Property IsIPFilterAllow As Boolean
    End Class
    <Serializable()> Partial Public Class CPublicUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit()
    End Class
    <Serializable()> Partial Public Class CStrengthenAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEdited As Boolean
        Public Property IsError As Boolean
    End Class
    <Serializable()> Partial Public Class CTrackInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property ExecuteCounterClear As String = ""
        Public Property IsDeleted As Boolean
        Public Property IsDisplayValue As Boolean
        Public Property IsEntry As Boolean
        Public Property IsError As Boolean
        Public Property IsExecuteCounterClear As Boolean
        Public Property IsExist As Boolean
        Public Property SetDefault As String = ""
        Public Property TrackCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackCounter()
        Public Property TrackSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting()
        Public Function Copy() As CTrackInfo
            Return CType(DeepCopy(Me), CTrackInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackInfoCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Property GetEntryCount As Integer
        Public Property IsEdited As Boolean
        Public Property IsError As Boolean
    End Class
    <Serializable()> Partial Public Class CTrackMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CanWithUserAuthentication As String = ""
        Public Property IsWithUserAuthentication As Boolean
        Public Property TrackType As String = ""
    End Class
    <Serializable()> Partial Public Class CUserInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthCounter()
        Public Property AuthUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthUserSetting()
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property ExecuteCounterClear As String = ""
        Public Property IsDeleted As Boolean
        Public Property IsEntry As Boolean
        Public Property IsError As Boolean
        Public Property UserAuthData As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAuthData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAuthData()
    End Class
    <Serializable()> Partial Public Class CUserInfoCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Property GetEntryCount As Integer
        Public Property IsEdited As Boolean
        Public Property IsError As Boolean
    End Class
End Namespace
