' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
    <Serializable()> Partial Public Class CAddressInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAddressInfo
            Return CType(DeepCopy(Me), CAddressInfo)
        End Function
        Public AbbrNo As String = ""
        Public BoxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CBoxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CBoxMode
        ' the device shows an entry's number in four digits ("7" as "0007"); a number set here is not kept
        Public Property DispAbbrNo As String
            Get
                Return If(IsNumeric(AbbrNo), AbbrNo.PadLeft(4, "0"c), AbbrNo)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        ' the device shows a key's group by the number the group list shows ("101"); a number set here is not kept
        Public Property DispGroupAbbrNo As String
            Get
                Return GroupAbbrNo
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode
        Public FaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxMode
        Public FtpServerMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFtpServerMode
        Public GroupAbbrNo As String = ""
        Public IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPAddressFaxMode
        Public IPFaxT38 As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPFaxT38 = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIPFaxT38
        Public IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode
        Public SendMode As String = ""
        Public SipFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipFaxMode
        Public SmbMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSmbMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSmbMode
        Public SmimeData As String = ""
        Public SmimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSMimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSMimeSetting
        Public WebDavMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CWebDavMode
    End Class
    <Serializable()> Partial Public Class CBoxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBoxMode
            Return CType(DeepCopy(Me), CBoxMode)
        End Function
        Public BoxID As String = ""
        Public IsGenFormatAutoCnv As Boolean
        Public IsSmbEncryption As Boolean
        Public Name As String = ""
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCapability
            Return CType(DeepCopy(Me), CCapability)
        End Function
        Public Compression As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCompression = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCompression
        Public IfaxCapability As String = ""
        Public IsIfaxCapability As Boolean
        Public PaperCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPaperCapability
        Public ResolutionCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolutionCapability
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
        Public IPAddressURI As String = ""
        Public PortNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CEmailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmailMode
            Return CType(DeepCopy(Me), CEmailMode)
        End Function
        Public ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxCommonMode
            Return CType(DeepCopy(Me), CFaxCommonMode)
        End Function
        Public Check As String = ""
        Public CommLine As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCommLine = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CCommLine
        Public Ecm As String = ""
        Public FaxCapability As String = ""
        Public InOutSide As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CInOutSide = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CInOutSide
        Public IsCheck As Boolean
        Public IsEcmOFF As Boolean
        Public IsFaxCapability As Boolean
        Public IsOverseas As Boolean
        Public IsV34ModemOFF As Boolean
        Public NumberOfOriginal As String = ""
        Public Overseas As String = ""
        Public V34Modem As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxMode
            Return CType(DeepCopy(Me), CFaxMode)
        End Function
        Public PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CFtpServerMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFtpServerMode
            Return CType(DeepCopy(Me), CFtpServerMode)
        End Function
        Public Address As String = ""
        Public Anonymous As String = ""
        Public Folder As String = ""
        Public Passive As String = ""
        Public Password As String = ""
        Public PortNo As String = ""
        Public Proxy As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CIPAddressFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPAddressFaxMode
            Return CType(DeepCopy(Me), CIPAddressFaxMode)
        End Function
        Public Host As String = ""
        Public PortNo As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFaxT38
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIPFaxT38
            Return CType(DeepCopy(Me), CIPFaxT38)
        End Function
        Public ConnectionMode As String = ""
        Public DirectMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CDirectMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CDirectMethod
        Public LineSetting As String = ""
        Public SipServerMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipServerMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CSipServerMethod
        Public TransmissionMethod As String = ""
    End Class
    <Serializable()> Partial Public Class CIfaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CIfaxMode
            Return CType(DeepCopy(Me), CIfaxMode)
        End Function
        Public Capability As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CCapability
        Public ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramPageName
            Return CType(DeepCopy(Me), CProgramPageName)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsEntry As Boolean
        Public IsExist As Boolean
        Public Name As String = ""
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
        Public AddressNo As String = ""
        Public AddressType As String = ""
        Public CertData As Byte()
        Public CertSize As String = ""
    End Class
    <Serializable()> Partial Public Class CSipFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSipFaxMode
            Return CType(DeepCopy(Me), CSipFaxMode)
        End Function
        Public PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CSipServerMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSipServerMethod
            Return CType(DeepCopy(Me), CSipServerMethod)
        End Function
        Public SipUserName As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSmbMode
            Return CType(DeepCopy(Me), CSmbMode)
        End Function
        Public Folder As String = ""
        Public Host As String = ""
        Public Password As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CWebDavMode
            Return CType(DeepCopy(Me), CWebDavMode)
        End Function
        Public Address As String = ""
        Public Folder As String = ""
        Public Password As String = ""
        Public PortNo As String = ""
        Public Proxy As String = ""
        Public Ssl As String = ""
        Public User As String = ""
    End Class
End Namespace
