' Stand-in for DRADEVIO.bt.psa.v4.DataObjectV751 (data object library): the members Sdk2Com's
' version conversion (002 DataConvert, FromV751 and the V751 item converters) reads.
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent

    Partial Public Class CAuthDeviceSetting
        Public IsPrinterJobStoreMode As Boolean
    End Class

    Partial Public Class CBiometricAuthSetting
        Public IsAlarmSound As Boolean
        Public AlarmSound As String = ""
        Public SecurityLevel As String = ""
    End Class

    Partial Public Class CCardAuthSetting
        Public CardAuthAttributeSetting As CCardAuthAttributeSetting = New CCardAuthAttributeSetting()
    End Class

    ''' <summary>The per-card-type attributes of card authentication.</summary>
    <Serializable()> Public Class CCardAuthAttributeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public HidIClass As CHidIClass = New CHidIClass()
        Public HidIClassE As CHidIClassE = New CHidIClassE()
        Public HidiClassSeos As CHidIClassE = New CHidIClassE()
        Public LegicPid As CLegicPid = New CLegicPid()
        Public MiFareE As CMiFareE = New CMiFareE()
        Public MifarePid As CMifarePid = New CMifarePid()
        Public Ssfc As CSsfc = New CSsfc()
    End Class

    <Serializable()> Public Class CHidIClass
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IdBlockNumber As String = ""
        Public IdByteAddress As String = ""
        Public IdLength As String = ""
    End Class

    ''' <summary>HID iCLASS (E / Seos) attributes: the slice of the PACS data holding the id.</summary>
    <Serializable()> Public Class CHidIClassE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IdExtensionFlag As String = ""
        Public IdFormat As String = ""
        Public PacsLengthBit As String = ""
        Public SliceLengthBit As String = ""
        Public SliceOffsetBit As String = ""
    End Class

    <Serializable()> Public Class CLegicPid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IdStamp As String = ""
        Public PidLength As String = ""
    End Class

    <Serializable()> Public Class CMiFareE
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BlockNo As String = ""
        Public IdExtensionFlags As String = ""
        Public IdFormat As String = ""
        Public KeyNo As String = ""
        Public Length As String = ""
        Public MifareKey As String = ""
        Public MifareKey1 As String = ""
        Public MifareKey2 As String = ""
        Public Offset As String = ""
    End Class

    <Serializable()> Public Class CMifarePid
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BlockNo As String = ""
        Public KeyNo As String = ""
        Public MifareKey As String = ""
        Public MifareKey1 As String = ""
        Public MifareKey2 As String = ""
    End Class

    <Serializable()> Public Class CSsfc
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AreaNo As String = ""
        Public BuildingrNo As String = ""
        Public CompanyCode As String = ""
        Public CompanyCodeList As CCompanyCodeList = New CCompanyCodeList()
        Public DiscriminationCodeList As CDiscriminationCodeList = New CDiscriminationCodeList()
        Public FloorNo As String = ""
        Public RoomNo As String = ""
        Public SecurityLevel As String = ""
    End Class

    <Serializable()> Public Class CCompanyCodeinf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CompanyCode As String = ""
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
        Public DiscriminationCode As String = ""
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
        Public ReferPossibleLevel As String = ""
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

    ' The print / send limits' flags are their texts (LimitOn, Print, Send), which the conversions copy
    ' by name: a flag is True where its text is "true" in any letter case; setting it writes "true" /
    ' "false" into the text when that changes what the text says.
    Partial Public Class CBoxNumberLimit
        Public LimitOn As String = ""
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CBwPrint
        Public Print As String = ""
        Public LimitOn As String = ""
        Public Property IsPrint As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Print)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsPrint Then Print = If(value, "true", "false")
            End Set
        End Property
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CColorPrint
        Public Print As String = ""
        Public LimitOn As String = ""
        Public Property IsPrint As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Print)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsPrint Then Print = If(value, "true", "false")
            End Set
        End Property
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CColorSend
        Public Send As String = ""
        Public Property IsSend As Boolean
            Get
                Return CDataObjectUtil.IsTrue(Send)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsSend Then Send = If(value, "true", "false")
            End Set
        End Property
    End Class

    Partial Public Class CTotalPrint
        Public LimitOn As String = ""
        Public Property IsLimitOn As Boolean
            Get
                Return CDataObjectUtil.IsTrue(LimitOn)
            End Get
            Set(ByVal value As Boolean)
                If value <> IsLimitOn Then LimitOn = If(value, "true", "false")
            End Set
        End Property
    End Class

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
        Public IPAddressRangeList As CIPAddressRangeList = New CIPAddressRangeList()
    End Class

    ''' <summary>One permitted IP address range (start to end).</summary>
    <Serializable()> Public Class CIPAddressRange
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public StartAddress As String = ""
        Public EndAddress As String = ""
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
        Public ActiveDirectoryDomainInfoList As CActiveDirectoryDomainInfoList = New CActiveDirectoryDomainInfoList()
    End Class

    ''' <summary>One Active Directory domain of the server setting's domain list.</summary>
    <Serializable()> Public Class CActiveDirectoryDomainInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ActiveDirectoryDomain As String = ""
        Public Entry As String = ""
        Public Index As String = ""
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
