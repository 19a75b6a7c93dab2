' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
    <Serializable()> Partial Public Class CActiveDirectoryInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CActiveDirectoryInfo
            Return CType(DeepCopy(Me), CActiveDirectoryInfo)
        End Function
        Public Property ActiveDirectoryDCHostName As String = ""
        Public Property ActiveDirectoryDomain As String = ""
        Public Property ActiveDirectorySiteName As String = ""
        Public Property ActiveDirectoryTimeout As String = ""
        Public Property IsActiveDirectorySRVRecord As Boolean
        Public Property IsSPNEGOAuthServerNameChange As Boolean
        Public Property SPNEGOAuthServerName As String = ""
    End Class
    <Serializable()> Partial Public Class CActiveDirectoryTicket
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CActiveDirectoryTicket
            Return CType(DeepCopy(Me), CActiveDirectoryTicket)
        End Function
        Public Property ReusableTimeV2 As String = ""
    End Class
    <Serializable()> Partial Public Class CAdminEx
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdminEx
            Return CType(DeepCopy(Me), CAdminEx)
        End Function
        Public Property AdminType As String = ""
        Public Property DetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CDetailMode
        Public Property IsAdminType_AdminAll As Boolean
        Public Property IsAdminType_AdminIndividual As Boolean
        Public Property IsAdminType_NoAdmin As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthCounter
            Return CType(DeepCopy(Me), CAuthCounter)
        End Function
        Public Property AuthNo As String = ""
        Public Property CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList
        Public Property OtherCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherCounterList
        Public Property PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList
        Public Property ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList
        Public Property TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList
        Public Property TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList
        Public Property UserType As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthDataSearch
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthDataSearch
            Return CType(DeepCopy(Me), CAuthDataSearch)
        End Function
        Public Property CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEnable As Boolean
        Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting
    End Class
    <Serializable()> Partial Public Class CAuthMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthMode
            Return CType(DeepCopy(Me), CAuthMode)
        End Function
        Public Property AssignedAuthUser As String = "0"
        Public Property AuthCasheFunction As String = ""
        Public Property AuthDataClear As String = ""
        Public Property AuthType As String = ""
        Public Property BoxAdmin As String = ""
        Public Property CashExpirationDate As String = ""
        Public Property ClickInfoOverwrite As String = ""
        Public Property CounterLimit As String = ""
        Public Property CounterManagement As String = ""
        Public Property DefaultAuthType As String = ""
        Public Property EnableHomeAddress As String = ""
        Public Property EnableURLDestination As String = ""
        Public Property ExtServerAllocation As String = "0"
        Public Property IdPCacheUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIdPCacheUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIdPCacheUserSetting
        Public Property IsAuthTypeServer As Boolean
        Public Property IsAuthenticationCash As Boolean
        Public Property IsAuthorityPermission As Boolean
        Public Property IsBluetoothLeAuthentication As Boolean
        Public Property IsCashExpirationDateSetting As Boolean
        Public Property IsEnableHomeAddress As Boolean
        Public Property IsEnableURLDestination As Boolean
        Public Property IsIdPAuthSetting As Boolean
        Public Property IsListOn As Boolean
        Public Property IsMiddleServerUse As Boolean
        Public Property IsNfcAuthentication As Boolean
        Public Property IsOverWriteUserInfo As Boolean
        Public Property IsPublicUser As Boolean
        Public Property IsPublicUserDefaultLogin As Boolean
        Public Property IsSendAddressLimit As Boolean
        Public Property ListOn As String = ""
        Public Property MiddleServerUse As String = ""
        Public Property NoBalanceJobExecution As String = ""
        Public Property PublicUser As String = ""
        Public Property PublicUserDefaultLogin As String = ""
        Public Property SendAddressLimit As String = ""
        Public Property ServerDownLimitSetting As String = ""
        Public Property ServerDownLimitSettingInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerDownLimitSettingInfo
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerSetting
    End Class
    <Serializable()> Partial Public Class CAuthUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthUserSetting
            Return CType(DeepCopy(Me), CAuthUserSetting)
        End Function
        Public Property AccountStop As String = ""
        Public Property Address As String = ""
        Public Property AuthNo As String = ""
        Public Property BiometricAuthData As String = ""
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit
        Public Property BoxOperation As String = ""
        Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint
        Public Property CardAuthData As String = ""
        Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint
        Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend
        Public Property CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern
        Public Property EmpowermentAuthority As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CEmpowermentAuthority = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CEmpowermentAuthority
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit
        Public Property IconID As String = ""
        Public Property IsAccountStop As Boolean
        Public Property IsSynchronizedTrack As Boolean
        Public Property PINCode As String = ""
        Public Property Password As String = ""
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public Property ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern
        Public Property ServerName As String = ""
        Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint
        Public Property TrackID As String = ""
        Public Property TrackName As String = ""
        Public Property UserName As String = ""
        Public Property UserType As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthenticationServerInfo
            Return CType(DeepCopy(Me), CAuthenticationServerInfo)
        End Function
        Public Property ActiveDirectoryInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryInfo
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntryInfo As Boolean
        Public Property LdapServerInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapServerInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapServerInfo
        Public Property NtlmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CNtlmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CNtlmInfo
        Public Property ServerName As String = ""
        Public Property ServerType As String = ""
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
        Public Property IsLimitOn As Boolean
        Public Property Limit As String = ""
        Public Property LimitOn As String = ""
    End Class
    <Serializable()> Partial Public Class CBwPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBwPrint
            Return CType(DeepCopy(Me), CBwPrint)
        End Function
        Public Property IsLimitOn As Boolean
        Public Property IsPrint As Boolean
        Public Property Limit As String = ""
        Public Property LimitOn As String = ""
        Public Property Print As String = ""
    End Class
    <Serializable()> Partial Public Class CCardInformationWriteSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCardInformationWriteSetting
            Return CType(DeepCopy(Me), CCardInformationWriteSetting)
        End Function
        Public Property AlternateUserName As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEnable As Boolean
        Public Property PriorityUserName As String = ""
        Public Property RegistIccInfoServer As String = ""
        Public Property Server1UserName As String = ""
        Public Property Server2UserName As String = ""
        Public Property UserName As String = ""
        Public Property UserNameSelect As String = ""
    End Class
    <Serializable()> Partial Public Class CColorPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CColorPrint
            Return CType(DeepCopy(Me), CColorPrint)
        End Function
        Public Property IsLimitOn As Boolean
        Public Property IsPrint As Boolean
        Public Property Limit As String = ""
        Public Property LimitOn As String = ""
        Public Property Print As String = ""
    End Class
    <Serializable()> Partial Public Class CColorSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CColorSend
            Return CType(DeepCopy(Me), CColorSend)
        End Function
        Public Property IsSend As Boolean
        Public Property Send As String = ""
    End Class
    <Serializable()> Partial Public Class CCopyCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCopyCounter
            Return CType(DeepCopy(Me), CCopyCounter)
        End Function
        Public Property Count As String = ""
        Public Property CounterType As String = ""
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
        Public Property Authentication As String = ""
        Public Property IsAuthentication As Boolean
        Public Property IsNetwork As Boolean
        Public Property IsSecurity As Boolean
        Public Property Network As String = ""
        Public Property Security As String = ""
    End Class
    <Serializable()> Partial Public Class CEmpowermentAuthority
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmpowermentAuthority
            Return CType(DeepCopy(Me), CEmpowermentAuthority)
        End Function
        Public Property Admin As String = ""
        Public Property AdminEx As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAdminEx = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAdminEx
        Public Property BoxAdmin As String = ""
        Public Property IsAdmin As Boolean
        Public Property IsBoxAdmin As Boolean
        Public Property IsEditAdminType As Boolean
    End Class
    <Serializable()> Partial Public Class CFunctionLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFunctionLimit
            Return CType(DeepCopy(Me), CFunctionLimit)
        End Function
        Public Property EnableAddressManualInput As String = ""
        Public Property EnableBox As String = ""
        Public Property EnableCopy As String = ""
        Public Property EnableCopy2 As String = ""
        Public Property EnableFaxSend As String = ""
        Public Property EnableFaxSend2 As String = ""
        Public Property EnableFileDownload As String = ""
        Public Property EnableFileUpload As String = ""
        Public Property EnablePrint As String = ""
        Public Property EnablePrint2 As String = ""
        Public Property EnablePrintSend As String = ""
        Public Property EnablePrintSend2 As String = ""
        Public Property EnableScan As String = ""
        Public Property EnableScan2 As String = ""
        Public Property EnableScanToUsb As String = ""
        Public Property EnableUsbRead As String = ""
        Public Property EnableWebBrowser As String = ""
        Public Property IsEnableAuthDevice As Boolean
        Public Property IsEnableBox As Boolean
        Public Property IsEnableCopy As Boolean
        Public Property IsEnableFaxSend As Boolean
        Public Property IsEnableFileDownload As Boolean
        Public Property IsEnableFileUpload As Boolean
        Public Property IsEnableMobilePrint As Boolean
        Public Property IsEnablePrint As Boolean
        Public Property IsEnablePrintSend As Boolean
        Public Property IsEnableScan As Boolean
        Public Property IsEnableScanToUsb As Boolean
        Public Property IsEnableUsbRead As Boolean
        Public Property IsEnableWebBrowser As Boolean
    End Class
    <Serializable()> Partial Public Class CIPAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressRange
            Return CType(DeepCopy(Me), CIPAddressRange)
        End Function
        Public Property EndAddress As String = ""
        Public Property Index As String = ""
        Public Property StartAddress As String = ""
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
        Public Property IPAddressRangeList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIPAddressRangeList
        Public Property IPFilterAllow As String = ""
        Public Property IsIPFilterAllow As Boolean
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIccServerGroupInfo
            Return CType(DeepCopy(Me), CIccServerGroupInfo)
        End Function
        Public Property CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting
        Public Property CardSearchAttribute As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public Property ServerGroupConnectSetting As String = ""
        Public Property ServerGroupName As String = ""
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public Property ServerSelect1 As String = ""
        Public Property ServerSelect2 As String = ""
        Public Property SynchronizedServer As String = ""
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
        Public Property AuthenticationMethod As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property GetUserName As String = ""
        Public Property Index As String = ""
        Public Property IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public Property IsSslOn As Boolean
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser
        Public Property PINCodeSearch As String = ""
        Public Property PortNo As String = ""
        Public Property Referral As String = ""
        Public Property SearchAttribute As String = ""
        Public Property SearchBase As String = ""
        Public Property SearchBase2 As String = ""
        Public Property SearchBase3 As String = ""
        Public Property SearchRange As String = ""
        Public Property SearchRange2 As String = ""
        Public Property SearchRange3 As String = ""
        Public Property ServerAddress As String = ""
        Public Property ServerKind As String = ""
        Public Property SslPortNo As String = ""
        Public Property TimeOut As String = ""
        Public Property UserNameAttribute As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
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
        Public Property IsCacheOperation As Boolean
        Public Property IsCacheSetting As Boolean
    End Class
    <Serializable()> Partial Public Class CLdapServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdapServerInfo
            Return CType(DeepCopy(Me), CLdapServerInfo)
        End Function
        Public Property AuthenticationMethod As String = ""
        Public Property IsSslOn As Boolean
        Public Property PortNo As String = ""
        Public Property SearchAttribute As String = ""
        Public Property SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSearchAttributeAuth
        Public Property SearchBase As String = ""
        Public Property SearchBase2 As String = ""
        Public Property SearchBase3 As String = ""
        Public Property SearchRange As String = ""
        Public Property SearchRange2 As String = ""
        Public Property SearchRange3 As String = ""
        Public Property ServerAddress As String = ""
        Public Property SslOn As String = ""
        Public Property SslPortNo As String = ""
        Public Property TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CLdapUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLdapUser
            Return CType(DeepCopy(Me), CLdapUser)
        End Function
        Public Property DomainName As String = ""
        Public Property Password As String = ""
        Public Property User As String = ""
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
        Public Property NtlmDomain As String = ""
    End Class
    <Serializable()> Partial Public Class COtherCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COtherCounter
            Return CType(DeepCopy(Me), COtherCounter)
        End Function
        Public Property Count As String = ""
        Public Property CounterType As String = ""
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
        Public Property Count As String = ""
        Public Property CounterType As String = ""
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
        Public Property Count As String = ""
        Public Property CounterType As String = ""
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
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property IsEnable As Boolean
        Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthServerSetting
    End Class
    <Serializable()> Partial Public Class CScanFaxCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanFaxCounter
            Return CType(DeepCopy(Me), CScanFaxCounter)
        End Function
        Public Property Count As String = ""
        Public Property CounterType As String = ""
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
        Public Property BoxLimit As String = ""
        Public Property CollectionLimit As String = ""
        Public Property PrintLimit As String = ""
        Public Property PrintLimitColor As String = ""
        Public Property PrintLimitMonochrome As String = ""
        Public Property isBoxLimit As Boolean
        Public Property isCollectionLimit As Boolean
        Public Property isPrintLimit As Boolean
        Public Property isPrintLimitColor As Boolean
        Public Property isPrintLimitMonochrome As Boolean
    End Class
    <Serializable()> Partial Public Class CServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerGroupInfo
            Return CType(DeepCopy(Me), CServerGroupInfo)
        End Function
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntryInfo As Boolean
        Public Property ServerGroupConnectSetting As String = ""
        Public Property ServerGroupName As String = ""
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public Property ServerSelect1 As String = ""
        Public Property ServerSelect2 As String = ""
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
        Public Property AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList
        Public Property DefaultServerGroup As String = ""
        Public Property DefaultServerGroupNumber As Integer
        Public Property DefaultServerModifyFlag As String = ""
        Public Property IccServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfoList
        Public Property IccServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfoList
        Public Property IsEnable As Boolean
        Public Property ServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerGroupInfoList
        Public Property SimpleServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupInfoList
        Public Property SimpleServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList
    End Class
    <Serializable()> Partial Public Class CServerReconnectSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerReconnectSetting
            Return CType(DeepCopy(Me), CServerReconnectSetting)
        End Function
        Public Property IntervalTime As String = ""
        Public Property IsServerLogin As Boolean
        Public Property IsServerReconnect As Boolean
        Public Property ServerReconnect As String = ""
    End Class
    <Serializable()> Partial Public Class CServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CServerSetting
            Return CType(DeepCopy(Me), CServerSetting)
        End Function
        Public Property ActiveDirectoryTicket As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryTicket = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CActiveDirectoryTicket
        Public Property AuthenticationMethod As String = ""
        Public Property AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit
        Public Property GetUserName As String = ""
        Public Property IsReferral As Boolean
        Public Property IsSearchAttributeAuthPermission As Boolean
        Public Property IsSslOn As Boolean
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser
        Public Property NtlmDomain As String = ""
        Public Property PortNo As String = ""
        Public Property Referral As String = ""
        Public Property SearchAttribute As String = ""
        Public Property SearchBase As String = ""
        Public Property SearchBase2 As String = ""
        Public Property SearchBase3 As String = ""
        Public Property SearchRange As String = ""
        Public Property SearchRange2 As String = ""
        Public Property SearchRange3 As String = ""
        Public Property ServerAddress As String = ""
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public Property SslOn As String = ""
        Public Property SslPortNo As String = ""
        Public Property SynchronizedServer As String = ""
        Public Property TimeOut As String = ""
        Public Property UserNameAttribute As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSimpleServerGroupInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupInfo)
        End Function
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public Property ServerGroupConnectSetting As String = ""
        Public Property ServerGroupName As String = ""
        Public Property ServerReconnectSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CServerReconnectSetting
        Public Property ServerSelect1 As String = ""
        Public Property ServerSelect2 As String = ""
        Public Property SynchronizedServer As String = ""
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
        Public Property AuthenticationMethod As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Entry As String = ""
        Public Property Index As String = ""
        Public Property IsEntryInfo As Boolean
        Public Property IsExist As Boolean
        Public Property IsSslOn As Boolean
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CLdapUser
        Public Property PortNo As String = ""
        Public Property Referral As String = ""
        Public Property SearchAttribute As String = ""
        Public Property SearchBase As String = ""
        Public Property SearchBase2 As String = ""
        Public Property SearchBase3 As String = ""
        Public Property SearchRange As String = ""
        Public Property SearchRange2 As String = ""
        Public Property SearchRange3 As String = ""
        Public Property ServerAddress As String = ""
        Public Property ServerKind As String = ""
        Public Property SslOn As String = ""
        Public Property SslPortNo As String = ""
        Public Property TimeOut As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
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
        Public Property Count As String = ""
        Public Property CounterType As String = ""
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
        Public Property IsLimitOn As Boolean
        Public Property Limit As String = ""
        Public Property LimitOn As String = ""
    End Class
    <Serializable()> Partial Public Class CTotalSizeCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTotalSizeCounter
            Return CType(DeepCopy(Me), CTotalSizeCounter)
        End Function
        Public Property Count As String = ""
        Public Property SizeCode As String = ""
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
        Public Property CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CCopyCounterList
        Public Property OtherTrackCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.COtherTrackCounterList
        Public Property PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintCounterList
        Public Property ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CScanFaxCounterList
        Public Property TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalCounterList
        Public Property TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounterList
        Public Property TrackID As String = ""
        Public Property TrackType As String = ""
    End Class
    <Serializable()> Partial Public Class CTrackSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTrackSetting
            Return CType(DeepCopy(Me), CTrackSetting)
        End Function
        Public Property AccountStop As String = ""
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBoxNumberLimit
        Public Property BoxOperation As String = ""
        Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CBwPrint
        Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorPrint
        Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CColorSend
        Public Property CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CFunctionLimit
        Public Property IsAccountStop As Boolean
        Public Property ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern
        Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalPrint
        Public Property TrackID As String = ""
        Public Property TrackInfo As String = ""
        Public Property TrackName As String = ""
        Public Property TrackPassword As String = ""
    End Class
    <Serializable()> Partial Public Class CTypeCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTypeCounter
            Return CType(DeepCopy(Me), CTypeCounter)
        End Function
        Public Property Count As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAndTrack
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserAndTrack
            Return CType(DeepCopy(Me), CUserAndTrack)
        End Function
        Public Property ColorManage As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAuthData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserAuthData
            Return CType(DeepCopy(Me), CUserAuthData)
        End Function
        Public Property AuthData As String = ""
        Public Property AuthData2 As String = ""
        Public Property AuthDataSize As String = ""
        Public Property AuthDataType As String = ""
        Public Property AuthNo As String = ""
        Public Property BiometricAuthDeviceType As String = ""
        Public Property CardType As String = ""
        Public Property DeviceAuthMethod As String = ""
        Public Property IsAndroid As Boolean
        Public Property IsExtraCardType As Boolean
        Public Property IsFcfCampus As Boolean
        Public Property IsFcfGeneral As Boolean
        Public Property IsFelicaPrivate As Boolean
        Public Property IsHid As Boolean
        Public Property IsHidiClass As Boolean
        Public Property IsLegicPid As Boolean
        Public Property IsMifarePid As Boolean
        Public Property IsMultiple As Boolean
        Public Property IsSsfc As Boolean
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
        Public Property IsLimitOn As Boolean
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
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property ReferGroupNo As String = ""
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
        Public Property ReferGroupNo As String = ""
    End Class
End Namespace
