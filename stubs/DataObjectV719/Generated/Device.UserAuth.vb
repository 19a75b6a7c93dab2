' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
    <Serializable()> Partial Public Class CAuthAndPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthAndPrintSetting
            Return CType(DeepCopy(Me), CAuthAndPrintSetting)
        End Function
        Public AuthAndPrintAction As String = ""
        Public AuthDefaultAction As String = ""
        Public IsAuthActionForceToBasicDisplay As Boolean
        Public IsAuthAndPrintEnable As Boolean
        Public PublicUserJob As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthSetting
            Return CType(DeepCopy(Me), CAuthSetting)
        End Function
        Public AuthAndPrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthAndPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthAndPrintSetting
        Public AuthDataSearch As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch
        Public AuthMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthMode
        Public AuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode = Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthMode.NOAUTH
        Public BoxOperation As String = ""
        Public CommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CCommonMode
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public IsTrackWithAuthentication As Boolean
        Public JobExecutionEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public PrintEasyAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication
        Public PublicUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
        Public ServerDetailEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public ServerDownEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public ServerEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public ServerGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupSetting
        Public SimpleAuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple
        Public SimpleAuthenticateMode_ZusBK As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK = Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
        Public StrengthenAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CStrengthenAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CStrengthenAuthSetting
        Public TrackMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackMode
        Public UserAndTrack As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAndTrack = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAndTrack
        Public Enum EAuthMode
            NOAUTH = 0
            COINVEND = 2
            LDAPAUTH = 4
            CARDAUTH = 5
            IDPASSOLDAUTH = 6
            LOCALDEVICE = 7
            NTLMAUTH = 8
            COINBILLAUTH = 10
            ICCSERVER = 11
            DCAUTHLINK = 12
            CardAuth_TrackAccount = 13
            DeviceAuth = 14
            DeviceAuth_BarcodeJobAuth = 15
            DeviceAuth_UserBarcode = 16
            UserAuth = 17
            UserAuthOnly = 18
            YsAtestaService = 19
        End Enum
        Public Enum EAuthModeSimple
            AuthModeNone = 0
            [None] = 0
            UserAuth = 1
            UserAndFunctionSet = 1
            Device = 1
            AccountMode = 1
            UserAuthAndTrack = 2
            AccountInputUser = 2
            DeviceAndServer = 2
            TrackAccount = 3
            AccountInputMode = 3
            ExternalServer = 3
            CardMode = 3
            TrackPasswordOnly = 4
            FunctionSetMode = 4
            Server = 4
            MiddleServer = 5
            CounterAuth = 6
            DeviceGate = 7
            EnableForAllUserAuth = 8
            HMDisableGate = 9
            HMEnableTogglePIN = 10
            MFP = 11
            ModeGoToAccountAllowOnHdd2 = 12
            ModeGoToAccountAllowOnHdd3 = 13
            ModeGoToAccountAllowOnHdd_AllApp = 14
            ModeNoAuthOnHdd2 = 15
            ModeNoAuthOnHdd_RUserCounterOff = 16
            SSO_H = 17
            SSO_M = 18
            EcoPrintAdmin = 19
            [Off] = 21
            OtherAuth = 22
            Others = 23
            TrackAuth = 24
            UserAuthAndExtServer = 26
            SECURITY_PRT = 28
            ServerMode = 29
            UserBarcodeAuth = UserAuthAndTrack
            TrackOnly = TrackAccount
            ForcedPrint = TrackPasswordOnly
        End Enum
        Public Enum EAuthModeSimple_ZusBK
            [None] = 0
            OpenSecurity = 0
            AuthModeNone = 0
            SimpleAuthUser = 1
            Device = 1
            AccountMode = 1
            UserAuth = 1
            SimpleAuthAdvUser = 2
            DeviceAndServer = 2
            AccountHybridMode = 2
            UserAuthAndTrack = 2
            SimpleAuthNetCar = 3
            ExternalServer = 3
            CardMode = 3
            TrackAccount = 3
            SimpleAuthAdvNetCar = 4
            CardHybridMode = 4
            TrackPasswordOnly = 4
            Service = 5
            MiddleServer = 5
            HybridMode = 5
            Server = 6
            ServerOnly = 6
            ServerMode = 6
            ServerAdvUser = 7
            ServerAndExternalServer = 7
            CardHybridServerMode = 7
            TrackAndServer = 7
            DevAndSrv = 8
            DeviceAndServerOnly = 8
            AccountServerMode = 8
            UserAuthAndServer = 8
            DevAndSrvAdvUser = 9
            DeviceAndServerAndExternalServer = 9
            AccountHybridServerMode = 9
            UserAuthAndTrackAndServer = 9
            DevAndExtSrv = 10
            DeviceAndExternalServer = 10
            HybridAccountMode = 10
            UserAuthAndExtServer = 10
            DeviceAndExtServer = 10
            DevAndExtSrvAdvUser = 11
            DeviceAndServerAndOthers = 11
            HybridAccountServerMode = 11
            UserAuthAndTrackAndExtServer = 11
            FullAddress = 12
            MFP = 13
            TrackLocalDBAccount = 14
            TrackLocalDBAccountAndExtServerAuth = 15
            CardAuth = 16
            CardAuth_TrackAccount = 17
            DeviceAuth = 18
            DeviceAuth_BarcodeJobAuth = 19
            DeviceAuth_UserBarcode = 20
            ExtServer = 21
            OtherAuth = 23
            Others = 24
            TrackLDAPAccount = 25
            TrackNameAndExternalServerAuth = 26
            UserAuthLDAPAccount = 28
            UserAuthOnly = 29
            UserNameAndExternalServerAuth = 31
            ExRICOHSmartCardUnlockService = 32
            IDCardUnlockService = 33
            NoAuth = 34
            UserBarcodeAuth = UserAuthAndTrack
            TrackOnly = TrackAccount
            ForcedPrint = TrackPasswordOnly
        End Enum
    End Class
    <Serializable()> Partial Public Class CCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonMode
            Return CType(DeepCopy(Me), CCommonMode)
        End Function
        Public IPAddressRangeSettings As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeSettings = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeSettings
        Public IsLogoutDisplaySetting As Boolean
        Public IsNoAuthPrintOn As Boolean
        Public LimitAction As String = ""
        Public LogoutDisplaySetting As String = ""
        Public NoAuthPrintOn As String = ""
        Public NoAuthPullScanOn As String = ""
        Public SelectLimitFunctionLogin As String = ""
    End Class
    <Serializable()> Partial Public Class CDomainSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDomainSetting
            Return CType(DeepCopy(Me), CDomainSetting)
        End Function
        Public ActiveDirectoryAdminAccount As String = ""
        Public ActiveDirectoryAdminPassword As String = ""
        Public ActiveDirectoryDomainName As String = ""
        Public HostName As String = ""
        Public TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CStrengthenAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStrengthenAuthSetting
            Return CType(DeepCopy(Me), CStrengthenAuthSetting)
        End Function
        Public DomainSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CDomainSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CDomainSetting
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CTrackInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackInfo
            Return CType(DeepCopy(Me), CTrackInfo)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public ExecuteCounterClear As String = ""
        Public IsDisplayValue As Boolean
        Public IsExecuteCounterClear As Boolean
        Public TrackCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackCounter
        Public TrackName As String = ""
        Public TrackPassword As String = ""
        Public TrackSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting
    End Class
    <Serializable()> Partial Public Class CTrackInfoCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTrackInfoCollection
            Return CType(DeepCopy(Me), CTrackInfoCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackMode
            Return CType(DeepCopy(Me), CTrackMode)
        End Function
        Public CanWithUserAuthentication As String = ""
        Public IsWithUserAuthentication As Boolean
        Public TrackType As String = ""
    End Class
    <Serializable()> Partial Public Class CUserInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserInfo
            Return CType(DeepCopy(Me), CUserInfo)
        End Function
        Public AuthCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthCounter
        Public AuthUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public ExecuteCounterClear As String = ""
        Public IsDisplayValue As Boolean
        Public IsExecuteCounterClear As Boolean
        Public UserAuthData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAuthData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAuthData
    End Class
    <Serializable()> Partial Public Class CUserInfoCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CUserInfoCollection
            Return CType(DeepCopy(Me), CUserInfoCollection)
        End Function
    End Class
End Namespace
