' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719 (namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address):
' plain holders of a device's values; Copy is a deep copy, Equals compares values (CDataObject).
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
    <Serializable()> Partial Public Class CAbbr
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CAbbr
            Return CType(DeepCopy(Me), CAbbr)
        End Function
        Public AbbrNo As String = ""
        ' the device shows an entry's number in four digits ("7" as "0007"); a number set here is not kept
        Public Property DispAbbrNo As String
            Get
                Return If(IsNumeric(AbbrNo), AbbrNo.PadLeft(4, "0"c), AbbrNo)
            End Get
            Set(ByVal value As String)
            End Set
        End Property
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration
        Public Furigana As String = ""
        Public IsSendModeTypeBox As Boolean
        Public Name As String = ""
        Public OldAbbrNo As String = ""
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public SearchKey As String = ""
        Public SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration
        Public TargetModel As String = ""
        Public WellUse As String = "False"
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
        Public ChangeAuthorizePassword As String = ""
        Public EnableAuthority As String = ""
        Public ExtractImage As String = ""
        Public PermitChangeLevel As String = ""
        Public PermitPrintLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CBalance
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBalance
            Return CType(DeepCopy(Me), CBalance)
        End Function
        Public Black As String = ""
        Public Cyan As String = ""
        Public Magenta As String = ""
        Public Yellow As String = ""
    End Class
    <Serializable()> Partial Public Class CBaseColor
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBaseColor
            Return CType(DeepCopy(Me), CBaseColor)
        End Function
        Public Color As String = ""
        Public Enable As String = ""
    End Class
    <Serializable()> Partial Public Class CBind
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBind
            Return CType(DeepCopy(Me), CBind)
        End Function
        Public AutoInfo As String = ""
        Public Direction As String = ""
        Public IsAutoInfo As Boolean
        Public IsEnable As Boolean
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CBookCopy
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CBookCopy
            Return CType(DeepCopy(Me), CBookCopy)
        End Function
        Public Bind As String = ""
        Public BookCopyType As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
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
        Public AutoInfo As String = ""
        Public BaseColor As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBaseColor = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBaseColor
        Public BiColor As String = ""
        Public GlossMode As String = ""
        Public IsAutoInfo As Boolean
        Public Mode As String = ""
        Public MonoColor As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CMonoColor = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CMonoColor
        Public TextLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CCommLine
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCommLine
            Return CType(DeepCopy(Me), CCommLine)
        End Function
        Public AutoInfo As String = ""
        Public CommLine As String = ""
        Public IsAutoInfo As Boolean
    End Class
    <Serializable()> Partial Public Class CCompression
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CCompression
            Return CType(DeepCopy(Me), CCompression)
        End Function
        Public IsJpegColor As Boolean
        Public IsJpegGray As Boolean
        Public IsMh As Boolean
        Public IsMmr As Boolean
        Public IsMr As Boolean
        Public Jbig As String = ""
        Public Mh As String = ""
        Public Mmr As String = ""
        Public Mr As String = ""
    End Class
    <Serializable()> Partial Public Class CDateStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDateStamp
            Return CType(DeepCopy(Me), CDateStamp)
        End Function
        Public CharacterPoint As String = ""
        Public CharacterSize As String = ""
        Public CharacterType As String = ""
        Public Color As String = ""
        Public DateType As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public IsEnableOnly1stPage As Boolean
        Public Only1stPage As String = ""
        Public Position As String = ""
        Public PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust
        Public TimeType As String = ""
    End Class
    <Serializable()> Partial Public Class CDimension
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDimension
            Return CType(DeepCopy(Me), CDimension)
        End Function
        Public X As String = ""
        Public Y As String = ""
    End Class
    <Serializable()> Partial Public Class CDpi
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CDpi
            Return CType(DeepCopy(Me), CDpi)
        End Function
        Public X As String = ""
        Public Y As String = ""
    End Class
    <Serializable()> Partial Public Class CEmailInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEmailInfo
            Return CType(DeepCopy(Me), CEmailInfo)
        End Function
        Public AttachmentFileSetting As String = ""
        Public ContentsNo As String = ""
        Public SubjectNo As String = ""
    End Class
    <Serializable()> Partial Public Class CEncipherPdfSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CEncipherPdfSetting
            Return CType(DeepCopy(Me), CEncipherPdfSetting)
        End Function
        Public AuthorizeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAuthorizeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAuthorizeSetting
        Public EncipherLevel As String = ""
        Public OpenPassword As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxConfiguration
            Return CType(DeepCopy(Me), CFaxConfiguration)
        End Function
        Public FaxCommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CFaxCommonMode
        Public FaxSendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxSendMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxSendMode
        Public IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CIfaxMode
        Public NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNetworkFaxMode
    End Class
    <Serializable()> Partial Public Class CFaxResolution
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxResolution
            Return CType(DeepCopy(Me), CFaxResolution)
        End Function
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CFaxSendMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CFaxSendMode
            Return CType(DeepCopy(Me), CFaxSendMode)
        End Function
        Public FCode As String = ""
        Public IsFCode As Boolean
        Public IsIdSend As Boolean
        Public IsPasswordSend As Boolean
        Public IsPollingSend As Boolean
        Public IsQuickSend As Boolean
        Public PasswordSend As String = ""
        Public PollingSend As String = ""
        Public QuickSend As String = ""
        Public Timer As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimer
        Public TxPWD As String = ""
        Public TxSUB As String = ""
    End Class
    <Serializable()> Partial Public Class CGroupAbbr
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CGroupAbbr
            Return CType(DeepCopy(Me), CGroupAbbr)
        End Function
        Public AbbrNoList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrNoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbrNoList
        Public DispGroupAbbrNo As String = ""
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Public GroupAbbrNo As String = ""
        Public IsWellUse As Boolean
        Public Model As String = ""
        Public Name As String = ""
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public SearchKey As String = ""
        Public SendGroup As String = ""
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
        Public HeaderFooterID As String = ""
        Public IsEnable As Boolean
    End Class
    <Serializable()> Partial Public Class CHorizontal
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CHorizontal
            Return CType(DeepCopy(Me), CHorizontal)
        End Function
        Public Direction As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CImageAdjust
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CImageAdjust
            Return CType(DeepCopy(Me), CImageAdjust)
        End Function
        Public AutoExpo As String = ""
        Public BackGroundDensity As String = ""
        Public Balance As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBalance = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBalance
        Public Blue As String = ""
        Public Brightness As String = ""
        Public Contrast As String = ""
        Public CreateMode As String = ""
        Public Density As String = ""
        Public Green As String = ""
        Public GroundAdjustmentMode As String = ""
        Public Hue As String = ""
        Public IsAutoExpo As Boolean
        Public MonochromeDensity As String = ""
        Public Red As String = ""
        Public Saturation As String = ""
        Public Sharpness As String = ""
    End Class
    <Serializable()> Partial Public Class CInOutSide
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CInOutSide
            Return CType(DeepCopy(Me), CInOutSide)
        End Function
        Public Enable As String = ""
        Public Side As String = ""
    End Class
    <Serializable()> Partial Public Class CJobCommonConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CJobCommonConfiguration
            Return CType(DeepCopy(Me), CJobCommonConfiguration)
        End Function
        Public ColorInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CColorInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CColorInfo
        Public ImageAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CImageAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CImageAdjust
        Public JobInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobInfo
    End Class
    <Serializable()> Partial Public Class CJobInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CJobInfo
            Return CType(DeepCopy(Me), CJobInfo)
        End Function
        Public BoxAttribute As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CBoxAttribute
        Public BoxID As String = ""
        Public BoxJobIDList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBoxJobIDList = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBoxJobIDList
        Public JobName As String = ""
        Public JobType As String = ""
        Public LockJobInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CLockJobInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CLockJobInfo
        Public Password As String = ""
        Public ProofPrint As String = ""
        Public TrackInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo
    End Class
    <Serializable()> Partial Public Class CLockJobInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CLockJobInfo
            Return CType(DeepCopy(Me), CLockJobInfo)
        End Function
        Public LockJobID As String = ""
        Public LockPassword As String = ""
    End Class
    <Serializable()> Partial Public Class CMonoColor
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CMonoColor
            Return CType(DeepCopy(Me), CMonoColor)
        End Function
        Public Color As String = ""
        Public Mode As String = ""
    End Class
    <Serializable()> Partial Public Class CNetworkFaxMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNetworkFaxMode
            Return CType(DeepCopy(Me), CNetworkFaxMode)
        End Function
        Public Model As String = ""
    End Class
    <Serializable()> Partial Public Class CNotificationMode
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CNotificationMode
            Return CType(DeepCopy(Me), CNotificationMode)
        End Function
        Public EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CEmailMode
        Public IsNotification As Boolean
        Public Notification As String = ""
    End Class
    <Serializable()> Partial Public Class COfficeOpenXml
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COfficeOpenXml
            Return CType(DeepCopy(Me), COfficeOpenXml)
        End Function
        Public IsDirectionCorrectionSetting As Boolean
        Public IsOcrEnable As Boolean
        Public OutputType As String = ""
        Public SelectLanguage As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalErase
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalErase
            Return CType(DeepCopy(Me), COriginalErase)
        End Function
        Public Bottom As String = ""
        Public Center As String = ""
        Public FrameErase As String = ""
        Public IsFrameErase As Boolean
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
    End Class
    <Serializable()> Partial Public Class COriginalImage
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalImage
            Return CType(DeepCopy(Me), COriginalImage)
        End Function
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalOrientation
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalOrientation
            Return CType(DeepCopy(Me), COriginalOrientation)
        End Function
        Public Direction As String = ""
    End Class
    <Serializable()> Partial Public Class COriginalSize
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As COriginalSize
            Return CType(DeepCopy(Me), COriginalSize)
        End Function
        Public AutoInfo As String = ""
        Public Dimension As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDimension = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDimension
        Public FeedDirection As String = ""
        Public IsAutoInfo As Boolean
        Public SizeCode As String = ""
    End Class
    <Serializable()> Partial Public Class CPageStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPageStamp
            Return CType(DeepCopy(Me), CPageStamp)
        End Function
        Public CharacterPoint As String = ""
        Public CharacterType As String = ""
        Public Color As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public Position As String = ""
        Public PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust
        Public StampCopyInsert As String = ""
        Public StampCover As String = ""
        Public StartChapter As String = ""
        Public StartPage As String = ""
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CPaperCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPaperCapability
            Return CType(DeepCopy(Me), CPaperCapability)
        End Function
        Public FaxOriginalWidth1 As String = ""
        Public FaxOriginalWidth2 As String = ""
        Public FaxOriginalWidth3 As String = ""
        Public IsFaxOriginalWidth1 As Boolean
        Public IsFaxOriginalWidth2 As Boolean
        Public IsFaxOriginalWidth3 As Boolean
    End Class
    <Serializable()> Partial Public Class CPositionAdjust
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPositionAdjust
            Return CType(DeepCopy(Me), CPositionAdjust)
        End Function
        Public Horizontal As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHorizontal = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHorizontal
        Public Vertical As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CVertical = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CVertical
    End Class
    <Serializable()> Partial Public Class CPrintConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CPrintConfiguration
            Return CType(DeepCopy(Me), CPrintConfiguration)
        End Function
        Public TextPrintInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTextPrintInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTextPrintInfo
    End Class
    <Serializable()> Partial Public Class CProgramKey
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CProgramKey
            Return CType(DeepCopy(Me), CProgramKey)
        End Function
        Public EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag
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
        Public FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxConfiguration
        Public IsEnableCommunicationSetting As Boolean
        Public IsEnableScanSetting As Boolean
        Public JobCommonConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobCommonConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CJobCommonConfiguration
        Public KeyNo As String = ""
        Public Name As String = ""
        Public PrintConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPrintConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPrintConfiguration
        Public ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLicence
        Public ScanConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CScanConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CScanConfiguration
        Public SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSendConfiguration
        Public TargetModel As String = ""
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
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public ReferGroupNo As String = ""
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
        Public EnableReferGroup As String = ""
        Public IsEnableReferGroup As Boolean
        Public ReferGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserReferGroupCollection
    End Class
    <Serializable()> Partial Public Class CReferLevelSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLevelSetting
            Return CType(DeepCopy(Me), CReferLevelSetting)
        End Function
        Public EnableReferLevel As String = ""
        Public IsEnableReferLevel As Boolean
        Public ReferLevel As String = ""
    End Class
    <Serializable()> Partial Public Class CReferLicence
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CReferLicence
            Return CType(DeepCopy(Me), CReferLicence)
        End Function
        Public ReferGroupNo As String = ""
        Public ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferGroupSetting
        Public ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CReferLevelSetting
        Public ReferPossibleLevel As String = ""
        Public UseReferLicence As String = ""
    End Class
    <Serializable()> Partial Public Class CResolution
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CResolution
            Return CType(DeepCopy(Me), CResolution)
        End Function
        Public Dpi As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDpi = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDpi
        Public [Type] As String = ""
    End Class
    <Serializable()> Partial Public Class CResolutionCapability
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CResolutionCapability
            Return CType(DeepCopy(Me), CResolutionCapability)
        End Function
        Public IsResol200_100 As Boolean
        Public IsResol200_200 As Boolean
        Public IsResol400_400 As Boolean
        Public IsResol600_600 As Boolean
        Public Resol200_100 As String = ""
        Public Resol200_200 As String = ""
        Public Resol300_300 As String = ""
        Public Resol400_400 As String = ""
        Public Resol600_600 As String = ""
    End Class
    <Serializable()> Partial Public Class CScanConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CScanConfiguration
            Return CType(DeepCopy(Me), CScanConfiguration)
        End Function
        Public Bind As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBind = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBind
        Public BookCopy As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBookCopy = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CBookCopy
        Public CatalogShot As String = ""
        Public CoverAndDuplex As String = ""
        Public DividedReading As String = ""
        Public DoneStamp As String = ""
        Public DuplexMode As String = ""
        Public EncipherPdfSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEncipherPdfSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEncipherPdfSetting
        Public FaxResolution As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxResolution = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CFaxResolution
        Public FileFormat As String = ""
        Public IsCoverAndDuplex As Boolean
        Public IsDespeckleOriginMode As Boolean
        Public IsDividedReading As Boolean
        Public IsDoneStamp As Boolean
        Public IsDuplexMode As Boolean
        Public IsLinearizedPdf As Boolean
        Public IsNegPosReverse As Boolean
        Public IsNoImageAreaErase As Boolean
        Public IsOutlinePdf As Boolean
        Public IsThick As Boolean
        Public IsThinPaperOriginMode As Boolean
        Public IsWhitePaperRemoval As Boolean
        Public Mirror As String = ""
        Public NegPosReverse As String = ""
        Public NoImageAreaErase As String = ""
        Public OfficeOpenXml As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COfficeOpenXml = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COfficeOpenXml
        Public OriginalErase As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalErase = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalErase
        Public OriginalImage As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalImage = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalImage
        Public OriginalOrientation As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalOrientation = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalOrientation
        Public OriginalSize As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalSize = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.COriginalSize
        Public OutputPageMode As String = ""
        Public PageUnit As String = ""
        Public PdfMergeType As String = ""
        Public Pdf_A As String = ""
        Public Resolution As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolution = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CResolution
        Public SearchablePdf As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSearchablePdf = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSearchablePdf
        Public SignatureSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSignatureSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CSignatureSetting
        Public Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSmime = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CSmime
        Public SpecialOriginModeType As String = ""
        Public Thick As String = ""
        Public Zoom As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CZoom
    End Class
    <Serializable()> Partial Public Class CSearchablePdf
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSearchablePdf
            Return CType(DeepCopy(Me), CSearchablePdf)
        End Function
        Public IsDirectionCorrectionSetting As Boolean
        Public IsEnable As Boolean
        Public IsSearchablePdfAutoFileName As Boolean
        Public SelectLanguage As String = ""
    End Class
    <Serializable()> Partial Public Class CSendConfiguration
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSendConfiguration
            Return CType(DeepCopy(Me), CSendConfiguration)
        End Function
        Public AddressInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CAddressInfo
        Public EmailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEmailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CEmailInfo
        Public NotificationMode As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNotificationMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CNotificationMode
        Public SendGroup As String = ""
    End Class
    <Serializable()> Partial Public Class CSignatureSetting
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CSignatureSetting
            Return CType(DeepCopy(Me), CSignatureSetting)
        End Function
        Public SignaturedValue As String = ""
    End Class
    <Serializable()> Partial Public Class CStamp
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CStamp
            Return CType(DeepCopy(Me), CStamp)
        End Function
        Public CharacterSize As String = ""
        Public Color As String = ""
        Public DownloadFileID As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public IsOnly1stPage As Boolean
        Public Only1stPage As String = ""
        Public Position As String = ""
        Public PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPositionAdjust
        Public [Type] As String = ""
        Public TypeSelect As String = ""
    End Class
    <Serializable()> Partial Public Class CTextPrintInfo
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTextPrintInfo
            Return CType(DeepCopy(Me), CTextPrintInfo)
        End Function
        Public DateStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDateStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CDateStamp
        Public HeaderFooterStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHeaderFooterStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CHeaderFooterStamp
        Public PageStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPageStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CPageStamp
        Public Stamp As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CStamp
    End Class
    <Serializable()> Partial Public Class CTimeAccessValue
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTimeAccessValue
            Return CType(DeepCopy(Me), CTimeAccessValue)
        End Function
        Public Hour As String = ""
        Public Minute As String = ""
    End Class
    <Serializable()> Partial Public Class CTimer
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CTimer
            Return CType(DeepCopy(Me), CTimer)
        End Function
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public TimeAccessValue As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CTimeAccessValue
    End Class
    <Serializable()> Partial Public Class CVertical
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CVertical
            Return CType(DeepCopy(Me), CVertical)
        End Function
        Public Direction As String = ""
        Public Enable As String = ""
        Public IsEnable As Boolean
        Public Value As String = ""
    End Class
    <Serializable()> Partial Public Class CXYZoom
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CXYZoom
            Return CType(DeepCopy(Me), CXYZoom)
        End Function
        Public X As String = ""
        Public Y As String = ""
    End Class
    <Serializable()> Partial Public Class CZoom
        Inherits DRADEVIO.bt.psa.v4.DataObjectV719.CDataObject
        Public Function Copy() As CZoom
            Return CType(DeepCopy(Me), CZoom)
        End Function
        Public AutoInfo As String = ""
        Public IsAutoInfo As Boolean
        Public XYZoom As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CXYZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CXYZoom
    End Class
End Namespace
