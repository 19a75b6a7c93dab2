' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
    <Serializable()> Partial Public Class CActiveDirectoryTicket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ReusableTimeV2 As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthAndPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsAuthAndPrintEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthAndPrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthAndPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthAndPrintSetting()
        Public AuthDataSearch As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch()
        Public AuthMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthMode()
        Public AuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthMode
        Public BoxOperation As String = ""
        Public CommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCommonMode()
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public IsTrackWithAuthentication As Boolean
        Public PrintEasyAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintEasyAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintEasyAuthentication()
        Public PublicUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CPublicUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CPublicUserSetting()
        Public ServerEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public ServerGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupSetting()
        Public SimpleAuthenticateMode As Integer
        Public SimpleAuthenticateMode_ZusBK As Integer
        Public StrengthenAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CStrengthenAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CStrengthenAuthSetting()
        Public TrackMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackMode()
        Public UserAndTrack As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAndTrack = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAndTrack()
        Public Function Copy() As CAuthSetting
            Return CType(DeepCopy(Me), CAuthSetting)
        End Function
        Public Enum EAuthMode
            [DeviceAndExtSvr] = 0
            [ExtServerAuth] = 1
            [MiddleServerAuth] = 2
            [NDS_Server] = 3
            [ProgramKeySetting] = 4
            [ServerAuth] = 5
            [TextSetting] = 6
            [TitleSetting] = 7
        End Enum
        Public Enum EAuthModeSimple
            [None] = 5
            [AccessManageAdaptor] = 6
            [AuthCard] = 7
            [AuthOff] = 0
            [AuthTrackOnly] = 3
            [AuthUserAndTrack] = 2
            [AuthUserOnly] = 1
            [Disable] = 0
            [ExternalAuth] = 8
            [MiddleServer] = 9
            [Password] = 10
            [SECURITY_PRT] = 11
            [SoftwareAuth] = 12
            [TrackAccount] = 3
            [TrackPasswordOnly] = 4
            [UserAuth] = 1
            [UserAuthAndTrack] = 2
            [UserAuth_And_TrackPasswordOnly] = 13
            [UserAuth_Device] = 1
            [NormalAuthentication] = 14
            [NormalAdminAuth] = 15
            [LocalAuth] = 16
        End Enum
        ' The simple modes are numbered as plugin 001's auth-restore page reads them (0 none, 1 user,
        ' 2 user and track, 3 track, 4 track password, 5 middle server, 6-9 server, 10-11 extension
        ' server); each name the plugin's pages give one mode has that mode's value.
        Public Enum EAuthModeSimple_ZusBK
            [NONE] = 0
            [AMAAuth] = 13
            [AUTO] = 1
            [AuthCard] = 14
            [Disable] = 0
            [ExtentionServerAllocation] = 15
            [ExtentionServerAuthADAll] = 5
            [ExtentionServerAuthDefault] = 10
            [ExtentionServerAuthDefaultUSER] = 11
            [LocalDeviceAuth_ZUS_BC] = 19
            [LocalDeviceAuth_ZUS_BK] = 20
            [MiddleServer] = 5
            [PUBLIC] = 3
            [ProgramKeySetting] = 23
            [Server] = 6
            [ServerAuth] = 4
            [ServerAuthADAll] = 6
            [ServerAuthADDefault] = 8
            [ServerAuthADDefaultUSER] = 9
            [ServerAuthADUSER] = 7
            [TextSetting] = 29
            [TitleSetting] = 30
            [TrackAccount] = 3
            [TrackAccountUserAuth] = 31
            [TrackAccountUserAuth_Temp] = 32
            [TrackAndServer] = 7
            [TrackPasswordOnly] = 4
            [TrackPasswordUserAuth] = 33
            [USER] = 2
            [UserAndTrackAuth] = 35
            [UserAndTrackAuth_Temp] = 36
            [UserAndTrackPasswordAuth_Temp] = 37
            [UserAuth] = 1
            [UserAuthAndExtServer] = 10
            [UserAuthAndServer] = 8
            [UserAuthAndTrack] = 2
            [UserAuthAndTrackAndExtServer] = 11
            [UserAuthAndTrackAndServer] = 9
            [UserAuth_Device] = 1
            [UserAuth_Temp] = 38
            [UserInformationLink] = 39
            [UserInformationLinkAndTrack] = 40
            [UserNumberNuthenticationAndTrack] = 41
            [UserNumberNuthenticationOnly] = 42
            [Off_ZusBK] = [Disable]
            [UserAuth_ZusBK] = [UserAuth]
            [UserAuthAndTrack_ZusBK] = [UserAuthAndTrack]
            [Track_ZusBK] = [TrackAccount]
            [LocalAuth_ZusBK] = 1
            [LocalAuthAndTrack_ZusBK] = 2
            [NormalAuthentication_ZusBK] = 3
            [NormalAdminAuthentication_ZusBK] = 4
            [ExternalServerAuth_ZusBK] = [Server]
            [ExternalServerAuthAndTrack_ZusBK] = [TrackAndServer]
            [IEEE802Dot1xAuth_ZusBK] = 10
            [IEEE802Dot1xAuthAndTrack_ZusBK] = 11
            [Specify_ZusBK] = 51
        End Enum
    End Class
    <Serializable()> Partial Public Class CIPAddressRangeSettings
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IPFilterAllow As String = ""
        Public IsIPFilterAllow As Boolean
    End Class
    <Serializable()> Partial Public Class CPublicUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit()
    End Class
    <Serializable()> Partial Public Class CStrengthenAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CTrackInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public ExecuteCounterClear As String = ""
        Public IsDeleted As Boolean
        Public IsDisplayValue As Boolean
        ''' <summary>A track in the list is registered unless it is marked deleted or in error.</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return EditFlag <> Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Delete AndAlso Not EditFlag.ToString().StartsWith("Error")
            End Get
        End Property
        Public IsExecuteCounterClear As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntry
            End Get
        End Property
        Public TrackCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackCounter()
        Public TrackSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting()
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
        Public Function Copy() As CTrackInfoCollection
            Return CType(DeepCopy(Me), CTrackInfoCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CanWithUserAuthentication As String = ""
        Public IsWithUserAuthentication As Boolean
        Public TrackType As String = ""
    End Class
    <Serializable()> Partial Public Class CUserInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthCounter()
        Public AuthUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthUserSetting()
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public ExecuteCounterClear As String = ""
        Public Property IsDeleted As Boolean
        Public Property IsEntry As Boolean
        Public IsExecuteCounterClear As Boolean
        Public UserAuthData As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAuthData = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAuthData()
        Public Function Copy() As CUserInfo
            Return CType(DeepCopy(Me), CUserInfo)
        End Function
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
        Public Function Copy() As CUserInfoCollection
            Return CType(DeepCopy(Me), CUserInfoCollection)
        End Function
    End Class
End Namespace
