' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
    <Serializable()> Partial Public Class CActiveDirectoryInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CActiveDirectoryInfo
            Return CType(DeepCopy(Me), CActiveDirectoryInfo)
        End Function
        Public ActiveDirectoryDCHostName As String = ""
        Public ActiveDirectoryDomain As String = ""
        Public ActiveDirectorySiteName As String = ""
        Public ActiveDirectoryTimeout As String = ""
        Public IsActiveDirectorySRVRecord As Boolean
        Public IsSPNEGOAuthServerNameChange As Boolean
        Public SPNEGOAuthServerName As String = ""
    End Class
    <Serializable()> Partial Public Class CActiveDirectoryTicket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CActiveDirectoryTicket
            Return CType(DeepCopy(Me), CActiveDirectoryTicket)
        End Function
        Public ReusableTimeV2 As String = ""
    End Class
    <Serializable()> Partial Public Class CAdminEx
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdminEx
            Return CType(DeepCopy(Me), CAdminEx)
        End Function
        Public AdminType As String = ""
        Public DetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CDetailMode
        Public IsAdminType_AdminAll As Boolean
        Public IsAdminType_AdminIndividual As Boolean
        Public IsAdminType_NoAdmin As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthCounter
            Return CType(DeepCopy(Me), CAuthCounter)
        End Function
        Public AuthNo As String = ""
        Public CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList
        Public OtherCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounterList
        Public PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList
        Public ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList
        Public TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList
        Public TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList
        Public UserType As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthDataSearch
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthDataSearch
            Return CType(DeepCopy(Me), CAuthDataSearch)
        End Function
        Public CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public IsEnable As Boolean
        Public ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting
    End Class
    <Serializable()> Partial Public Class CAuthMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthMode
            Return CType(DeepCopy(Me), CAuthMode)
        End Function
        Public AssignedAuthUser As String = "0"
        Public AuthCasheFunction As String = ""
        Public AuthDataClear As String = ""
        Public AuthType As String = ""
        Public BoxAdmin As String = ""
        Public CashExpirationDate As String = ""
        Public ClickInfoOverwrite As String = ""
        Public CounterLimit As String = ""
        Public CounterManagement As String = ""
        Public DefaultAuthType As String = ""
        Public EnableHomeAddress As String = ""
        Public EnableURLDestination As String = ""
        Public ExtServerAllocation As String = "0"
        Public IdPCacheUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIdPCacheUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIdPCacheUserSetting
        Public Property IsAuthTypeServer As Boolean
        Public IsAuthenticationCash As Boolean
        Public IsAuthorityPermission As Boolean
        Public IsBluetoothLeAuthentication As Boolean
        Public IsCashExpirationDateSetting As Boolean
        Public IsEnableHomeAddress As Boolean
        Public IsEnableURLDestination As Boolean
        Public IsIdPAuthSetting As Boolean
        Public IsListOn As Boolean
        Public IsMiddleServerUse As Boolean
        Public IsNfcAuthentication As Boolean
        Public IsOverWriteUserInfo As Boolean
        Public IsPublicUser As Boolean
        Public IsPublicUserDefaultLogin As Boolean
        Public IsSendAddressLimit As Boolean
        Public ListOn As String = ""
        Public MiddleServerUse As String = ""
        Public NoBalanceJobExecution As String = ""
        Public PublicUser As String = ""
        Public PublicUserDefaultLogin As String = ""
        Public SendAddressLimit As String = ""
        Public ServerDownLimitSetting As String = ""
        Public ServerDownLimitSettingInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo
        Public ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting
    End Class
    <Serializable()> Partial Public Class CAuthUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthUserSetting
            Return CType(DeepCopy(Me), CAuthUserSetting)
        End Function
        Public AccountStop As String = ""
        Public Address As String = ""
        Public AuthNo As String = ""
        Public BiometricAuthData As String = ""
        Public BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit
        Public BoxOperation As String = ""
        Public BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint
        Public CardAuthData As String = ""
        Public ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint
        Public ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend
        Public CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern
        Public EmpowermentAuthority As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CEmpowermentAuthority = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CEmpowermentAuthority
        Public FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit
        Public IconID As String = ""
        Public IsAccountStop As Boolean
        Public IsSynchronizedTrack As Boolean
        Public PINCode As String = ""
        Public Password As String = ""
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern
        Public ServerName As String = ""
        Public TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint
        Public TrackID As String = ""
        Public TrackName As String = ""
        Public UserName As String = ""
        Public UserType As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationServerInfo
            Return CType(DeepCopy(Me), CAuthenticationServerInfo)
        End Function
        Public ActiveDirectoryInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryInfo
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntryInfo As Boolean
        Public LdapServerInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapServerInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapServerInfo
        Public NtlmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CNtlmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CNtlmInfo
        Public ServerName As String = ""
        Public ServerType As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAuthenticationServerInfoList
            Return CType(DeepCopy(Me), CAuthenticationServerInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CBoxNumberLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxNumberLimit
            Return CType(DeepCopy(Me), CBoxNumberLimit)
        End Function
        Public Limit As String = ""
        Public LimitOn As String = ""
    End Class
    <Serializable()> Partial Public Class CBwPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBwPrint
            Return CType(DeepCopy(Me), CBwPrint)
        End Function
        Public Limit As String = ""
        Public LimitOn As String = ""
        Public Print As String = ""
    End Class
    <Serializable()> Partial Public Class CCardInformationWriteSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardInformationWriteSetting
            Return CType(DeepCopy(Me), CCardInformationWriteSetting)
        End Function
        Public AlternateUserName As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public IsEnable As Boolean
        Public PriorityUserName As String = ""
        Public RegistIccInfoServer As String = ""
        Public Server1UserName As String = ""
        Public Server2UserName As String = ""
        Public UserName As String = ""
        Public UserNameSelect As String = ""
    End Class
    <Serializable()> Partial Public Class CColorPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CColorPrint
            Return CType(DeepCopy(Me), CColorPrint)
        End Function
        Public Limit As String = ""
        Public LimitOn As String = ""
        Public Print As String = ""
    End Class
    <Serializable()> Partial Public Class CColorSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CColorSend
            Return CType(DeepCopy(Me), CColorSend)
        End Function
        Public Send As String = ""
    End Class
    <Serializable()> Partial Public Class CCopyCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCopyCounter
            Return CType(DeepCopy(Me), CCopyCounter)
        End Function
        Public Count As String = ""
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CCopyCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CCopyCounterList
            Return CType(DeepCopy(Me), CCopyCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CDetailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDetailMode
            Return CType(DeepCopy(Me), CDetailMode)
        End Function
        Public Authentication As String = ""
        Public IsAuthentication As Boolean
        Public IsNetwork As Boolean
        Public IsSecurity As Boolean
        Public Network As String = ""
        Public Security As String = ""
    End Class
    <Serializable()> Partial Public Class CEmpowermentAuthority
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmpowermentAuthority
            Return CType(DeepCopy(Me), CEmpowermentAuthority)
        End Function
        Public Admin As String = ""
        Public AdminEx As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAdminEx = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAdminEx
        Public BoxAdmin As String = ""
        Public IsAdmin As Boolean
        Public IsBoxAdmin As Boolean
        Public IsEditAdminType As Boolean
    End Class
    <Serializable()> Partial Public Class CFunctionLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFunctionLimit
            Return CType(DeepCopy(Me), CFunctionLimit)
        End Function
        Public EnableAddressManualInput As String = ""
        Public EnableBox As String = ""
        Public EnableCopy As String = ""
        Public EnableCopy2 As String = ""
        Public EnableFaxSend As String = ""
        Public EnableFaxSend2 As String = ""
        Public EnableFileDownload As String = ""
        Public EnableFileUpload As String = ""
        Public EnablePrint As String = ""
        Public EnablePrint2 As String = ""
        Public EnablePrintSend As String = ""
        Public EnablePrintSend2 As String = ""
        Public EnableScan As String = ""
        Public EnableScan2 As String = ""
        Public EnableScanToUsb As String = ""
        Public EnableUsbRead As String = ""
        Public EnableWebBrowser As String = ""
        Public IsEnableAuthDevice As Boolean
        Public IsEnableBox As Boolean
        Public IsEnableCopy As Boolean
        Public IsEnableFaxSend As Boolean
        Public IsEnableFileDownload As Boolean
        Public IsEnableFileUpload As Boolean
        Public IsEnableMobilePrint As Boolean
        Public IsEnablePrint As Boolean
        Public IsEnablePrintSend As Boolean
        Public IsEnableScan As Boolean
        Public IsEnableScanToUsb As Boolean
        Public IsEnableUsbRead As Boolean
        Public IsEnableWebBrowser As Boolean
    End Class
    <Serializable()> Partial Public Class CIPAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressRange
            Return CType(DeepCopy(Me), CIPAddressRange)
        End Function
        Public EndAddress As String = ""
        Public Index As String = ""
        Public StartAddress As String = ""
    End Class
    <Serializable()> Partial Public Class CIPAddressRangeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRange) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIPAddressRangeList
            Return CType(DeepCopy(Me), CIPAddressRangeList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIPAddressRangeSettings
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressRangeSettings
            Return CType(DeepCopy(Me), CIPAddressRangeSettings)
        End Function
        Public IPAddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeList
        Public IPFilterAllow As String = ""
        Public IsIPFilterAllow As Boolean
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIccServerGroupInfo
            Return CType(DeepCopy(Me), CIccServerGroupInfo)
        End Function
        Public CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting
        Public CardSearchAttribute As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public ServerGroupConnectSetting As String = ""
        Public ServerGroupName As String = ""
        Public ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public ServerSelect1 As String = ""
        Public ServerSelect2 As String = ""
        Public SynchronizedServer As String = ""
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIccServerGroupInfoList
            Return CType(DeepCopy(Me), CIccServerGroupInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIccServerGroupServerInfo
            Return CType(DeepCopy(Me), CIccServerGroupServerInfo)
        End Function
        Public AuthenticationMethod As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public GetUserName As String = ""
        Public Index As String = ""
        Public IsEntryInfo As Boolean
        Public IsExist As Boolean
        Public IsSslOn As Boolean
        Public LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser
        Public PINCodeSearch As String = ""
        Public PortNo As String = ""
        Public Referral As String = ""
        Public SearchAttribute As String = ""
        Public SearchBase As String = ""
        Public SearchBase2 As String = ""
        Public SearchBase3 As String = ""
        Public SearchRange As String = ""
        Public SearchRange2 As String = ""
        Public SearchRange3 As String = ""
        Public ServerAddress As String = ""
        Public ServerKind As String = ""
        Public SslPortNo As String = ""
        Public TimeOut As String = ""
        Public UserNameAttribute As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CIccServerGroupServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CIccServerGroupServerInfoList
            Return CType(DeepCopy(Me), CIccServerGroupServerInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CIdPCacheUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIdPCacheUserSetting
            Return CType(DeepCopy(Me), CIdPCacheUserSetting)
        End Function
        Public IsCacheOperation As Boolean
        Public IsCacheSetting As Boolean
    End Class
    <Serializable()> Partial Public Class CLdapServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdapServerInfo
            Return CType(DeepCopy(Me), CLdapServerInfo)
        End Function
        Public AuthenticationMethod As String = ""
        Public IsSslOn As Boolean
        Public PortNo As String = ""
        Public SearchAttribute As String = ""
        Public SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth
        Public SearchBase As String = ""
        Public SearchBase2 As String = ""
        Public SearchBase3 As String = ""
        Public SearchRange As String = ""
        Public SearchRange2 As String = ""
        Public SearchRange3 As String = ""
        Public ServerAddress As String = ""
        Public SslOn As String = ""
        Public SslPortNo As String = ""
        Public TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CLdapUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdapUser
            Return CType(DeepCopy(Me), CLdapUser)
        End Function
        Public DomainName As String = ""
        Public Password As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CLimitSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLimitSetting
            Return CType(DeepCopy(Me), CLimitSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CNtlmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNtlmInfo
            Return CType(DeepCopy(Me), CNtlmInfo)
        End Function
        Public NtlmDomain As String = ""
    End Class
    <Serializable()> Partial Public Class COtherCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COtherCounter
            Return CType(DeepCopy(Me), COtherCounter)
        End Function
        Public Count As String = ""
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class COtherCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As COtherCounterList
            Return CType(DeepCopy(Me), COtherCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class COtherTrackCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COtherTrackCounter
            Return CType(DeepCopy(Me), COtherTrackCounter)
        End Function
        Public Count As String = ""
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class COtherTrackCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As COtherTrackCounterList
            Return CType(DeepCopy(Me), COtherTrackCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintCounter
            Return CType(DeepCopy(Me), CPrintCounter)
        End Function
        Public Count As String = ""
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CPrintCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CPrintCounterList
            Return CType(DeepCopy(Me), CPrintCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintEasyAuthServerSetting
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting
        Public Shadows Function Copy() As CPrintEasyAuthServerSetting
            Return CType(DeepCopy(Me), CPrintEasyAuthServerSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintEasyAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintEasyAuthentication
            Return CType(DeepCopy(Me), CPrintEasyAuthentication)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public IsEnable As Boolean
        Public ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthServerSetting
    End Class
    <Serializable()> Partial Public Class CScanFaxCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFaxCounter
            Return CType(DeepCopy(Me), CScanFaxCounter)
        End Function
        Public Count As String = ""
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CScanFaxCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CScanFaxCounterList
            Return CType(DeepCopy(Me), CScanFaxCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerDownLimitSettingInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerDownLimitSettingInfo
            Return CType(DeepCopy(Me), CServerDownLimitSettingInfo)
        End Function
        Public BoxLimit As String = ""
        Public CollectionLimit As String = ""
        Public PrintLimit As String = ""
        Public PrintLimitColor As String = ""
        Public PrintLimitMonochrome As String = ""
        Public isBoxLimit As Boolean
        Public isCollectionLimit As Boolean
        Public isPrintLimit As Boolean
        Public isPrintLimitColor As Boolean
        Public isPrintLimitMonochrome As Boolean
    End Class
    <Serializable()> Partial Public Class CServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerGroupInfo
            Return CType(DeepCopy(Me), CServerGroupInfo)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntryInfo As Boolean
        Public ServerGroupConnectSetting As String = ""
        Public ServerGroupName As String = ""
        Public ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public ServerSelect1 As String = ""
        Public ServerSelect2 As String = ""
    End Class
    <Serializable()> Partial Public Class CServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CServerGroupInfoList
            Return CType(DeepCopy(Me), CServerGroupInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerGroupSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerGroupSetting
            Return CType(DeepCopy(Me), CServerGroupSetting)
        End Function
        Public AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList
        Public DefaultServerGroup As String = ""
        Public DefaultServerGroupNumber As Integer
        Public DefaultServerModifyFlag As String = ""
        Public IccServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfoList
        Public IccServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfoList
        Public IsEnable As Boolean
        Public ServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfoList
        Public SimpleServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfoList
        Public SimpleServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList
    End Class
    <Serializable()> Partial Public Class CServerReconnectSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerReconnectSetting
            Return CType(DeepCopy(Me), CServerReconnectSetting)
        End Function
        Public IntervalTime As String = ""
        Public IsServerLogin As Boolean
        Public IsServerReconnect As Boolean
        Public ServerReconnect As String = ""
    End Class
    <Serializable()> Partial Public Class CServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerSetting
            Return CType(DeepCopy(Me), CServerSetting)
        End Function
        Public ActiveDirectoryTicket As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryTicket = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryTicket
        Public AuthenticationMethod As String = ""
        Public AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList
        Public FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit
        Public GetUserName As String = ""
        Public IsReferral As Boolean
        Public IsSearchAttributeAuthPermission As Boolean
        Public IsSslOn As Boolean
        Public LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser
        Public NtlmDomain As String = ""
        Public PortNo As String = ""
        Public Referral As String = ""
        Public SearchAttribute As String = ""
        Public SearchBase As String = ""
        Public SearchBase2 As String = ""
        Public SearchBase3 As String = ""
        Public SearchRange As String = ""
        Public SearchRange2 As String = ""
        Public SearchRange3 As String = ""
        Public ServerAddress As String = ""
        Public ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public SslOn As String = ""
        Public SslPortNo As String = ""
        Public SynchronizedServer As String = ""
        Public TimeOut As String = ""
        Public UserNameAttribute As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSimpleServerGroupInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupInfo)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public ServerGroupConnectSetting As String = ""
        Public ServerGroupName As String = ""
        Public ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public ServerSelect1 As String = ""
        Public ServerSelect2 As String = ""
        Public SynchronizedServer As String = ""
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSimpleServerGroupInfoList
            Return CType(DeepCopy(Me), CSimpleServerGroupInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSimpleServerGroupServerInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupServerInfo)
        End Function
        Public AuthenticationMethod As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Entry As String = ""
        Public Index As String = ""
        Public IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public IsSslOn As Boolean
        Public LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser
        Public PortNo As String = ""
        Public Referral As String = ""
        Public SearchAttribute As String = ""
        Public SearchBase As String = ""
        Public SearchBase2 As String = ""
        Public SearchBase3 As String = ""
        Public SearchRange As String = ""
        Public SearchRange2 As String = ""
        Public SearchRange3 As String = ""
        Public ServerAddress As String = ""
        Public ServerKind As String = ""
        Public SslOn As String = ""
        Public SslPortNo As String = ""
        Public TimeOut As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSimpleServerGroupServerInfoList
            Return CType(DeepCopy(Me), CSimpleServerGroupServerInfoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CTotalCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTotalCounter
            Return CType(DeepCopy(Me), CTotalCounter)
        End Function
        Public Count As String = ""
        Public CounterType As String = ""
    End Class
    <Serializable()> Partial Public Class CTotalCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTotalCounterList
            Return CType(DeepCopy(Me), CTotalCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CTotalPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTotalPrint
            Return CType(DeepCopy(Me), CTotalPrint)
        End Function
        Public Limit As String = ""
        Public LimitOn As String = ""
    End Class
    <Serializable()> Partial Public Class CTotalSizeCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTotalSizeCounter
            Return CType(DeepCopy(Me), CTotalSizeCounter)
        End Function
        Public Count As String = ""
        Public SizeCode As String = ""
    End Class
    <Serializable()> Partial Public Class CTotalSizeCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTotalSizeCounterList
            Return CType(DeepCopy(Me), CTotalSizeCounterList)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackCounter
            Return CType(DeepCopy(Me), CTrackCounter)
        End Function
        Public CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList
        Public OtherTrackCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounterList
        Public PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList
        Public ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList
        Public TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList
        Public TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList
        Public TrackID As String = ""
        Public TrackType As String = ""
    End Class
    <Serializable()> Partial Public Class CTrackSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackSetting
            Return CType(DeepCopy(Me), CTrackSetting)
        End Function
        Public AccountStop As String = ""
        Public BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit
        Public BoxOperation As String = ""
        Public BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint
        Public ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint
        Public ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend
        Public CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern
        Public FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit
        Public IsAccountStop As Boolean
        Public ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern
        Public TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint
        Public TrackID As String = ""
        Public TrackInfo As String = ""
        Public TrackName As String = ""
        Public TrackPassword As String = ""
    End Class
    <Serializable()> Partial Public Class CTypeCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTypeCounter
            Return CType(DeepCopy(Me), CTypeCounter)
        End Function
        Public Count As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAndTrack
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserAndTrack
            Return CType(DeepCopy(Me), CUserAndTrack)
        End Function
        Public ColorManage As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAuthData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserAuthData
            Return CType(DeepCopy(Me), CUserAuthData)
        End Function
        Public AuthData As String = ""
        Public AuthData2 As String = ""
        Public AuthDataSize As String = ""
        Public AuthDataType As String = ""
        Public AuthNo As String = ""
        Public BiometricAuthDeviceType As String = ""
        Public CardType As String = ""
        Public Property DeviceAuthMethod As String = ""
        Public IsAndroid As Boolean
        Public IsExtraCardType As Boolean
        Public Property IsFcfCampus As Boolean
        Public Property IsFcfGeneral As Boolean
        Public IsFelicaPrivate As Boolean
        Public IsHid As Boolean
        Public IsHidiClass As Boolean
        Public IsLegicPid As Boolean
        Public IsMifarePid As Boolean
        Public IsMultiple As Boolean
        Public IsSsfc As Boolean
        Public Enum AuthDataTypeEnum
            Felica_Multi = 0
            NONE = 1
            Felica = 2
            MifareSerialId = 3
            HID = 4
            HidIClass = 5
            FcfCampus = 6
            FcfGeneral = 7
            LEOCode = 8
            FelicaPrivate = 9
            MifarePid = 10
            Multiple = 11
            Android = 12
        End Enum
    End Class
    <Serializable()> Partial Public Class CUserBoxLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserBoxLimit
            Return CType(DeepCopy(Me), CUserBoxLimit)
        End Function
        Public IsLimitOn As Boolean
    End Class
    <Serializable()> Partial Public Class CUserNameAttribute
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As String
            Get
                Return CType(List(index), String)
            End Get
            Set(ByVal value As String)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As String) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As String)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As String)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As String) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As String) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CUserNameAttribute
            Return CType(DeepCopy(Me), CUserNameAttribute)
        End Function
    End Class
    <Serializable()> Partial Public Class CUserReferGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserReferGroup
            Return CType(DeepCopy(Me), CUserReferGroup)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public ReferGroupNo As String = ""
    End Class
    <Serializable()> Partial Public Class CUserReferGroupCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CUserReferGroupCollection
            Return CType(DeepCopy(Me), CUserReferGroupCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CUserReferLicenceGroup
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroup
        Public Shadows Function Copy() As CUserReferLicenceGroup
            Return CType(DeepCopy(Me), CUserReferLicenceGroup)
        End Function
        Public ReferGroupNo As String = ""
    End Class
End Namespace
