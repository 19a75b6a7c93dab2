' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
    <Serializable()> Partial Public Class CAuthAndPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthAndPrintSetting
            Return CType(DeepCopy(Me), CAuthAndPrintSetting)
        End Function
        Public Property AuthAndPrintAction As String = ""
        Public Property AuthDefaultAction As String = ""
        Public Property IsAuthActionForceToBasicDisplay As Boolean
        Public Property IsAuthAndPrintEnable As Boolean
        Public Property PublicUserJob As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthSetting
            Return CType(DeepCopy(Me), CAuthSetting)
        End Function
        Public Property AuthAndPrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthAndPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthAndPrintSetting
        Public Property AuthDataSearch As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch
        Public Property AuthMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthMode
        Public Property AuthenticateMode As String = ""
        Public Property BoxOperation As String = ""
        Public Property CommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CCommonMode
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property IsTrackWithAuthentication As Boolean
        Public Property JobExecutionEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property PrintEasyAuthentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication
        Public Property PublicUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
        Public Property ServerDetailEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property ServerDownEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property ServerEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property ServerGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupSetting
        Public Property SimpleAuthenticateMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple
        Public Property SimpleAuthenticateMode_ZusBK As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK = Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
        Public Property StrengthenAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CStrengthenAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CStrengthenAuthSetting
        Public Property TrackMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackMode
        Public Property UserAndTrack As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAndTrack = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAndTrack
        Public Enum EAuthMode
            CARDAUTH = 0
            COINBILLAUTH = 1
            COINVEND = 2
            DCAUTHLINK = 3
            ICCSERVER = 4
            IDPASSOLDAUTH = 5
            LDAPAUTH = 6
            LOCALDEVICE = 7
            NOAUTH = 8
            NTLMAUTH = 9
            CardAuth_TrackAccount = 10
            DeviceAuth = 11
            DeviceAuth_BarcodeJobAuth = 12
            DeviceAuth_UserBarcode = 13
            UserAuth = 14
            UserAuthOnly = 15
            YsAtestaService = 16
        End Enum
        Public Enum EAuthModeSimple
            AuthModeNone = 0
            CounterAuth = 1
            Device = 2
            DeviceAndServer = 3
            DeviceGate = 4
            EnableForAllUserAuth = 5
            ExternalServer = 6
            HMDisableGate = 7
            HMEnableTogglePIN = 8
            MFP = 9
            MiddleServer = 10
            ModeGoToAccountAllowOnHdd2 = 11
            ModeGoToAccountAllowOnHdd3 = 12
            ModeGoToAccountAllowOnHdd_AllApp = 13
            ModeNoAuthOnHdd2 = 14
            ModeNoAuthOnHdd_RUserCounterOff = 15
            SSO_H = 16
            SSO_M = 17
            Server = 18
            TrackPasswordOnly = 19
            UserAuth = 20
            UserAuthAndTrack = 21
            EcoPrintAdmin = 22
            ForcedPrint = 23
            None = 24
            [Off] = 25
            OtherAuth = 26
            Others = 27
            TrackAccount = 28
            TrackAuth = 29
            TrackOnly = 30
            UserAuthAndExtServer = 31
            UserBarcodeAuth = 32
            AccountInputMode = 33
            AccountInputUser = 34
            AccountMode = 35
            CardMode = 36
            FunctionSetMode = 37
            SECURITY_PRT = 38
            ServerMode = 39
            UserAndFunctionSet = 40
        End Enum
        Public Enum EAuthModeSimple_ZusBK
            DevAndExtSrv = 0
            DevAndExtSrvAdvUser = 1
            DevAndSrv = 2
            DevAndSrvAdvUser = 3
            Device = 4
            DeviceAndExternalServer = 5
            DeviceAndServer = 6
            DeviceAndServerAndExternalServer = 7
            DeviceAndServerAndOthers = 8
            DeviceAndServerOnly = 9
            ExternalServer = 10
            FullAddress = 11
            MFP = 12
            MiddleServer = 13
            Server = 14
            ServerAdvUser = 15
            ServerAndExternalServer = 16
            ServerOnly = 17
            Service = 18
            SimpleAuthAdvNetCar = 19
            SimpleAuthAdvUser = 20
            SimpleAuthNetCar = 21
            SimpleAuthUser = 22
            TrackLocalDBAccount = 23
            TrackLocalDBAccountAndExtServerAuth = 24
            AuthModeNone = 25
            CardAuth = 26
            CardAuth_TrackAccount = 27
            DeviceAndExtServer = 28
            DeviceAuth = 29
            DeviceAuth_BarcodeJobAuth = 30
            DeviceAuth_UserBarcode = 31
            ExtServer = 32
            ForcedPrint = 33
            None = 34
            OtherAuth = 35
            Others = 36
            TrackAccount = 37
            TrackAndServer = 38
            TrackLDAPAccount = 39
            TrackNameAndExternalServerAuth = 40
            TrackOnly = 41
            TrackPasswordOnly = 42
            UserAuth = 43
            UserAuthAndExtServer = 44
            UserAuthAndServer = 45
            UserAuthAndTrack = 46
            UserAuthAndTrackAndExtServer = 47
            UserAuthAndTrackAndServer = 48
            UserAuthLDAPAccount = 49
            UserAuthOnly = 50
            UserBarcodeAuth = 51
            UserNameAndExternalServerAuth = 52
            AccountHybridMode = 53
            AccountHybridServerMode = 54
            AccountMode = 55
            AccountServerMode = 56
            CardHybridMode = 57
            CardHybridServerMode = 58
            CardMode = 59
            ExRICOHSmartCardUnlockService = 60
            HybridAccountMode = 61
            HybridAccountServerMode = 62
            HybridMode = 63
            IDCardUnlockService = 64
            NoAuth = 65
            OpenSecurity = 66
            ServerMode = 67
        End Enum
    End Class
    <Serializable()> Partial Public Class CCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonMode
            Return CType(DeepCopy(Me), CCommonMode)
        End Function
        Public Property IPAddressRangeSettings As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeSettings = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeSettings
        Public Property IsLogoutDisplaySetting As Boolean
        Public Property IsNoAuthPrintOn As Boolean
        Public Property LimitAction As String = ""
        Public Property LogoutDisplaySetting As String = ""
        Public Property NoAuthPrintOn As String = ""
        Public Property NoAuthPullScanOn As String = ""
        Public Property SelectLimitFunctionLogin As String = ""
    End Class
    <Serializable()> Partial Public Class CDomainSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDomainSetting
            Return CType(DeepCopy(Me), CDomainSetting)
        End Function
        Public Property ActiveDirectoryAdminAccount As String = ""
        Public Property ActiveDirectoryAdminPassword As String = ""
        Public Property ActiveDirectoryDomainName As String = ""
        Public Property HostName As String = ""
        Public Property TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CStrengthenAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStrengthenAuthSetting
            Return CType(DeepCopy(Me), CStrengthenAuthSetting)
        End Function
        Public Property DomainSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CDomainSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CDomainSetting
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CTrackInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackInfo
            Return CType(DeepCopy(Me), CTrackInfo)
        End Function
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property ExecuteCounterClear As String = ""
        Public Property IsDisplayValue As Boolean
        Public Property IsEntry As Boolean
        Public Property IsExecuteCounterClear As Boolean
        Public Property IsExist As Boolean
        Public Property TrackCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackCounter
        Public Property TrackName As String = ""
        Public Property TrackPassword As String = ""
        Public Property TrackSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackSetting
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
        Public Property CanWithUserAuthentication As String = ""
        Public Property IsWithUserAuthentication As Boolean
        Public Property TrackType As String = ""
    End Class
    <Serializable()> Partial Public Class CUserInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserInfo
            Return CType(DeepCopy(Me), CUserInfo)
        End Function
        Public Property AuthCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthCounter
        Public Property AuthUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property ExecuteCounterClear As String = ""
        Public Property IsDisplayValue As Boolean
        Public Property IsEntry As Boolean
        Public Property IsExecuteCounterClear As Boolean
        Public Property IsExist As Boolean
        Public Property UserAuthData As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAuthData = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserAuthData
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
