' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device
    <Serializable()> Partial Public Class CAbbrConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAbbrConfiguration
            Return CType(DeepCopy(Me), CAbbrConfiguration)
        End Function
        Public MaxValue As String = ""
    End Class
    <Serializable()> Partial Public Class CAddress
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddress
            Return CType(DeepCopy(Me), CAddress)
        End Function
        Public AbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrCollection
        Public AbbrConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAbbrConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAbbrConfiguration
        Public AutoConfigList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfigListCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfigListCollection
        Public Gateway As String = ""
        Public GroupAbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbrCollection
        Public IpAddress As String = ""
        Public IpDefinitionMethod As String = ""
        Public ProgramKeyCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKeyCollection
        Public ProgramKeyConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CProgramKeyConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CProgramKeyConfiguration
        Public ProgramPageNameInf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CProgramPageNameInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CProgramPageNameInf
        Public Subnetmask As String = ""
    End Class
    <Serializable()> Partial Public Class CAdf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAdf
            Return CType(DeepCopy(Me), CAdf)
        End Function
        Public Installed As String = ""
    End Class
    <Serializable()> Partial Public Class CAuthCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthCapability
            Return CType(DeepCopy(Me), CAuthCapability)
        End Function
        Public MaxEntry As String = "1000"
    End Class
    <Serializable()> Partial Public Class CAuthCustomPatternSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthCustomPatternSetting
            Return CType(DeepCopy(Me), CAuthCustomPatternSetting)
        End Function
        Public CopyCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCopyCustomPattern
        Public IsEveryUserPatternEnable As Boolean
        Public ScanCustomPattern As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CScanCustomPattern
    End Class
    <Serializable()> Partial Public Class CAuthentication
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthentication
            Return CType(DeepCopy(Me), CAuthentication)
        End Function
        Public AuthCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthCapability
        Public AuthCustomPatternSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthCustomPatternSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthCustomPatternSetting
        Public AuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting
        Public PopBeforeSmtpSetting As String = ""
        Public SmtpAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSmtpAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSmtpAuthSetting
        Public TrackCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
        Public TrackInfoCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection
        Public [Type] As String = ""
        Public UserCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
        Public UserInfoCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection
    End Class
    <Serializable()> Partial Public Class CAutoConfig
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAutoConfig
            Return CType(DeepCopy(Me), CAutoConfig)
        End Function
        Public Enable As String = ""
        Public Index As String = ""
        Public IsEnable As Boolean
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CAutoConfigList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAutoConfigList
            Return CType(DeepCopy(Me), CAutoConfigList)
        End Function
    End Class
    <Serializable()> Partial Public Class CAutoConfigListCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAutoConfig) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAutoConfigListCollection
            Return CType(DeepCopy(Me), CAutoConfigListCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CAutoPowerOff
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAutoPowerOff
            Return CType(DeepCopy(Me), CAutoPowerOff)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public Time As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTimeValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTimeValue
    End Class
    <Serializable()> Partial Public Class CBulletinBoardBoxList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CBulletinBoardBoxList
            Return CType(DeepCopy(Me), CBulletinBoardBoxList)
        End Function
    End Class
    <Serializable()> Partial Public Class CCopyCustomPattern
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCopyCustomPattern
            Return CType(DeepCopy(Me), CCopyCustomPattern)
        End Function
        Public Custom1 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom1
        Public Custom2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom2
        Public Custom3 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom3 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom3
        Public CustomPattern As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CCustom1
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCustom1
            Return CType(DeepCopy(Me), CCustom1)
        End Function
        Public IsEnable As Boolean
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CCustom2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCustom2
            Return CType(DeepCopy(Me), CCustom2)
        End Function
        Public IsEnable As Boolean
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CCustom3
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCustom3
            Return CType(DeepCopy(Me), CCustom3)
        End Function
        Public IsEnable As Boolean
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CDeviceAdminSetting
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CDeviceAdmin
        Public Shadows Function Copy() As CDeviceAdminSetting
            Return CType(DeepCopy(Me), CDeviceAdminSetting)
        End Function
        Public DeviceDetailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceDetailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceDetailInfo
        Public InterfaceSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CInterfaceSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CInterfaceSetting
        Public NetworkSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDeviceNetworkSetting
        Public PermanentSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDevicePermanentSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CDevicePermanentSetting
    End Class
    <Serializable()> Partial Public Class CDeviceBox
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceBox
            Return CType(DeepCopy(Me), CDeviceBox)
        End Function
        Public BulletinBoardBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CBulletinBoardBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CBulletinBoardBoxList
        Public RelayBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CRelayBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CRelayBoxList
        Public UserBoxList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CUserBoxList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CUserBoxList
    End Class
    <Serializable()> Partial Public Class CDeviceData
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceData
            Return CType(DeepCopy(Me), CDeviceData)
        End Function
        Public Address As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAddress
        Public Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAuthentication
        Public Property DeviceAdminSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting
        Public DeviceBox As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceBox = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceBox
        Public WhatIsMyUnitType As String = ""
    End Class
    <Serializable()> Partial Public Class CDeviceDetailInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceDetailInfo
            Return CType(DeepCopy(Me), CDeviceDetailInfo)
        End Function
        Public DeviceGeneralInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CDeviceGeneralInfo
        Public ExtensionFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CExtensionFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CExtensionFunction
        Public LoadingOption As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CLoadingOption = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CLoadingOption
        Public SupportFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CSupportFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CSupportFunction
        Public SystemConnection As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSystemConnection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSystemConnection
    End Class
    <Serializable()> Partial Public Class CDuplex
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDuplex
            Return CType(DeepCopy(Me), CDuplex)
        End Function
        Public Installed As String = ""
    End Class
    <Serializable()> Partial Public Class CExtensionFunction
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CExtensionFunction
            Return CType(DeepCopy(Me), CExtensionFunction)
        End Function
        Public IsCompactXps As Boolean
        Public IsVoiceData As Boolean
    End Class
    <Serializable()> Partial Public Class CHdd
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHdd
            Return CType(DeepCopy(Me), CHdd)
        End Function
        Public Installed As String = ""
        Public IsExist As Boolean
        Public IsInstalled As Boolean
    End Class
    <Serializable()> Partial Public Class CInputUnit
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInputUnit
            Return CType(DeepCopy(Me), CInputUnit)
        End Function
        Public TrayList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTrayList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTrayList
    End Class
    <Serializable()> Partial Public Class CInterfaceSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInterfaceSetting
            Return CType(DeepCopy(Me), CInterfaceSetting)
        End Function
        Public Ethernet As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.InterfaceSetting.CEthernet = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.InterfaceSetting.CEthernet
    End Class
    <Serializable()> Partial Public Class CMailFromSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMailFromSetting
            Return CType(DeepCopy(Me), CMailFromSetting)
        End Function
        Public FromAddressChange As String = ""
        Public MailFromAddress As String = ""
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkFax
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFax
            Return CType(DeepCopy(Me), CNetworkFax)
        End Function
    End Class
    <Serializable()> Partial Public Class CProgramKeyConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramKeyConfiguration
            Return CType(DeepCopy(Me), CProgramKeyConfiguration)
        End Function
        Public MaxValue As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageNameInf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramPageNameInf
            Return CType(DeepCopy(Me), CProgramPageNameInf)
        End Function
        Public ProgramKeyPerPage As String = ""
        Public ProgramPageNameList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageNameList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageNameList
    End Class
    <Serializable()> Partial Public Class CRelayBoxList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CBoxInfo) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CRelayBoxList
            Return CType(DeepCopy(Me), CRelayBoxList)
        End Function
    End Class
    <Serializable()> Partial Public Class CScanCustomPattern
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanCustomPattern
            Return CType(DeepCopy(Me), CScanCustomPattern)
        End Function
        Public Custom1 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom1 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom1
        Public Custom2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom2
        Public Custom3 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom3 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CCustom3
        Public CustomPattern As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CSleepMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSleepMode
            Return CType(DeepCopy(Me), CSleepMode)
        End Function
        Public DispValue As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CSmtpAuthSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmtpAuthSetting
            Return CType(DeepCopy(Me), CSmtpAuthSetting)
        End Function
        Public AuthSystemSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAuthSystemSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAuthSystemSetting
        Public IsPasswordEnable As Boolean
        Public MailFromSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CMailFromSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CMailFromSetting
        Public Password As String = ""
        Public Realm As String = ""
        Public UseUserAuthentication As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CSupportFunctionSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSupportFunctionSetting
            Return CType(DeepCopy(Me), CSupportFunctionSetting)
        End Function
        Public AppOption As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CAppOption = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CAppOption
        Public IsAllowIPFilterSetting As Boolean
        Public IsLocalInterfaceKit As Boolean
        Public IsManualStapleFunction As Boolean
        Public IsSlidePanel As Boolean
        Public IsSupportCustomDocumentMode As Boolean
        Public IsSupportFax As Boolean
        Public IsSupportFax2nd As Boolean
        Public IsSupportFax3rd As Boolean
        Public IsSupportFax4th As Boolean
        Public IsSupportIfax As Boolean
        Public IsSupportScan As Boolean
        Public IsSupportSipAdapter As Boolean
        Public MfpEquipModel As String = ""
        Public PanelSizeInDouble As Double = 10.1
        Public TouchPanel As String = ""
    End Class
    <Serializable()> Partial Public Class CSystemConnection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSystemConnection
            Return CType(DeepCopy(Me), CSystemConnection)
        End Function
        Public IsPrefixSuffix As Boolean
    End Class
    <Serializable()> Partial Public Class CTimeValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTimeValue
            Return CType(DeepCopy(Me), CTimeValue)
        End Function
        Public Hour As String = ""
        Public Minute As String = ""
    End Class
    <Serializable()> Partial Public Class CTray
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTray
            Return CType(DeepCopy(Me), CTray)
        End Function
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CTrayList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CTray) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CTrayList
            Return CType(DeepCopy(Me), CTrayList)
        End Function
    End Class
End Namespace
