' Stand-in for DRADEVIO.bt.psa.v4.DataObjectV751 (data object library): the members Sdk2Com's
' version conversion (002 DataConvert, FromV751 and the V751 item converters) reads.
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent

    Partial Public Class CAuthDeviceSetting
        Public Property IsPrinterJobStoreMode As Boolean
    End Class

    Partial Public Class CBiometricAuthSetting
        Public Property IsAlarmSound As Boolean
        Public Property AlarmSound As String = ""
        Public Property SecurityLevel As String = ""
    End Class

    Partial Public Class CCardAuthSetting
        Public Property CardAuthAttributeSetting As CCardAuthAttributeSetting = New CCardAuthAttributeSetting()
    End Class

    ''' <summary>The per-card-type attributes of card authentication.</summary>
    <Serializable()> Public Class CCardAuthAttributeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property HidIClass As CHidIClass = New CHidIClass()
        Public Property HidIClassE As CHidIClassE = New CHidIClassE()
        Public Property HidiClassSeos As CHidIClassE = New CHidIClassE()
        Public Property LegicPid As CLegicPid = New CLegicPid()
        Public Property MiFareE As CMiFareE = New CMiFareE()
        Public Property MifarePid As CMifarePid = New CMifarePid()
        Public Property Ssfc As CSsfc = New CSsfc()
    End Class

    <Serializable()> Public Class CHidIClass
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IdBlockNumber As String = ""
        Public Property IdByteAddress As String = ""
        Public Property IdLength As String = ""
    End Class

    ''' <summary>HID iCLASS (E / Seos) attributes: the slice of the PACS data holding the id.</summary>
    <Serializable()> Public Class CHidIClassE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IdExtensionFlag As String = ""
        Public Property IdFormat As String = ""
        Public Property PacsLengthBit As String = ""
        Public Property SliceLengthBit As String = ""
        Public Property SliceOffsetBit As String = ""
    End Class

    <Serializable()> Public Class CLegicPid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IdStamp As String = ""
        Public Property PidLength As String = ""
    End Class

    <Serializable()> Public Class CMiFareE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BlockNo As String = ""
        Public Property IdExtensionFlags As String = ""
        Public Property IdFormat As String = ""
        Public Property KeyNo As String = ""
        Public Property Length As String = ""
        Public Property MifareKey As String = ""
        Public Property MifareKey1 As String = ""
        Public Property MifareKey2 As String = ""
        Public Property Offset As String = ""
    End Class

    <Serializable()> Public Class CMifarePid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BlockNo As String = ""
        Public Property KeyNo As String = ""
        Public Property MifareKey As String = ""
        Public Property MifareKey1 As String = ""
        Public Property MifareKey2 As String = ""
    End Class

    <Serializable()> Public Class CSsfc
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AreaNo As String = ""
        Public Property BuildingrNo As String = ""
        Public Property CompanyCode As String = ""
        Public Property CompanyCodeList As CCompanyCodeList = New CCompanyCodeList()
        Public Property DiscriminationCodeList As CDiscriminationCodeList = New CDiscriminationCodeList()
        Public Property FloorNo As String = ""
        Public Property RoomNo As String = ""
        Public Property SecurityLevel As String = ""
    End Class

    <Serializable()> Public Class CCompanyCodeinf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CompanyCode As String = ""
    End Class

    <Serializable()> Public Class CCompanyCodeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As CCompanyCodeinf
            Get
                Return CType(List(index), CCompanyCodeinf)
            End Get
            Set(ByVal value As CCompanyCodeinf)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CCompanyCodeinf) As Integer
            Return List.Add(value)
        End Function
    End Class

    <Serializable()> Public Class CDiscriminationCodeinf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property DiscriminationCode As String = ""
    End Class

    <Serializable()> Public Class CDiscriminationCodeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As CDiscriminationCodeinf
            Get
                Return CType(List(index), CDiscriminationCodeinf)
            End Get
            Set(ByVal value As CDiscriminationCodeinf)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CDiscriminationCodeinf) As Integer
            Return List.Add(value)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter

    Partial Public Class CReferLicenceGroup
        Public Property ReferPossibleLevel As String = ""
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

    Partial Public Class CUserReferLicenceGroup
        ''' <summary>IsEnable in the text form the older data objects carry ("true"/"false").</summary>
        Public Property Enable As String
            Get
                Return If(IsEnable, "true", "false")
            End Get
            Set(ByVal value As String)
                IsEnable = String.Equals(value, "true", StringComparison.OrdinalIgnoreCase)
            End Set
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address

    Partial Public Class CGroupAbbr
        ''' <summary>IsWellUse in the text form the older data objects carry ("true"/"false").</summary>
        Public Property WellUse As String
            Get
                Return If(IsWellUse, "true", "false")
            End Get
            Set(ByVal value As String)
                IsWellUse = String.Equals(value, "true", StringComparison.OrdinalIgnoreCase)
            End Set
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth

    Partial Public Class CIPAddressRangeSettings
        Public Property IPAddressRangeList As CIPAddressRangeList = New CIPAddressRangeList()
    End Class

    ''' <summary>One permitted IP address range (start to end).</summary>
    <Serializable()> Public Class CIPAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property StartAddress As String = ""
        Public Property EndAddress As String = ""
    End Class

    <Serializable()> Public Class CIPAddressRangeList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As CIPAddressRange
            Get
                Return CType(List(index), CIPAddressRange)
            End Get
            Set(ByVal value As CIPAddressRange)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CIPAddressRange) As Integer
            Return List.Add(value)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

    Partial Public Class CServerSetting
        Public Property ActiveDirectoryDomainInfoList As CActiveDirectoryDomainInfoList = New CActiveDirectoryDomainInfoList()
    End Class

    ''' <summary>One Active Directory domain of the server setting's domain list.</summary>
    <Serializable()> Public Class CActiveDirectoryDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ActiveDirectoryDomain As String = ""
        Public Property Entry As String = ""
        Public Property Index As String = ""
    End Class

    <Serializable()> Public Class CActiveDirectoryDomainInfoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As CActiveDirectoryDomainInfo
            Get
                Return CType(List(index), CActiveDirectoryDomainInfo)
            End Get
            Set(ByVal value As CActiveDirectoryDomainInfo)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As CActiveDirectoryDomainInfo) As Integer
            Return List.Add(value)
        End Function
    End Class
End Namespace
