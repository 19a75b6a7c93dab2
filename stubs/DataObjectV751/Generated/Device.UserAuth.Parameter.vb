' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
    <Serializable()> Partial Public Class CActiveDirectoryInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ActiveDirectoryDCHostName As String = ""
        Public ActiveDirectoryDomain As String = ""
        Public ActiveDirectorySiteName As String = ""
        Public ActiveDirectoryTimeout As String = ""
        Public IsActiveDirectorySRVRecord As Boolean
        Public IsSPNEGOAuthServerNameChange As Boolean
        Public SPNEGOAuthServerName As String = ""
    End Class
    <Serializable()> Partial Public Class CAdminEx
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsAdminType_NoAdmin As Boolean
    End Class
    <Serializable()> Partial Public Class CAuthCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthNo As String = ""
        Public CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList()
        Public PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList()
        Public ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList()
        Public TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList()
        Public TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList()
        Public UserType As String = ""
        Public Function Copy() As CAuthCounter
            Return CType(DeepCopy(Me), CAuthCounter)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthDataSearch
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CardInformationWriteSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCardInformationWriteSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCardInformationWriteSetting()
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting()
    End Class
    <Serializable()> Partial Public Class CAuthMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AssignedAuthUser As String = "0"
        Public AuthDataClear As String = ""
        Public AuthType As String = ""
        Public CounterManagement As String = ""
        Public DefaultAuthType As String = ""
        Public ExtServerAllocation As String = "0"
        Public IdPAuthSetting As String = ""
        Public Property IsAuthTypeServer As Boolean
        Public IsAuthenticationCash As Boolean
        Public IsAuthorityPermission As Boolean
        Public IsBluetoothLeAuthentication As Boolean
        Public IsEnableHomeAddress As Boolean
        Public IsListOn As Boolean
        Public IsMiddleServerUse As Boolean
        Public IsNfcAuthentication As Boolean
        Public IsPublicUser As Boolean
        Public IsPublicUserDefaultLogin As Boolean
        Public IsSendAddressLimit As Boolean
        Public ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting()
    End Class
    <Serializable()> Partial Public Class CAuthUserSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthNo As String = ""
        Public BiometricAuthData As String = ""
        Public BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit()
        Public BoxOperation As String = ""
        Public BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint()
        Public CardAuthData As String = ""
        Public ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint()
        Public ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend()
        Public EmpowermentAuthority As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CEmpowermentAuthority = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CEmpowermentAuthority()
        Public FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit()
        Public PINCode As String = ""
        Public Password As String = ""
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLicence()
        Public ServerName As String = ""
        Public TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint()
        Public TrackID As String = ""
        Public TrackName As String = ""
        Public UserName As String = ""
        Public Function Copy() As CAuthUserSetting
            Return CType(DeepCopy(Me), CAuthUserSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthenticationServerInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ActiveDirectoryInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CActiveDirectoryInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CActiveDirectoryInfo()
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsDeleted As Boolean
        ''' <summary>A server slot is registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public LdapServerInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapServerInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapServerInfo()
        Public NtlmInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CNtlmInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CNtlmInfo()
        Public ServerName As String = ""
        Public ServerType As String = ""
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
        Public Limit As String = ""
        Public LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CBwPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Limit As String = ""
        Public LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CCardInformationWriteSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CColorPrint
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Limit As String = ""
        Public LimitValue As String = ""
    End Class
    <Serializable()> Partial Public Class CColorSend
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
    End Class
    <Serializable()> Partial Public Class CCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IPAddressRangeSettings As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CIPAddressRangeSettings = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CIPAddressRangeSettings()
        Public IsLogoutDisplaySetting As Boolean
        Public IsNoAuthPrintOn As Boolean
        Public LimitAction As String = ""
        Public NoAuthPrintOn As String = ""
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
        Public CustomPattern As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CEmpowermentAuthority
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AdminEx As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAdminEx = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAdminEx()
        Public IsEditAdminType As Boolean
    End Class
    <Serializable()> Partial Public Class CFunctionLimit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EnableAddressManualInput As String = ""
        Public EnableCopy2 As String = ""
        Public EnableFaxSend2 As String = ""
        Public EnablePrint2 As String = ""
        Public EnablePrintSend2 As String = ""
        Public EnableScan2 As String = ""
        Public IsEnableAuthDevice As Boolean
        Public IsEnableBox As Boolean
        Public IsEnableCopy As Boolean
        Public IsEnableFaxSend As Boolean
        Public IsEnableFileDownload As Boolean
        Public IsEnableFileUpload As Boolean
        Public IsEnablePrint As Boolean
        Public IsEnablePrintSend As Boolean
        Public IsEnableScan As Boolean
        Public IsEnableScanToUsb As Boolean
        Public IsEnableUsbRead As Boolean
        Public IsEnableWebBrowser As Boolean
        Public IsModified As Boolean
    End Class
    <Serializable()> Partial Public Class CIccServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public ServerGroupConnectSetting As String = ""
        Public ServerGroupName As String = ""
        Public ServerSelect1 As String = ""
        Public ServerSelect2 As String = ""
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
        Public AuthenticationMethod As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser()
        Public ServerAddress As String = ""
        Public ServerKind As String = ""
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
        Public AuthenticationMethod As String = ""
        Public IsSslOn As Boolean
        Public PortNo As String = ""
        Public SearchAttribute As String = ""
        Public SearchAttributeAuth As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSearchAttributeAuth = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSearchAttributeAuth()
        Public SearchBase As String = ""
        Public SearchBase2 As String = ""
        Public SearchBase3 As String = ""
        Public SearchRange As String = ""
        Public SearchRange2 As String = ""
        Public SearchRange3 As String = ""
        Public ServerAddress As String = ""
        Public SslPortNo As String = ""
        Public TimeOut As String = ""
    End Class
    <Serializable()> Partial Public Class CLdapUser
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public DomainName As String = ""
        Public Password As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CNtlmInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public NtlmDomain As String = ""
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
        Public IsEnable As Boolean
        Public ServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerSetting()
    End Class
    <Serializable()> Partial Public Class CScanCustomPattern
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CustomPattern As String = ""
        Public IsEnable As Boolean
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
        Public IsEnable As Boolean
        Public Password As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsDeleted As Boolean
        ''' <summary>A server group slot is registered when its entry is (IsEntryInfo: set by the edit).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public ServerGroupConnectSetting As String = ""
        Public ServerGroupName As String = ""
        Public ServerSelect1 As String = ""
        Public ServerSelect2 As String = ""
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
        Public AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList()
        Public DefaultServerGroup As String = ""
        Public DefaultServerGroupNumber As Integer
        Public DefaultServerModifyFlag As Boolean
        Public IccServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupInfoList()
        Public IccServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CIccServerGroupServerInfoList()
        Public ServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CServerGroupInfoList()
        Public SimpleServerGroupInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupInfoList()
        Public SimpleServerGroupServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList()
    End Class
    <Serializable()> Partial Public Class CServerSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ActiveDirectoryTicket As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CActiveDirectoryTicket = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CActiveDirectoryTicket()
        Public AuthenticationServerInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthenticationServerInfoList()
        Public FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit()
        Public IsSearchAttributeAuthPermission As Boolean
        Public NtlmDomain As String = ""
        Public SynchronizedServer As String = ""
        Public Function Copy() As CServerSetting
            Return CType(DeepCopy(Me), CServerSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CSimpleServerGroupInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public ServerGroupConnectSetting As String = ""
        Public ServerGroupName As String = ""
        Public ServerSelect1 As String = ""
        Public ServerSelect2 As String = ""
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
        Public AuthenticationMethod As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public Property IsDeleted As Boolean
        ''' <summary>Registered when its entry is (IsEntryInfo: set by the edit, cleared by a delete).</summary>
        Public ReadOnly Property IsEntry As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public IsEntryInfo As Boolean
        Public ReadOnly Property IsExist As Boolean
            Get
                Return IsEntryInfo
            End Get
        End Property
        Public LdapUser As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CLdapUser()
        Public ServerAddress As String = ""
        Public ServerKind As String = ""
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
        Public Limit As String = ""
        Public LimitValue As String = ""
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
        Public CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCounterList()
        Public PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CPrintCounterList()
        Public ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanFaxCounterList()
        Public TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalCounterList()
        Public TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalSizeCounterList()
        Public TrackID As String = ""
        Public TrackType As String = ""
        Public Function Copy() As CTrackCounter
            Return CType(DeepCopy(Me), CTrackCounter)
        End Function
    End Class
    <Serializable()> Partial Public Class CTrackSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AccountStop As String = ""
        Public BoxNumberLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBoxNumberLimit()
        Public BoxOperation As String = ""
        Public BwPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CBwPrint()
        Public ColorPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint()
        Public ColorSend As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorSend()
        Public CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CCopyCustomPattern()
        Public FunctionLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CFunctionLimit()
        Public IsAccountStop As Boolean
        Public ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CScanCustomPattern()
        Public TotalPrint As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTotalPrint()
        Public TrackID As String = ""
        Public TrackInfo As String = ""
        Public TrackName As String = ""
        Public TrackPassword As String = ""
        Public Function Copy() As CTrackSetting
            Return CType(DeepCopy(Me), CTrackSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CTypeCounter
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Count As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAndTrack
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ColorManage As String = ""
    End Class
    <Serializable()> Partial Public Class CUserAuthData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AuthData As String = ""
        Public AuthData2 As String = ""
        Public AuthDataSize As String = ""
        Public AuthNo As String = ""
        Public BiometricAuthDeviceType As String = ""
        Public CardType As String = ""
        Public DeviceAuthMethod As String = ""
        Public IsAndroid As Boolean
        Public IsExtraCardType As Boolean
        Public IsFcfCampus As Boolean
        Public IsFcfGeneral As Boolean
        Public IsFelicaPrivate As Boolean
        Public IsHid As Boolean
        Public IsHidiClass As Boolean
        Public IsLegicPid As Boolean
        Public IsMifarePid As Boolean
        Public IsMultiple As Boolean
        Public IsSsfc As Boolean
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
        Public ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting()
        Public ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting()
    End Class
    <Serializable()> Partial Public Class CUserReferLicenceGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnable As Boolean
        Public ReferGroupNo As String = ""
    End Class
End Namespace
