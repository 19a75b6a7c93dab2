' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
    <Serializable()> Partial Public Class CAbbr
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAbbr
            Return CType(DeepCopy(Me), CAbbr)
        End Function
        Public Property AbbrNo As String = ""
        ' the device shows an entry's number in four digits ("7" as "0007"); a number set here is not kept
        Public Property DispAbbrNo As String
            Get
                Return If(IsNumeric(AbbrNo), AbbrNo.PadLeft(4, "0"c), AbbrNo)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration
        Public Property Furigana As String = ""
        Public Property IsSendModeTypeBox As Boolean
        Public Property Name As String = ""
        Public Property OldAbbrNo As String = ""
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public Property SearchKey As String = ""
        Public Property SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration
        Public Property TargetModel As String = ""
        Public Property WellUse As String = "False"
    End Class
    <Serializable()> Partial Public Class CAbbrCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAbbrCollection
            Return CType(DeepCopy(Me), CAbbrCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CAbbrNoList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As String
            Get
                Return CType(List(index), String)
            End Get
            Set(ByVal value As String)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As String) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As String)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As String)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As String) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As String) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CAbbrNoList
            Return CType(DeepCopy(Me), CAbbrNoList)
        End Function
    End Class
    <Serializable()> Partial Public Class CAuthorizeSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAuthorizeSetting
            Return CType(DeepCopy(Me), CAuthorizeSetting)
        End Function
        Public Property ChangeAuthorizePassword As String = ""
        Public Property EnableAuthority As String = ""
        Public Property ExtractImage As String = ""
        Public Property PermitChangeLevel As String = ""
        Public Property PermitPrintLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CBalance
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBalance
            Return CType(DeepCopy(Me), CBalance)
        End Function
        Public Property Black As String = ""
        Public Property Cyan As String = ""
        Public Property Magenta As String = ""
        Public Property Yellow As String = ""
    End Class
    <Serializable()> Partial Public Class CBaseColor
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBaseColor
            Return CType(DeepCopy(Me), CBaseColor)
        End Function
        Public Property Color As String = ""
        Public Property Enable As String = ""
    End Class
    <Serializable()> Partial Public Class CBind
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBind
            Return CType(DeepCopy(Me), CBind)
        End Function
        Public Property AutoInfo As String = ""
        Public Property Direction As String = ""
        Public Property IsAutoInfo As Boolean
        Public Property IsEnable As Boolean
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CBookCopy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBookCopy
            Return CType(DeepCopy(Me), CBookCopy)
        End Function
        Public Property Bind As String = ""
        Public Property BookCopyType As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CBoxJobIDList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As String
            Get
                Return CType(List(index), String)
            End Get
            Set(ByVal value As String)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As String) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As String)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As String)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As String) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As String) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CBoxJobIDList
            Return CType(DeepCopy(Me), CBoxJobIDList)
        End Function
    End Class
    <Serializable()> Partial Public Class CColorInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CColorInfo
            Return CType(DeepCopy(Me), CColorInfo)
        End Function
        Public Property AutoInfo As String = ""
        Public Property BaseColor As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBaseColor = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBaseColor
        Public Property BiColor As String = ""
        Public Property GlossMode As String = ""
        Public Property IsAutoInfo As Boolean
        Public Property Mode As String = ""
        Public Property MonoColor As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CMonoColor = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CMonoColor
        Public Property TextLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CCommLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommLine
            Return CType(DeepCopy(Me), CCommLine)
        End Function
        Public Property AutoInfo As String = ""
        Public Property CommLine As String = ""
        Public Property IsAutoInfo As Boolean
    End Class
    <Serializable()> Partial Public Class CCompression
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCompression
            Return CType(DeepCopy(Me), CCompression)
        End Function
        Public Property IsJpegColor As Boolean
        Public Property IsJpegGray As Boolean
        Public Property IsMh As Boolean
        Public Property IsMmr As Boolean
        Public Property IsMr As Boolean
        Public Property Jbig As String = ""
        Public Property Mh As String = ""
        Public Property Mmr As String = ""
        Public Property Mr As String = ""
    End Class
    <Serializable()> Partial Public Class CDateStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDateStamp
            Return CType(DeepCopy(Me), CDateStamp)
        End Function
        Public Property CharacterPoint As String = ""
        Public Property CharacterSize As String = ""
        Public Property CharacterType As String = ""
        Public Property Color As String = ""
        Public Property DateType As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property IsEnableOnly1stPage As Boolean
        Public Property Only1stPage As String = ""
        Public Property Position As String = ""
        Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust
        Public Property TimeType As String = ""
    End Class
    <Serializable()> Partial Public Class CDimension
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDimension
            Return CType(DeepCopy(Me), CDimension)
        End Function
        Public Property X As String = ""
        Public Property Y As String = ""
    End Class
    <Serializable()> Partial Public Class CDpi
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDpi
            Return CType(DeepCopy(Me), CDpi)
        End Function
        Public Property X As String = ""
        Public Property Y As String = ""
    End Class
    <Serializable()> Partial Public Class CEmailInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmailInfo
            Return CType(DeepCopy(Me), CEmailInfo)
        End Function
        Public Property AttachmentFileSetting As String = ""
        Public Property ContentsNo As String = ""
        Public Property SubjectNo As String = ""
    End Class
    <Serializable()> Partial Public Class CEncipherPdfSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEncipherPdfSetting
            Return CType(DeepCopy(Me), CEncipherPdfSetting)
        End Function
        Public Property AuthorizeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAuthorizeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAuthorizeSetting
        Public Property EncipherLevel As String = ""
        Public Property OpenPassword As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxConfiguration
            Return CType(DeepCopy(Me), CFaxConfiguration)
        End Function
        Public Property FaxCommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxCommonMode
        Public Property FaxSendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxSendMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxSendMode
        Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode
        Public Property NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNetworkFaxMode
    End Class
    <Serializable()> Partial Public Class CFaxResolution
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxResolution
            Return CType(DeepCopy(Me), CFaxResolution)
        End Function
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxSendMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxSendMode
            Return CType(DeepCopy(Me), CFaxSendMode)
        End Function
        Public Property FCode As String = ""
        Public Property IsFCode As Boolean
        Public Property IsIdSend As Boolean
        Public Property IsPasswordSend As Boolean
        Public Property IsPollingSend As Boolean
        Public Property IsQuickSend As Boolean
        Public Property PasswordSend As String = ""
        Public Property PollingSend As String = ""
        Public Property QuickSend As String = ""
        Public Property Timer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimer
        Public Property TxPWD As String = ""
        Public Property TxSUB As String = ""
    End Class
    <Serializable()> Partial Public Class CGroupAbbr
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CGroupAbbr
            Return CType(DeepCopy(Me), CGroupAbbr)
        End Function
        Public Property AbbrNoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrNoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrNoList
        Public Property DispGroupAbbrNo As String = ""
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public Property GroupAbbrNo As String = ""
        Public Property IsWellUse As Boolean
        Public Property Model As String = ""
        Public Property Name As String = ""
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public Property SearchKey As String = ""
        Public Property SendGroup As String = ""
    End Class
    <Serializable()> Partial Public Class CGroupAbbrCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CGroupAbbr) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CGroupAbbrCollection
            Return CType(DeepCopy(Me), CGroupAbbrCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CHeaderFooterStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHeaderFooterStamp
            Return CType(DeepCopy(Me), CHeaderFooterStamp)
        End Function
        Public Property HeaderFooterID As String = ""
        Public Property IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CHorizontal
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHorizontal
            Return CType(DeepCopy(Me), CHorizontal)
        End Function
        Public Property Direction As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CImageAdjust
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CImageAdjust
            Return CType(DeepCopy(Me), CImageAdjust)
        End Function
        Public Property AutoExpo As String = ""
        Public Property BackGroundDensity As String = ""
        Public Property Balance As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBalance = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBalance
        Public Property Blue As String = ""
        Public Property Brightness As String = ""
        Public Property Contrast As String = ""
        Public Property CreateMode As String = ""
        Public Property Density As String = ""
        Public Property Green As String = ""
        Public Property GroundAdjustmentMode As String = ""
        Public Property Hue As String = ""
        Public Property IsAutoExpo As Boolean
        Public Property MonochromeDensity As String = ""
        Public Property Red As String = ""
        Public Property Saturation As String = ""
        Public Property Sharpness As String = ""
    End Class
    <Serializable()> Partial Public Class CInOutSide
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInOutSide
            Return CType(DeepCopy(Me), CInOutSide)
        End Function
        Public Property Enable As String = ""
        Public Property Side As String = ""
    End Class
    <Serializable()> Partial Public Class CJobCommonConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CJobCommonConfiguration
            Return CType(DeepCopy(Me), CJobCommonConfiguration)
        End Function
        Public Property ColorInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CColorInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CColorInfo
        Public Property ImageAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CImageAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CImageAdjust
        Public Property JobInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobInfo
    End Class
    <Serializable()> Partial Public Class CJobInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CJobInfo
            Return CType(DeepCopy(Me), CJobInfo)
        End Function
        Public Property BoxAttribute As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxAttribute
        Public Property BoxID As String = ""
        Public Property BoxJobIDList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBoxJobIDList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBoxJobIDList
        Public Property JobName As String = ""
        Public Property JobType As String = ""
        Public Property LockJobInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CLockJobInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CLockJobInfo
        Public Property Password As String = ""
        Public Property ProofPrint As String = ""
        Public Property TrackInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo
    End Class
    <Serializable()> Partial Public Class CLockJobInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLockJobInfo
            Return CType(DeepCopy(Me), CLockJobInfo)
        End Function
        Public Property LockJobID As String = ""
        Public Property LockPassword As String = ""
    End Class
    <Serializable()> Partial Public Class CMonoColor
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMonoColor
            Return CType(DeepCopy(Me), CMonoColor)
        End Function
        Public Property Color As String = ""
        Public Property Mode As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxMode
            Return CType(DeepCopy(Me), CNetworkFaxMode)
        End Function
        Public Property Model As String = ""
    End Class
    <Serializable()> Partial Public Class CNotificationMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNotificationMode
            Return CType(DeepCopy(Me), CNotificationMode)
        End Function
        Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode
        Public Property IsNotification As Boolean
        Public Property Notification As String = ""
    End Class
    <Serializable()> Partial Public Class COfficeOpenXml
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COfficeOpenXml
            Return CType(DeepCopy(Me), COfficeOpenXml)
        End Function
        Public Property IsDirectionCorrectionSetting As Boolean
        Public Property IsOcrEnable As Boolean
        Public Property OutputType As String = ""
        Public Property SelectLanguage As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalErase
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalErase
            Return CType(DeepCopy(Me), COriginalErase)
        End Function
        Public Property Bottom As String = ""
        Public Property Center As String = ""
        Public Property FrameErase As String = ""
        Public Property IsFrameErase As Boolean
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
    End Class
    <Serializable()> Partial Public Class COriginalImage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalImage
            Return CType(DeepCopy(Me), COriginalImage)
        End Function
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalOrientation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalOrientation
            Return CType(DeepCopy(Me), COriginalOrientation)
        End Function
        Public Property Direction As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalSize
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalSize
            Return CType(DeepCopy(Me), COriginalSize)
        End Function
        Public Property AutoInfo As String = ""
        Public Property Dimension As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDimension = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDimension
        Public Property FeedDirection As String = ""
        Public Property IsAutoInfo As Boolean
        Public Property SizeCode As String = ""
    End Class
    <Serializable()> Partial Public Class CPageStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPageStamp
            Return CType(DeepCopy(Me), CPageStamp)
        End Function
        Public Property CharacterPoint As String = ""
        Public Property CharacterType As String = ""
        Public Property Color As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property Position As String = ""
        Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust
        Public Property StampCopyInsert As String = ""
        Public Property StampCover As String = ""
        Public Property StartChapter As String = ""
        Public Property StartPage As String = ""
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CPaperCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPaperCapability
            Return CType(DeepCopy(Me), CPaperCapability)
        End Function
        Public Property FaxOriginalWidth1 As String = ""
        Public Property FaxOriginalWidth2 As String = ""
        Public Property FaxOriginalWidth3 As String = ""
        Public Property IsFaxOriginalWidth1 As Boolean
        Public Property IsFaxOriginalWidth2 As Boolean
        Public Property IsFaxOriginalWidth3 As Boolean
    End Class
    <Serializable()> Partial Public Class CPositionAdjust
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPositionAdjust
            Return CType(DeepCopy(Me), CPositionAdjust)
        End Function
        Public Property Horizontal As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHorizontal = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHorizontal
        Public Property Vertical As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CVertical = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CVertical
    End Class
    <Serializable()> Partial Public Class CPrintConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintConfiguration
            Return CType(DeepCopy(Me), CPrintConfiguration)
        End Function
        Public Property TextPrintInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTextPrintInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTextPrintInfo
    End Class
    <Serializable()> Partial Public Class CProgramKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramKey
            Return CType(DeepCopy(Me), CProgramKey)
        End Function
        Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        ''' <summary>The text forms ("true"/"false") of IsEnableCommunicationSetting and IsEnableScanSetting (one value each; declared before them, so a stored flag is read last).</summary>
        Public Property EnableCommunicationSetting As String
            Get
                Return IsEnableCommunicationSetting.ToString()
            End Get
            Set(ByVal value As String)
                IsEnableCommunicationSetting = String.Equals(value, Boolean.TrueString, StringComparison.OrdinalIgnoreCase)
            End Set
        End Property
        Public Property EnableScanSetting As String
            Get
                Return IsEnableScanSetting.ToString()
            End Get
            Set(ByVal value As String)
                IsEnableScanSetting = String.Equals(value, Boolean.TrueString, StringComparison.OrdinalIgnoreCase)
            End Set
        End Property
        Public Property FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration
        Public Property IsEnableCommunicationSetting As Boolean
        Public Property IsEnableScanSetting As Boolean
        Public Property JobCommonConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobCommonConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobCommonConfiguration
        Public Property KeyNo As String = ""
        Public Property Name As String = ""
        Public Property PrintConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPrintConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPrintConfiguration
        Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public Property ScanConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CScanConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CScanConfiguration
        Public Property SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration
        Public Property TargetModel As String = ""
    End Class
    <Serializable()> Partial Public Class CProgramKeyCollection
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CProgramKeyCollection
            Return CType(DeepCopy(Me), CProgramKeyCollection)
        End Function
    End Class
    <Serializable()> Partial Public Class CReferGroup
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferGroup
            Return CType(DeepCopy(Me), CReferGroup)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property ReferGroupNo As String = ""
    End Class
    <Serializable()> Partial Public Class CReferGroupList
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataCollection
        Default Public Property Item(ByVal index As Integer) As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup
            Get
                Return CType(List(index), Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup)
            End Get
            Set(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup)
                List(index) = value
            End Set
        End Property
        Public Function Add(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup) As Integer
            Return List.Add(value)
        End Function
        Public Sub Insert(ByVal index As Integer, ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup)
            List.Insert(index, value)
        End Sub
        Public Sub Remove(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup)
            List.Remove(value)
        End Sub
        Public Function IndexOf(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup) As Integer
            Return List.IndexOf(value)
        End Function
        Public Function Contains(ByVal value As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroup) As Boolean
            Return List.Contains(value)
        End Function
        Public Function Copy() As CReferGroupList
            Return CType(DeepCopy(Me), CReferGroupList)
        End Function
    End Class
    <Serializable()> Partial Public Class CReferGroupSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferGroupSetting
            Return CType(DeepCopy(Me), CReferGroupSetting)
        End Function
        Public Property EnableReferGroup As String = ""
        Public Property IsEnableReferGroup As Boolean
        Public Property ReferGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroupCollection
    End Class
    <Serializable()> Partial Public Class CReferLevelSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLevelSetting
            Return CType(DeepCopy(Me), CReferLevelSetting)
        End Function
        Public Property EnableReferLevel As String = ""
        Public Property IsEnableReferLevel As Boolean
        Public Property ReferLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicence
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLicence
            Return CType(DeepCopy(Me), CReferLicence)
        End Function
        Public Property ReferGroupNo As String = ""
        Public Property ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroupSetting
        Public Property ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLevelSetting
        Public Property ReferPossibleLevel As String = ""
        Public Property UseReferLicence As String = ""
    End Class
    <Serializable()> Partial Public Class CResolution
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CResolution
            Return CType(DeepCopy(Me), CResolution)
        End Function
        Public Property Dpi As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDpi = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDpi
        Public Property [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CResolutionCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CResolutionCapability
            Return CType(DeepCopy(Me), CResolutionCapability)
        End Function
        Public Property IsResol200_100 As Boolean
        Public Property IsResol200_200 As Boolean
        Public Property IsResol400_400 As Boolean
        Public Property IsResol600_600 As Boolean
        Public Property Resol200_100 As String = ""
        Public Property Resol200_200 As String = ""
        Public Property Resol300_300 As String = ""
        Public Property Resol400_400 As String = ""
        Public Property Resol600_600 As String = ""
    End Class
    <Serializable()> Partial Public Class CScanConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanConfiguration
            Return CType(DeepCopy(Me), CScanConfiguration)
        End Function
        Public Property Bind As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBind = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBind
        Public Property BookCopy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBookCopy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBookCopy
        Public Property CatalogShot As String = ""
        Public Property CoverAndDuplex As String = ""
        Public Property DividedReading As String = ""
        Public Property DoneStamp As String = ""
        Public Property DuplexMode As String = ""
        Public Property EncipherPdfSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEncipherPdfSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEncipherPdfSetting
        Public Property FaxResolution As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxResolution = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxResolution
        Public Property FileFormat As String = ""
        Public Property IsCoverAndDuplex As Boolean
        Public Property IsDespeckleOriginMode As Boolean
        Public Property IsDividedReading As Boolean
        Public Property IsDoneStamp As Boolean
        Public Property IsDuplexMode As Boolean
        Public Property IsLinearizedPdf As Boolean
        Public Property IsNegPosReverse As Boolean
        Public Property IsNoImageAreaErase As Boolean
        Public Property IsOutlinePdf As Boolean
        Public Property IsThick As Boolean
        Public Property IsThinPaperOriginMode As Boolean
        Public Property IsWhitePaperRemoval As Boolean
        Public Property Mirror As String = ""
        Public Property NegPosReverse As String = ""
        Public Property NoImageAreaErase As String = ""
        Public Property OfficeOpenXml As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COfficeOpenXml = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COfficeOpenXml
        Public Property OriginalErase As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalErase = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalErase
        Public Property OriginalImage As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalImage = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalImage
        Public Property OriginalOrientation As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalOrientation = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalOrientation
        Public Property OriginalSize As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalSize = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalSize
        Public Property OutputPageMode As String = ""
        Public Property PageUnit As String = ""
        Public Property PdfMergeType As String = ""
        Public Property Pdf_A As String = ""
        Public Property Resolution As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolution = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolution
        Public Property SearchablePdf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSearchablePdf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSearchablePdf
        Public Property SignatureSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSignatureSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSignatureSetting
        Public Property Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSmime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSmime
        Public Property SpecialOriginModeType As String = ""
        Public Property Thick As String = ""
        Public Property Zoom As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CZoom
    End Class
    <Serializable()> Partial Public Class CSearchablePdf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchablePdf
            Return CType(DeepCopy(Me), CSearchablePdf)
        End Function
        Public Property IsDirectionCorrectionSetting As Boolean
        Public Property IsEnable As Boolean
        Public Property IsSearchablePdfAutoFileName As Boolean
        Public Property SelectLanguage As String = ""
    End Class
    <Serializable()> Partial Public Class CSendConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendConfiguration
            Return CType(DeepCopy(Me), CSendConfiguration)
        End Function
        Public Property AddressInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CAddressInfo
        Public Property EmailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEmailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEmailInfo
        Public Property NotificationMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNotificationMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNotificationMode
        Public Property SendGroup As String = ""
    End Class
    <Serializable()> Partial Public Class CSignatureSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSignatureSetting
            Return CType(DeepCopy(Me), CSignatureSetting)
        End Function
        Public Property SignaturedValue As String = ""
    End Class
    <Serializable()> Partial Public Class CStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStamp
            Return CType(DeepCopy(Me), CStamp)
        End Function
        Public Property CharacterSize As String = ""
        Public Property Color As String = ""
        Public Property DownloadFileID As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property IsOnly1stPage As Boolean
        Public Property Only1stPage As String = ""
        Public Property Position As String = ""
        Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust
        Public Property [Type] As String = ""
        Public Property TypeSelect As String = ""
    End Class
    <Serializable()> Partial Public Class CTextPrintInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTextPrintInfo
            Return CType(DeepCopy(Me), CTextPrintInfo)
        End Function
        Public Property DateStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDateStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDateStamp
        Public Property HeaderFooterStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHeaderFooterStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHeaderFooterStamp
        Public Property PageStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPageStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPageStamp
        Public Property Stamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CStamp
    End Class
    <Serializable()> Partial Public Class CTimeAccessValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTimeAccessValue
            Return CType(DeepCopy(Me), CTimeAccessValue)
        End Function
        Public Property Hour As String = ""
        Public Property Minute As String = ""
    End Class
    <Serializable()> Partial Public Class CTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTimer
            Return CType(DeepCopy(Me), CTimer)
        End Function
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property TimeAccessValue As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimeAccessValue
    End Class
    <Serializable()> Partial Public Class CVertical
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CVertical
            Return CType(DeepCopy(Me), CVertical)
        End Function
        Public Property Direction As String = ""
        Public Property Enable As String = ""
        Public Property IsEnable As Boolean
        Public Property Value As String = ""
    End Class
    <Serializable()> Partial Public Class CXYZoom
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CXYZoom
            Return CType(DeepCopy(Me), CXYZoom)
        End Function
        Public Property X As String = ""
        Public Property Y As String = ""
    End Class
    <Serializable()> Partial Public Class CZoom
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CZoom
            Return CType(DeepCopy(Me), CZoom)
        End Function
        Public Property AutoInfo As String = ""
        Public Property IsAutoInfo As Boolean
        Public Property XYZoom As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CXYZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CXYZoom
    End Class
End Namespace
