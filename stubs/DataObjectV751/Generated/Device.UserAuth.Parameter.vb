' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
    <Serializable()> Partial Public Class CActiveDirectoryInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ActiveDirectoryDCHostName As String = ""
        Public Property ActiveDirectoryDomain As String = ""
        Public Property ActiveDirectorySiteName As String = ""
        Public Property ActiveDirectoryTimeout As String = ""
        Public Property IsActiveDirectorySRVRecord As Boolean
        Public Property IsSPNEGOAuthServerNameChange As Boolean
        Public Property SPNEGOAuthServerName As String = ""
    End Class
    <Serializable()> Partial Public Class CAdminEx
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsAdminType_NoAdmin As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthNo As String = ""
        Public Property CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList()
        Public Property PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList()
        Public Property ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList()
        Public Property TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList()
        Public Property TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList()
        Public Property UserType As String = ""
        Public Function Copy() As CAuthCounter
            Return CType(DeepCopy(Me), CAuthCounter)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthDataSearch
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCardInformationWriteSetting()
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting()
    End Class
    <Serializable()> Partial Public Class CAuthMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AssignedAuthUser As String = "0"
        Public Property AuthDataClear As String = ""
        Public Property AuthType As String = ""
        Public Property CounterManagement As String = ""
        Public Property DefaultAuthType As String = ""
        Public Property ExtServerAllocation As String = "0"
        Public Property IdPAuthSetting As String = ""
        Public Property IsAuthTypeServer As Boolean
        Public Property IsAuthenticationCash As Boolean
        Public Property IsAuthorityPermission As Boolean
        Public Property IsBluetoothLeAuthentication As Boolean
        Public Property IsEnableHomeAddress As Boolean
        Public Property IsListOn As Boolean
        Public Property IsMiddleServerUse As Boolean
        Public Property IsNfcAuthentication As Boolean
        Public Property IsPublicUser As Boolean
        Public Property IsPublicUserDefaultLogin As Boolean
        Public Property IsSendAddressLimit As Boolean
        Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting()
    End Class
    <Serializable()> Partial Public Class CAuthUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthNo As String = ""
        Public Property BiometricAuthData As String = ""
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit()
        Public Property BoxOperation As String = ""
        Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint()
        Public Property CardAuthData As String = ""
        Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint()
        Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend()
        Public Property EmpowermentAuthority As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CEmpowermentAuthority = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CEmpowermentAuthority()
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit()
        Public Property PINCode As String = ""
        Public Property Password As String = ""
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence()
        Public Property ServerName As String = ""
        Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint()
        Public Property TrackID As String = ""
        Public Property TrackName As String = ""
        Public Property UserName As String = ""
        Public Function Copy() As CAuthUserSetting
            Return CType(DeepCopy(Me), CAuthUserSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ActiveDirectoryInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CActiveDirectoryInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CActiveDirectoryInfo()
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>A server slot is registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property LdapServerInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapServerInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapServerInfo()
        Public Property NtlmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CNtlmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CNtlmInfo()
        Public Property ServerName As String = ""
        Public Property ServerType As String = ""
        ''' <summary>The kind of server its ServerType names (Ntlm: NTLM v1/v2, Ntlmv2: NTLM v2 only).</summary>
        Public ReadOnly Property WhatIsMyServerType As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.AuthServerType
            Get
                Select Case ServerType
                    Case "Ldap" : Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.AuthServerType.LDAP
                    Case "Ntlm" : Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.AuthServerType.NTLMv1v2Private
                    Case "Ntlmv2" : Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.AuthServerType.NTLMvXPblic
                    Case Else : Return Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.AuthServerType.ActiveDirectory
                End Select
            End Get
        End Property
        Public Function Copy() As CAuthenticationServerInfo
            Return CType(DeepCopy(Me), CAuthenticationServerInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CBoxNumberLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsLimitOn As Boolean
        Public Property Limit As String = ""
        Public Property LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CBwPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsLimitOn As Boolean
        Public Property IsPrint As Boolean
        Public Property Limit As String = ""
        Public Property LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CCardInformationWriteSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CColorPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsLimitOn As Boolean
        Public Property IsPrint As Boolean
        Public Property Limit As String = ""
        Public Property LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CColorSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsSend As Boolean
    End Class
    <Serializable()> Partial Public Class CCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IPAddressRangeSettings As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CIPAddressRangeSettings = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CIPAddressRangeSettings()
        Public Property IsLogoutDisplaySetting As Boolean
        Public Property IsNoAuthPrintOn As Boolean
        Public Property LimitAction As String = ""
        Public Property NoAuthPrintOn As String = ""
    End Class
    <Serializable()> Partial Public Class CCopyCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CCopyCustomPattern
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CustomPattern As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CEmpowermentAuthority
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AdminEx As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAdminEx = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAdminEx()
        Public Property IsEditAdminType As Boolean
    End Class
    <Serializable()> Partial Public Class CFunctionLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EnableAddressManualInput As String = ""
        Public Property EnableCopy2 As String = ""
        Public Property EnableFaxSend2 As String = ""
        Public Property EnablePrint2 As String = ""
        Public Property EnablePrintSend2 As String = ""
        Public Property EnableScan2 As String = ""
        Public Property IsEnableAuthDevice As Boolean
        Public Property IsEnableBox As Boolean
        Public Property IsEnableCopy As Boolean
        Public Property IsEnableFaxSend As Boolean
        Public Property IsEnableFileDownload As Boolean
        Public Property IsEnableFileUpload As Boolean
        Public Property IsEnablePrint As Boolean
        Public Property IsEnablePrintSend As Boolean
        Public Property IsEnableScan As Boolean
        Public Property IsEnableScanToUsb As Boolean
        Public Property IsEnableUsbRead As Boolean
        Public Property IsEnableWebBrowser As Boolean
        Public Property IsModified As Boolean
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property ServerGroupConnectSetting As String = ""
        Public Property ServerGroupName As String = ""
        Public Property ServerSelect1 As String = ""
        Public Property ServerSelect2 As String = ""
        Public Function Copy() As CIccServerGroupInfo
            Return CType(DeepCopy(Me), CIccServerGroupInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationMethod As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser()
        Public Property ServerAddress As String = ""
        Public Property ServerKind As String = ""
        Public Function Copy() As CIccServerGroupServerInfo
            Return CType(DeepCopy(Me), CIccServerGroupServerInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CIccServerGroupServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CLdapServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationMethod As String = ""
        Public Property IsSslOn As Boolean
        Public Property PortNo As String = ""
        Public Property SearchAttribute As String = ""
        Public Property SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSearchAttributeAuth()
        Public Property SearchBase As String = ""
        Public Property SearchBase2 As String = ""
        Public Property SearchBase3 As String = ""
        Public Property SearchRange As String = ""
        Public Property SearchRange2 As String = ""
        Public Property SearchRange3 As String = ""
        Public Property ServerAddress As String = ""
        Public Property SslPortNo As String = ""
        Public Property TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CLdapUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DomainName As String = ""
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CNtlmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property NtlmDomain As String = ""
    End Class
    <Serializable()> Partial Public Class CPrintCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CPrintEasyAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
        Public Property ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting()
    End Class
    <Serializable()> Partial Public Class CScanCustomPattern
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CustomPattern As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CScanFaxCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CSearchAttributeAuth
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>A server group slot is registered when its entry is (IsEntryInfo: set by the edit).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property ServerGroupConnectSetting As String = ""
        Public Property ServerGroupName As String = ""
        Public Property ServerSelect1 As String = ""
        Public Property ServerSelect2 As String = ""
        Public Function Copy() As CServerGroupInfo
            Return CType(DeepCopy(Me), CServerGroupInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CServerGroupSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList()
        Public Property DefaultServerGroup As String = ""
        Public Property DefaultServerGroupNumber As Integer
        Public Property DefaultServerModifyFlag As Boolean
        Public Property IccServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfoList()
        Public Property IccServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfoList()
        Public Property ServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfoList()
        Public Property SimpleServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfoList()
        Public Property SimpleServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList()
    End Class
    <Serializable()> Partial Public Class CServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ActiveDirectoryTicket As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CActiveDirectoryTicket = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CActiveDirectoryTicket()
        Public Property AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList()
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit()
        Public Property IsSearchAttributeAuthPermission As Boolean
        Public Property NtlmDomain As String = ""
        Public Property SynchronizedServer As String = ""
        Public Function Copy() As CServerSetting
            Return CType(DeepCopy(Me), CServerSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property ServerGroupConnectSetting As String = ""
        Public Property ServerGroupName As String = ""
        Public Property ServerSelect1 As String = ""
        Public Property ServerSelect2 As String = ""
        Public Function Copy() As CSimpleServerGroupInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthenticationMethod As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public Property LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser()
        Public Property ServerAddress As String = ""
        Public Property ServerKind As String = ""
        Public Function Copy() As CSimpleServerGroupServerInfo
            Return CType(DeepCopy(Me), CSimpleServerGroupServerInfo)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupServerInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfo) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CTotalCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CTotalPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsLimitOn As Boolean
        Public Property Limit As String = ""
        Public Property LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CTotalSizeCounterList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTypeCounter) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList()
        Public Property PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList()
        Public Property ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList()
        Public Property TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList()
        Public Property TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList()
        Public Property TrackID As String = ""
        Public Property TrackType As String = ""
        Public Function Copy() As CTrackCounter
            Return CType(DeepCopy(Me), CTrackCounter)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AccountStop As String = ""
        Public Property BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit()
        Public Property BoxOperation As String = ""
        Public Property BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint()
        Public Property ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint()
        Public Property ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend()
        Public Property CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCustomPattern()
        Public Property FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit()
        Public Property IsAccountStop As Boolean
        Public Property ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanCustomPattern()
        Public Property TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint()
        Public Property TrackID As String = ""
        Public Property TrackInfo As String = ""
        Public Property TrackName As String = ""
        Public Property TrackPassword As String = ""
        Public Function Copy() As CTrackSetting
            Return CType(DeepCopy(Me), CTrackSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CTypeCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Count As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAndTrack
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ColorManage As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAuthData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AuthData As String = ""
        Public Property AuthData2 As String = ""
        Public Property AuthDataSize As String = ""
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
        Public Function Copy() As CUserAuthData
            Return CType(DeepCopy(Me), CUserAuthData)
        End Function
    End Class
    <Serializable()> Partial Public Class CUserReferGroupCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferLicenceGroup) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CUserReferLicence
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting()
        Public Property ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting()
    End Class
    <Serializable()> Partial Public Class CUserReferLicenceGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnable As Boolean
        Public Property ReferGroupNo As String = ""
    End Class
End Namespace
