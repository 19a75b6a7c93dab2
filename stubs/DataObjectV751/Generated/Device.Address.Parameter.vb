' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV751 (namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
    <Serializable()> Partial Public Class CAbbrNoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Object
            Get
                Return CType(List(index), Object)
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
        Public Property AbbrNo As String = ""
        Public Property BoxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CBoxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CBoxMode()
        Public Property DispAbbrNo As String = ""
        Public Property DispGroupAbbrNo As String = ""
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CEmailMode()
        Public Property FaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFaxMode()
        Public Property FtpServerMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CFtpServerMode()
        Public Property GroupAbbrNo As String = ""
        Public Property IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPAddressFaxMode()
        Public Property IPFaxT38 As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPFaxT38 = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIPFaxT38()
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CIfaxMode()
        Public Property SendMode As String = ""
        Public Property SipFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipFaxMode()
        Public Property SmbMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSmbMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSmbMode()
        Public Property SmimeData As String = ""
        Public Property SmimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSMimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSMimeSetting()
        Public Property WebDavMode As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CWebDavMode()
    End Class
    <Serializable()> Partial Public Class CBoxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property BoxID As String = ""
        Public Property IsGenFormatAutoCnv As Boolean
        Public Property IsSmbEncryption As Boolean
        Public Property Name As String = ""
        Public Property Password As String = ""
    End Class
    <Serializable()> Partial Public Class CCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Compression As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCompression = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCompression()
        Public Property IsIfaxCapability As Boolean
        Public Property PaperCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CPaperCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CPaperCapability()
        Public Property ResolutionCapability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CResolutionCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CResolutionCapability()
    End Class
    <Serializable()> Partial Public Class CCompression
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsJpegColor As Boolean
        Public Property IsJpegGray As Boolean
        Public Property IsMh As Boolean
        Public Property IsMmr As Boolean
        Public Property IsMr As Boolean
    End Class
    <Serializable()> Partial Public Class CDirectMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IPAddressURI As String = ""
        Public Property PortNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CEmailMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxCommonMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property CommLine As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CCommLine = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CCommLine()
        Public Property IsCheck As Boolean
        Public Property IsEcmOFF As Boolean
        Public Property IsFaxCapability As Boolean
        Public Property IsOverseas As Boolean
        Public Property IsV34ModemOFF As Boolean
        Public Property Overseas As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CFtpServerMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Address As String = ""
        Public Property Folder As String = ""
        Public Property IsAnonymous As Boolean
        Public Property IsPassive As Boolean
        Public Property IsProxy As Boolean
        Public Property Password As String = ""
        Public Property PortNo As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CIPAddressFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Host As String = ""
        Public Property PortNo As String = ""
    End Class
    <Serializable()> Partial Public Class CIPFaxT38
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ConnectionMode As String = ""
        Public Property DirectMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CDirectMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CDirectMethod()
        Public Property LineSetting As String = ""
        Public Property SipServerMethod As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipServerMethod = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CSipServerMethod()
        Public Property TransmissionMethod As String = ""
    End Class
    <Serializable()> Partial Public Class CIfaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Capability As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CCapability()
        Public Property ToInfo As String = ""
    End Class
    <Serializable()> Partial Public Class CPaperCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsFaxOriginalWidth1 As Boolean
        Public Property IsFaxOriginalWidth2 As Boolean
        Public Property IsFaxOriginalWidth3 As Boolean
    End Class
    <Serializable()> Partial Public Class CProgramPageName
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag
        Public Property Index As String = ""
        Public Property IsEntry As Boolean
        Public Property IsExist As Boolean
        Public Property Name As String = ""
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
        Public Property IsEnableReferGroup As Boolean
        Public Property ReferGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserReferGroupCollection()
    End Class
    <Serializable()> Partial Public Class CReferLevelSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsEnableReferLevel As Boolean
        Public Property ReferLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicence
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property ReferGroupNo As String = ""
        Public Property ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferGroupSetting()
        Public Property ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter.CReferLevelSetting()
        Public Property ReferPossibleLevel As String = ""
        Public Property UseReferLicence As String = ""
        Public Function Copy() As CReferLicence
            Return CType(DeepCopy(Me), CReferLicence)
        End Function
    End Class
    <Serializable()> Partial Public Class CResolutionCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property IsResol200_100 As Boolean
        Public Property IsResol200_200 As Boolean
        Public Property IsResol300_300 As Boolean
        Public Property IsResol400_400 As Boolean
        Public Property IsResol600_600 As Boolean
    End Class
    <Serializable()> Partial Public Class CSMimeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property AddressNo As String = ""
        Public Property AddressType As String = ""
        Public Property CertData As Byte()
        Public Function Copy() As CSMimeSetting
            Return CType(DeepCopy(Me), CSMimeSetting)
        End Function
    End Class
    <Serializable()> Partial Public Class CSipFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property PhoneNumber As String = ""
    End Class
    <Serializable()> Partial Public Class CSipServerMethod
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property SipUserName As String = ""
    End Class
    <Serializable()> Partial Public Class CSmbMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Folder As String = ""
        Public Property Host As String = ""
        Public Property Password As String = ""
        Public Property User As String = ""
    End Class
    <Serializable()> Partial Public Class CWebDavMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV751.CDataObject
        Public Property Address As String = ""
        Public Property Folder As String = ""
        Public Property IsProxy As Boolean
        Public Property IsSsl As Boolean
        Public Property Password As String = ""
        Public Property PortNo As String = ""
        Public Property User As String = ""
    End Class
End Namespace
