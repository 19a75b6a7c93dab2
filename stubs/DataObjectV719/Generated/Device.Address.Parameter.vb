' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
    <Serializable()> Partial Public Class CAddressInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressInfo
            Return CType(DeepCopy(Me), CAddressInfo)
        End Function
        Public Property AbbrNo As String = ""
        Public Property BoxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CBoxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CBoxMode
        ' the device shows an entry's number in four digits ("7" as "0007"); a number set here is not kept
        Public Property DispAbbrNo As String
            Get
                Return If(IsNumeric(AbbrNo), AbbrNo.PadLeft(4, "0"c), AbbrNo)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public Property DispGroupAbbrNo As String = ""
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode
        Public Property FaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxMode
        Public Property FtpServerMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFtpServerMode
        Public Property GroupAbbrNo As String = ""
        Public Property IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPAddressFaxMode
        Public Property IPFaxT38 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPFaxT38 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPFaxT38
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode
        Public Property SendMode As String = ""
        Public Property SipFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipFaxMode
        Public Property SmbMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSmbMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSmbMode
        Public Property SmimeData As String = ""
        Public Property SmimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSMimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSMimeSetting
        Public Property WebDavMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CWebDavMode
    End Class
    <Serializable()> Partial Public Class CBoxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxMode
            Return CType(DeepCopy(Me), CBoxMode)
        End Function
        Public Property BoxID As String = ""
        Public Property IsGenFormatAutoCnv As Boolean
        Public Property IsSmbEncryption As Boolean
        Public Property Name As String = ""
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCapability
            Return CType(DeepCopy(Me), CCapability)
        End Function
        Public Property Compression As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCompression = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCompression
        Public Property IfaxCapability As String = ""
        Public Property IsIfaxCapability As Boolean
        Public Property PaperCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPaperCapability
        Public Property ResolutionCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolutionCapability
    End Class
    <Serializable()> Partial Public Class CDeviceAdmin
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDeviceAdmin
            Return CType(DeepCopy(Me), CDeviceAdmin)
        End Function
    End Class
    <Serializable()> Partial Public Class CDirectMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDirectMethod
            Return CType(DeepCopy(Me), CDirectMethod)
        End Function
        Public Property IPAddressURI As String = ""
        Public Property PortNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CEmailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmailMode
            Return CType(DeepCopy(Me), CEmailMode)
        End Function
        Public Property ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxCommonMode
            Return CType(DeepCopy(Me), CFaxCommonMode)
        End Function
        Public Property Check As String = ""
        Public Property CommLine As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCommLine = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCommLine
        Public Property Ecm As String = ""
        Public Property FaxCapability As String = ""
        Public Property InOutSide As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CInOutSide = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CInOutSide
        Public Property IsCheck As Boolean
        Public Property IsEcmOFF As Boolean
        Public Property IsFaxCapability As Boolean
        Public Property IsOverseas As Boolean
        Public Property IsV34ModemOFF As Boolean
        Public Property NumberOfOriginal As String = ""
        Public Property Overseas As String = ""
        Public Property V34Modem As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxMode
            Return CType(DeepCopy(Me), CFaxMode)
        End Function
        Public Property PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CFtpServerMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpServerMode
            Return CType(DeepCopy(Me), CFtpServerMode)
        End Function
        Public Property Address As String = ""
        Public Property Anonymous As String = ""
        Public Property Folder As String = ""
        Public Property IsAnonymous As Boolean
        Public Property IsPassive As Boolean
        Public Property IsProxy As Boolean
        Public Property Passive As String = ""
        Public Property Password As String = ""
        Public Property PortNo As String = ""
        Public Property Proxy As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CIPAddressFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressFaxMode
            Return CType(DeepCopy(Me), CIPAddressFaxMode)
        End Function
        Public Property Host As String = ""
        Public Property PortNo As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFaxT38
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPFaxT38
            Return CType(DeepCopy(Me), CIPFaxT38)
        End Function
        Public Property ConnectionMode As String = ""
        Public Property DirectMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CDirectMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CDirectMethod
        Public Property LineSetting As String = ""
        Public Property SipServerMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipServerMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipServerMethod
        Public Property TransmissionMethod As String = ""
    End Class
    <Serializable()> Partial Public Class CIfaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIfaxMode
            Return CType(DeepCopy(Me), CIfaxMode)
        End Function
        Public Property Capability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CCapability
        Public Property ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramPageName
            Return CType(DeepCopy(Me), CProgramPageName)
        End Function
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property IsExist As Boolean
        Public Property Name As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageNameList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CProgramPageName) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProgramPageNameList
            Return CType(DeepCopy(Me), CProgramPageNameList)
        End Function
    End Class
    <Serializable()> Partial Public Class CSMimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSMimeSetting
            Return CType(DeepCopy(Me), CSMimeSetting)
        End Function
        Public Property AddressNo As String = ""
        Public Property AddressType As String = ""
        Public Property CertData As Byte()
        Public Property CertSize As String = ""
    End Class
    <Serializable()> Partial Public Class CSipFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSipFaxMode
            Return CType(DeepCopy(Me), CSipFaxMode)
        End Function
        Public Property PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CSipServerMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSipServerMethod
            Return CType(DeepCopy(Me), CSipServerMethod)
        End Function
        Public Property SipUserName As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmbMode
            Return CType(DeepCopy(Me), CSmbMode)
        End Function
        Public Property Folder As String = ""
        Public Property Host As String = ""
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavMode
            Return CType(DeepCopy(Me), CWebDavMode)
        End Function
        Public Property Address As String = ""
        Public Property Folder As String = ""
        Public Property IsProxy As Boolean
        Public Property IsSsl As Boolean
        Public Property Password As String = ""
        Public Property PortNo As String = ""
        Public Property Proxy As String = ""
        Public Property Ssl As String = ""
        Public Property User As String = ""
    End Class
End Namespace
