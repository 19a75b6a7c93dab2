' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo
    <Serializable()> Partial Public Class CAppOption
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAppOption
            Return CType(DeepCopy(Me), CAppOption)
        End Function
        Public IsFileTypeNoLicence As Boolean
        Public IsSupportBizhubRA As Boolean
        Public IsSupportUbiquitousClient As Boolean
        Public IsUserControlCnt As Boolean
    End Class
    <Serializable()> Partial Public Class CDeviceGeneralInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceGeneralInfo
            Return CType(DeepCopy(Me), CDeviceGeneralInfo)
        End Function
        Public ExternalIfMode As String = ""
        Public GeneralContact As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CGeneralContact = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CGeneralContact
        Public MarketArea As String = ""
        Public SerialNumber As String = ""
        Public Time As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTime
        Public UserContanct As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CUserContanct = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CUserContanct
        Public VersionList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersionCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersionCollection
    End Class
    <Serializable()> Partial Public Class CGeneralContact
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CGeneralContact
            Return CType(DeepCopy(Me), CGeneralContact)
        End Function
        Public CorpUrl As String = ""
        Public EmailAddress As String = ""
        Public Info As String = ""
        Public OnlineHelpUrl As String = ""
        Public PhoneNumber As String = ""
        Public ProductHelpUrl As String = ""
        Public SiteName As String = ""
        Public SupplyInfo As String = ""
        Public UtilityLink As String = ""
    End Class
    <Serializable()> Partial Public Class CLoadingOption
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLoadingOption
            Return CType(DeepCopy(Me), CLoadingOption)
        End Function
        Public Adf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAdf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CAdf
        Public BiometricAuthDeviceType As String = ""
        Public BiometricAuthenticationDevice As String = ""
        Public Duplex As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDuplex = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDuplex
        Public EnableCardType As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType
        Public Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CHdd
        Public InputUnit As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CInputUnit = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CInputUnit
        Public IsSupportHddFunction As Boolean
    End Class
    <Serializable()> Partial Public Class CSupportFunction
        Inherits Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.CSupportFunctionSetting
        Public Shadows Function Copy() As CSupportFunction
            Return CType(DeepCopy(Me), CSupportFunction)
        End Function
        Public Fax As String = ""
        Public Fax2 As String = ""
        Public IsSupportDsc As Boolean
        Public IsSupportDsc2 As Boolean
    End Class
    <Serializable()> Partial Public Class CTime
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTime
            Return CType(DeepCopy(Me), CTime)
        End Function
        Public Day As String = ""
        Public Hour As String = ""
        Public Minute As String = ""
        Public Month As String = ""
        Public Second As String = ""
        Public TimeZone2 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTimeZone2 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CTimeZone2
        Public Year As String = ""
    End Class
    <Serializable()> Partial Public Class CTimeZone2
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTimeZone2
            Return CType(DeepCopy(Me), CTimeZone2)
        End Function
        Public GmtDirection As String = ""
        Public Hour As String = ""
        Public Minute As String = ""
    End Class
    <Serializable()> Partial Public Class CUserContanct
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CUserContanct
            Return CType(DeepCopy(Me), CUserContanct)
        End Function
        Public Contact As String = ""
        Public InternalNumber As String = ""
        Public Location As String = ""
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CVersion
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CVersion
            Return CType(DeepCopy(Me), CVersion)
        End Function
        Public Code As String = ""
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CVersionCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.DetailInfo.CVersion) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CVersionCollection
            Return CType(DeepCopy(Me), CVersionCollection)
        End Function
    End Class
End Namespace
