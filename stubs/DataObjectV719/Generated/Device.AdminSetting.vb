' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
    <Serializable()> Partial Public Class CBonjour
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBonjour
            Return CType(DeepCopy(Me), CBonjour)
        End Function
        Public Property BonjourName As String = ""
        Public Property IsEnable As Boolean
        Public Property IsWideAreaBonjourSetting As Boolean
    End Class
    <Serializable()> Partial Public Class CClientFuncSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CClientFuncSetting
            Return CType(DeepCopy(Me), CClientFuncSetting)
        End Function
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CCommonPaperHandling
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonPaperHandling
            Return CType(DeepCopy(Me), CCommonPaperHandling)
        End Function
        Public Property IsManualTrayPCPrintOverwrite As Boolean
    End Class
    <Serializable()> Partial Public Class CDeviceFaxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceFaxSetting
            Return CType(DeepCopy(Me), CDeviceFaxSetting)
        End Function
        Public Property Line1 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine1
        Public Property Line3 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine3 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine3
        Public Property Line4 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine4 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine4
    End Class
    <Serializable()> Partial Public Class CDeviceNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceNetworkSetting
            Return CType(DeepCopy(Me), CDeviceNetworkSetting)
        End Function
        Public Property AndroidPanel As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAndroidPanel = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAndroidPanel
        Public Property Bonjour As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CBonjour = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CBonjour
        Public Property DeviceFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceFaxSetting
        Public Property FtpClient As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFtpClient = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFtpClient
        Public Property Ftpd As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CFtpd = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CFtpd
        Public Property Http As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CHttp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CHttp
        Public Property IPFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering
        Public Property Ipp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIpp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIpp
        Public Property Ldap As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CLdap = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CLdap
        Public Property MailReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceive
        Public Property MailReceiveSmtp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtp
        Public Property MailSend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailSend
        Public Property Ntp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CNtp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CNtp
        Public Property RawPort As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRawPort = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRawPort
        Public Property SingleSignOnService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSingleSignOnService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSingleSignOnService
        Public Property Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmimeSetting
        Public Property Snmp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSnmp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSnmp
        Public Property TcpSocket As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpSocket = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpSocket
        Public Property TcpipGeneral As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral
        Public Property WebDav As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWebDavSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWebDavSetting
        Public Property WebDavSever As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting
        Public Property WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebServiceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebServiceSetting
        Public Property WindowsNetwork As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWindowsNetwork = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWindowsNetwork
    End Class
    <Serializable()> Partial Public Class CDevicePermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevicePermanentSetting
            Return CType(DeepCopy(Me), CDevicePermanentSetting)
        End Function
        Public Property Admin As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAdmin = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAdmin
        Public Property AuthDeviceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting
        Public Property Box As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBox
        Public Property CommonPaperHandling As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CCommonPaperHandling = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CCommonPaperHandling
        Public Property DateTimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDateTimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDateTimeSetting
        Public Property Fax As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPermanentFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPermanentFax
        Public Property FileListStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFileListStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFileListStamp
        Public Property HeaderFooterInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHeaderFooterInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHeaderFooterInf
        Public Property Ifax As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CIfax = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CIfax
        Public Property InternalWebServer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CInternalWebServer = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CInternalWebServer
        Public Property NetworkFaxPermanentInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf
        Public Property OperationLevel As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COperationLevel = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COperationLevel
        Public Property Panel As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanel = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanel
        Public Property Power As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPower
        Public Property ReferLicenceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting
        Public Property Scan As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScan = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScan
        Public Property Security As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSecurity = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSecurity
        Public Property SystemPermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSystemPermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSystemPermanentSetting
        Public Property Tsi As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi
        Public Property UbiquitousPrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CUbiquitousPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CUbiquitousPrintSetting
        Public Property WeeklyTimer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer
        Public Property WorkingDaySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting
    End Class
    <Serializable()> Partial Public Class CFtpd
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpd
            Return CType(DeepCopy(Me), CFtpd)
        End Function
        Public Property CommandProhibition As String = ""
        Public Property IsEnable As Boolean
        Public Property IsPortCommandSecurity As Boolean
    End Class
    <Serializable()> Partial Public Class CHttp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHttp
            Return CType(DeepCopy(Me), CHttp)
        End Function
        Public Property WebDavServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting
    End Class
    <Serializable()> Partial Public Class CIfax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIfax
            Return CType(DeepCopy(Me), CIfax)
        End Function
        Public Property MaxResolutionSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CInternalWebServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInternalWebServer
            Return CType(DeepCopy(Me), CInternalWebServer)
        End Function
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CLine1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine1
            Return CType(DeepCopy(Me), CLine1)
        End Function
        Public Property NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting
    End Class
    <Serializable()> Partial Public Class CLine3
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine3
            Return CType(DeepCopy(Me), CLine3)
        End Function
        Public Property NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting
    End Class
    <Serializable()> Partial Public Class CLine4
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine4
            Return CType(DeepCopy(Me), CLine4)
        End Function
        Public Property NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting
    End Class
    <Serializable()> Partial Public Class CNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkSetting
            Return CType(DeepCopy(Me), CNetworkSetting)
        End Function
        Public Property SignalDetectionMode As String = ""
    End Class
    <Serializable()> Partial Public Class CSecurityContextList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CSecurityContext) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CSecurityContextList
            Return CType(DeepCopy(Me), CSecurityContextList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSingleSignOnService
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSingleSignOnService
            Return CType(DeepCopy(Me), CSingleSignOnService)
        End Function
        Public Property SecurityContextList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSecurityContextList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSecurityContextList
    End Class
    <Serializable()> Partial Public Class CSmime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmime
            Return CType(DeepCopy(Me), CSmime)
        End Function
        Public Property Encryption As String = ""
        Public Property IsAutomaticObtain As Boolean
        Public Property IsCondition As Boolean
        Public Property IsEnable As Boolean
        Public Property IsPrintInfomation As Boolean
        Public Property IsUntrustedMail As Boolean
        Public Property Signature As String = ""
        Public Property SignatureMethod As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CStorageFuncSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStorageFuncSetting
            Return CType(DeepCopy(Me), CStorageFuncSetting)
        End Function
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSystemPermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSystemPermanentSetting
            Return CType(DeepCopy(Me), CSystemPermanentSetting)
        End Function
        Public Property KeyMode As String = ""
    End Class
    <Serializable()> Partial Public Class CUbiquitousPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUbiquitousPrintSetting
            Return CType(DeepCopy(Me), CUbiquitousPrintSetting)
        End Function
        Public Property ClientFuncSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CClientFuncSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CClientFuncSetting
        Public Property StorageFuncSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CStorageFuncSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CStorageFuncSetting
    End Class
    <Serializable()> Partial Public Class CWebDav
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDav
            Return CType(DeepCopy(Me), CWebDav)
        End Function
        Public Property CertificationCharSet As String = ""
        Public Property HTTPVersionSetting As String = ""
        Public Property IsChunkSendEnable As Boolean
        Public Property IsEnable As Boolean
        Public Property Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy
        Public Property TimeOut As String = ""
        Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
End Namespace
