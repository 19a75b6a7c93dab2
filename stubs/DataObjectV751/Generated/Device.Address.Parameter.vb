' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
    <Serializable()> Partial Public Class CAbbrNoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Object
            Get
                Return List(index)
            End Get
            Set(ByVal value As Object)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Object) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Object)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Object)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Object) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Object) As Boolean
            Return List.Contains(value)
        End Function
    End Class
    <Serializable()> Partial Public Class CAddressInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AbbrNo As String = ""
        Public BoxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CBoxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CBoxMode()
        ' the device shows a destination's speed-dial number in four digits ("7" as "0007"); a number set here is not kept
        Public Property DispAbbrNo As String
            Get
                Return If(IsNumeric(AbbrNo), AbbrNo.PadLeft(4, "0"c), AbbrNo)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        ' the device shows a key's group by the number the group list shows; a number set here is not kept
        Public Property DispGroupAbbrNo As String
            Get
                Return GroupAbbrNo
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CEmailMode()
        Public FaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFaxMode()
        Public FtpServerMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFtpServerMode()
        Public GroupAbbrNo As String = ""
        Public IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPAddressFaxMode()
        Public IPFaxT38 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPFaxT38 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPFaxT38()
        Public IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode()
        Public SendMode As String = ""
        Public SipFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipFaxMode()
        Public SmbMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSmbMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSmbMode()
        Public SmimeData As String = ""
        Public SmimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSMimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSMimeSetting()
        Public WebDavMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CWebDavMode()
    End Class
    <Serializable()> Partial Public Class CBoxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public BoxID As String = ""
        Public IsGenFormatAutoCnv As Boolean
        Public IsSmbEncryption As Boolean
        Public Name As String = ""
        Public Password As String = ""
    End Class
    <Serializable()> Partial Public Class CCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Compression As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCompression = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCompression()
        Public IsIfaxCapability As Boolean
        Public PaperCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CPaperCapability()
        Public ResolutionCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CResolutionCapability()
    End Class
    <Serializable()> Partial Public Class CCompression
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsJpegColor As Boolean
        Public IsJpegGray As Boolean
        Public IsMh As Boolean
        Public IsMmr As Boolean
        Public IsMr As Boolean
    End Class
    <Serializable()> Partial Public Class CDirectMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IPAddressURI As String = ""
        Public PortNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CEmailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public CommLine As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CCommLine = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CCommLine()
        Public IsCheck As Boolean
        Public IsEcmOFF As Boolean
        Public IsFaxCapability As Boolean
        Public IsOverseas As Boolean
        Public IsV34ModemOFF As Boolean
        Public Overseas As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CFtpServerMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Address As String = ""
        Public Folder As String = ""
        Public IsAnonymous As Boolean
        Public IsPassive As Boolean
        Public IsProxy As Boolean
        Public Password As String = ""
        Public PortNo As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CIPAddressFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Host As String = ""
        Public PortNo As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFaxT38
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ConnectionMode As String = ""
        Public DirectMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CDirectMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CDirectMethod()
        Public LineSetting As String = ""
        Public SipServerMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipServerMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipServerMethod()
        Public TransmissionMethod As String = ""
    End Class
    <Serializable()> Partial Public Class CIfaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Capability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCapability()
        Public ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CPaperCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsFaxOriginalWidth1 As Boolean
        Public IsFaxOriginalWidth2 As Boolean
        Public IsFaxOriginalWidth3 As Boolean
    End Class
    <Serializable()> Partial Public Class CProgramPageName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Index As String = ""
        Public IsEntry As Boolean
        Public Property IsExist As Boolean
        Public Name As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramPageNameList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As CProgramPageName
            Get
                Return CType(List(index), CProgramPageName)
            End Get
            Set(ByVal value As CProgramPageName)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Object) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Object)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Object)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Object) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Object) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProgramPageNameList
            Return CType(DeepCopy(Me), CProgramPageNameList)
        End Function
    End Class
    <Serializable()> Partial Public Class CReferGroupSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnableReferGroup As Boolean
        Public ReferGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferGroupCollection()
    End Class
    <Serializable()> Partial Public Class CReferLevelSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsEnableReferLevel As Boolean
        Public ReferLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicence
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public ReferGroupNo As String = ""
        Public ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting()
        Public ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting()
        Public ReferPossibleLevel As String = ""
        Public UseReferLicence As String = ""
        Public Function Copy() As CReferLicence
            Return CType(DeepCopy(Me), CReferLicence)
        End Function
    End Class
    <Serializable()> Partial Public Class CResolutionCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public IsResol200_100 As Boolean
        Public IsResol200_200 As Boolean
        Public IsResol300_300 As Boolean
        Public IsResol400_400 As Boolean
        Public IsResol600_600 As Boolean
    End Class
    <Serializable()> Partial Public Class CSMimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public AddressNo As String = ""
        Public AddressType As String = ""
        Public CertData As Byte()
        Public Function Copy() As CSMimeSetting
            Return CType(DeepCopy(Me), CSMimeSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CSipFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CSipServerMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public SipUserName As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Folder As String = ""
        Public Host As String = ""
        Public Password As String = ""
        Public User As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Address As String = ""
        Public Folder As String = ""
        Public IsProxy As Boolean
        Public IsSsl As Boolean
        Public Password As String = ""
        Public PortNo As String = ""
        Public User As String = ""
    End Class
End Namespace
