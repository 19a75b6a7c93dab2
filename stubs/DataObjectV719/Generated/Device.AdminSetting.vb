' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
    <Serializable()> Partial Public Class CBonjour
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBonjour
            Return CType(DeepCopy(Me), CBonjour)
        End Function
        Public BonjourName As String = ""
        Public IsEnable As Boolean
        Public IsWideAreaBonjourSetting As Boolean
    End Class
    <Serializable()> Partial Public Class CClientFuncSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CClientFuncSetting
            Return CType(DeepCopy(Me), CClientFuncSetting)
        End Function
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CCommonPaperHandling
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommonPaperHandling
            Return CType(DeepCopy(Me), CCommonPaperHandling)
        End Function
        Public IsManualTrayPCPrintOverwrite As Boolean
    End Class
    <Serializable()> Partial Public Class CDeviceFaxSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceFaxSetting
            Return CType(DeepCopy(Me), CDeviceFaxSetting)
        End Function
        Public Line1 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine1
        Public Line3 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine3 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine3
        Public Line4 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine4 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CLine4
    End Class
    <Serializable()> Partial Public Class CDeviceNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceNetworkSetting
            Return CType(DeepCopy(Me), CDeviceNetworkSetting)
        End Function
        Public AndroidPanel As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAndroidPanel = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAndroidPanel
        Public Bonjour As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CBonjour = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CBonjour
        Public DeviceFaxSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceFaxSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceFaxSetting
        Public FtpClient As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFtpClient = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CFtpClient
        Public Ftpd As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CFtpd = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CFtpd
        Public Http As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CHttp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CHttp
        Public IPFiltering As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering
        Public Ipp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIpp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIpp
        Public Ldap As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CLdap = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CLdap
        Public MailReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceive
        Public MailReceiveSmtp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailReceiveSmtp
        Public MailSend As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailSend = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CMailSend
        Public Ntp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CNtp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CNtp
        Public RawPort As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRawPort = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CRawPort
        Public SingleSignOnService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSingleSignOnService = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSingleSignOnService
        Public Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSmimeSetting
        Public Snmp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSnmp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CSnmp
        Public TcpSocket As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpSocket = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpSocket
        Public TcpipGeneral As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral
        Public WebDav As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWebDavSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWebDavSetting
        Public WebDavSever As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting
        Public WebService As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebServiceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebServiceSetting
        Public WindowsNetwork As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWindowsNetwork = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWindowsNetwork
    End Class
    <Serializable()> Partial Public Class CDevicePermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDevicePermanentSetting
            Return CType(DeepCopy(Me), CDevicePermanentSetting)
        End Function
        Public Admin As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAdmin = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAdmin
        Public AuthDeviceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting
        Public Box As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CBox
        Public CommonPaperHandling As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CCommonPaperHandling = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CCommonPaperHandling
        Public DateTimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDateTimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CDateTimeSetting
        Public Fax As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPermanentFax = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPermanentFax
        Public FileListStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFileListStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CFileListStamp
        Public HeaderFooterInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHeaderFooterInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CHeaderFooterInf
        Public Ifax As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CIfax = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CIfax
        Public InternalWebServer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CInternalWebServer = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CInternalWebServer
        Public NetworkFaxPermanentInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf
        Public OperationLevel As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COperationLevel = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COperationLevel
        Public Panel As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanel = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPanel
        Public Power As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPower = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPower
        Public ReferLicenceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CReferLicenceSetting
        Public Scan As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScan = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CScan
        Public Security As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSecurity = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CSecurity
        Public SystemPermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSystemPermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSystemPermanentSetting
        Public Tsi As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CTsi
        Public UbiquitousPrintSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CUbiquitousPrintSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CUbiquitousPrintSetting
        Public WeeklyTimer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer
        Public WorkingDaySetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CWorkingDaySetting
    End Class
    <Serializable()> Partial Public Class CFtpd
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpd
            Return CType(DeepCopy(Me), CFtpd)
        End Function
        Public CommandProhibition As String = ""
        Public IsEnable As Boolean
        Public IsPortCommandSecurity As Boolean
    End Class
    <Serializable()> Partial Public Class CHttp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHttp
            Return CType(DeepCopy(Me), CHttp)
        End Function
        Public WebDavServerSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebDavServerSetting
    End Class
    <Serializable()> Partial Public Class CIfax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIfax
            Return CType(DeepCopy(Me), CIfax)
        End Function
        Public MaxResolutionSetting As String = ""
    End Class
    <Serializable()> Partial Public Class CInternalWebServer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInternalWebServer
            Return CType(DeepCopy(Me), CInternalWebServer)
        End Function
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CLine1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine1
            Return CType(DeepCopy(Me), CLine1)
        End Function
        Public NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting
    End Class
    <Serializable()> Partial Public Class CLine3
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine3
            Return CType(DeepCopy(Me), CLine3)
        End Function
        Public NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting
    End Class
    <Serializable()> Partial Public Class CLine4
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLine4
            Return CType(DeepCopy(Me), CLine4)
        End Function
        Public NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CNetworkSetting
    End Class
    <Serializable()> Partial Public Class CNetworkSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkSetting
            Return CType(DeepCopy(Me), CNetworkSetting)
        End Function
        Public SignalDetectionMode As String = ""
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
        Public SecurityContextList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSecurityContextList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSecurityContextList
    End Class
    <Serializable()> Partial Public Class CSmime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmime
            Return CType(DeepCopy(Me), CSmime)
        End Function
        Public Encryption As String = ""
        Public IsAutomaticObtain As Boolean
        Public IsCondition As Boolean
        Public IsEnable As Boolean
        Public IsPrintInfomation As Boolean
        Public IsUntrustedMail As Boolean
        Public Signature As String = ""
        Public SignatureMethod As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
    <Serializable()> Partial Public Class CStorageFuncSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStorageFuncSetting
            Return CType(DeepCopy(Me), CStorageFuncSetting)
        End Function
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSystemPermanentSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSystemPermanentSetting
            Return CType(DeepCopy(Me), CSystemPermanentSetting)
        End Function
        Public KeyMode As String = ""
    End Class
    <Serializable()> Partial Public Class CUbiquitousPrintSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUbiquitousPrintSetting
            Return CType(DeepCopy(Me), CUbiquitousPrintSetting)
        End Function
        Public ClientFuncSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CClientFuncSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CClientFuncSetting
        Public StorageFuncSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CStorageFuncSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CStorageFuncSetting
    End Class
    <Serializable()> Partial Public Class CWebDav
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDav
            Return CType(DeepCopy(Me), CWebDav)
        End Function
        Public CertificationCharSet As String = ""
        Public HTTPVersionSetting As String = ""
        Public IsChunkSendEnable As Boolean
        Public IsEnable As Boolean
        Public Proxy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CProxy
        Public TimeOut As String = ""
        Public VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CVerificationStrength
    End Class
End Namespace
